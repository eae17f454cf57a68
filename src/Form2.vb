''' <summary>
''' Lists LX02 rows in a grid, narrows them with two prefix filters and acts on the selected rows by
''' queuing them or printing bin or material labels. Load fills the dataset behind
''' LX02BindingSource, and each change to TextBox1 or TextBox2 rebuilds the binding source filter
''' from both boxes. A grid double-click can also fill those boxes. Each action reads the record ID
''' from cell 0 of every selected row and passes it to Queueitem, PrintBins or PrintMatl. TextBox3
''' acts as a hint area that the mouse enter and leave handlers set and clear.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Form1 instance given to the constructor; Button3_Click calls RefreshMyCounters on it after
    ''' queuing.
    ''' </summary>
    Dim _Form1 As Form1

    Public Sub New(ByVal Inst As Form1)
        InitializeComponent()
        _Form1 = Inst
    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the LX02 table that the binding source, and through it the grid, displays.
        Me.LX02TableAdapter.Fill(Me._MLT_2_beDataSet.LX02)
        ' The copy count starts at 1, which is what the material-label loop uses when one row is
        ' selected.
        TextBox4.Text = "1"
    End Sub

    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.frm2open = False
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            ' Both boxes go into every filter as prefix matches, so "AB" and "01" keep rows whose
            ' Material starts with AB and whose Storage Bin starts with 01, and an empty box
            ' matches any value. When the expression is rejected, the box is cleared, which raises
            ' TextChanged again and refilters.
            LX02BindingSource.Filter = "[Material] LIKE '" & TextBox1.Text & "*' AND [Storage Bin] LIKE '" & TextBox2.Text & "*'"
        Catch
            MsgBox("Invalid entry")
            TextBox1.Text = ""
        End Try
    End Sub

    Private Sub ClearFilterButton_Click(sender As Object, e As EventArgs) Handles ClearFilterButton.Click
        Cursor.Current = Cursors.WaitCursor

        TextBox1.Text = ""
        TextBox2.Text = ""
        ' Clearing the boxes already fires both TextChanged handlers; RemoveFilter then drops the
        ' filter expression those handlers set.
        LX02BindingSource.RemoveFilter()

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Try
            LX02BindingSource.Filter = "[Material] LIKE '" & TextBox1.Text & "*' AND [Storage Bin] LIKE '" & TextBox2.Text & "*'"
        Catch
            MsgBox("Invalid entry")
            TextBox2.Text = ""
        End Try
    End Sub

    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
        Dim iColumn, iRow As Integer

        iColumn = e.ColumnIndex
        iRow = e.RowIndex

        ' Column 1 is Material and column 2 is Storage Bin, so a double-click copies that value
        ' into the matching filter box. A double-click on a column header gives row -1, which
        ' has no cell to copy.
        If iRow < 0 Then Exit Sub
        ' Setting the box text raises its TextChanged handler, so the grid refilters at once to
        ' the clicked value.
        If e.ColumnIndex = 1 Then TextBox1.Text = DataGridView1(iColumn, iRow).Value.ToString
        If e.ColumnIndex = 2 Then TextBox2.Text = DataGridView1(iColumn, iRow).Value.ToString

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim dNotLoaded As Integer = 0
        Dim dLoaded As Integer = 0
        Dim iCount As Integer

        iCount = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)

        If iCount > 0 Then
            Cursor.Current = Cursors.WaitCursor

            For Each row As DataGridViewRow In DataGridView1.SelectedRows
                ' A zero return from Queueitem counts as added and anything else as not loaded, so
                ' with 5 rows selected and 2 nonzero returns the message shows Added 3 and Not
                ' loaded 2.
                If Queueitem(row.Cells(0).Value.ToString) = 0 Then
                    dLoaded += 1
                Else
                    dNotLoaded += 1
                End If
            Next

            MsgBox("Selected: " & iCount & vbCrLf & "Added to Queue: " & dLoaded & vbCrLf & _
                   "Not loaded (duplicates): " & dNotLoaded)
        Else
            MsgBox("No records selected.")
        End If

        Cursor.Current = Cursors.Default
        ' Runs whether or not any row was queued.
        _Form1.RefreshMyCounters()
    End Sub

    Private Sub Print_bin_label_button_click(sender As Object, e As EventArgs) Handles PrintBin.Click
        Dim iCount As Integer
        iCount = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        If iCount = 1 Then
            Cursor.Current = Cursors.WaitCursor
            For Each row As DataGridViewRow In DataGridView1.SelectedRows
                ' Only one row is selected when this runs, so the loop makes a single call.
                PrintBins("WHERE RecordID=" & row.Cells(0).Value.ToString)
            Next
        ElseIf iCount > 1 Then
            MsgBox("Select only one record")
        Else
            MsgBox("No records selected.")
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Print_matl_label_button_click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim iCount As Integer
        Dim iQty, k As Integer
        iCount = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        If iCount > 0 Then
            Cursor.Current = Cursors.WaitCursor
            If iCount = 1 Then   ' allow multiple copies when one record is selected
                For Each row As DataGridViewRow In DataGridView1.SelectedRows
                    ' Validating only lets a positive integer leave TextBox4, so this is the copy
                    ' count for the one selected record.
                    iQty = TextBox4.Text
                    ' Each copy is a separate PrintMatl call, so a count of 3 prints the same
                    ' record three times.
                    For k = 1 To iQty
                        PrintMatl("WHERE RecordID=" & row.Cells(0).Value.ToString)  ' Use recordID to avoid problem with dataGrid update delay.
                    Next

                Next
                ' The count returns to 1 after printing so the next job defaults to one copy.
                TextBox4.Text = "1"
            Else   ' printing multiple single-labels
                ' With several rows selected, TextBox4 is not read and each row gets exactly one
                ' label.
                For Each row As DataGridViewRow In DataGridView1.SelectedRows
                    PrintMatl("WHERE RecordID=" & row.Cells(0).Value.ToString)  ' Use recordID to avoid problem with dataGrid update delay.
                Next
            End If
        Else
            MsgBox("No records selected.")
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter
        TextBox3.Text = "Prints one material label per row selected. Allows multiple selection."
    End Sub

    Private Sub ClearMessageBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave, PrintBin.MouseLeave, _
                                ClearFilterButton.MouseLeave, Button1.MouseLeave, TextBox4.MouseLeave

        ' One handler clears the hint for all five controls listed.
        TextBox3.Text = ""

    End Sub

    Private Sub Button3_MouseEnter(sender As Object, e As EventArgs) Handles Button3.MouseEnter
        TextBox3.Text = "Add the selected records to the inventory queue. Any duplicates are ignored and not added."
    End Sub

    Private Sub PrintBin_MouseEnter(sender As Object, e As EventArgs) Handles PrintBin.MouseEnter
        TextBox3.Text = "Prints one bin label for selected row. Only one row may be selected at a time."
    End Sub

    Private Sub ClearFilterButton_MouseEnter(sender As Object, e As EventArgs) Handles ClearFilterButton.MouseEnter
        TextBox3.Text = "Clear material and bin filters and show all records."
    End Sub

    Private Sub TextBox4_MouseEnter(sender As Object, e As EventArgs) Handles TextBox4.MouseEnter
        TextBox3.Text = "Number of material labels to print. Available only when selecting single record."
    End Sub

    Private Sub TextBox4_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextBox4.Validating
        Dim dCount As Integer = 0

        ' Text such as "abc" fails TryParse, while "0" or "-2" fail the second test. Setting
        ' e.Cancel keeps focus in TextBox4, and selecting the text lets the user retype it.
        If Not Integer.TryParse(TextBox4.Text, dCount) Then
            e.Cancel = True
            TextBox4.Select(0, TextBox4.Text.Length)
            MsgBox("Invalid entry. Must be an integer.")
        ElseIf CInt(TextBox4.Text) <= 0 Then
            e.Cancel = True
            TextBox4.Select(0, TextBox4.Text.Length)
            MsgBox("Invalid entry. Must be greater than 0.")
        End If
    End Sub

End Class
