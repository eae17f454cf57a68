Imports System.ComponentModel
Imports MLT2_VB

''' <summary>
''' Sends one statement through the program's own OleDb classes (the Jet stand-in compiled into the
''' program), for the statements that sit inside a handler between a prompt or file dialog and a
''' message box, where the handler itself cannot be run. The types are reached through the program
''' assembly because System.Data has the same names.
''' </summary>
Friend Module ProgramSql

    ''' <summary>
    ''' Every member here is called late-bound on Object, which needs Option Strict Off. The
    ''' connection string is the program's own MLT_2_beConnectionString setting, so the statement
    ''' reaches the same database the forms read.
    ''' </summary>
    Sub Exec(sql As String)
        Dim program As Reflection.Assembly = GetType(Form1).Assembly
        Dim settings As Object = program.GetType("MLT2_VB.Settings", True).GetProperty("Default").GetValue(Nothing)
        Dim conn As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection", True), settings.MLT_2_beConnectionString)
        Dim cmd As Object = conn.CreateCommand()
        ' Open sits before the Try, so a failed Open has nothing to close. Once the connection is
        ' open, Finally closes it even when the statement throws, and the exception still reaches
        ' the caller, which is what Assert.ThrowsAny in ExcelTests checks.
        cmd.Connection.Open()
        Try
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>A stock record; the columns left out stay Null.</summary>
    Sub Stock(recordid As Integer, material As String, bin As String, Optional available As Double = 1)
        ' The question marks are filled in order by recordid, material, bin and available. Plant
        ' 1000, location 0001, batch B1, unit EA and group G are fixed, so every stock record here
        ' carries Group G, which later tests read back.
        TestDb.Exec("INSERT INTO LX02 (RecordID, Material, Plant, [Storage Location], Batch, [Storage Bin], [Available stock], " &
                    "[Base Unit of Measure], [Material Description], [Group]) VALUES (?, ?, '1000', '0001', 'B1', ?, ?, 'EA', 'Widget', 'G')",
                    recordid, material, bin, available)
    End Sub

    ''' <summary>A few materials in three bins: RecordIDs 1 to 5.</summary>
    Sub SomeStock()
        ' The filter tests count on this layout: A-01 holds records 1 and 3, A-02 holds 2 and 5,
        ' and B-07 holds 4. MAT-1 matches records 1 and 2 (MAT-100), while MAT-2 matches records 3
        ' and 5 (MAT-200, MAT-210).
        Stock(1, "MAT-100", "A-01")
        Stock(2, "MAT-100", "A-02")
        Stock(3, "MAT-200", "A-01")
        Stock(4, "MAT-300", "B-07")
        Stock(5, "MAT-210", "A-02")
    End Sub

    Function Count(table As String) As Integer
        ' The table name is concatenated into the text, so only the fixed table names the tests
        ' pass belong here. Rows(0)(0) is the single count cell.
        Return CInt(TestDb.Query("SELECT COUNT(*) FROM " & table).Rows(0)(0))
    End Function

    ''' <summary>What each grid row shows as Material and Storage Bin, as "material bin".</summary>
    Function Shown(grid As DataGridView) As String()
        ' Cells are found by the designer's column names, not by position. Because & turns an
        ' empty cell into empty text, such a row shows only its other value next to the space.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("MaterialDataGridViewTextBoxColumn").Value & " " &
                                                                   r.Cells("StorageBinDataGridViewTextBoxColumn").Value)).ToArray()
    End Function

    ''' <summary>Selects the grid rows whose cell 0 (the hidden RecordID) is one of ids.</summary>
    Sub SelectRows(grid As DataGridView, ParamArray ids() As Integer)
        ' Clearing first makes the selection exactly the listed ids. The new-row placeholder holds
        ' no record, so it is skipped before its cell 0 is converted.
        grid.ClearSelection()
        For Each row As DataGridViewRow In grid.Rows
            If row.IsNewRow Then Continue For
            If Array.IndexOf(ids, CInt(row.Cells(0).Value)) >= 0 Then row.Selected = True
        Next
    End Sub

End Module

