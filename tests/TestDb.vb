Imports System.IO
Imports Mono.Data.Sqlite

' The forms share one database and the WinForms message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own database folder, and plain SQL on that database for fixtures and
''' read-backs. The program itself creates the database there on its first connection.
''' </summary>
Public Module TestDb

    Public Function Fresh() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "mlt2-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return folder
    End Function

    Private Function Open() As SqliteConnection
        Dim file As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "MLT-2_be.mdb")
        If Not IO.File.Exists(file) Then Call New _MLT_2_beDataSetTableAdapters.GlobalsTableAdapter().GetData()
        Dim conn As New SqliteConnection("Data Source=" & file)
        conn.Open()
        Return conn
    End Function

    Private Function Command(conn As SqliteConnection, sql As String, args() As Object) As SqliteCommand
        Dim cmd As SqliteCommand = conn.CreateCommand()
        cmd.CommandText = sql
        For Each arg As Object In args
            cmd.Parameters.Add(New SqliteParameter With {.Value = arg})
        Next
        Return cmd
    End Function

    Public Sub Exec(sql As String, ParamArray args() As Object)
        Using conn As SqliteConnection = Open()
            Command(conn, sql, args).ExecuteNonQuery()
        End Using
    End Sub

    Public Function Query(sql As String, ParamArray args() As Object) As DataTable
        Using conn As SqliteConnection = Open()
            Dim table As New DataTable()
            table.Load(Command(conn, sql, args).ExecuteReader())
            Return table
        End Using
    End Function

    ''' <summary>Runs a form's private handler or helper, as its event would.</summary>
    Public Function Run(target As Object, name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(target, args)
    End Function

End Module
