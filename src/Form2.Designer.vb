<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RecordIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageBinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlantDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockCategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpecialStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpecialStockNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AvailableStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageUnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLEDBBDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLACDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FSCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMICDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMCCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CIICDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CCIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDocDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WhseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSectionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LX02BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MLT_2_beDataSet = New MLT2_VB._MLT_2_beDataSet()
        Me.LX02TableAdapter = New MLT2_VB._MLT_2_beDataSetTableAdapters.LX02TableAdapter()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ClearFilterButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PrintBin = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LX02BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MLT_2_beDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecordIDDataGridViewTextBoxColumn, Me.MaterialDataGridViewTextBoxColumn, Me.StorageBinDataGridViewTextBoxColumn, Me.PlantDataGridViewTextBoxColumn, Me.StorageLocationDataGridViewTextBoxColumn, Me.StockCategoryDataGridViewTextBoxColumn, Me.BatchDataGridViewTextBoxColumn, Me.SpecialStockDataGridViewTextBoxColumn, Me.SpecialStockNumberDataGridViewTextBoxColumn, Me.MaterialDescriptionDataGridViewTextBoxColumn, Me.StorageTypeDataGridViewTextBoxColumn, Me.AvailableStockDataGridViewTextBoxColumn, Me.BaseUnitOfMeasureDataGridViewTextBoxColumn, Me.StorageUnitDataGridViewTextBoxColumn, Me.SLEDBBDDataGridViewTextBoxColumn, Me.SLACDataGridViewTextBoxColumn, Me.GroupDataGridViewTextBoxColumn, Me.FSCDataGridViewTextBoxColumn, Me.SMICDataGridViewTextBoxColumn, Me.COGDataGridViewTextBoxColumn, Me.MCCDataGridViewTextBoxColumn, Me.SMCCDataGridViewTextBoxColumn, Me.CIICDataGridViewTextBoxColumn, Me.CCIDataGridViewTextBoxColumn, Me.MaterialDocDataGridViewTextBoxColumn, Me.WhseDataGridViewTextBoxColumn, Me.STypeDataGridViewTextBoxColumn, Me.SSectionDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LX02BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 35)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1184, 404)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.TabStop = False
        '
        'RecordIDDataGridViewTextBoxColumn
        '
        Me.RecordIDDataGridViewTextBoxColumn.DataPropertyName = "RecordID"
        Me.RecordIDDataGridViewTextBoxColumn.HeaderText = "RecordID"
        Me.RecordIDDataGridViewTextBoxColumn.Name = "RecordIDDataGridViewTextBoxColumn"
        Me.RecordIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.RecordIDDataGridViewTextBoxColumn.Visible = False
        '
        'MaterialDataGridViewTextBoxColumn
        '
        Me.MaterialDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.MaterialDataGridViewTextBoxColumn.DataPropertyName = "Material"
        Me.MaterialDataGridViewTextBoxColumn.HeaderText = "Material"
        Me.MaterialDataGridViewTextBoxColumn.Name = "MaterialDataGridViewTextBoxColumn"
        Me.MaterialDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaterialDataGridViewTextBoxColumn.Width = 69
        '
        'StorageBinDataGridViewTextBoxColumn
        '
        Me.StorageBinDataGridViewTextBoxColumn.DataPropertyName = "Storage Bin"
        Me.StorageBinDataGridViewTextBoxColumn.HeaderText = "Storage Bin"
        Me.StorageBinDataGridViewTextBoxColumn.Name = "StorageBinDataGridViewTextBoxColumn"
        Me.StorageBinDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PlantDataGridViewTextBoxColumn
        '
        Me.PlantDataGridViewTextBoxColumn.DataPropertyName = "Plant"
        Me.PlantDataGridViewTextBoxColumn.HeaderText = "Plant"
        Me.PlantDataGridViewTextBoxColumn.Name = "PlantDataGridViewTextBoxColumn"
        Me.PlantDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StorageLocationDataGridViewTextBoxColumn
        '
        Me.StorageLocationDataGridViewTextBoxColumn.DataPropertyName = "Storage Location"
        Me.StorageLocationDataGridViewTextBoxColumn.HeaderText = "Storage Location"
        Me.StorageLocationDataGridViewTextBoxColumn.Name = "StorageLocationDataGridViewTextBoxColumn"
        Me.StorageLocationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StockCategoryDataGridViewTextBoxColumn
        '
        Me.StockCategoryDataGridViewTextBoxColumn.DataPropertyName = "Stock Category"
        Me.StockCategoryDataGridViewTextBoxColumn.HeaderText = "Stock Category"
        Me.StockCategoryDataGridViewTextBoxColumn.Name = "StockCategoryDataGridViewTextBoxColumn"
        Me.StockCategoryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BatchDataGridViewTextBoxColumn
        '
        Me.BatchDataGridViewTextBoxColumn.DataPropertyName = "Batch"
        Me.BatchDataGridViewTextBoxColumn.HeaderText = "Batch"
        Me.BatchDataGridViewTextBoxColumn.Name = "BatchDataGridViewTextBoxColumn"
        Me.BatchDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SpecialStockDataGridViewTextBoxColumn
        '
        Me.SpecialStockDataGridViewTextBoxColumn.DataPropertyName = "Special Stock"
        Me.SpecialStockDataGridViewTextBoxColumn.HeaderText = "Special Stock"
        Me.SpecialStockDataGridViewTextBoxColumn.Name = "SpecialStockDataGridViewTextBoxColumn"
        Me.SpecialStockDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SpecialStockNumberDataGridViewTextBoxColumn
        '
        Me.SpecialStockNumberDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.SpecialStockNumberDataGridViewTextBoxColumn.DataPropertyName = "Special Stock Number"
        Me.SpecialStockNumberDataGridViewTextBoxColumn.HeaderText = "Special Stock Number"
        Me.SpecialStockNumberDataGridViewTextBoxColumn.Name = "SpecialStockNumberDataGridViewTextBoxColumn"
        Me.SpecialStockNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.SpecialStockNumberDataGridViewTextBoxColumn.Width = 126
        '
        'MaterialDescriptionDataGridViewTextBoxColumn
        '
        Me.MaterialDescriptionDataGridViewTextBoxColumn.DataPropertyName = "Material Description"
        Me.MaterialDescriptionDataGridViewTextBoxColumn.HeaderText = "Material Description"
        Me.MaterialDescriptionDataGridViewTextBoxColumn.Name = "MaterialDescriptionDataGridViewTextBoxColumn"
        Me.MaterialDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StorageTypeDataGridViewTextBoxColumn
        '
        Me.StorageTypeDataGridViewTextBoxColumn.DataPropertyName = "Storage Type"
        Me.StorageTypeDataGridViewTextBoxColumn.HeaderText = "Storage Type"
        Me.StorageTypeDataGridViewTextBoxColumn.Name = "StorageTypeDataGridViewTextBoxColumn"
        Me.StorageTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AvailableStockDataGridViewTextBoxColumn
        '
        Me.AvailableStockDataGridViewTextBoxColumn.DataPropertyName = "Available stock"
        Me.AvailableStockDataGridViewTextBoxColumn.HeaderText = "Available stock"
        Me.AvailableStockDataGridViewTextBoxColumn.Name = "AvailableStockDataGridViewTextBoxColumn"
        Me.AvailableStockDataGridViewTextBoxColumn.ReadOnly = True
        Me.AvailableStockDataGridViewTextBoxColumn.Visible = False
        '
        'BaseUnitOfMeasureDataGridViewTextBoxColumn
        '
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.DataPropertyName = "Base Unit of Measure"
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.HeaderText = "Base Unit of Measure"
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.Name = "BaseUnitOfMeasureDataGridViewTextBoxColumn"
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StorageUnitDataGridViewTextBoxColumn
        '
        Me.StorageUnitDataGridViewTextBoxColumn.DataPropertyName = "Storage Unit"
        Me.StorageUnitDataGridViewTextBoxColumn.HeaderText = "Storage Unit"
        Me.StorageUnitDataGridViewTextBoxColumn.Name = "StorageUnitDataGridViewTextBoxColumn"
        Me.StorageUnitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLEDBBDDataGridViewTextBoxColumn
        '
        Me.SLEDBBDDataGridViewTextBoxColumn.DataPropertyName = "SLED/BBD"
        Me.SLEDBBDDataGridViewTextBoxColumn.HeaderText = "SLED/BBD"
        Me.SLEDBBDDataGridViewTextBoxColumn.Name = "SLEDBBDDataGridViewTextBoxColumn"
        Me.SLEDBBDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLACDataGridViewTextBoxColumn
        '
        Me.SLACDataGridViewTextBoxColumn.DataPropertyName = "SLAC"
        Me.SLACDataGridViewTextBoxColumn.HeaderText = "SLAC"
        Me.SLACDataGridViewTextBoxColumn.Name = "SLACDataGridViewTextBoxColumn"
        Me.SLACDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupDataGridViewTextBoxColumn
        '
        Me.GroupDataGridViewTextBoxColumn.DataPropertyName = "Group"
        Me.GroupDataGridViewTextBoxColumn.HeaderText = "Group"
        Me.GroupDataGridViewTextBoxColumn.Name = "GroupDataGridViewTextBoxColumn"
        Me.GroupDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FSCDataGridViewTextBoxColumn
        '
        Me.FSCDataGridViewTextBoxColumn.DataPropertyName = "FSC"
        Me.FSCDataGridViewTextBoxColumn.HeaderText = "FSC"
        Me.FSCDataGridViewTextBoxColumn.Name = "FSCDataGridViewTextBoxColumn"
        Me.FSCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SMICDataGridViewTextBoxColumn
        '
        Me.SMICDataGridViewTextBoxColumn.DataPropertyName = "SMIC"
        Me.SMICDataGridViewTextBoxColumn.HeaderText = "SMIC"
        Me.SMICDataGridViewTextBoxColumn.Name = "SMICDataGridViewTextBoxColumn"
        Me.SMICDataGridViewTextBoxColumn.ReadOnly = True
        '
        'COGDataGridViewTextBoxColumn
        '
        Me.COGDataGridViewTextBoxColumn.DataPropertyName = "COG"
        Me.COGDataGridViewTextBoxColumn.HeaderText = "COG"
        Me.COGDataGridViewTextBoxColumn.Name = "COGDataGridViewTextBoxColumn"
        Me.COGDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MCCDataGridViewTextBoxColumn
        '
        Me.MCCDataGridViewTextBoxColumn.DataPropertyName = "MCC"
        Me.MCCDataGridViewTextBoxColumn.HeaderText = "MCC"
        Me.MCCDataGridViewTextBoxColumn.Name = "MCCDataGridViewTextBoxColumn"
        Me.MCCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SMCCDataGridViewTextBoxColumn
        '
        Me.SMCCDataGridViewTextBoxColumn.DataPropertyName = "SMCC"
        Me.SMCCDataGridViewTextBoxColumn.HeaderText = "SMCC"
        Me.SMCCDataGridViewTextBoxColumn.Name = "SMCCDataGridViewTextBoxColumn"
        Me.SMCCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CIICDataGridViewTextBoxColumn
        '
        Me.CIICDataGridViewTextBoxColumn.DataPropertyName = "CIIC"
        Me.CIICDataGridViewTextBoxColumn.HeaderText = "CIIC"
        Me.CIICDataGridViewTextBoxColumn.Name = "CIICDataGridViewTextBoxColumn"
        Me.CIICDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CCIDataGridViewTextBoxColumn
        '
        Me.CCIDataGridViewTextBoxColumn.DataPropertyName = "CCI"
        Me.CCIDataGridViewTextBoxColumn.HeaderText = "CCI"
        Me.CCIDataGridViewTextBoxColumn.Name = "CCIDataGridViewTextBoxColumn"
        Me.CCIDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MaterialDocDataGridViewTextBoxColumn
        '
        Me.MaterialDocDataGridViewTextBoxColumn.DataPropertyName = "Material Doc"
        Me.MaterialDocDataGridViewTextBoxColumn.HeaderText = "Material Doc"
        Me.MaterialDocDataGridViewTextBoxColumn.Name = "MaterialDocDataGridViewTextBoxColumn"
        Me.MaterialDocDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WhseDataGridViewTextBoxColumn
        '
        Me.WhseDataGridViewTextBoxColumn.DataPropertyName = "Whse"
        Me.WhseDataGridViewTextBoxColumn.HeaderText = "Whse"
        Me.WhseDataGridViewTextBoxColumn.Name = "WhseDataGridViewTextBoxColumn"
        Me.WhseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'STypeDataGridViewTextBoxColumn
        '
        Me.STypeDataGridViewTextBoxColumn.DataPropertyName = "SType"
        Me.STypeDataGridViewTextBoxColumn.HeaderText = "SType"
        Me.STypeDataGridViewTextBoxColumn.Name = "STypeDataGridViewTextBoxColumn"
        Me.STypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SSectionDataGridViewTextBoxColumn
        '
        Me.SSectionDataGridViewTextBoxColumn.DataPropertyName = "SSection"
        Me.SSectionDataGridViewTextBoxColumn.HeaderText = "SSection"
        Me.SSectionDataGridViewTextBoxColumn.Name = "SSectionDataGridViewTextBoxColumn"
        Me.SSectionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LX02BindingSource
        '
        Me.LX02BindingSource.DataMember = "LX02"
        Me.LX02BindingSource.DataSource = Me._MLT_2_beDataSet
        '
        '_MLT_2_beDataSet
        '
        Me._MLT_2_beDataSet.DataSetName = "_MLT_2_beDataSet"
        Me._MLT_2_beDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LX02TableAdapter
        '
        Me.LX02TableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Location = New System.Drawing.Point(41, 9)
        Me.TextBox1.MaxLength = 18
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 1
        '
        'ClearFilterButton
        '
        Me.ClearFilterButton.Location = New System.Drawing.Point(291, 5)
        Me.ClearFilterButton.Name = "ClearFilterButton"
        Me.ClearFilterButton.Size = New System.Drawing.Size(75, 23)
        Me.ClearFilterButton.TabIndex = 3
        Me.ClearFilterButton.Text = "Clear Filters"
        Me.ClearFilterButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Matl:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(167, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Bin:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(197, 7)
        Me.TextBox2.MaxLength = 10
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(86, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(646, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Queue Selected"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PrintBin
        '
        Me.PrintBin.Location = New System.Drawing.Point(758, 3)
        Me.PrintBin.Name = "PrintBin"
        Me.PrintBin.Size = New System.Drawing.Size(106, 23)
        Me.PrintBin.TabIndex = 9
        Me.PrintBin.Text = "Print Bin Label"
        Me.PrintBin.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(870, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Print Matl Label(s)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Green
        Me.TextBox3.Location = New System.Drawing.Point(12, 445)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(1172, 13)
        Me.TextBox3.TabIndex = 11
        Me.TextBox3.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(983, 5)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(49, 20)
        Me.TextBox4.TabIndex = 12
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 470)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PrintBin)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ClearFilterButton)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.Text = "Stock Records"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LX02BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MLT_2_beDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents _MLT_2_beDataSet As MLT2_VB._MLT_2_beDataSet
    Friend WithEvents LX02BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LX02TableAdapter As MLT2_VB._MLT_2_beDataSetTableAdapters.LX02TableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ClearFilterButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PrintBin As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RecordIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageBinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlantDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockCategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpecialStockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpecialStockNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvailableStockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaseUnitOfMeasureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageUnitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLEDBBDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLACDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FSCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMICDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMCCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CIICDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialDocDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WhseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSectionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
End Class
