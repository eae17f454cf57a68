Imports System.Data.OleDb

Imports MLT2_VB.Form1


Public Class Form5
    Private _form1 As Form1
    Public Sub New(ByVal Inst As Form1)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _form1 = Inst
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ScannedTableAdapter.Fill(Me._MLT_2_beDataSet.Scanned)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim conn = New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim command As OleDbCommand
        command = conn.CreateCommand

        Dim CountOfRowsSelected As Integer
        CountOfRowsSelected = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)

        Try
            If CountOfRowsSelected > 0 Then
                Cursor.Current = Cursors.WaitCursor
                command.Connection.Open()
                For Each row As DataGridViewRow In DataGridView1.SelectedRows
                    command.CommandText = "DELETE FROM Scanned WHERE RecordID=?;"
                    ' OLE DB binds ? placeholders by position, so the previous row's parameter
                    ' must be removed first.
                    command.Parameters.Clear()
                    ' Cells(0) is the hidden recordid column. The designer's column order must
                    ' stay as it is.
                    command.Parameters.AddWithValue("@RecordID", row.Cells(0).Value)
                    command.ExecuteNonQuery()
                Next
                conn.Close()
                ' Replacing every control and rerunning InitializeComponent builds a new data set,
                ' binding source and grid, so the grid shows freshly loaded rows. The filter boxes
                ' come back empty, and assigning the WithEvents fields hooks up the Handles
                ' clauses again.
                Me.Controls.Clear()
                InitializeComponent()
                ' A Mono platform difference: Mono binds the rebuilt grid as soon as it joins the
                ' shown form, before its BindingSource's EndInit sets the list, so no column finds
                ' its field and every cell reads empty. A new BindingContext binds it again.
                DataGridView1.BindingContext = New BindingContext()
                ' The sender argument is unused, so passing e twice is harmless.
                Form5_Load(e, e)
            Else
                MsgBox("No records selected.")
            End If
        Catch ex As Exception
            MsgBox("Unable to complete delete operation. Error message: " + ex.Message)
        Finally
            conn.Close()
            Cursor.Current = Cursors.Default
            ' This runs even when nothing was selected or the delete failed, so the counters are
            ' refreshed every time.
            _form1.RefreshMyCounters()
        End Try
    End Sub

    Private Sub Form5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        frm5bopen = False
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Both boxes are combined so either handler applies both filters. The trailing * makes
            ' each a prefix match. Text that breaks the expression throws, and clearing the box
            ' raises TextChanged again with an empty value.
            Me.ScannedBindingSource.Filter = "[Material] LIKE '" + TextBox1.Text + "*' AND [Storage Bin] LIKE '" + TextBox2.Text + "*'"
        Catch
            MsgBox("Invalid entry")
            TextBox1.Text = ""
        End Try
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            Me.ScannedBindingSource.Filter = "[Material] LIKE '" + TextBox1.Text + "*' AND [Storage Bin] LIKE '" + TextBox2.Text + "*'"
        Catch
            MsgBox("Invalid entry")
            TextBox2.Text = ""
        End Try
    End Sub

    Private Sub ClearFilterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearFilterButton.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        Me.ScannedBindingSource.RemoveFilter()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'sets the Form6_edit_scanned to edit the material

        Dim CountOfRowsSelected As Integer
        CountOfRowsSelected = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)

        If CountOfRowsSelected = 1 Then
            Dim where As String
            For Each row As DataGridViewRow In DataGridView1.SelectedRows
                ' Cells(10) and Cells(11) are scan_timestamp and CurrentUser. This loop runs only
                ' once because exactly one row is selected.
                where = " (recordid=" + row.Cells(0).Value.ToString + ") AND " _
                + "(scan_timestamp='" + row.Cells(10).Value.ToString + "') AND " _
                + "(Currentuser='" + row.Cells(11).Value.ToString + "')"

                Dim frm6 As New Form6_edit_scanned(where)
                frm6.ShowDialog()
                ' The grid is rebuilt only when the edit was confirmed.
                If frm6.DialogResult = DialogResult.OK Then
                    'refresh the datagrid
                    Me.Controls.Clear()
                    InitializeComponent()
                    ' A Mono platform difference: Mono binds the rebuilt grid as soon as it joins the
                    ' shown form, before its BindingSource's EndInit sets the list, so no column finds
                    ' its field and every cell reads empty. A new BindingContext binds it again.
                    DataGridView1.BindingContext = New BindingContext()
                    Form5_Load(e, e)
                End If
                ' A Mono platform difference: an edit window left to the finalizer clears its owner
                ' there, and Mono then lays the owner out on the finalizer thread, which can end the
                ' program. Disposing it here, once its result is read, does that on this thread.
                frm6.Dispose()
            Next
        Else
            If CountOfRowsSelected > 1 Then
                MsgBox("Select only one record")
            Else
                MsgBox("No records selected.")
            End If
        End If

    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If (e.Context = DataGridViewDataErrorContexts.Commit) Then
            MsgBox("Error saving data. Check format. Esc to ignore changes.")
        ElseIf (e.Context = DataGridViewDataErrorContexts.CurrentCellChange) Then
            MsgBox("Cell change error.")
        ElseIf (e.Context = DataGridViewDataErrorContexts.Parsing) Then
            MsgBox("Parsing error. Check format.")
        ElseIf (e.Context = DataGridViewDataErrorContexts.LeaveControl) Then
            MsgBox("Leave control error.")
        Else
            MsgBox("Error saving data. Unknown error.")
        End If
    End Sub

End Class
