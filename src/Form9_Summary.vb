Imports System.Data.OleDb
Public Class Form9_Summary
    Dim _form1 As Form1
    Public Sub New(ByVal Inst As Form1)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _form1 = Inst
    End Sub
    ''' <summary>
    ''' Runs several queries on one connection, one reader at a time, and closes each reader before
    ''' the next ExecuteReader because a connection allows only one open reader. The counts land in
    ''' text boxes, and the later ratios are parsed back out of those boxes.
    ''' </summary>
    Private Sub Form9_Summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Here we need to calculate the statistics (2) - Queue and Inventory Count
        Dim myConnection As New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim myCommand As OleDbCommand = myConnection.CreateCommand()
        myCommand.Connection.Open()
        myCommand.CommandText = ("SELECT Count(*) AS invcount FROM qry_floor_to_book")
        Dim myReader As OleDbDataReader = myCommand.ExecuteReader()
        ' Read's result is not checked, so if no row comes back, Item throws and the Catch writes
        ' "0".
        myReader.Read()
        Try
            InventoryCounts.Text = myReader.Item("invcount").ToString
        Catch
            InventoryCounts.Text = "0"
        End Try
        myReader.Close()
        myCommand.CommandText = ("SELECT Count(*) AS Qcount FROM Samples2")
        myReader = myCommand.ExecuteReader()
        myReader.Read()
        Try
            QueueCount.Text = myReader.Item("Qcount").ToString
        Catch
            QueueCount.Text = "0"
        End Try
        myReader.Close()

        myCommand.CommandText = ("SELECT * FROM qry_LAP_count")
        myReader = myCommand.ExecuteReader()
        myReader.Read()
        Try
            ' The field value is assigned straight to Text through implicit conversion. A null or
            ' missing value also falls through to "0".
            LAPCount.Text = myReader.Item("LAPCount")
        Catch
            LAPCount.Text = "0"
        End Try
        myReader.Close()
        ' Type1 is the queue count minus the LAP count. For example, 50 queued and 20 LAP gives
        ' 30. CInt parses the box text, which works because every fallback writes "0".
        Dim T1 As Integer = CInt(QueueCount.Text) - CInt(LAPCount.Text)
        Type1.Text = T1.ToString
        myCommand.CommandText = ("SELECT * FROM qry_LAP_Type2")
        myReader = myCommand.ExecuteReader()
        myReader.Read()
        Try
            Type2.Text = myReader.Item("LAPCount")
        Catch
            Type2.Text = "0"
        End Try
        myReader.Close()

        'Inventory Accuracy Numbers
        myCommand.CommandText = ("SELECT * FROM qry_IA_count")
        myReader = myCommand.ExecuteReader()
        myReader.Read()
        Dim IACount As Integer
        Try
            IACount = myReader.Item("MatchCount")
        Catch
            IACount = 0
        End Try
        myReader.Close()
        myConnection.Close()
        InventoryMatches_textbox.Text = IACount.ToString
        ' This guard prevents division by zero for all three ratios. With 45 matches, 20 LAP and
        ' 10 Type2 over 50 queued, the results are 90.0%, 40.0% and 20/(50+10) = 33.3%.
        If CInt(QueueCount.Text) > 0 Then
            'Inventory Accuracy
            InventoryAccuracy_textbox.Text = (IACount / CInt(QueueCount.Text)).ToString("0.0%")

            'Validity
            LAPValidity.Text = (CInt(LAPCount.Text) / CInt(QueueCount.Text)).ToString("0.0%")
            'LAP Validity (2)
            LAPValidity2.Text = (CInt(LAPCount.Text) / (CInt(QueueCount.Text) + CInt(Type2.Text))).ToString("0.0%")
        Else
            InventoryAccuracy_textbox.Text = "0%"
            LAPValidity.Text = "0%"
            LAPValidity2.Text = "0%"
        End If
        'LAP Validity (3)
        If CInt(InventoryCounts.Text) > 0 Then
            ' LAP count over inventory count, for example 20/80 = 25.0%. It is guarded by the
            ' positive-count check above.
            LAPValidity3.Text = (CInt(LAPCount.Text) / CInt(InventoryCounts.Text)).ToString("0.0%")
        Else
            LAPValidity3.Text = "0%"
        End If

    End Sub
    Private Sub Form9_Summary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears Form1's flag so it sees this form as closed.
        Form1.frm9open = False
    End Sub
End Class
