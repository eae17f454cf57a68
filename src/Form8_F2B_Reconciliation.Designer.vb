<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8_F2B_Reconciliation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8_F2B_Reconciliation))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RecordidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastOfscantimestampDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumOfquantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlantDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TheWBSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageBinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AvailableStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BaseUnitOfMeasureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TheSerialNbrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLEDBBDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QryfloortobookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MLT_2_beDataSet = New MLT2_VB._MLT_2_beDataSet()
        Me.Qry_floor_to_bookTableAdapter = New MLT2_VB._MLT_2_beDataSetTableAdapters.qry_floor_to_bookTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryfloortobookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MLT_2_beDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(379, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Floor to Book Reconciliation Report"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecordidDataGridViewTextBoxColumn, Me.LastOfscantimestampDataGridViewTextBoxColumn, Me.SumOfquantityDataGridViewTextBoxColumn, Me.MaterialDataGridViewTextBoxColumn, Me.PlantDataGridViewTextBoxColumn, Me.StorageLocationDataGridViewTextBoxColumn, Me.BatchDataGridViewTextBoxColumn, Me.TheWBSDataGridViewTextBoxColumn, Me.MaterialDescriptionDataGridViewTextBoxColumn, Me.StorageTypeDataGridViewTextBoxColumn, Me.StorageBinDataGridViewTextBoxColumn, Me.AvailableStockDataGridViewTextBoxColumn, Me.BaseUnitOfMeasureDataGridViewTextBoxColumn, Me.TheSerialNbrDataGridViewTextBoxColumn, Me.SLEDBBDDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.QryfloortobookBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 67)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1065, 422)
        Me.DataGridView1.TabIndex = 3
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
        Me.LastOfscantimestampDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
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
        'BatchDataGridViewTextBoxColumn
        '
        Me.BatchDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.BatchDataGridViewTextBoxColumn.DataPropertyName = "Batch"
        Me.BatchDataGridViewTextBoxColumn.HeaderText = "Batch"
        Me.BatchDataGridViewTextBoxColumn.Name = "BatchDataGridViewTextBoxColumn"
        Me.BatchDataGridViewTextBoxColumn.ReadOnly = True
        Me.BatchDataGridViewTextBoxColumn.Width = 60
        '
        'TheWBSDataGridViewTextBoxColumn
        '
        Me.TheWBSDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TheWBSDataGridViewTextBoxColumn.DataPropertyName = "theWBS"
        Me.TheWBSDataGridViewTextBoxColumn.HeaderText = "WBS"
        Me.TheWBSDataGridViewTextBoxColumn.Name = "TheWBSDataGridViewTextBoxColumn"
        Me.TheWBSDataGridViewTextBoxColumn.ReadOnly = True
        Me.TheWBSDataGridViewTextBoxColumn.Width = 57
        '
        'MaterialDescriptionDataGridViewTextBoxColumn
        '
        Me.MaterialDescriptionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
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
        Me.StorageBinDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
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
        'TheSerialNbrDataGridViewTextBoxColumn
        '
        Me.TheSerialNbrDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TheSerialNbrDataGridViewTextBoxColumn.DataPropertyName = "theSerialNbr"
        Me.TheSerialNbrDataGridViewTextBoxColumn.HeaderText = "SU#"
        Me.TheSerialNbrDataGridViewTextBoxColumn.Name = "TheSerialNbrDataGridViewTextBoxColumn"
        Me.TheSerialNbrDataGridViewTextBoxColumn.ReadOnly = True
        Me.TheSerialNbrDataGridViewTextBoxColumn.Width = 54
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
        'QryfloortobookBindingSource
        '
        Me.QryfloortobookBindingSource.DataMember = "qry_floor_to_book"
        Me.QryfloortobookBindingSource.DataSource = Me._MLT_2_beDataSet
        '
        '_MLT_2_beDataSet
        '
        Me._MLT_2_beDataSet.DataSetName = "_MLT_2_beDataSet"
        Me._MLT_2_beDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qry_floor_to_bookTableAdapter
        '
        Me.Qry_floor_to_bookTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.Print_16x
        Me.Button1.Location = New System.Drawing.Point(906, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Print"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form8_F2B_Reconciliation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1089, 544)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form8_F2B_Reconciliation"
        Me.Text = "F2B Reconciliation Report"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryfloortobookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MLT_2_beDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents _MLT_2_beDataSet As MLT2_VB._MLT_2_beDataSet
    Friend WithEvents QryfloortobookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qry_floor_to_bookTableAdapter As MLT2_VB._MLT_2_beDataSetTableAdapters.qry_floor_to_bookTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents RecordidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastOfscantimestampDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumOfquantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlantDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TheWBSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageBinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvailableStockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaseUnitOfMeasureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TheSerialNbrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLEDBBDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
