Imports System.IO
Imports MLT2_VB
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

''' <summary>
''' Export and import of stock and scanned records (Buttons 3, 1, 16, 17). Each handler sends its
''' statement between a file dialog and a message box, so the tests send that statement for the
''' chosen file through the program's OleDb classes and run the handler's other steps themselves.
''' </summary>
Public Class ExcelTests

    ''' <summary>
    ''' Exports by SELECT INTO an Excel 8.0 target in brackets: newtable becomes the sheet name in
    ''' xlsfile, and the source may be a table or a query such as qryLX02.
    ''' </summary>
    Private Shared Function ExportSql(xlsfile As String, newtable As String, oldtable As String) As String
        Return "SELECT * INTO [Excel 8.0;DATABASE=" & xlsfile & "].[" & newtable & "] FROM [" & oldtable & "]"
    End Function

    ' Button1's statement: the DEMO tier reads only A1:AA11.
    Private Shared Function ImportStockSql(myfile As String, demo As Boolean) As String
        ' A1:AA11 is the header row plus rows 2 to 11, so at most ten records over 27 columns are
        ' read. Of 15 exported records, the first ten come back.
        If demo Then Return "INSERT INTO LX02 SELECT * FROM [Excel 8.0;HDR=YES;DATABASE=" & myfile & "].[LX02$A1:AA11]"
        Return "INSERT INTO LX02 SELECT * FROM [Excel 8.0;HDR=YES;DATABASE=" & myfile & "].[LX02]"
    End Function

    Private Shared Function ImportScannedSql(myfile As String) As String
        ' HDR=YES makes the first sheet row the column names, and the insert fills the table by
        ' those names, as the hand-made sheet shows.
        Return "INSERT INTO Scanned SELECT * FROM [Excel 8.0;HDR=YES;DATABASE=" & myfile & "].[Scanned]"
    End Function

    Private Shared Function Rows(sql As String) As List(Of Object())
        ' Whole rows come back as ItemArray lists, so Assert.Equal compares every value in order.
        Return TestDb.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) r.ItemArray).ToList()
    End Function

    <Fact>
    Public Sub ExportStock_ThenImportIntoEmptiedStock_GivesTheSameRowsBack()
        Dim folder As String = TestDb.Fresh()
        SomeStock()
        ' The extra record checks that leading zeros survive as text (000123) and that Null stock
        ' exports as an empty cell.
        TestDb.Exec("INSERT INTO LX02 (Material, [Storage Bin], [Available stock]) VALUES ('000123', 'B-07', NULL)")
        Dim before As List(Of Object()) = Rows("SELECT * FROM qryLX02")
        Dim file As String = Path.Combine(folder, "stock.xls")

        ProgramSql.Exec(ExportSql(file, "LX02", "qryLX02"))

        ' The sheet: a header row of qryLX02's columns, then the records; numbers as numbers,
        ' text as text, Null as an empty cell.
        Using stream As New FileStream(file, FileMode.Open, FileAccess.Read)
            Dim sheet As ISheet = WorkbookFactory.Create(stream).GetSheet("LX02")
            Dim header As IRow = sheet.GetRow(0)
            Dim columns As DataColumnCollection = TestDb.Query("SELECT * FROM qryLX02").Columns
            Assert.Equal(columns.Count, CInt(header.LastCellNum))
            Assert.Equal("Material", header.GetCell(0).StringCellValue)
            Assert.Equal("SSection", header.GetCell(columns.Count - 1).StringCellValue)
            ' LastRowNum is zero-based: the header is at 0 and the six records at 1 to 6, the
            ' sixth being the extra 000123 record.
            Assert.Equal(6, sheet.LastRowNum)
            Dim stock As Integer = columns("Available stock").Ordinal
            Assert.Equal(CellType.Numeric, sheet.GetRow(1).GetCell(stock).CellType)
            Assert.Equal("000123", sheet.GetRow(6).GetCell(0).StringCellValue)
            Dim empty As ICell = sheet.GetRow(6).GetCell(stock)
            Assert.True(empty Is Nothing OrElse empty.CellType = CellType.Blank)
        End Using

        Using frm As New Form1()
            frm.LX02TableAdapter1.DeleteQuery_lx02()
            ProgramSql.Exec(ImportStockSql(file, demo:=False))
            TestDb.Run(frm, "Updatecounters")
            Assert.Equal("6", frm.TextBox1.Text)
        End Using
        ' After the delete and the import, qryLX02 shows exactly the rows it showed before the
        ' export.
        Assert.Equal(before, Rows("SELECT * FROM qryLX02"))
    End Sub

    <Fact>
    Public Sub DemoImport_KeepsTheFirstTenOfFifteenRecords()
        Dim folder As String = TestDb.Fresh()
        For i As Integer = 1 To 15
            Stock(i, "MAT-" & i, "A-0" & (i Mod 3))
        Next
        Dim file As String = Path.Combine(folder, "stock.xls")
        ProgramSql.Exec(ExportSql(file, "LX02", "qryLX02"))

        Using frm As New Form1()
            TestDb.Run(frm, "Form1_Load", frm, EventArgs.Empty)
            ' A fresh database loads in the DEMO tier, which is why the demo form of the import is
            ' the one sent.
            Assert.Equal("DEMO", frm.TextBox16.Text)
            frm.LX02TableAdapter1.DeleteQuery_lx02()
            ProgramSql.Exec(ImportStockSql(file, demo:=True))
            TestDb.Run(frm, "Updatecounters")
            Assert.Equal("10", frm.TextBox1.Text)
        End Using
        Dim materials As List(Of Object()) = Rows("SELECT Material FROM LX02 ORDER BY RecordID")
        ' Records come back in export order, MAT-1 to MAT-10, the ones in sheet rows 2 to 11.
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) "MAT-" & i), materials.Select(Function(r) CStr(r(0))))
    End Sub

    ''' <summary>
    ''' The sheet's columns are out of LX02's order, one header is lower case and only four columns
    ''' exist, yet each value lands in its named column. The material 123456789, written as a
    ''' number, reads back as the text 123456789.
    ''' </summary>
    <Fact>
    Public Sub HandMadeSheet_ImportsByHeaderName()
        Dim folder As String = TestDb.Fresh()
        Dim file As String = Path.Combine(folder, "by hand.xlsx")
        Dim book As New XSSFWorkbook()
        Dim sheet As ISheet = book.CreateSheet("LX02")
        Dim cells As Object()() = {
            New Object() {"Storage Bin", "material", "Available stock", "Plant"},
            New Object() {"A-01", 123456789.0, 4.5, "1000"},
            New Object() {"A-02", "MAT-200", 12.0, "1000"}}
        For r As Integer = 0 To cells.Length - 1
            Dim row As IRow = sheet.CreateRow(r)
            For c As Integer = 0 To cells(r).Length - 1
                ' Doubles become numeric cells and everything else becomes text cells, so the
                ' Material column mixes both types.
                If TypeOf cells(r)(c) Is Double Then
                    row.CreateCell(c).SetCellValue(CDbl(cells(r)(c)))
                Else
                    row.CreateCell(c).SetCellValue(CStr(cells(r)(c)))
                End If
            Next
        Next
        Using stream As New FileStream(file, FileMode.Create)
            book.Write(stream)
        End Using

        ' The demo range A1:AA11 also covers this smaller sheet of three rows and four columns.
        ProgramSql.Exec(ImportStockSql(file, demo:=True))

        Assert.Equal({New Object() {"123456789", "A-01", 4.5, "1000"}, New Object() {"MAT-200", "A-02", 12.0, "1000"}},
                     Rows("SELECT Material, [Storage Bin], [Available stock], Plant FROM LX02 ORDER BY RecordID"))
    End Sub

    <Fact>
    Public Sub ExportScanned_Clear_Import_RestoresThem()
        Dim folder As String = TestDb.Fresh()
        ' The second record has a fractional quantity and no timestamp or user, so the round trip
        ' covers decimals and Nulls.
        TestDb.Exec("INSERT INTO Scanned (quantity, Material, [Storage Bin], Plant, [Storage Unit], scan_timestamp, CurrentUser) " &
                    "VALUES (3, 'MAT-100', 'A-01', '1000', 'SU-1', '1/2/2024 10:11:12 AM', 'counter')")
        TestDb.Exec("INSERT INTO Scanned (quantity, Material, [Storage Bin], Remarks) VALUES (4.5, 'MAT-200', 'A-02', 'loose')")
        Dim before As List(Of Object()) = Rows("SELECT * FROM Scanned ORDER BY RecordID")
        Dim file As String = Path.Combine(folder, "Scanned.xls")

        Using frm As New Form1()
            ' Both buttons are disabled in the DEMO tier; their code is run behind that check.
            TestDb.Run(frm, "Form1_Load", frm, EventArgs.Empty)
            Assert.False(frm.Button16.Enabled)
            Assert.False(frm.Button17.Enabled)

            ProgramSql.Exec(ExportSql(file, "Scanned", "Scanned"))
            frm.ScannedTableAdapter1.DeleteQuery_Scanned()
            TestDb.Run(frm, "Updatecounters")
            Assert.Equal("0", frm.TextBox3.Text)
            ProgramSql.Exec(ImportScannedSql(file))
            TestDb.Run(frm, "Updatecounters")
            Assert.Equal("2", frm.TextBox3.Text)
        End Using
        ' SELECT * includes RecordID, so the import must restore the original RecordIDs as well as
        ' the values.
        Assert.Equal(before, Rows("SELECT * FROM Scanned ORDER BY RecordID"))
    End Sub

    <Fact>
    Public Sub Import_OfAWrongLayout_FailsAndAddsNothing()
        ' The Material header on Sheet1 is ignored because each import reads only its named sheet.
        ' The Scanned import fails on the missing sheet and the LX02 import on the unknown Part
        ' number column, and neither leaves a row behind.
        Dim folder As String = TestDb.Fresh()
        Dim file As String = Path.Combine(folder, "other.xlsx")
        Dim book As New XSSFWorkbook()
        book.CreateSheet("Sheet1").CreateRow(0).CreateCell(0).SetCellValue("Material")
        Dim sheet As ISheet = book.CreateSheet("LX02")
        sheet.CreateRow(0).CreateCell(0).SetCellValue("Part number")
        sheet.CreateRow(1).CreateCell(0).SetCellValue("MAT-1")
        Using stream As New FileStream(file, FileMode.Create)
            book.Write(stream)
        End Using

        ' no Scanned sheet
        Assert.ThrowsAny(Of Exception)(Sub() ProgramSql.Exec(ImportScannedSql(file)))
        ' a header naming a column LX02 lacks
        Assert.ThrowsAny(Of Exception)(Sub() ProgramSql.Exec(ImportStockSql(file, demo:=False)))
        Assert.Equal(0, Count("LX02") + Count("Scanned"))
    End Sub

End Class
