<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9_Summary
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9_Summary))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.QueueCount = New System.Windows.Forms.TextBox()
        Me.InventoryCounts = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LAPValidity3 = New System.Windows.Forms.TextBox()
        Me.Type2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LAPValidity2 = New System.Windows.Forms.TextBox()
        Me.Type1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LAPValidity = New System.Windows.Forms.TextBox()
        Me.LAPCount = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.InventoryAccuracy_textbox = New System.Windows.Forms.TextBox()
        Me.InventoryMatches_textbox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Samples2TableAdapter1 = New MLT2_VB._MLT_2_beDataSetTableAdapters.Samples2TableAdapter()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Queued Items"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(276, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Counted Line Items"
        '
        'QueueCount
        '
        Me.QueueCount.Enabled = False
        Me.QueueCount.Location = New System.Drawing.Point(120, 36)
        Me.QueueCount.Name = "QueueCount"
        Me.QueueCount.Size = New System.Drawing.Size(100, 20)
        Me.QueueCount.TabIndex = 2
        '
        'InventoryCounts
        '
        Me.InventoryCounts.Enabled = False
        Me.InventoryCounts.Location = New System.Drawing.Point(380, 36)
        Me.InventoryCounts.Name = "InventoryCounts"
        Me.InventoryCounts.Size = New System.Drawing.Size(100, 20)
        Me.InventoryCounts.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.InventoryCounts)
        Me.GroupBox1.Controls.Add(Me.QueueCount)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(51, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 91)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(-2, 97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(534, 87)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(380, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(120, 36)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(276, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Counted Line Items"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Queued Items"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.LAPValidity3)
        Me.GroupBox3.Controls.Add(Me.Type2)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.LAPValidity2)
        Me.GroupBox3.Controls.Add(Me.Type1)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.LAPValidity)
        Me.GroupBox3.Controls.Add(Me.LAPCount)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(51, 112)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(534, 145)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "LAP Summary"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(306, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "LAP Validity"
        '
        'LAPValidity3
        '
        Me.LAPValidity3.Enabled = False
        Me.LAPValidity3.Location = New System.Drawing.Point(380, 98)
        Me.LAPValidity3.Name = "LAPValidity3"
        Me.LAPValidity3.Size = New System.Drawing.Size(100, 20)
        Me.LAPValidity3.TabIndex = 11
        '
        'Type2
        '
        Me.Type2.Enabled = False
        Me.Type2.Location = New System.Drawing.Point(120, 98)
        Me.Type2.Name = "Type2"
        Me.Type2.Size = New System.Drawing.Size(100, 20)
        Me.Type2.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(276, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Counted Items Only"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "LAP Type II Errors"
        '
        'LAPValidity2
        '
        Me.LAPValidity2.Enabled = False
        Me.LAPValidity2.Location = New System.Drawing.Point(380, 67)
        Me.LAPValidity2.Name = "LAPValidity2"
        Me.LAPValidity2.Size = New System.Drawing.Size(100, 20)
        Me.LAPValidity2.TabIndex = 7
        '
        'Type1
        '
        Me.Type1.Enabled = False
        Me.Type1.Location = New System.Drawing.Point(120, 67)
        Me.Type1.Name = "Type1"
        Me.Type1.Size = New System.Drawing.Size(100, 20)
        Me.Type1.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(276, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "All Errors"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "LAP Type I Errors"
        '
        'LAPValidity
        '
        Me.LAPValidity.Enabled = False
        Me.LAPValidity.Location = New System.Drawing.Point(380, 36)
        Me.LAPValidity.Name = "LAPValidity"
        Me.LAPValidity.Size = New System.Drawing.Size(100, 20)
        Me.LAPValidity.TabIndex = 3
        '
        'LAPCount
        '
        Me.LAPCount.Enabled = False
        Me.LAPCount.Location = New System.Drawing.Point(120, 36)
        Me.LAPCount.Name = "LAPCount"
        Me.LAPCount.Size = New System.Drawing.Size(100, 20)
        Me.LAPCount.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(276, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Type I Only"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "LAP Matches"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.InventoryAccuracy_textbox)
        Me.GroupBox4.Controls.Add(Me.InventoryMatches_textbox)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Location = New System.Drawing.Point(51, 278)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(534, 126)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Physical Inventory Summary"
        '
        'InventoryAccuracy_textbox
        '
        Me.InventoryAccuracy_textbox.Enabled = False
        Me.InventoryAccuracy_textbox.Location = New System.Drawing.Point(200, 71)
        Me.InventoryAccuracy_textbox.Name = "InventoryAccuracy_textbox"
        Me.InventoryAccuracy_textbox.Size = New System.Drawing.Size(100, 20)
        Me.InventoryAccuracy_textbox.TabIndex = 3
        '
        'InventoryMatches_textbox
        '
        Me.InventoryMatches_textbox.Enabled = False
        Me.InventoryMatches_textbox.Location = New System.Drawing.Point(200, 36)
        Me.InventoryMatches_textbox.Name = "InventoryMatches_textbox"
        Me.InventoryMatches_textbox.Size = New System.Drawing.Size(100, 20)
        Me.InventoryMatches_textbox.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(151, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Inventory Accuracy (B2F Only)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(14, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Inventory Matches"
        '
        'Samples2TableAdapter1
        '
        Me.Samples2TableAdapter1.ClearBeforeFill = True
        '
        'Form9_Summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 423)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form9_Summary"
        Me.Text = "Summary Screen"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents QueueCount As System.Windows.Forms.TextBox
    Friend WithEvents InventoryCounts As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LAPValidity3 As System.Windows.Forms.TextBox
    Friend WithEvents Type2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LAPValidity2 As System.Windows.Forms.TextBox
    Friend WithEvents Type1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LAPValidity As System.Windows.Forms.TextBox
    Friend WithEvents LAPCount As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents InventoryAccuracy_textbox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryMatches_textbox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Samples2TableAdapter1 As _MLT_2_beDataSetTableAdapters.Samples2TableAdapter
End Class
