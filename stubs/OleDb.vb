' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0) on machines without it: the
' System.Data.OleDb classes the program calls, over SQLite through Mono.Data.Sqlite. The Jet SQL
' the program sends is turned into SQLite here; Jet's "Excel 8.0" driver is in OleDbExcel.vb.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly _connectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Dim file As String = DatabaseFile()
            If Not IO.File.Exists(file) Then CreateDatabase(file)
            Sqlite = New SqliteConnection("Data Source=" & file)
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        ''' <summary>The Data Source of the connection string, with |DataDirectory| resolved as
        ''' ADO.NET does and Windows separators taken; the password is ignored.</summary>
        Private Function DatabaseFile() As String
            For Each part As String In _connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Dim file As String = pair(1).Trim()
                    Const Macro As String = "|DataDirectory|"
                    If file.StartsWith(Macro, StringComparison.OrdinalIgnoreCase) Then
                        Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                        If String.IsNullOrEmpty(folder) Then folder = ProgramFolder()
                        file = folder & "\" & file.Substring(Macro.Length).TrimStart("\"c, "/"c)
                    End If
                    Return file.Replace("\"c, Path.DirectorySeparatorChar)
                End If
            Next
            Throw New ArgumentException("The connection string has no Data Source.")
        End Function

        ''' <summary>The program assembly's folder (its CodeBase, where a test runner's shadow
        ''' copy is not).</summary>
        Friend Shared Function ProgramFolder() As String
            Return Path.GetDirectoryName(New Uri(GetType(OleDbConnection).Assembly.CodeBase).LocalPath)
        End Function

        ''' <summary>Makes the database from MLT-2_be.sql, which lies beside the program.</summary>
        Private Shared Sub CreateDatabase(file As String)
            Dim script As String = IO.File.ReadAllText(Path.Combine(ProgramFolder(), "MLT-2_be.sql"))
            Try
                Using db As New SqliteConnection("Data Source=" & file)
                    db.Open()
                    Using cmd As SqliteCommand = db.CreateCommand()
                        cmd.CommandText = script
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch
                IO.File.Delete(file)
                Throw
            End Try
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter() With {.ParameterName = parameterName, .Value = value}
            Items.Add(p)
            Return p
        End Function

        Public Sub Clear()
            Items.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Function ExecuteNonQuery() As Integer
            Dim rows As Integer
            If JetExcel.TryExecute(Connection.Sqlite, CommandText, rows) Then Return rows
            Using cmd As SqliteCommand = SqliteCommandFor()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(SqliteCommandFor().ExecuteReader())
        End Function

        ''' <summary>The command in SQLite's words; the parameters fill the ? marks by position,
        ''' as OLE DB binds them, whatever their names.</summary>
        Private Function SqliteCommandFor() As SqliteCommand
            Dim cmd As SqliteCommand = Connection.Sqlite.CreateCommand()
            cmd.CommandText = JetSql.ToSqlite(CommandText)
            For Each p As OleDbParameter In Parameters.Items
                cmd.Parameters.Add(New SqliteParameter() With {.Value = p.Value})
            Next
            Return cmd
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly _reader As SqliteDataReader
        Private _onRow As Boolean

        Friend Sub New(reader As SqliteDataReader)
            _reader = reader
        End Sub

        Friend ReadOnly Property Inner As SqliteDataReader
            Get
                Return _reader
            End Get
        End Property

        Public Function Read() As Boolean
            _onRow = _reader.Read()
            Return _onRow
        End Function

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                If Not _onRow Then Throw New InvalidOperationException("No data exists for the row/column.")
                Return _reader.GetValue(index)
            End Get
        End Property

        ''' <summary>A column by name in any letter case, as Jet names them.</summary>
        Default Public ReadOnly Property Item(name As String) As Object
            Get
                For i As Integer = 0 To _reader.FieldCount - 1
                    If String.Equals(_reader.GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return Item(i)
                Next
                Throw New IndexOutOfRangeException(name)
            End Get
        End Property

        Public Sub Close()
            _reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        ''' <summary>Adds the selected rows to a table that already has its columns, matched by
        ''' name in any letter case and converted to the column types; Null stays DBNull. Opens and
        ''' closes the connection when it was closed, as DataAdapter.Fill does.</summary>
        Public Function Fill(dataTable As DataTable) As Integer
            Dim connection As OleDbConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State <> ConnectionState.Open
            If wasClosed Then connection.Open()
            Dim count As Integer = 0
            Dim reader As OleDbDataReader = SelectCommand.ExecuteReader()
            Try
                dataTable.BeginLoadData()
                Dim columns As New List(Of DataColumn)
                Dim sqlite As SqliteDataReader = reader.Inner
                For i As Integer = 0 To sqlite.FieldCount - 1
                    columns.Add(FindColumn(dataTable, sqlite.GetName(i)))
                Next
                While sqlite.Read()
                    Dim values(dataTable.Columns.Count - 1) As Object
                    For i As Integer = 0 To columns.Count - 1
                        If columns(i) Is Nothing Then Continue For
                        Dim value As Object = sqlite.GetValue(i)
                        If value IsNot DBNull.Value AndAlso value.GetType() IsNot columns(i).DataType Then
                            value = Convert.ChangeType(value, columns(i).DataType)
                        End If
                        values(columns(i).Ordinal) = value
                    Next
                    dataTable.LoadDataRow(values, True)
                    count += 1
                End While
                dataTable.EndLoadData()
            Finally
                reader.Close()
                If wasClosed Then connection.Close()
            End Try
            Return count
        End Function

        Private Shared Function FindColumn(table As DataTable, name As String) As DataColumn
            For Each c As DataColumn In table.Columns
                If String.Equals(c.ColumnName, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>The few Jet forms in the program's SQL that SQLite spells differently.</summary>
    Friend Module JetSql
        Function ToSqlite(sql As String) As String
            ' DELETE * FROM t
            sql = Regex.Replace(sql, "^(\s*DELETE)\s+\*\s+(FROM)\b", "$1 $2", RegexOptions.IgnoreCase)

            ' SELECT TOP n ... (also inside INSERT ... SELECT) becomes ... LIMIT n at the end.
            Dim top As Match = Regex.Match(sql, "\bSELECT\s+TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
            If top.Success Then
                sql = sql.Remove(top.Index, top.Length).Insert(top.Index, "SELECT ")
                sql = sql.TrimEnd().TrimEnd(";"c) & " LIMIT " & top.Groups(1).Value
            End If

            ' UPDATE t SET t.col=?: the table's name before a column is dropped.
            Dim update As Match = Regex.Match(sql, "^\s*UPDATE\s+(\w+)\s+SET\s", RegexOptions.IgnoreCase)
            If update.Success Then
                sql = Regex.Replace(sql, "\b" & update.Groups(1).Value & "\.(?=[\w\[])", "", RegexOptions.IgnoreCase)
            End If

            ' GROUP is a keyword to SQLite even after a dot: q.Group becomes q.[Group].
            sql = Regex.Replace(sql, "\.Group\b", ".[Group]", RegexOptions.IgnoreCase)
            Return sql
        End Function
    End Module

End Namespace
