''' <summary>
''' Scan entry (Form1's Button14): the counter scans a bin label, then for each item in that bin its
''' material label, and types the counted quantity. Save, or Enter in the quantity box, appends one
''' Scanned row; the bin stays for the next item.
''' </summary>
Public Class Scan_form
    Private _form1 As Form1   'instance of parent form, to refresh its counters

    Sub New(ByVal Inst As Form1)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _form1 = Inst
    End Sub

    Private Sub Scan_form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'set control variable to allow opening of the form again
        Form1.frm5open = False
    End Sub

    'a scanner ends each code with Enter: the bin goes on to the label, the label to the quantity
    Private Sub TextBox_Bin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Bin.KeyDown, TextBox_Label.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Me.SelectNextControl(sender, True, True, False, False)
        End If
    End Sub

    Private Sub TextBox_Count_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Count.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Save()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Save()
    End Sub

    Private Sub Save()
        Try
            Dim msg As String = SaveScan()
            If msg <> "" Then MsgBox(msg)
        Catch ex As Exception
            MsgBox("An error occurred. Error message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Splits the material label's bar code (the fixed-width code PrintModule.PrintMatl builds:
    ''' Plant 4, Material 18, Batch 28, Storage Unit 20, Special Stock 1, Special Stock Number 25,
    ''' Storage Location 4) and stores it with the bin and the quantity, then clears the label,
    ''' quantity and remarks. Returns the refusal message with the refused box selected, or "" once
    ''' saved. A database error is raised to the caller.
    ''' </summary>
    Public Function SaveScan() As String
        Dim msg As String
        Dim code As String = TextBox_Label.Text

        msg = CountSheetForm.CheckBin(TextBox_Bin.Text)
        If msg <> "" Then Return CountSheetForm.Refuse(TextBox_Bin, msg)

        If Len(code) <> 100 Then
            Return CountSheetForm.Refuse(TextBox_Label, "Invalid entry. Material label must be 100 characters long.")
        End If

        msg = CountSheetForm.CheckCount(TextBox_Count.Text)
        If msg <> "" Then Return CountSheetForm.Refuse(TextBox_Count, msg)

        CountSheetForm.InsertScanned(Mid(code, 5, 18), Mid(code, 1, 4), Mid(code, 23, 28), TextBox_Bin.Text, _
                                     TextBox_Count.Text, TextBox_Rmks.Text, Mid(code, 97, 4), Mid(code, 51, 20), _
                                     Mid(code, 71, 1), Mid(code, 72, 25))

        TextBox_Label.Text = ""
        TextBox_Count.Text = ""
        TextBox_Rmks.Text = ""
        TextBox_Label.Focus()

        _form1.RefreshMyCounters()
        Return ""
    End Function

End Class