''' <summary>Form1's database jobs: the Clear buttons, Refresh, print settings and the random
''' sample, each on a database of the test's own.</summary>
Public Class Form1DatabaseTests

    ' Button10's statement as it sends it for a sample size of n.
    Private Shared Function Button10Insert(n As Integer) As String
        ' Only n changes between calls. TOP n keeps the first n rows in the order
        ' qryRandomizedPopulation2 returns them, and TopN_TakesTheFirstNRecordsInRandomOrder shows
        ' that this order follows the values in LX02_Randomizer.
        Return "INSERT INTO Samples2 ( RecordID, Material, Plant, [Storage Location], [Stock Category], Batch, [Special Stock], [Special Stock Number], [Material Description], [Storage Type], [Storage Bin], [Available stock], [Base Unit of Measure], [Storage Unit], [SLED/BBD], [Group] ) SELECT top " & n & " qryRandomizedPopulation2.RecordID, qryRandomizedPopulation2.Material, qryRandomizedPopulation2.Plant, qryRandomizedPopulation2.[Storage Location], qryRandomizedPopulation2.[Stock Category], qryRandomizedPopulation2.Batch, qryRandomizedPopulation2.[Special Stock], qryRandomizedPopulation2.[Special Stock Number], qryRandomizedPopulation2.[Material Description], qryRandomizedPopulation2.[Storage Type], qryRandomizedPopulation2.[Storage Bin], qryRandomizedPopulation2.[Available stock], qryRandomizedPopulation2.[Base Unit of Measure], qryRandomizedPopulation2.[Storage Unit], qryRandomizedPopulation2.[SLED/BBD], qryRandomizedPopulation2.Group FROM qryRandomizedPopulation2"
    End Function

    ''' <summary>
    ''' The three tables are emptied one at a time with a counter refresh after each. Each step's
    ''' asserts therefore show only that table empty while the others keep their one row.
    ''' </summary>
    <Fact>
    Public Sub ClearButtons_EmptyTheirTableAndTheCounters()
        TestDb.Fresh()
        SomeStock()
        ' Queueitem returns 0 when it queues a record. Record 1 goes into Samples2 here so that
        ' the queue still counts 1 after the stock is deleted, showing that the stock delete
        ' leaves the queue alone.
        Assert.Equal(0, Module1.Queueitem("1"))
        TestDb.Exec("INSERT INTO Scanned (Material, quantity) VALUES ('MAT-100', 2)")
        ' SampleSize starts at 5 so that the 0 checked at the end shows the value was rewritten
        ' during the test.
        TestDb.Exec("UPDATE Globals SET SampleSize = 5")
        Using frm As New Form1()
            frm.TextBox8.Text = "0.95"
            frm.TextBox9.Text = "0.05"
            frm.TextBox10.Text = "0.5"
            frm.TextBox11.Text = "0.01"
            ' Button4, Button5 and Button6 below their "Are you sure" prompts.
            frm.LX02TableAdapter1.DeleteQuery_lx02()
            TestDb.Run(frm, "Updatecounters")
            TestDb.Run(frm, "updatestatisticalsample")
            Assert.Equal("0", frm.TextBox1.Text)
            Assert.Equal("0", frm.TextBox7.Text)
            Assert.Equal("1", frm.TextBox2.Text)

            frm.Samples2TableAdapter1.DeleteQuery_Samples2()
            TestDb.Run(frm, "Updatecounters")
            Assert.Equal("0", frm.TextBox2.Text)
            Assert.Equal("1", frm.TextBox3.Text)

            frm.ScannedTableAdapter1.DeleteQuery_Scanned()
            TestDb.Run(frm, "Updatecounters")
            Assert.Equal("0", frm.TextBox3.Text)
        End Using
        Assert.Equal(0, Count("LX02") + Count("Samples2") + Count("Scanned"))
        ' The literal is 0L because the column comes back as a Long; a boxed Integer 0 would not
        ' equal it.
        Assert.Equal(0L, TestDb.Query("SELECT SampleSize FROM Globals").Rows(0)(0))
    End Sub

    ''' <summary>
    ''' Rows inserted straight into the database after the first click show only once Button7 is
    ''' clicked again: 5 stock records, an empty queue and 1 scanned row.
    ''' </summary>
    <Fact>
    Public Sub Refresh_ShowsRowsAddedSinceTheLastCount()
        TestDb.Fresh()
        Using frm As New Form1()
            TestDb.Run(frm, "Button7_Click", frm, EventArgs.Empty)
            Assert.Equal("0", frm.TextBox1.Text)
            SomeStock()
            TestDb.Exec("INSERT INTO Scanned (Material, quantity) VALUES ('MAT-100', 2)")
            TestDb.Run(frm, "Button7_Click", frm, EventArgs.Empty)
            Assert.Equal("5", frm.TextBox1.Text)
            Assert.Equal("0", frm.TextBox2.Text)
            Assert.Equal("1", frm.TextBox3.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Choosing the second label size and validating both offsets writes them to Globals. One
    ''' CancelEventArgs serves both checks, so Cancel still being False means neither check refused
    ''' its value.
    ''' </summary>
    <Fact>
    Public Sub LabelSizeAndOffsets_AreSavedAndShownAfterARestart()
        TestDb.Fresh()
        Using frm As New Form1()
            TestDb.Run(frm, "Form1_Load", frm, EventArgs.Empty)
            frm.RadioButton2.Checked = True
            TestDb.Run(frm, "RadioButton2_Click", frm, EventArgs.Empty)
            frm.TextBox4.Text = "12"
            frm.TextBox5.Text = "-7"
            Dim e As New CancelEventArgs()
            TestDb.Run(frm, "TextBox4_Validating", frm.TextBox4, e)
            TestDb.Run(frm, "TextBox5_Validating", frm.TextBox5, e)
            Assert.False(e.Cancel)
        End Using
        Dim saved As DataRow = TestDb.Query("SELECT Labelsize, XOffset, YOffset FROM Globals").Rows(0)
        ' The stored row reads back as Longs: size 2 from RadioButton2, and the offsets 12 and -7
        ' as typed, with the negative sign kept.
        Assert.Equal(New Object() {2L, 12L, -7L}, saved.ItemArray)

        ' A second Form1, starting from nothing but the database, must restore the radio button
        ' and both offsets.
        Using again As New Form1()
            ' Load and Shown run as at a start.
            again.Show()
            ' DoEvents pumps the queued messages so the Load and Shown handlers have run before
            ' the tab switch and the asserts.
            Application.DoEvents()
            ' The offsets are on the Print Config page.
            again.TabControl1.SelectedTab = again.TabPage2
            Application.DoEvents()
            Assert.True(again.RadioButton2.Checked)
            Assert.Equal("12", again.TextBox4.Text)
            Assert.Equal("-7", again.TextBox5.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Twenty records are spread over BIN-0, BIN-1 and BIN-2 (i Mod 3). Record 4 is queued
    ''' beforehand so that the empty-the-queue step is tested against a non-empty queue.
    ''' </summary>
    <Fact>
    Public Sub QueueRandomSamples_QueuesExactlyTheSampleSizeOfDistinctStockRecords()
        TestDb.Fresh()
        For i As Integer = 1 To 20
            Stock(i, "MAT-" & i, "BIN-" & (i Mod 3))
        Next
        Assert.Equal(0, Module1.Queueitem("4"))
        Using frm As New Form1()
            TestDb.Run(frm, "Updatecounters")
            frm.TextBox7.Text = "7"
            ' Button10 below its "Are you sure" prompt: empty the queue, randomize, take the first n.
            frm.Samples2TableAdapter1.DeleteQuery_Samples2()
            ' RandomizeLX02 fills LX02_Randomizer with one row per stock record, 20 here, which
            ' the statement then reads through qryRandomizedPopulation2.
            Module1.RandomizeLX02(frm)
            ProgramSql.Exec(Button10Insert(CInt(frm.TextBox7.Text)))
            TestDb.Run(frm, "Updatecounters")
            Assert.Equal("7", frm.TextBox2.Text)
        End Using
        Assert.Equal(20, Count("LX02_Randomizer"))
        ' The join keeps only queued rows whose RecordID, Material and bin match a stock record,
        ' and DISTINCT collapses repeats. So 7 rows means seven different, correctly copied
        ' records were queued.
        Dim queued As DataTable = TestDb.Query("SELECT DISTINCT Samples2.RecordID FROM Samples2 JOIN LX02 ON LX02.RecordID = Samples2.RecordID " &
                                               "AND LX02.Material = Samples2.Material AND LX02.[Storage Bin] = Samples2.[Storage Bin]")
        Assert.Equal(7, queued.Rows.Count)
    End Sub

    ''' <summary>
    ''' LX02_Randomizer is filled by hand instead of by RandomizeLX02, so the order of the records
    ''' is known.
    ''' </summary>
    <Fact>
    Public Sub TopN_TakesTheFirstNRecordsInRandomOrder()
        TestDb.Fresh()
        For i As Integer = 1 To 6
            Stock(i, "MAT-" & i, "A-01")
        Next
        For Each pair As Double() In {New Double() {1, 0.9}, New Double() {2, 0.3}, New Double() {3, 0.5},
                                      New Double() {4, 0.1}, New Double() {5, 0.7}, New Double() {6, 0.2}}
            ' VALUES with no column list fills LX02_Randomizer's columns in table order: RecordID
            ' first, then the random value.
            TestDb.Exec("INSERT INTO LX02_Randomizer VALUES (?, ?)", CInt(pair(0)), pair(1))
        Next
        ' Trace for n = 3: sorted ascending by random value, the records run 4 (0.1), 6 (0.2), 2
        ' (0.3), 3 (0.5), 5 (0.7), 1 (0.9). TOP 3 takes 4, 6 and 2, which read back by RecordID as
        ' 2, 4, 6.
        ProgramSql.Exec(Button10Insert(3))
        Dim ids As DataTable = TestDb.Query("SELECT RecordID, [Group] FROM Samples2 ORDER BY RecordID")
        Assert.Equal(New Object() {2L, 4L, 6L}, ids.Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        ' G confirms that the Group column is copied along with the rest.
        Assert.Equal("G", ids.Rows(0)(1))
    End Sub

End Class

''' <summary>View Stock Records (Form2): the list, its filters and Queue Selected.</summary>
Public Class ViewStockTests

    ''' <summary>
    ''' TextBox1 filters by material text and TextBox2 by bin, and the two combine: MAT-2 leaves
    ''' records 3 and 5, and adding A-02 leaves only record 5.
    ''' </summary>
    <Fact>
    Public Sub ListFiltersAndDoubleClickFilter()
        TestDb.Fresh()
        SomeStock()
        Dim frm As New Form2(New Form1())
        frm.Show()
        Try
            Assert.Equal(5, frm.LX02BindingSource.Count)
            frm.TextBox1.Text = "MAT-2"
            Assert.Equal(2, frm.LX02BindingSource.Count)
            frm.TextBox2.Text = "A-02"
            Assert.Equal(1, frm.LX02BindingSource.Count)
            TestDb.Run(frm, "ClearFilterButton_Click", frm, EventArgs.Empty)
            Assert.Equal(5, frm.LX02BindingSource.Count)

            ' Double-clicking a bin copies it into the bin filter.
            Dim row As Integer = frm.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = 4).Index
            TestDb.Run(frm, "DataGridView1_CellContentDoubleClick", frm.DataGridView1, New DataGridViewCellEventArgs(2, row))
            Assert.Equal("B-07", frm.TextBox2.Text)
            Assert.Equal(1, frm.LX02BindingSource.Count)
            ' Double-clicking the column header (row -1) copies nothing.
            TestDb.Run(frm, "DataGridView1_CellContentDoubleClick", frm.DataGridView1, New DataGridViewCellEventArgs(1, -1))
            ' TextBox1 still being empty shows that the header double-click put nothing into the
            ' material filter.
            Assert.Equal("", frm.TextBox1.Text)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Queueitem returns 0 for each newly queued record and 1 for one already in Samples2. So
    ''' record 4 is refused the second time, and the queue keeps two rows.
    ''' </summary>
    <Fact>
    Public Sub QueueSelected_QueuesTheRowsAndRefusesADuplicate()
        TestDb.Fresh()
        SomeStock()
        Dim frm As New Form2(New Form1())
        frm.Show()
        Try
            SelectRows(frm.DataGridView1, 2, 4)
            ' Button3's loop, below which it reports the counts in a message box.
            Dim results As New List(Of Integer)
            For Each row As DataGridViewRow In frm.DataGridView1.SelectedRows
                results.Add(Module1.Queueitem(row.Cells(0).Value.ToString))
            Next
            Assert.Equal({0, 0}, results)
        Finally
            frm.Close()
        End Try
        Assert.Equal(1, Module1.Queueitem("4"))
        Dim queued As DataTable = TestDb.Query("SELECT RecordID, Material, [Storage Bin], [Available stock], [Group] FROM Samples2 ORDER BY RecordID")
        Assert.Equal(2, queued.Rows.Count)
        ' Queued values mirror the stock record: RecordID as a Long, Available stock as the 1.0
        ' default that Stock inserts, and Group G.
        Assert.Equal(New Object() {2L, "MAT-100", "A-02", 1.0, "G"}, queued.Rows(0).ItemArray)
        Assert.Equal(4L, queued.Rows(1)(0))
    End Sub

