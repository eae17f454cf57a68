Imports System.Drawing.Printing

Public Class Form7_B2F_Reconciliation
    Dim _form1 As Form1
    Private Structure pageDetails
        Dim columns As Integer
        Dim rows As Integer
        Dim startCol As Integer
        Dim startRow As Integer
    End Structure
    Dim pages As Dictionary(Of Integer, pageDetails)

    Dim maxPagesWide As Integer
    Dim maxPagesTall As Integer

    Public Sub New(Inst As Form1)
        InitializeComponent()
        _form1 = Inst

    End Sub
    Private Sub Form7_B2F_Reconciliation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so loading replaces any rows already in the table.
        Me.Qry_book_to_floor_3TableAdapter.Fill(Me._MLT_2_beDataSet.qry_book_to_floor_3)

    End Sub
    Dim whRow As Integer = 0
    Private Sub DataGridView1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim row As Object = DataGridView1.Rows(e.RowIndex)
        Try
            ' Row is an Object, so this comparison is late-bound and compares the two values. Any
            ' exception from it lands in the Catch, which shows the row pink.
            If row.Cells("SumOfquantityDataGridViewTextBoxColumn").Value = row.Cells("AvailableStockDataGridViewTextBoxColumn").Value Then
                row.DefaultCellStyle.BackColor = Color.FromArgb(204, 255, 204)

            Else
                row.DefaultCellStyle.BackColor = Color.LightPink
            End If
        Catch
            row.DefaultCellStyle.BackColor = Color.LightPink
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This is set before the dialog opens so the dialog shows landscape as the default.
        PrintDocument1.DefaultPageSettings.Landscape = True
        Try
            Dim dialog As New PrintDialog()
            dialog.Document = PrintDocument1
            Dim result As DialogResult = dialog.ShowDialog()
            If result = DialogResult.OK Then
                ' Start each print job from the first grid row, since whRow keeps its value from
                ' the last job.
                whRow = 0
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MsgBox("There was an error printing. Error message: " + ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' defining the page has two parts when defining the printed page. i.e. the top section holding the title and the lower section
        '  where the information is to be printed.
        Dim rectTitle As New Rectangle(20, 20, e.PageBounds.Width - 20, Label1.Height) 'define the top section
        Dim box As New StringFormat ' this will format where on the page the label is to be printed from the top left corner
        box.Alignment = StringAlignment.Center
        box.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString(Label1.Text, Label1.Font, Brushes.Black, rectTitle, box)
        box.Alignment = StringAlignment.Near
        'define the starting coordinates for the data section of the page
        'the rectangle will have the column width containing the column header to be drawn first
        Dim posX As Integer = 100
        Dim posY As Integer = rectTitle.Bottom

        ' The document's own page settings, which Button1 turns to landscape.
        Dim PrintPageWidth As Integer = PrintDocument1.DefaultPageSettings.PrintableArea.Width
        ' Mono leaves PrintableArea empty; the page's width stands in for it there.
        If PrintPageWidth = 0 Then PrintPageWidth = e.PageBounds.Width
        ' Fits the grid's pixel width into the printable width. Example: a printable width of 1000
        ' and a grid width of 1056 give about 0.947.
        Dim sizeMultiplier As Single = PrintPageWidth / DataGridView1.Width

        ' Only X is scaled. Column widths and the 100 left offset shrink or stretch, while row
        ' heights stay as they are on screen.
        e.Graphics.ScaleTransform(sizeMultiplier, 1)

        'draw the column headers
        Dim first As Boolean = True
        For col As Integer = 0 To DataGridView1.Columns.Count - 1
            If DataGridView1.Columns(col).Visible Then
                Dim rect2 As New Rectangle(posX, posY, DataGridView1.Columns(col).Width, DataGridView1.ColumnHeadersHeight)
                Dim box2 As New StringFormat
                box2.LineAlignment = StringAlignment.Center
                box2.Alignment = StringAlignment.Center
                e.Graphics.FillRectangle(Brushes.LightGray, rect2)
                e.Graphics.DrawRectangle(Pens.Black, rect2)
                If DataGridView1.Columns(col).HeaderText IsNot Nothing Then
                    e.Graphics.DrawString(DataGridView1.Columns(col).HeaderText, Font, Brushes.Black, rect2, box2)
                End If
                posX = posX + rect2.Width
            End If
        Next

        'reset the posx and move posy down to the next row
        posX = 100
        posY = posY + DataGridView1.ColumnHeadersHeight

        ' whRow is a form field used as the loop counter, so the next PrintPage call resumes from
        ' the first row not yet printed.
        For whRow = whRow To DataGridView1.RowCount - 1
            Dim row As DataGridViewRow = DataGridView1.Rows(whRow)
            'draw all the cells in the row
            For col As Integer = 0 To DataGridView1.Columns.Count - 1
                If row.Cells(col).Visible Then
                    Dim cell As DataGridViewCell = row.Cells(col)
                    Dim rect2 As New Rectangle(posX, posY, cell.Size.Width, cell.Size.Height)
                    Dim box2 As New StringFormat
                    box2.LineAlignment = StringAlignment.Center
                    box2.Alignment = StringAlignment.Center
                    e.Graphics.DrawRectangle(Pens.Black, rect2)
                    If cell.Value IsNot Nothing Then
                        Dim cellFont As Font = FindFont(e.Graphics, cell.Value.ToString, cell.Size, Font)
                        e.Graphics.DrawString(cell.Value.ToString, cellFont, Brushes.Black, rect2, box2)
                        ' FindFont makes a font for each cell, unless it falls back to the form's own.
                        If cellFont IsNot Font Then cellFont.Dispose()
                    End If
                    posX = posX + rect2.Width
                End If
            Next
            ' reset posx and increment posy by the height of a row
            posX = 100
            posY = posY + row.Height
            ' check if we are at the bottom of the page
            If posY > e.MarginBounds.Bottom AndAlso whRow < DataGridView1.RowCount - 1 Then
                e.HasMorePages = True
                posY = 20
                ' Exit For skips the Next increment, so step past the row just drawn here or it
                ' would print again at the top of the next page.
                whRow = whRow + 1
                Exit For
            End If

        Next
    End Sub
    Private Function FindFont(ByVal g As Graphics, ByVal longstring As String, ByVal room As Size, ByVal preferedfont As Font) As Font
        Try
            ' Find the size of the string at the preferred font
            Dim realsize As SizeF = g.MeasureString(longstring, preferedfont)
            ' Get the height ratio
            Dim heightratio As Double = room.Height / realsize.Height
            ' Get the width ratio
            Dim widthratio As Double = room.Width / realsize.Width
            ' Shrink the font only when the text is wider than the cell
            Dim ratio As Double
            ' The font only ever shrinks and never grows. Example: text 120 wide in an 80 wide
            ' cell gives 0.667, so a 12 pt font becomes 8 pt.
            If widthratio < 1 Then
                ratio = widthratio
            Else
                ratio = 1
            End If
            ' Return the new font.
            Dim newFontSize As Double = preferedfont.Size * ratio
            Return New Font(preferedfont.FontFamily, newFontSize)
        Catch
            ' If measuring or creating the font fails, the form's own font is used.
            Return (Me.Font)
        End Try

    End Function

    Private Sub Form7_B2F_Reconciliation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.frm7open = False
    End Sub
End Class
