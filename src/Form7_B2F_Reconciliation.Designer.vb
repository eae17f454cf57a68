<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7_B2F_Reconciliation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7_B2F_Reconciliation))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RecordidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastOfscantimestampDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumOfquantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlantDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockCategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpecialStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpecialStockNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageBinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AvailableStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageUnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLEDBBDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qrybooktofloor3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MLT_2_beDataSet = New MLT2_VB._MLT_2_beDataSet()
        Me.Qry_book_to_floor_3TableAdapter = New MLT2_VB._MLT_2_beDataSetTableAdapters.qry_book_to_floor_3TableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qrybooktofloor3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MLT_2_beDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecordidDataGridViewTextBoxColumn, Me.LastOfscantimestampDataGridViewTextBoxColumn, Me.SumOfquantityDataGridViewTextBoxColumn, Me.MaterialDataGridViewTextBoxColumn, Me.PlantDataGridViewTextBoxColumn, Me.StorageLocationDataGridViewTextBoxColumn, Me.StockCategoryDataGridViewTextBoxColumn, Me.BatchDataGridViewTextBoxColumn, Me.SpecialStockDataGridViewTextBoxColumn, Me.SpecialStockNumberDataGridViewTextBoxColumn, Me.MaterialDescriptionDataGridViewTextBoxColumn, Me.StorageTypeDataGridViewTextBoxColumn, Me.StorageBinDataGridViewTextBoxColumn, Me.AvailableStockDataGridViewTextBoxColumn, Me.BaseUnitOfMeasureDataGridViewTextBoxColumn, Me.StorageUnitDataGridViewTextBoxColumn, Me.SLEDBBDDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Qrybooktofloor3BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 68)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1056, 431)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.TabStop = False
        '
        'RecordidDataGridViewTextBoxColumn
        '
        Me.RecordidDataGridViewTextBoxColumn.DataPropertyName = "recordid"
        Me.RecordidDataGridViewTextBoxColumn.HeaderText = "recordid"
        Me.RecordidDataGridViewTextBoxColumn.Name = "RecordidDataGridViewTextBoxColumn"
        Me.RecordidDataGridViewTextBoxColumn.ReadOnly = True
        Me.RecordidDataGridViewTextBoxColumn.Visible = False
        '
        'LastOfscantimestampDataGridViewTextBoxColumn
        '
        Me.LastOfscantimestampDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.LastOfscantimestampDataGridViewTextBoxColumn.DataPropertyName = "LastOfscan_timestamp"
        Me.LastOfscantimestampDataGridViewTextBoxColumn.HeaderText = "Time Stamp"
        Me.LastOfscantimestampDataGridViewTextBoxColumn.Name = "LastOfscantimestampDataGridViewTextBoxColumn"
        Me.LastOfscantimestampDataGridViewTextBoxColumn.ReadOnly = True
        Me.LastOfscantimestampDataGridViewTextBoxColumn.Width = 81
        '
        'SumOfquantityDataGridViewTextBoxColumn
        '
        Me.SumOfquantityDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.SumOfquantityDataGridViewTextBoxColumn.DataPropertyName = "SumOfquantity"
        Me.SumOfquantityDataGridViewTextBoxColumn.HeaderText = "Count Qty"
        Me.SumOfquantityDataGridViewTextBoxColumn.Name = "SumOfquantityDataGridViewTextBoxColumn"
        Me.SumOfquantityDataGridViewTextBoxColumn.ReadOnly = True
        Me.SumOfquantityDataGridViewTextBoxColumn.Width = 73
        '
        'MaterialDataGridViewTextBoxColumn
        '
        Me.MaterialDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.MaterialDataGridViewTextBoxColumn.DataPropertyName = "Material"
        Me.MaterialDataGridViewTextBoxColumn.HeaderText = "Material"
        Me.MaterialDataGridViewTextBoxColumn.Name = "MaterialDataGridViewTextBoxColumn"
        Me.MaterialDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaterialDataGridViewTextBoxColumn.Width = 69
        '
        'PlantDataGridViewTextBoxColumn
        '
        Me.PlantDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PlantDataGridViewTextBoxColumn.DataPropertyName = "Plant"
        Me.PlantDataGridViewTextBoxColumn.HeaderText = "Plant"
        Me.PlantDataGridViewTextBoxColumn.Name = "PlantDataGridViewTextBoxColumn"
        Me.PlantDataGridViewTextBoxColumn.ReadOnly = True
        Me.PlantDataGridViewTextBoxColumn.Width = 56
        '
        'StorageLocationDataGridViewTextBoxColumn
        '
        Me.StorageLocationDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.StorageLocationDataGridViewTextBoxColumn.DataPropertyName = "Storage Location"
        Me.StorageLocationDataGridViewTextBoxColumn.HeaderText = "SLOC"
        Me.StorageLocationDataGridViewTextBoxColumn.Name = "StorageLocationDataGridViewTextBoxColumn"
        Me.StorageLocationDataGridViewTextBoxColumn.ReadOnly = True
        Me.StorageLocationDataGridViewTextBoxColumn.Width = 60
        '
        'StockCategoryDataGridViewTextBoxColumn
        '
        Me.StockCategoryDataGridViewTextBoxColumn.DataPropertyName = "Stock Category"
        Me.StockCategoryDataGridViewTextBoxColumn.HeaderText = "Stock Category"
        Me.StockCategoryDataGridViewTextBoxColumn.Name = "StockCategoryDataGridViewTextBoxColumn"
        Me.StockCategoryDataGridViewTextBoxColumn.ReadOnly = True
        Me.StockCategoryDataGridViewTextBoxColumn.Visible = False
        '
        'BatchDataGridViewTextBoxColumn
        '
        Me.BatchDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.BatchDataGridViewTextBoxColumn.DataPropertyName = "Batch"
        Me.BatchDataGridViewTextBoxColumn.HeaderText = "Batch"
        Me.BatchDataGridViewTextBoxColumn.Name = "BatchDataGridViewTextBoxColumn"
        Me.BatchDataGridViewTextBoxColumn.ReadOnly = True
        Me.BatchDataGridViewTextBoxColumn.Width = 60
        '
        'SpecialStockDataGridViewTextBoxColumn
        '
        Me.SpecialStockDataGridViewTextBoxColumn.DataPropertyName = "Special Stock"
        Me.SpecialStockDataGridViewTextBoxColumn.HeaderText = "Special Stock"
        Me.SpecialStockDataGridViewTextBoxColumn.Name = "SpecialStockDataGridViewTextBoxColumn"
        Me.SpecialStockDataGridViewTextBoxColumn.ReadOnly = True
        Me.SpecialStockDataGridViewTextBoxColumn.Visible = False
        '
        'SpecialStockNumberDataGridViewTextBoxColumn
        '
        Me.SpecialStockNumberDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.SpecialStockNumberDataGridViewTextBoxColumn.DataPropertyName = "Special Stock Number"
        Me.SpecialStockNumberDataGridViewTextBoxColumn.HeaderText = "WBS"
        Me.SpecialStockNumberDataGridViewTextBoxColumn.Name = "SpecialStockNumberDataGridViewTextBoxColumn"
        Me.SpecialStockNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.SpecialStockNumberDataGridViewTextBoxColumn.Width = 57
        '
        'MaterialDescriptionDataGridViewTextBoxColumn
        '
        Me.MaterialDescriptionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.MaterialDescriptionDataGridViewTextBoxColumn.DataPropertyName = "Material Description"
        Me.MaterialDescriptionDataGridViewTextBoxColumn.HeaderText = "Material Description"
        Me.MaterialDescriptionDataGridViewTextBoxColumn.Name = "MaterialDescriptionDataGridViewTextBoxColumn"
        Me.MaterialDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaterialDescriptionDataGridViewTextBoxColumn.Width = 114
        '
        'StorageTypeDataGridViewTextBoxColumn
        '
        Me.StorageTypeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.StorageTypeDataGridViewTextBoxColumn.DataPropertyName = "Storage Type"
        Me.StorageTypeDataGridViewTextBoxColumn.HeaderText = "ST"
        Me.StorageTypeDataGridViewTextBoxColumn.Name = "StorageTypeDataGridViewTextBoxColumn"
        Me.StorageTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.StorageTypeDataGridViewTextBoxColumn.Width = 46
        '
        'StorageBinDataGridViewTextBoxColumn
        '
        Me.StorageBinDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.StorageBinDataGridViewTextBoxColumn.DataPropertyName = "Storage Bin"
        Me.StorageBinDataGridViewTextBoxColumn.HeaderText = "Storage Bin"
        Me.StorageBinDataGridViewTextBoxColumn.Name = "StorageBinDataGridViewTextBoxColumn"
        Me.StorageBinDataGridViewTextBoxColumn.ReadOnly = True
        Me.StorageBinDataGridViewTextBoxColumn.Width = 80
        '
        'AvailableStockDataGridViewTextBoxColumn
        '
        Me.AvailableStockDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AvailableStockDataGridViewTextBoxColumn.DataPropertyName = "Available stock"
        Me.AvailableStockDataGridViewTextBoxColumn.HeaderText = "QOH"
        Me.AvailableStockDataGridViewTextBoxColumn.Name = "AvailableStockDataGridViewTextBoxColumn"
        Me.AvailableStockDataGridViewTextBoxColumn.ReadOnly = True
        Me.AvailableStockDataGridViewTextBoxColumn.Width = 56
        '
        'BaseUnitOfMeasureDataGridViewTextBoxColumn
        '
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.DataPropertyName = "Base Unit of Measure"
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.HeaderText = "UI"
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.Name = "BaseUnitOfMeasureDataGridViewTextBoxColumn"
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.ReadOnly = True
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn.Width = 43
        '
        'StorageUnitDataGridViewTextBoxColumn
        '
        Me.StorageUnitDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.StorageUnitDataGridViewTextBoxColumn.DataPropertyName = "Storage Unit"
        Me.StorageUnitDataGridViewTextBoxColumn.HeaderText = "SU#"
        Me.StorageUnitDataGridViewTextBoxColumn.Name = "StorageUnitDataGridViewTextBoxColumn"
        Me.StorageUnitDataGridViewTextBoxColumn.ReadOnly = True
        Me.StorageUnitDataGridViewTextBoxColumn.Width = 54
        '
        'SLEDBBDDataGridViewTextBoxColumn
        '
        Me.SLEDBBDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.SLEDBBDDataGridViewTextBoxColumn.DataPropertyName = "SLED/BBD"
        Me.SLEDBBDDataGridViewTextBoxColumn.HeaderText = "SLED/BBD"
        Me.SLEDBBDDataGridViewTextBoxColumn.Name = "SLEDBBDDataGridViewTextBoxColumn"
        Me.SLEDBBDDataGridViewTextBoxColumn.ReadOnly = True
        Me.SLEDBBDDataGridViewTextBoxColumn.Width = 87
        '
        'Qrybooktofloor3BindingSource
        '
        Me.Qrybooktofloor3BindingSource.DataMember = "qry_book_to_floor_3"
        Me.Qrybooktofloor3BindingSource.DataSource = Me._MLT_2_beDataSet
        '
        '_MLT_2_beDataSet
        '
        Me._MLT_2_beDataSet.DataSetName = "_MLT_2_beDataSet"
        Me._MLT_2_beDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qry_book_to_floor_3TableAdapter
        '
        Me.Qry_book_to_floor_3TableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(387, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Book to Floor Reconciliation Report"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.Print_16x
        Me.Button1.Location = New System.Drawing.Point(904, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 26)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Print"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form7_B2F_Reconciliation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1085, 544)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form7_B2F_Reconciliation"
        Me.Text = "B2F Reconciliation Report"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qrybooktofloor3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MLT_2_beDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents _MLT_2_beDataSet As MLT2_VB._MLT_2_beDataSet
    Friend WithEvents Qrybooktofloor3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qry_book_to_floor_3TableAdapter As MLT2_VB._MLT_2_beDataSetTableAdapters.qry_book_to_floor_3TableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RecordidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastOfscantimestampDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumOfquantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlantDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockCategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpecialStockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpecialStockNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageBinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvailableStockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaseUnitOfMeasureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageUnitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLEDBBDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
