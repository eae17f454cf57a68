Public Class Form8_F2B_Reconciliation

    Private _form1 As Form1
    Dim whRow As Integer = 0

    Public Sub New(ByVal Inst As Form1)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _form1 = Inst
    End Sub

    Private Sub Form8_F2B_Reconciliation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter clears the table before filling, so reloading replaces rows rather than
        ' appending them.
        Me.Qry_floor_to_bookTableAdapter.Fill(Me._MLT_2_beDataSet.qry_floor_to_book)
    End Sub

    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim thisRow = DataGridView1.Rows(e.RowIndex)
        Try
            ' With late binding, a DBNull in either cell makes this comparison throw, and the
            ' Catch then shades the row as a mismatch.
            If thisRow.Cells("SumOfquantityDataGridViewTextBoxColumn").Value = thisRow.Cells("AvailableStockDataGridViewTextBoxColumn").Value Then
                thisRow.DefaultCellStyle.BackColor = Color.FromArgb(204, 255, 204)
            Else
                thisRow.DefaultCellStyle.BackColor = Color.LightPink
            End If
        Catch
            thisRow.DefaultCellStyle.BackColor = Color.LightPink
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This is set before the dialog so the chosen printer's pages come out landscape.
        PrintDocument1.DefaultPageSettings.Landscape = True
        Try
            Dim ppdb As New PrintDialog() 'Printdialog window to choose printer.
            ppdb.Document = PrintDocument1
            Dim result As DialogResult = ppdb.ShowDialog()
            If result = DialogResult.OK Then
                ' whRow carries the next row to print across PrintPage calls. It must restart at
                ' zero or a second print would begin past the last row.
                whRow = 0
                PrintDocument1.Print() 'printdocument component which handles the printing. Prints to default printer automatically.
            End If
        Catch ex As Exception
            MsgBox("There was an error printing. Error message: " + ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        'set up rectangle and print title        
        Dim rectTop As New Rectangle(20, 20, (e.PageBounds.Width - 20), Label1.Height)
        Dim sfTop As StringFormat = New StringFormat()
        sfTop.Alignment = StringAlignment.Center
        sfTop.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString(Label1.Text, Label1.Font, Brushes.Black, rectTop, sfTop)
        sfTop.Alignment = StringAlignment.Near


        'this will be the starting X and Y coordinates on the page. We'll use
        'DrawRectangle and DrawString to represent the text in the datagridview
        'as it will appear on the printout
        Dim iPosX As Integer = 100
        ' Rows start directly under the title rectangle.
        Dim iPosY As Integer = rectTop.Bottom

        Dim iPrintableWidth As Integer
        ' The document's own page settings, which Button1 turns to landscape.
        iPrintableWidth = PrintDocument1.DefaultPageSettings.PrintableArea.Width
        ' Mono leaves PrintableArea empty; the page's width stands in for it there.
        If iPrintableWidth = 0 Then iPrintableWidth = e.PageBounds.Width

        ' Only the x axis is scaled, so the grid's screen width fills the printable width, and the
        ' 100 offset is scaled too. For example, 1050 printable over a 1065 grid gives 0.986. Row
        ' heights print unscaled.
        e.Graphics.ScaleTransform(CSng(iPrintableWidth / DataGridView1.Width), 1.0F)


        'header row shows column names, it is optional

        Dim blnFirstPage As Boolean = True

        ' The header is drawn on every page because it runs before the row loop each time.
        For iHeadCol As Integer = 0 To DataGridView1.Columns.Count - 1
            If DataGridView1.Columns(iHeadCol).Visible = True Then

                Dim rectCol As New Rectangle(iPosX, iPosY, DataGridView1.Columns(iHeadCol).Width, DataGridView1.ColumnHeadersHeight)

                Dim sfheader As StringFormat = New StringFormat()
                sfheader.LineAlignment = StringAlignment.Center
                sfheader.Alignment = StringAlignment.Center

                e.Graphics.FillRectangle(Brushes.LightGray, rectCol)
                e.Graphics.DrawRectangle(Pens.Black, rectCol)
                If DataGridView1.Columns(iHeadCol).HeaderText IsNot Nothing Then
                    e.Graphics.DrawString(DataGridView1.Columns(iHeadCol).HeaderText, Me.Font, Brushes.Black, rectCol, sfheader)
                End If

                iPosX += rectCol.Width
            End If
        Next

        iPosX = 100
        iPosY += DataGridView1.ColumnHeadersHeight

        'This for loop handles the data rows in the datagridview
        For Me.whRow = Me.whRow To DataGridView1.RowCount - 1

            ' The loop counter is the field itself; before Exit For it steps past the row just
            ' drawn, so the next page starts with the first row not yet printed.
            Dim row As DataGridViewRow = DataGridView1.Rows(Me.whRow)

            'There's a better way of sorting out rows on the next page and columns
            'on the following page. Consider yourself warmly invited to figure it
            'it. We'll just put up with slightly wonky rows on the first page and 
            'then everything should process as normal on the following pages.

            For iCol As Integer = 0 To DataGridView1.Columns.Count - 1
                If row.Cells(iCol).Visible = True Then

                    Dim cell As DataGridViewCell = row.Cells(iCol)
                    Dim rectCell = New Rectangle(iPosX, iPosY, cell.Size.Width, cell.Size.Height)
                    Dim sfcell As StringFormat = New StringFormat()
                    sfcell.LineAlignment = StringAlignment.Center
                    sfcell.Alignment = StringAlignment.Center
                    e.Graphics.DrawRectangle(Pens.Black, rectCell)

                    If Not cell.Value Is Nothing Then
                        'wrap text down into box when printing
                        Dim cellFont As Font = FindFont(e.Graphics, cell.Value.ToString(), cell.Size, Me.Font)
                        e.Graphics.DrawString(cell.Value.ToString(), cellFont, Brushes.Black, rectCell, sfcell)
                        ' FindFont makes a font for each cell, unless it falls back to the form's own.
                        If cellFont IsNot Me.Font Then cellFont.Dispose()
                    End If

                    'move the X position ahead by the standard column width 
                    iPosX += rectCell.Width

                End If
            Next

            'since this is a new row, move the x position back to the start
            iPosX = 100

            'and move down the Y position by the height of this row
            iPosY += row.Height

            If iPosY > e.MarginBounds.Bottom AndAlso Me.whRow < DataGridView1.RowCount - 1 Then
                ' This raises PrintPage again. That call redraws the title and header and resumes
                ' from whRow.
                e.HasMorePages = True
                iPosY = 20
                Me.whRow = Me.whRow + 1
                Exit For
            End If

        Next

    End Sub

    ' Shrink Text that is longer than column width to fit, by reducing the font size
    Private Function FindFont(ByVal g As Graphics, ByVal longstring As String, _
        ByVal room As Size, ByVal preferedfont As Font) As Font
        Try
            Dim RealSize As SizeF = g.MeasureString(longstring, preferedfont)

            Dim HeightScaleRatio As Double = room.Height / RealSize.Height
            Dim WidthScaleRatio As Double = room.Width / RealSize.Width

            Dim ScaleRatio As Double

            ' The font only shrinks to fit the width and is never enlarged. For example, a 60 wide
            ' cell and 120 wide text give a ratio of 0.5, so 8.25pt becomes 4.125pt.
            If WidthScaleRatio < 1 Then ' Then we'll come off the page
                ScaleRatio = WidthScaleRatio
            Else
                ScaleRatio = 1
            End If

            Dim ScaleFontSize As Double = preferedfont.Size * ScaleRatio
            Return New Font(preferedfont.FontFamily, CSng(ScaleFontSize))
        Catch
            ' A zero-width cell gives size 0, which Font rejects, so the form font is used
            ' instead.
            Return Me.Font
        End Try
    End Function

    Private Sub Form8_F2B_Reconciliation_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.frm8open = False
    End Sub

End Class
