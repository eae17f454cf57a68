<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6_edit_scanned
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6_edit_scanned))
        Me.TextBox_Material = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_WBS = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_Batch = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_SLOC = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Plant = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Bin = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_Count = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_Rmks = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_SU = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_timestamp = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_User = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox_Material
        '
        Me.TextBox_Material.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_Material.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Material.Location = New System.Drawing.Point(302, 61)
        Me.TextBox_Material.Name = "TextBox_Material"
        Me.TextBox_Material.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_Material.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(212, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Material"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(212, 259)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "WBS"
        '
        'TextBox_WBS
        '
        Me.TextBox_WBS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_WBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WBS.Location = New System.Drawing.Point(302, 256)
        Me.TextBox_WBS.Name = "TextBox_WBS"
        Me.TextBox_WBS.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_WBS.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(212, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Batch"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_Batch
        '
        Me.TextBox_Batch.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_Batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Batch.Location = New System.Drawing.Point(302, 214)
        Me.TextBox_Batch.Name = "TextBox_Batch"
        Me.TextBox_Batch.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_Batch.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(212, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "SLOC"
        '
        'TextBox_SLOC
        '
        Me.TextBox_SLOC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_SLOC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SLOC.Location = New System.Drawing.Point(302, 173)
        Me.TextBox_SLOC.Name = "TextBox_SLOC"
        Me.TextBox_SLOC.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_SLOC.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(212, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Plant"
        '
        'TextBox_Plant
        '
        Me.TextBox_Plant.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_Plant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Plant.Location = New System.Drawing.Point(302, 136)
        Me.TextBox_Plant.Name = "TextBox_Plant"
        Me.TextBox_Plant.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_Plant.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(212, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Bin"
        '
        'TextBox_Bin
        '
        Me.TextBox_Bin.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_Bin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Bin.Location = New System.Drawing.Point(302, 99)
        Me.TextBox_Bin.Name = "TextBox_Bin"
        Me.TextBox_Bin.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_Bin.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(212, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Count Qty"
        '
        'TextBox_Count
        '
        Me.TextBox_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Count.Location = New System.Drawing.Point(302, 22)
        Me.TextBox_Count.Name = "TextBox_Count"
        Me.TextBox_Count.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_Count.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(212, 340)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Remarks"
        '
        'TextBox_Rmks
        '
        Me.TextBox_Rmks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Rmks.Location = New System.Drawing.Point(302, 337)
        Me.TextBox_Rmks.Name = "TextBox_Rmks"
        Me.TextBox_Rmks.Size = New System.Drawing.Size(451, 22)
        Me.TextBox_Rmks.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(212, 299)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "SU#"
        '
        'TextBox_SU
        '
        Me.TextBox_SU.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_SU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SU.Location = New System.Drawing.Point(302, 296)
        Me.TextBox_SU.Name = "TextBox_SU"
        Me.TextBox_SU.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_SU.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(212, 378)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Timestamp"
        '
        'TextBox_timestamp
        '
        Me.TextBox_timestamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_timestamp.Location = New System.Drawing.Point(302, 375)
        Me.TextBox_timestamp.Name = "TextBox_timestamp"
        Me.TextBox_timestamp.ReadOnly = True
        Me.TextBox_timestamp.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_timestamp.TabIndex = 10
        Me.TextBox_timestamp.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(216, 419)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "User"
        '
        'TextBox_User
        '
        Me.TextBox_User.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_User.Location = New System.Drawing.Point(302, 416)
        Me.TextBox_User.Name = "TextBox_User"
        Me.TextBox_User.ReadOnly = True
        Me.TextBox_User.Size = New System.Drawing.Size(239, 22)
        Me.TextBox_User.TabIndex = 11
        Me.TextBox_User.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(26, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 46)
        Me.Button1.TabIndex = 22
        Me.Button1.TabStop = False
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form6_edit_scanned
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 467)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox_User)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox_timestamp)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox_SU)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox_Rmks)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_Count)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_Bin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_Plant)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_SLOC)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_Batch)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_WBS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_Material)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form6_edit_scanned"
        Me.Text = "Edit Scanned Record"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_Material As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_WBS As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Batch As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SLOC As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Plant As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Bin As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Count As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Rmks As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SU As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_timestamp As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_User As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
