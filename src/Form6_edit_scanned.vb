Imports System.Data.OleDb

Public Class Form6_edit_scanned

    ''' <summary>
    ''' Holds the SQL condition passed to the constructor. It is appended after WHERE in both the
    ''' load query and the UPDATE, so both act on rows matching the same condition.
    ''' </summary>
    Dim paramstring As String

    'PURPOSE OF THESE TOOLS IS TO GIVE USER ABILITY TO DELETE A SU# OR WBS#. IF THE
    ' FIELD IS BLANK IN THE DATABASE
    Dim originalWBS As String
    ''' <summary>
    ''' Both originals are stored trimmed, as loaded. Button1_Click compares against them to decide
    ''' whether a now-blank box should write Null or leave the column untouched.
    ''' </summary>
    Dim originalSU As String

    ''' <summary>
    ''' The constructor only stores the WHERE condition in paramstring; the record is read later,
    ''' when the form is first shown.
    ''' </summary>
    Public Sub New(r As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.paramstring = r
    End Sub

    Private Sub Form6_edit_scanned_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Opens a connection, reads the row matching paramstring and fills every text box from it. If
    ''' this fails, the form answers Cancel.
    ''' </summary>
    Private Sub Form6_edit_scanned_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim cn As New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Try
            Dim cmd As OleDbCommand = cn.CreateCommand
            cn.Open()
            ' TOP 1 means the loop runs at most once. If no row matches, the boxes keep their
            ' designer text and both originals stay Nothing, whose Len is 0.
            cmd.CommandText = "SELECT TOP 1 * FROM Scanned WHERE " & paramstring

            Dim reader As OleDbDataReader = cmd.ExecuteReader
            While reader.Read

                ' ToString turns a DBNull column into an empty string, so null fields show as
                ' blank boxes.
                TextBox_Material.Text = reader("Material").ToString
                TextBox_Plant.Text = reader("Plant").ToString
                TextBox_Batch.Text = reader("Batch").ToString
                TextBox_Bin.Text = reader("Storage Bin").ToString
                TextBox_Count.Text = reader("quantity").ToString
                TextBox_Rmks.Text = reader("Remarks").ToString
                TextBox_SLOC.Text = reader("Storage Location").ToString
                TextBox_SU.Text = reader("Storage Unit").ToString
                ' Trimming here means an SU of only spaces counts as blank when the save decides
                ' whether to write Null.
                originalSU = Trim(TextBox_SU.Text)

                TextBox_timestamp.Text = reader("scan_timestamp").ToString
                TextBox_User.Text = reader("Currentuser").ToString
                TextBox_WBS.Text = reader("Special Stock Number").ToString
                originalWBS = Trim(TextBox_WBS.Text)

            End While
            reader.Close()
            cn.Close()

        Catch ex As Exception
            MsgBox("An error has occurred. Error message: " & ex.Message)
            cn.Close()
            ' Nothing was loaded, so there is nothing to edit or save.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Try

    End Sub

    ''' <summary>
    ''' Saves the edits by building one UPDATE. It has nine fixed assignments plus optional Storage
    ''' Unit and Special Stock Number clauses, and ends with the same condition used when loading.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim cn As New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim cmd As OleDbCommand = cn.CreateCommand

        Try
            cmd.Connection.Open()

            ' make sure blank SU and WBS numbers deleted in existing record

            cmd.CommandText = "UPDATE Scanned SET " & _
                "Material=?, " & _
                "Plant=?, " & _
                "Batch=?, " & _
                "[Storage Bin]=?, " & _
                "quantity=?, " & _
                "Remarks=?, " & _
                "[Storage Location]=?, " & _
                "scan_timestamp=?, " & _
                "Currentuser=?"
            ' OleDb binds each ? by position, not by name, so parameters must be added in the same
            ' order the ?s appear in CommandText. The @ names are only labels.
            cmd.Parameters.AddWithValue("@Material", Trim(TextBox_Material.Text))
            cmd.Parameters.AddWithValue("@Plant", Trim(TextBox_Plant.Text))
            cmd.Parameters.AddWithValue("@Batch", Trim(TextBox_Batch.Text))
            cmd.Parameters.AddWithValue("@StorageBin", Trim(TextBox_Bin.Text))
            cmd.Parameters.AddWithValue("@quantity", Trim(TextBox_Count.Text))
            cmd.Parameters.AddWithValue("@Remarks", Trim(TextBox_Rmks.Text))
            cmd.Parameters.AddWithValue("@StorageLocation", Trim(TextBox_SLOC.Text))
            ' The timestamp and user are replaced on every save with the current time as text and
            ' the Windows login name, not the values shown in the form.
            cmd.Parameters.AddWithValue("@scan_timestamp", Now.ToString)
            cmd.Parameters.AddWithValue("@Currentuser", Environment.UserName)

            ' The SU clause comes after the nine fixed ones, so its parameter is tenth. For
            ' example, "SU1" in the box writes SU1; a blank box with original "SU1" writes Null;
            ' blank box and blank original leave the column out entirely.
            If Len(Trim(TextBox_SU.Text)) > 0 Then
                cmd.CommandText = cmd.CommandText & ", " & _
                "[Storage Unit]=?"
                cmd.Parameters.AddWithValue("@StorageUnit", Trim(TextBox_SU.Text))
            Else
                If Len(originalSU) > 0 Then
                    cmd.CommandText = cmd.CommandText & ", " & _
                    "[Storage Unit]=" & "Null"
                End If
            End If

            ' The same three cases apply to WBS. When present, its parameter follows the SU one,
            ' matching the order of the ?s in the text.
            If Len(Trim(TextBox_WBS.Text)) > 0 Then
                cmd.CommandText = cmd.CommandText & ", " & _
                "[Special Stock Number]=?"
                cmd.Parameters.AddWithValue("@SpecialStockNumber", TextBox_WBS.Text)
            Else
                If Len(originalWBS) > 0 Then
                    cmd.CommandText = cmd.CommandText & ", " & _
                    "[Special Stock Number]=" & "Null"
                End If
            End If

            ' The condition must be appended last, after all SET clauses, for the statement to be
            ' valid.
            cmd.CommandText = cmd.CommandText & " WHERE " & paramstring

            cmd.ExecuteNonQuery()
            cn.Close()

        Catch ex As Exception
            MsgBox("An error occurred. Error message: " & ex.Message)
            cn.Close()
            ' The record was not saved, so the window stays open and does not answer OK.
            Exit Sub
        End Try

        ' This is reached only when ExecuteNonQuery returned without an exception, so a caller
        ' reading OK knows the UPDATE ran.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Setting e.Cancel keeps focus in the box and the text is selected for retyping. For example,
    ''' "12" passes, while "12.5" or a blank box fails.
    ''' </summary>
    Private Sub TextBox_Count_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_Count.Validating

        Dim i As Integer

        If Not Integer.TryParse(TextBox_Count.Text, i) Then
            e.Cancel = True
            TextBox_Count.Select(0, TextBox_Count.Text.Length)
            MsgBox("Invalid entry. Must be an integer.")
            Exit Sub
        End If

    End Sub

    Private Sub TextBox_Material_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_Material.Validating
        ' The length is checked on untrimmed text, so spaces count; only exactly 9 or 18
        ' characters pass.
        If Not (Len(TextBox_Material.Text) = 9 Or Len(TextBox_Material.Text) = 18) Then
            e.Cancel = True
            TextBox_Material.Select(0, TextBox_Material.Text.Length)
            MsgBox("Invalid entry. Material number must be 9 or 18 characters long.")
            Exit Sub
        End If

    End Sub

    Private Sub TextBox_Bin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_Bin.Validating

        ' Accepts 1 to 10 characters. A blank box fails because its length is 0.
        If Not (Len(TextBox_Bin.Text) > 0 And Len(TextBox_Bin.Text) <= 10) Then
            e.Cancel = True
            TextBox_Bin.Select(0, TextBox_Bin.Text.Length)
            MsgBox("Invalid entry. Bin must not be blank and must be 10 or less characters long.")
            Exit Sub
        End If

    End Sub


    Private Sub TextBox_Plant_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_Plant.Validating

        ' Requires exactly 4 characters, so "1000" passes and a blank box fails.
        If Not Len(TextBox_Plant.Text) = 4 Then
            e.Cancel = True
            TextBox_Plant.Select(0, TextBox_Plant.Text.Length)
            MsgBox("Invalid entry. Plant must not be blank and must be 4 characters long.")
            Exit Sub
        End If

    End Sub

    Private Sub TextBox_SLOC_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_SLOC.Validating
        ' Requires exactly 4 characters, the same rule as Plant.
        If Not Len(TextBox_SLOC.Text) = 4 Then
            e.Cancel = True
            TextBox_SLOC.Select(0, TextBox_SLOC.Text.Length)
            MsgBox("Invalid entry. SLOC must not be blank and must be 4 characters long.")
            Exit Sub
        End If

    End Sub

    Private Sub TextBox_Batch_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_Batch.Validating
        ' Only the first character is tested: "A123" passes and "1ABC" fails. Blank is caught
        ' first, because reading Text(0) on empty text would throw.
        Dim bBAD As Boolean = False

        'Batch number must be alpha
        If Len(TextBox_Batch.Text) = 0 Then
            bBAD = True
        Else
            If Char.IsLetter(TextBox_Batch.Text(0)) = False Then bBAD = True

        End If

        If bBAD = True Then
            e.Cancel = True
            TextBox_Batch.Select(0, TextBox_Batch.Text.Length)
            MsgBox("Invalid entry. Batch must not be blank and first character must be alpha.")
            Exit Sub
        End If
    End Sub

End Class
