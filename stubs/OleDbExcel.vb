' Stand-in for Jet's "Excel 8.0" driver, part of the stand-in for the Jet OLE DB provider on
' machines without it (see OleDb.vb): the two statement forms the program sends that name an Excel
' file as a database, done with NPOI (HSSF writes .xls; WorkbookFactory reads .xls and .xlsx).
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Namespace Global.System.Data.OleDb

    Friend Module JetExcel
        ' SELECT * INTO [Excel 8.0;DATABASE=<file>].[<sheet>] FROM [<table>]
        Private ReadOnly ExportForm As New Regex(
            "^\s*SELECT\s+\*\s+INTO\s+\[Excel 8\.0;DATABASE=([^\]]+)\]\.\[([^\]]+)\]\s+FROM\s+\[?([^\]\s;]+)\]?\s*;?\s*$",
            RegexOptions.IgnoreCase)

        ' INSERT INTO <table> SELECT * FROM [Excel 8.0;HDR=YES;DATABASE=<file>].[<sheet>] or .[<sheet>$A1:AA11]
        Private ReadOnly ImportForm As New Regex(
            "^\s*INSERT\s+INTO\s+\[?([^\]\s]+)\]?\s+SELECT\s+\*\s+FROM\s+\[Excel 8\.0;(?:HDR=YES;)?DATABASE=([^\]]+)\]\.\[([^\]$]+)(?:\$([A-Z]+\d+:[A-Z]+\d+))?\]\s*;?\s*$",
            RegexOptions.IgnoreCase)

        ''' <summary>Runs sql when it is one of the Excel forms and gives the number of rows.</summary>
        Function TryExecute(db As SqliteConnection, sql As String, ByRef rows As Integer) As Boolean
            Dim m As Match = ExportForm.Match(sql)
            If m.Success Then
                rows = Export(db, m.Groups(3).Value, m.Groups(1).Value, m.Groups(2).Value)
                Return True
            End If
            m = ImportForm.Match(sql)
            If m.Success Then
                Dim range As String = If(m.Groups(4).Success, m.Groups(4).Value, Nothing)
                rows = Import(db, m.Groups(1).Value, m.Groups(2).Value, m.Groups(3).Value, range)
                Return True
            End If
            Return False
        End Function

        ''' <summary>A new .xls whose sheet holds a header row of the column names and then one row
        ''' per record: numbers as numbers, text as text, Null as an empty cell.</summary>
        Private Function Export(db As SqliteConnection, table As String, file As String, sheetName As String) As Integer
            Dim book As New HSSFWorkbook()
            Dim sheet As ISheet = book.CreateSheet(sheetName)
            Dim count As Integer = 0
            Using cmd As SqliteCommand = db.CreateCommand()
                cmd.CommandText = "SELECT * FROM [" & table & "]"
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    Dim header As IRow = sheet.CreateRow(0)
                    For i As Integer = 0 To reader.FieldCount - 1
                        header.CreateCell(i).SetCellValue(reader.GetName(i))
                    Next
                    While reader.Read()
                        count += 1
                        Dim row As IRow = sheet.CreateRow(count)
                        For i As Integer = 0 To reader.FieldCount - 1
                            Dim value As Object = reader.GetValue(i)
                            If value Is DBNull.Value Then Continue For
                            If TypeOf value Is String Then
                                row.CreateCell(i).SetCellValue(CStr(value))
                            ElseIf Type.GetTypeCode(value.GetType()) >= TypeCode.SByte AndAlso Type.GetTypeCode(value.GetType()) <= TypeCode.Decimal Then
                                row.CreateCell(i).SetCellValue(Convert.ToDouble(value))
                            Else
                                row.CreateCell(i).SetCellValue(value.ToString())
                            End If
                        Next
                    End While
                End Using
            End Using
            Using stream As New FileStream(file, FileMode.Create)
                book.Write(stream)
            End Using
            Return count
        End Function

        ''' <summary>Appends the sheet's rows to the table; the first row names the columns, matched
        ''' to the table's by name. A range such as A1:AA11 limits the columns and rows read.</summary>
        Private Function Import(db As SqliteConnection, table As String, file As String, sheetName As String, range As String) As Integer
            Dim book As IWorkbook
            Using stream As New FileStream(file, FileMode.Open, FileAccess.Read)
                book = WorkbookFactory.Create(stream)
            End Using
            Dim sheet As ISheet = book.GetSheet(sheetName)
            If sheet Is Nothing Then
                Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & sheetName & "$'. Make sure the object exists and that you spell its name and the path name correctly.")
            End If

            Dim firstRow As Integer = sheet.FirstRowNum, lastRow As Integer = sheet.LastRowNum
            Dim firstCol As Integer = 0, lastCol As Integer = Integer.MaxValue
            If range IsNot Nothing Then
                Dim area As CellRangeAddress = CellRangeAddress.ValueOf(range)
                firstRow = area.FirstRow : lastRow = Math.Min(area.LastRow, sheet.LastRowNum)
                firstCol = area.FirstColumn : lastCol = area.LastColumn
            End If
            Dim header As IRow = sheet.GetRow(firstRow)
            If header Is Nothing Then Return 0
            lastCol = Math.Min(lastCol, header.LastCellNum - 1)

            ' The table's columns, to match each header name against.
            Dim tableColumns As New List(Of String)
            Using cmd As SqliteCommand = db.CreateCommand()
                cmd.CommandText = "PRAGMA table_info([" & table & "])"
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        tableColumns.Add(CStr(reader("name")))
                    End While
                End Using
            End Using

            Dim sheetColumns As New List(Of Integer)
            Dim names As New List(Of String)
            For c As Integer = firstCol To lastCol
                Dim cell As ICell = header.GetCell(c)
                Dim name As String = If(cell Is Nothing, "", cell.ToString().Trim())
                If name = "" Then Continue For
                Dim match As String = tableColumns.Find(Function(t) String.Equals(t, name, StringComparison.OrdinalIgnoreCase))
                If match Is Nothing Then
                    Throw New InvalidOperationException("The INSERT INTO statement contains the following unknown field name: '" & name & "'. Make sure you have typed the name correctly, and try the operation again.")
                End If
                sheetColumns.Add(c)
                names.Add("[" & match & "]")
            Next
            If names.Count = 0 Then Return 0

            Dim count As Integer = 0
            Using transaction As SqliteTransaction = db.BeginTransaction()
                Using cmd As SqliteCommand = db.CreateCommand()
                    cmd.CommandText = "INSERT INTO [" & table & "] (" & String.Join(", ", names) & ") VALUES (" &
                        String.Join(", ", names.ConvertAll(Function(n) "?")) & ")"
                    For r As Integer = firstRow + 1 To lastRow
                        Dim row As IRow = sheet.GetRow(r)
                        If row Is Nothing Then Continue For
                        Dim values As New List(Of Object)
                        For Each c As Integer In sheetColumns
                            values.Add(CellValue(row.GetCell(c)))
                        Next
                        If values.TrueForAll(Function(v) v Is DBNull.Value) Then Continue For
                        cmd.Parameters.Clear()
                        For Each v As Object In values
                            cmd.Parameters.Add(New SqliteParameter() With {.Value = v})
                        Next
                        cmd.ExecuteNonQuery()
                        count += 1
                    Next
                End Using
                transaction.Commit()
            End Using
            Return count
        End Function

        ''' <summary>A cell as Jet reads it: whole numbers as integers (so a text column gets
        ''' "12345", not "12345.0"), dates as dates in text, empty as Null.</summary>
        Private Function CellValue(cell As ICell) As Object
            If cell Is Nothing Then Return DBNull.Value
            Dim kind As CellType = cell.CellType
            If kind = CellType.Formula Then kind = cell.CachedFormulaResultType
            Select Case kind
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cell) Then Return CStr(cell.DateCellValue)
                    Dim d As Double = cell.NumericCellValue
                    If d = Math.Floor(d) AndAlso Math.Abs(d) < 1.0E+15 Then Return CLng(d)
                    Return d
                Case CellType.String
                    If cell.StringCellValue = "" Then Return DBNull.Value
                    Return cell.StringCellValue
                Case CellType.Boolean
                    Return cell.BooleanCellValue
                Case Else
                    Return DBNull.Value
            End Select
        End Function
    End Module

End Namespace
