Imports System.Drawing
Imports System.Drawing.Printing
Imports MLT2_VB

''' <summary>
''' The reconciliation reports and the summary: Form7 (book to floor, Button19), Form8 (floor to
''' book, Button20) and Form9 (summary, Button21), each made as Form1 makes it, over a small set of
''' stock records, a queue and counts.
''' </summary>
Public Class ReconciliationTests

    ''' <summary>
    ''' The row colours AssertRow expects: this light green for a grid row whose count agrees with
    ''' its stock record, and LightPink for every other row.
    ''' </summary>
    Private Shared ReadOnly Green As Color = Color.FromArgb(204, 255, 204)
    Private Shared ReadOnly Pink As Color = Color.LightPink

    ''' <summary>
    ''' Every stock record gets plant '1000', location '0001' and batch 'B1', so records differ only
    ''' in material, bin, SU#, WBS and available stock; a Nothing argument goes in as Null, while ""
    ''' stays an empty string.
    ''' </summary>
    Private Shared Sub Stock(id As Integer, material As String, bin As String, su As String, wbs As String, available As Double)
        TestDb.Exec("INSERT INTO LX02 (RecordID, Material, Plant, [Storage Location], Batch, [Storage Bin], [Storage Unit], " &
                    "[Special Stock Number], [Available stock], [Material Description]) VALUES (?, ?, '1000', '0001', 'B1', ?, ?, ?, ?, ?)",
                    id, material, bin, su, wbs, available, "Desc " & material)
    End Sub

    ''' <summary>
    ''' Copies the record's row from qryQueueLX02 into Samples2, so the record must already be in
    ''' LX02 for anything to be queued.
    ''' </summary>
    Private Shared Sub Queue(id As Integer)
        TestDb.Exec("INSERT INTO Samples2 SELECT * FROM qryQueueLX02 WHERE RecordID = ?", id)
    End Sub

    ''' <summary>
    ''' Counts use the same plant, location and batch as Stock, so a count pairs with a stock record
    ''' only through material, bin, SU# and WBS; the timestamp is stored as the text given.
    ''' </summary>
    Private Shared Sub Count(quantity As Double, material As String, bin As String, su As String, wbs As String, stamp As String)
        TestDb.Exec("INSERT INTO Scanned (quantity, Material, Plant, [Storage Location], Batch, [Storage Bin], [Storage Unit], " &
                    "[Special Stock Number], scan_timestamp) VALUES (?, ?, '1000', '0001', 'B1', ?, ?, ?, ?)",
                    quantity, material, bin, su, wbs, stamp)
    End Sub

    ''' <summary>
    ''' Stock 1 to 4; 1, 2 and 3 queued. 1 counted right in two counts whose SU# is blank where the
    ''' stock record's is Null; 2 counted wrong; 3 not counted; 4 counted right but not queued; MX
    ''' counted but on no stock record.
    ''' </summary>
    Private Shared Sub MakeSet()
        ' A new database folder, so each call builds the set from empty tables.
        TestDb.Fresh()
        Stock(1, "M1", "BIN1", Nothing, Nothing, 5)
        Stock(2, "M2", "BIN2", "SU2", "P-1", 7)
        Stock(3, "M3", "BIN3", "SU3", "", 4)
        Stock(4, "M4", "BIN4", "", Nothing, 9)
        Queue(1) : Queue(2) : Queue(3)
        ' M1's two counts, 2 and 3, add up to its available stock of 5; M2's single count of 6
        ' falls short of its 7.
        Count(2, "M1", "BIN1", "", "", "05/02/2024 10:00:00")
        Count(6, "M2", "BIN2", "SU2", "P-1", "05/02/2024 10:05:00")
        ' entered last for M1, though its clock reads earlier
        Count(3, "M1", "BIN1", "", Nothing, "05/01/2024 09:00:00")
        ' M4's count of 9 equals its available 9, with the SU# and WBS blanks and Nulls the other
        ' way round from its stock record.
        Count(9, "M4", "BIN4", Nothing, "", "05/02/2024 10:10:00")
        Count(1, "MX", "BIN9", "", "", "05/02/2024 10:15:00")
    End Sub

    ''' <summary>Shows the form (its Load runs, as on Form1's button), lets the grid paint, and
    ''' gives each grid row's recordid with its SumOfquantity and row colour.</summary>
    Private Shared Function ShownGrid(frm As Form, grid As DataGridView) As Dictionary(Of String, Tuple(Of Object, Color))
        frm.Show()
        Try
            ' Paints and pumps messages for up to 10 seconds, until no row's BackColor is still
            ' empty (not yet coloured); on timeout the rows are read anyway, and the colour checks
            ' then fail.
            Dim until As DateTime = DateTime.Now.AddSeconds(10)
            Do
                frm.Refresh()
                Application.DoEvents()
            Loop While DateTime.Now < until AndAlso
                grid.Rows.Cast(Of DataGridViewRow)().Any(Function(r) r.DefaultCellStyle.BackColor.IsEmpty)
            Dim result As New Dictionary(Of String, Tuple(Of Object, Color))
            For Each r As DataGridViewRow In grid.Rows
                Dim id As Object = r.Cells("RecordidDataGridViewTextBoxColumn").Value
                ' A row with no recordid (a count on no stock record) is keyed "none"; a second
                ' such row would make Add throw on the duplicate key.
                Dim key As String = If(id Is Nothing OrElse id Is DBNull.Value, "none", id.ToString)
                result.Add(key, Tuple.Create(r.Cells("SumOfquantityDataGridViewTextBoxColumn").Value, r.DefaultCellStyle.BackColor))
            Next
            Return result
        Finally
            ' The form closes even when reading a cell throws.
            frm.Close()
        End Try
    End Function

    Private Shared Sub AssertRow(rows As Dictionary(Of String, Tuple(Of Object, Color)), key As String, sum As Object, colour As Color)
        Assert.True(rows.ContainsKey(key), "no grid row " & key)
        ' Nothing means the sum must be DBNull (not counted); otherwise both sides compare as
        ' Double, so the column's numeric type does not matter.
        If sum Is Nothing Then
            Assert.Equal(DBNull.Value, rows(key).Item1)
        Else
            Assert.Equal(CDbl(sum), CDbl(rows(key).Item1))
        End If
        ' Colours are compared by ARGB because LightPink, a named colour, is not Equal to a Color
        ' built from the same ARGB values.
        Assert.Equal(colour.ToArgb(), rows(key).Item2.ToArgb())
    End Sub

    <Fact>
    Public Sub BookToFloorListsEachQueuedRecordWithItsCounts()
        MakeSet()
        Dim frm As New Form7_B2F_Reconciliation(New Form1())
        TestDb.Run(frm, "Form7_B2F_Reconciliation_Load", frm, EventArgs.Empty)

        Dim table As DataTable = frm._MLT_2_beDataSet.Tables("qry_book_to_floor_3")
        ' Only queued records appear: 4 is counted but not queued, and MX is on no record; the ids
        ' are sorted because the table's order is not checked.
        Assert.Equal({1, 2, 3}, table.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("recordid"))).OrderBy(Function(i) i).ToArray())
        Dim one As DataRow = table.Select("recordid = 1")(0)
        Assert.Equal(5.0, CDbl(one("SumOfquantity")))
        ' M1's last timestamp is that of the count entered last (09:00 on 05/01), not the later
        ' clock time, so Last follows insertion order.
        Assert.Equal("05/01/2024 09:00:00", one("LastOfscan_timestamp"))
        Assert.Equal("M1", one("Material"))
        Assert.Equal("Desc M1", one("Material Description"))
        Assert.Equal(5.0, CDbl(one("Available stock")))
        Dim three As DataRow = table.Select("recordid = 3")(0)
        ' Record 3 has no count, so its sum and last timestamp come out Null rather than the row
        ' being dropped.
        Assert.True(three.IsNull("SumOfquantity"))
        Assert.True(three.IsNull("LastOfscan_timestamp"))

        Dim rows = ShownGrid(frm, frm.DataGridView1)
        Assert.Equal(3, rows.Count)
        AssertRow(rows, "1", 5, Green)        ' counted right (blank SU# against Null)
        AssertRow(rows, "2", 6, Pink)         ' counted wrong
        AssertRow(rows, "3", Nothing, Pink)   ' not counted
    End Sub

    <Fact>
    Public Sub FloorToBookListsEachCountedItemWithItsStockRecord()
        MakeSet()
        Dim frm As New Form8_F2B_Reconciliation(New Form1())
        TestDb.Run(frm, "Form8_F2B_Reconciliation_Load", frm, EventArgs.Empty)

        Dim table As DataTable = frm._MLT_2_beDataSet.Tables("qry_floor_to_book")
        ' One row per counted item: M1's two counts fall in one row, then M2, M4 and MX.
        Assert.Equal(4, table.Rows.Count)
        ' The count on no stock record is found by its Null recordid, and it has no available
        ' stock.
        Dim stray As DataRow = table.Select("recordid IS NULL")(0)
        Assert.Equal("MX", stray("Material"))
        Assert.Equal(1.0, CDbl(stray("SumOfquantity")))
        Assert.True(stray.IsNull("Available stock"))
        Dim two As DataRow = table.Select("recordid = 2")(0)
        ' theWBS and theSerialNbr carry the WBS and SU# of the matched record.
        Assert.Equal("P-1", two("theWBS"))
        Assert.Equal("SU2", two("theSerialNbr"))
        Assert.Equal(7.0, CDbl(two("Available stock")))
        Assert.Equal("05/02/2024 10:05:00", two("LastOfscan_timestamp"))
        Assert.Equal("05/01/2024 09:00:00", table.Select("recordid = 1")(0)("LastOfscan_timestamp"))

        ' Printed on pages that hold one row each, each of the four rows takes one page.
        frm.Show()
        Dim pages As Integer = 0
        Dim page As PrintPageEventArgs
        Using sheet As New Bitmap(1100, 850)
            Do
                Using g As Graphics = Graphics.FromImage(sheet)
                    ' The margin rectangle is 1 pixel tall; each call gets new event args, so the
                    ' form has to carry its printed-row position from one call to the next, and
                    ' the cap of 10 stops a handler that never clears HasMorePages.
                    page = New PrintPageEventArgs(g, New Rectangle(0, 0, 1100, 1), New Rectangle(0, 0, 1100, 850), New PageSettings())
                    TestDb.Run(frm, "PrintDocument1_PrintPage", frm, page)
                End Using
                pages += 1
            Loop While page.HasMorePages AndAlso pages < 10
        End Using
        Assert.Equal(4, pages)

        Dim rows = ShownGrid(frm, frm.DataGridView1)
        Assert.Equal(4, rows.Count)
        AssertRow(rows, "1", 5, Green)
        AssertRow(rows, "2", 6, Pink)
        AssertRow(rows, "4", 9, Green)        ' on a stock record that is not queued
        AssertRow(rows, "none", 1, Pink)      ' on no stock record
    End Sub

    Private Shared Function Summary() As Form9_Summary
        Dim frm As New Form9_Summary(New Form1())
        TestDb.Run(frm, "Form9_Summary_Load", frm, EventArgs.Empty)
        Return frm
    End Function

    <Fact>
    Public Sub SummaryFiguresAgreeWithAHandCount()
        MakeSet()
        Using frm As Form9_Summary = Summary()
            ' 5 counted items, but M1's two counts make one, hence 4.
            Assert.Equal("4", frm.InventoryCounts.Text)   ' M1, M2, M4, MX
            Assert.Equal("3", frm.QueueCount.Text)
            Assert.Equal("2", frm.LAPCount.Text)          ' 1 and 2 counted
            Assert.Equal("1", frm.Type1.Text)             ' 3 not counted
            Assert.Equal("1", frm.Type2.Text)             ' MX
            Assert.Equal("1", frm.InventoryMatches_textbox.Text)
            ' The percentages agree with the figures above: 33.3% is 1 of 3, 66.7% is 2 of 3, and
            ' 50.0% is 1 of 2.
            Assert.Equal("33.3%", frm.InventoryAccuracy_textbox.Text)
            Assert.Equal("66.7%", frm.LAPValidity.Text)
            Assert.Equal("50.0%", frm.LAPValidity2.Text)
            Assert.Equal("50.0%", frm.LAPValidity3.Text)
        End Using

        ' an empty queue with one stray count
        TestDb.Fresh()
        Count(1, "MX", "BIN9", "", "", "05/02/2024 10:15:00")
        Using frm As Form9_Summary = Summary()
            Assert.Equal("1", frm.InventoryCounts.Text)
            Assert.Equal("0", frm.QueueCount.Text)
            Assert.Equal("0", frm.LAPCount.Text)
            Assert.Equal("0", frm.Type1.Text)
            Assert.Equal("1", frm.Type2.Text)
            Assert.Equal("0", frm.InventoryMatches_textbox.Text)
            ' With nothing queued there is nothing to divide by; the texts are compared exactly,
            ' so "0%" against LAPValidity3's "0.0%" is part of the check.
            Assert.Equal("0%", frm.InventoryAccuracy_textbox.Text)
            Assert.Equal("0%", frm.LAPValidity.Text)
            Assert.Equal("0%", frm.LAPValidity2.Text)
            Assert.Equal("0.0%", frm.LAPValidity3.Text)
        End Using

        ' nothing at all
        TestDb.Fresh()
        ' Empty tables throughout: the load must still fill the figures without failing on zero
        ' counts.
        Using frm As Form9_Summary = Summary()
            Assert.Equal("0", frm.InventoryCounts.Text)
            Assert.Equal("0", frm.QueueCount.Text)
            Assert.Equal("0", frm.Type2.Text)
            Assert.Equal("0%", frm.InventoryAccuracy_textbox.Text)
            Assert.Equal("0%", frm.LAPValidity3.Text)
        End Using
    End Sub

End Class
