Imports System.Data.OleDb

''' <summary>
''' Manual count entry (Form1's Button15): the fields that Form6_edit_scanned edits, typed in from
''' a count sheet. Each save appends one Scanned row and clears the boxes for the next count.
''' The checks and the insert are shared with Scan_form.
''' </summary>
Public Class CountSheetForm
    Private _form1 As Form1   'instance of parent form, to refresh its counters

    Sub New(ByVal Inst As Form1)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _form1 = Inst
    End Sub

    Private Sub CountSheetForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'set control variable to allow opening of the form again
        Form1.frm6open = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim msg As String = SaveCount()
            If msg <> "" Then MsgBox(msg)
        Catch ex As Exception
            MsgBox("An error occurred. Error message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the boxes as Form6_edit_scanned checks them, stores the count and clears the boxes.
    ''' Returns the refusal message with the refused box selected, or "" once saved. A database
    ''' error is raised to the caller.
    ''' </summary>
    Public Function SaveCount() As String
        Dim msg As String

        msg = CheckCount(TextBox_Count.Text)
        If msg <> "" Then Return Refuse(TextBox_Count, msg)

        If Not (Len(TextBox_Material.Text) = 9 Or Len(TextBox_Material.Text) = 18) Then
            Return Refuse(TextBox_Material, "Invalid entry. Material number must be 9 or 18 characters long.")
        End If

        msg = CheckBin(TextBox_Bin.Text)
        If msg <> "" Then Return Refuse(TextBox_Bin, msg)

        If Not Len(TextBox_Plant.Text) = 4 Then
            Return Refuse(TextBox_Plant, "Invalid entry. Plant must not be blank and must be 4 characters long.")
        End If

        If Not Len(TextBox_SLOC.Text) = 4 Then
            Return Refuse(TextBox_SLOC, "Invalid entry. SLOC must not be blank and must be 4 characters long.")
        End If

        'Batch number must be alpha
        If Len(TextBox_Batch.Text) = 0 OrElse Char.IsLetter(TextBox_Batch.Text(0)) = False Then
            Return Refuse(TextBox_Batch, "Invalid entry. Batch must not be blank and first character must be alpha.")
        End If

        InsertScanned(TextBox_Material.Text, TextBox_Plant.Text, TextBox_Batch.Text, TextBox_Bin.Text, _
                      TextBox_Count.Text, TextBox_Rmks.Text, TextBox_SLOC.Text, TextBox_SU.Text, "", TextBox_WBS.Text)

        For Each box As TextBox In New TextBox() {TextBox_Count, TextBox_Material, TextBox_Bin, TextBox_Plant, _
                                                 TextBox_SLOC, TextBox_Batch, TextBox_WBS, TextBox_SU, TextBox_Rmks}
            box.Text = ""
        Next
        TextBox_Count.Focus()

        _form1.RefreshMyCounters()
        Return ""
    End Function

    '----- shared with Scan_form -----

    'Form6_edit_scanned's count check: the refusal message, or "" when the entry is an integer.
    Friend Shared Function CheckCount(ByVal count As String) As String
        Dim i As Integer
        If Not Integer.TryParse(count, i) Then Return "Invalid entry. Must be an integer."
        Return ""
    End Function

    'Form6_edit_scanned's bin check: the refusal message, or "" when the bin is fine.
    Friend Shared Function CheckBin(ByVal bin As String) As String
        If Not (Len(bin) > 0 And Len(bin) <= 10) Then
            Return "Invalid entry. Bin must not be blank and must be 10 or less characters long."
        End If
        Return ""
    End Function

    'selects the refused entry, as Form6_edit_scanned does, and passes its message on
    Friend Shared Function Refuse(ByVal box As TextBox, ByVal msg As String) As String
        box.Focus()
        box.Select(0, box.Text.Length)
        Return msg
    End Function

    ''' <summary>
    ''' Appends one counted row to Scanned, every value trimmed. A blank Storage Unit, Special Stock
    ''' or Special Stock Number is stored as Null, as Form6_edit_scanned stores a cleared SU or WBS.
    ''' </summary>
    Friend Shared Sub InsertScanned(ByVal material As String, ByVal plant As String, ByVal batch As String, _
                                    ByVal bin As String, ByVal quantity As String, ByVal remarks As String, _
                                    ByVal sloc As String, ByVal su As String, ByVal specialStock As String, _
                                    ByVal wbs As String)
        Dim cn As New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim cmd As OleDbCommand = cn.CreateCommand

        cmd.CommandText = "INSERT INTO Scanned (Material, Plant, Batch, [Storage Bin], quantity, Remarks, " & _
            "[Storage Location], [Storage Unit], [Special Stock], [Special Stock Number], scan_timestamp, Currentuser) " & _
            "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        cmd.Parameters.AddWithValue("@Material", Trim(material))
        cmd.Parameters.AddWithValue("@Plant", Trim(plant))
        cmd.Parameters.AddWithValue("@Batch", Trim(batch))
        cmd.Parameters.AddWithValue("@StorageBin", Trim(bin))
        cmd.Parameters.AddWithValue("@quantity", Integer.Parse(quantity))
        cmd.Parameters.AddWithValue("@Remarks", Trim(remarks))
        cmd.Parameters.AddWithValue("@StorageLocation", Trim(sloc))
        cmd.Parameters.AddWithValue("@StorageUnit", NullIfBlank(su))
        cmd.Parameters.AddWithValue("@SpecialStock", NullIfBlank(specialStock))
        cmd.Parameters.AddWithValue("@SpecialStockNumber", NullIfBlank(wbs))
        cmd.Parameters.AddWithValue("@scan_timestamp", Now.ToString)
        cmd.Parameters.AddWithValue("@Currentuser", Environment.UserName)

        Try
            cn.Open()
            cmd.ExecuteNonQuery()
        Finally
            cn.Close()
        End Try
    End Sub

    Private Shared Function NullIfBlank(ByVal text As String) As Object
        If Len(Trim(text)) > 0 Then Return Trim(text)
        Return DBNull.Value
    End Function

End Class