End Class

''' <summary>View Inventory Queue (Form3): filters and Remove Selected.</summary>
Public Class ViewQueueTests

    ''' <summary>
    ''' All five records are queued first. MAT-1 then leaves records 1 and 2, and A-02 leaves record
    ''' 2. Removing 1 and 3 leaves 2, 4 and 5, and removing 4 then leaves 2 and 5.
    ''' </summary>
    <Fact>
    Public Sub FiltersAndRemoveSelected()
        TestDb.Fresh()
        SomeStock()
        For i As Integer = 1 To 5
            Assert.Equal(0, Module1.Queueitem(i.ToString))
        Next
        Dim main As New Form1()
        TestDb.Run(main, "Button11_Click", main, EventArgs.Empty)
        ' Button11 shows Form3 without waiting, so the window is found among the open forms.
        ' Single fails unless exactly one Form3 is open.
        Dim frm As Form3 = Application.OpenForms.OfType(Of Form3).Single()
        Try
            Assert.Equal(5, frm.Samples2BindingSource.Count)
            frm.TextBox1.Text = "MAT-1"
            Assert.Equal(2, frm.Samples2BindingSource.Count)
            frm.TextBox2.Text = "A-02"
            Assert.Equal(1, frm.Samples2BindingSource.Count)
            TestDb.Run(frm, "ClearFilterButton_Click", frm, EventArgs.Empty)

            SelectRows(frm.DataGridView1, 1, 3)
            frm.Button1.PerformClick()
            Assert.Equal(3, frm.Samples2BindingSource.Count)
            ' The window rebuilds its grid: it shows the remaining rows, and they can be removed.
            Assert.Equal({"MAT-100 A-02", "MAT-300 B-07", "MAT-210 A-02"}, Shown(frm.DataGridView1))
            SelectRows(frm.DataGridView1, 4)
            frm.Button1.PerformClick()
            Assert.Equal({"MAT-100 A-02", "MAT-210 A-02"}, Shown(frm.DataGridView1))
        Finally
            frm.Close()
        End Try
        ' The main window's queue counter shows the two rows left after the removals.
        Assert.Equal("2", main.TextBox2.Text)
        Dim left As DataTable = TestDb.Query("SELECT RecordID FROM Samples2 ORDER BY RecordID")
        Assert.Equal(New Object() {2L, 5L}, left.Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
    End Sub

End Class

''' <summary>View Scanned Items (Form5) and its edit window (Form6_edit_scanned).</summary>
Public Class ViewScannedTests

    ''' <summary>
    ''' su and wbs are Object so that DBNull.Value can be passed for a Null. Every row gets the same
    ''' timestamp text and the user counter, which EditWindow's clause must match.
    ''' </summary>
    Private Shared Sub Counted(material As String, bin As String, quantity As Integer, su As Object, wbs As Object)
        TestDb.Exec("INSERT INTO Scanned (quantity, Material, [Storage Bin], Plant, [Storage Location], Batch, [Storage Unit], " &
                    "[Special Stock Number], scan_timestamp, CurrentUser, Remarks) VALUES (?, ?, ?, '1000', '0001', 'B1', ?, ?, '1/2/2024 10:11:12 AM', 'counter', '')",
                    quantity, material, bin, su, wbs)
    End Sub

    Private Shared Function Scanned() As DataTable
        Return TestDb.Query("SELECT * FROM Scanned ORDER BY RecordID")
    End Function

    ''' <summary>Form5's Edit Selected for one grid row, below its ShowDialog: the window made with
    ''' the row's WHERE clause, as Form5 builds it, and filled as when it is shown.</summary>
    Private Shared Function EditWindow(frm As Form5, recordid As Integer) As Form6_edit_scanned
        SelectRows(frm.DataGridView1, recordid)
        Dim row As DataGridViewRow = frm.DataGridView1.SelectedRows(0)
        ' Cells 10 and 11 supply the timestamp and user. The clause matches a row only when their
        ' text equals the stored values, along with the RecordID.
        Dim where As String = " (recordid=" + row.Cells(0).Value.ToString + ") AND " _
                + "(scan_timestamp='" + row.Cells(10).Value.ToString + "') AND " _
                + "(Currentuser='" + row.Cells(11).Value.ToString + "')"
        Dim edit As New Form6_edit_scanned(where)
        ' Running the Shown handler fills the boxes from the matched record without opening the
        ' window.
        TestDb.Run(edit, "Form6_edit_scanned_Shown", edit, EventArgs.Empty)
        Return edit
    End Function

    ''' <summary>
    ''' MAT-1 leaves the two MAT-100 rows, and A-02 then leaves only row 2. Deleting row 2 and then
    ''' row 1 leaves row 3, and the main window's Scanned counter follows.
    ''' </summary>
    <Fact>
    Public Sub FiltersAndDeleteSelected()
        TestDb.Fresh()
        Counted("MAT-100", "A-01", 3, DBNull.Value, DBNull.Value)
        Counted("MAT-100", "A-02", 4, DBNull.Value, DBNull.Value)
        Counted("MAT-200", "A-01", 5, DBNull.Value, DBNull.Value)
        Dim main As New Form1()
        TestDb.Run(main, "Button18_Click", main, EventArgs.Empty)
        Dim frm As Form5 = Application.OpenForms.OfType(Of Form5).Single()
        Try
            Assert.Equal(3, frm.ScannedBindingSource.Count)
            frm.TextBox1.Text = "MAT-1"
            Assert.Equal(2, frm.ScannedBindingSource.Count)
            frm.TextBox2.Text = "A-02"
            Assert.Equal(1, frm.ScannedBindingSource.Count)
            TestDb.Run(frm, "ClearFilterButton_Click", frm, EventArgs.Empty)
            Assert.Equal(3, frm.ScannedBindingSource.Count)

            SelectRows(frm.DataGridView1, 2)
            frm.Button3.PerformClick()
            Assert.Equal(2, frm.ScannedBindingSource.Count)
            ' The window rebuilds its grid: it shows the remaining rows, and they can be deleted.
            Assert.Equal({"MAT-100 A-01", "MAT-200 A-01"}, Shown(frm.DataGridView1))
            SelectRows(frm.DataGridView1, 1)
            frm.Button3.PerformClick()
            Assert.Equal({"MAT-200 A-01"}, Shown(frm.DataGridView1))
        Finally
            frm.Close()
        End Try
        Assert.Equal("1", main.TextBox3.Text)
        Assert.Equal(New Object() {3L}, Scanned().Rows.Cast(Of DataRow).Select(Function(r) r("RecordID")).ToArray())
    End Sub

    <Fact>
    Public Sub EditSelected_PassesForm6sChecksAndSavesTheEdit()
        TestDb.Fresh()
        Counted("MAT-100", "A-01", 3, "SU-1", "WBS-1")
        Counted("MAT-200", "A-02", 4, DBNull.Value, DBNull.Value)
        Dim frm As New Form5(New Form1())
        frm.Show()
        Try
            Dim edit As Form6_edit_scanned = EditWindow(frm, 2)
            Assert.Equal("MAT-200", edit.TextBox_Material.Text)
            Assert.Equal("4", edit.TextBox_Count.Text)
            Assert.Equal("A-02", edit.TextBox_Bin.Text)
            edit.TextBox_Material.Text = "123456789"
            edit.TextBox_Count.Text = "9"
            edit.TextBox_Bin.Text = "C-03"
            edit.TextBox_Batch.Text = "X7"
            edit.TextBox_Rmks.Text = " recount "
            edit.TextBox_SU.Text = "SU-9"
            ' Each check gets a fresh CancelEventArgs, and the check's name is the assert message,
            ' so a failure says which check refused.
            For Each check As String In {"TextBox_Material_Validating", "TextBox_Count_Validating", "TextBox_Bin_Validating",
                                         "TextBox_Plant_Validating", "TextBox_SLOC_Validating", "TextBox_Batch_Validating"}
                Dim e As New CancelEventArgs()
                TestDb.Run(edit, check, edit, e)
                Assert.False(e.Cancel, check)
            Next
            TestDb.Run(edit, "Button1_Click", edit, EventArgs.Empty)
            Assert.Equal(DialogResult.OK, edit.DialogResult)
        Finally
            frm.Close()
        End Try
        Dim rows As DataTable = Scanned()
        ' Only the record named by the clause changes; row 1 keeps MAT-100.
        Assert.Equal("MAT-100", rows.Rows(0)("Material"))
        Dim r As DataRow = rows.Rows(1)
        Assert.Equal("123456789", r("Material"))
        ' Quantity reads back as the Double 9.0, and the remarks lose their outer spaces. The
        ' untouched WBS stays Null, and CurrentUser becomes the user who saved, replacing counter.
        Assert.Equal(9.0, r("quantity"))
        Assert.Equal("C-03", r("Storage Bin"))
        Assert.Equal("X7", r("Batch"))
        Assert.Equal("recount", r("Remarks"))
        Assert.Equal("SU-9", r("Storage Unit"))
        Assert.True(IsDBNull(r("Special Stock Number")))
        Assert.Equal(Environment.UserName, r("CurrentUser"))
    End Sub

    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, and ShowDialog keeps that thread's messages
    ''' running. So the timer can act as the user inside the modal window while PerformClick waits.
    ''' </summary>
    <Fact>
    Public Sub EditSelected_SavesFromTheEditWindowAndDisposesIt()
        TestDb.Fresh()
        Counted("123456789", "A-01", 3, DBNull.Value, DBNull.Value)
        Dim main As New Form1()
        TestDb.Run(main, "Button18_Click", main, EventArgs.Empty)
        Dim frm As Form5 = Application.OpenForms.OfType(Of Form5).Single()
        Dim edit As Form6_edit_scanned = Nothing
        ' The user in the edit window that Form5 shows modally: a new count, then Save.
        Dim user As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler user.Tick, Sub()
                                  edit = Application.OpenForms.OfType(Of Form6_edit_scanned).SingleOrDefault()
                                  ' Ticks before the modal window appears do nothing; Stop limits
                                  ' the typing and the click to a single run.
                                  If edit Is Nothing OrElse Not edit.Visible Then Return
                                  user.Stop()
                                  edit.TextBox_Count.Text = "7"
                                  edit.Button1.PerformClick()
                              End Sub
        Try
            SelectRows(frm.DataGridView1, 1)
            user.Start()
            frm.Button1.PerformClick()
            ' By the time PerformClick returns, the dialog has closed and Form5's grid already
            ' shows the new count.
            Assert.Equal(7.0, frm.DataGridView1.Rows(0).Cells("QuantityDataGridViewTextBoxColumn").Value)
        Finally
            user.Dispose()
            frm.Close()
        End Try
        ' Left to the finalizer, Mono lays its owner out on the finalizer thread, which can end the program.
        Assert.True(edit.IsDisposed)
        Assert.Equal(7.0, Scanned().Rows(0)("quantity"))
    End Sub

    ''' <summary>
    ''' A storage unit of only a space and an empty WBS both end as Null, so whitespace counts as
    ''' blank. The material is not touched.
    ''' </summary>
    <Fact>
    Public Sub Edit_BlankedStorageUnitAndWbs_BecomeNull()
        TestDb.Fresh()
        Counted("MAT-100", "A-01", 3, "SU-1", "WBS-1")
        Dim frm As New Form5(New Form1())
        frm.Show()
        Try
            Dim edit As Form6_edit_scanned = EditWindow(frm, 1)
            Assert.Equal("SU-1", edit.TextBox_SU.Text)
            Assert.Equal("WBS-1", edit.TextBox_WBS.Text)
            edit.TextBox_SU.Text = " "
            edit.TextBox_WBS.Text = ""
            TestDb.Run(edit, "Button1_Click", edit, EventArgs.Empty)
        Finally
            frm.Close()
        End Try
        Dim r As DataRow = Scanned().Rows(0)
        Assert.True(IsDBNull(r("Storage Unit")))
        Assert.True(IsDBNull(r("Special Stock Number")))
        Assert.Equal("MAT-100", r("Material"))
    End Sub

End Class
