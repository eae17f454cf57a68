''' <summary>
''' Lists Samples2 records filtered by material and bin prefix. It keeps the Form1 instance so it
''' can refresh that window's counters.
''' </summary>
Public Class Form3
    Dim _form1 As Form1

    'go get form1 properties...
    Public Sub New(ByVal Inst As Form1)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _form1 = Inst
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each fill replaces the table's rows rather than appending to
        ' them.
        Me.Samples2TableAdapter.Fill(Me._MLT_2_beDataSet.Samples2)
    End Sub

    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.frm3open = False
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Both boxes go into one filter, so this keeps the bin prefix. An empty box leaves
            ' just the wildcard. Clearing the box after an error fires this handler again with an
            ' empty prefix.
            Samples2BindingSource.Filter = "[Material] LIKE '" & TextBox1.Text & "*' AND [Storage Bin] LIKE '" & TextBox2.Text & "*'"
        Catch
            MsgBox("Invalid entry")
            TextBox1.Text = ""
        End Try
    End Sub

    Private Sub ClearFilterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearFilterButton.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        TextBox1.Text = ""
        TextBox2.Text = ""
        Samples2BindingSource.RemoveFilter()
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            Samples2BindingSource.Filter = "[Material] LIKE '" & TextBox1.Text & "*' AND [Storage Bin] LIKE '" & TextBox2.Text & "*'"
        Catch
            MsgBox("Invalid entry")
            TextBox2.Text = ""
        End Try
    End Sub

    Private Sub ClearMessageBox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearFilterButton.MouseLeave, Button1.MouseLeave
        TextBox3.Text = ""
    End Sub
    Private Sub ClearFilterButton_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearFilterButton.MouseEnter
        TextBox3.Text = "Clear material and bin filters and show all records."
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Check whether any row is selected and process the delete as needed

        Dim SelectedRowCount As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        ' We need a connection to delete the rows.
        Dim connect As New System.Data.OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)

        Try
            If SelectedRowCount > 0 Then

                ' Prepare command for row removal
                Dim command As System.Data.OleDb.OleDbCommand = connect.CreateCommand()
                command.Connection.Open()
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

                ' Iterate through collection of selected rows and remove them.
                Dim selectedRow As DataGridViewRow
                For Each selectedRow In DataGridView1.SelectedRows
                    command.CommandText = "DELETE from Samples2 WHERE RecordID=?;"
                    ' OleDb binds "?" by position, so the list is cleared to leave exactly one
                    ' parameter for each row.
                    command.Parameters.Clear()
                    ' Cells(0) is the hidden recordid column, so reordering the grid columns would
                    ' change which value is sent as the key.
                    command.Parameters.AddWithValue("?", selectedRow.Cells(0).Value)
                    command.ExecuteNonQuery()
                Next

                ' Clean up.
                connect.Close()

                ' Attempt to refresh the data...
                Me.Controls.Clear()
                InitializeComponent()
                ' A Mono platform difference: Mono binds the rebuilt grid as soon as it joins the
                ' shown form, before its BindingSource's EndInit sets the list, so no column finds
                ' its field and every cell reads empty. A new BindingContext binds it again.
                DataGridView1.BindingContext = New BindingContext()
                Form3_Load(e, e)

            Else
                MsgBox("No records selected.")
            End If

        Catch ex As Exception
            MsgBox("Unable to complete delete operation. Error message: " & ex.Message)
        Finally
            connect.Close()
            System.Windows.Forms.Cursor.Current = Cursors.Default
            ' This runs in Finally, so Form1's counters refresh even when the delete fails or no
            ' rows are selected.
            _form1.RefreshMyCounters()
        End Try

    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        TextBox3.Text = "Remove selected records from the inventory queue."
    End Sub

End Class
