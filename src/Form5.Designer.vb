<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ClearFilterButton = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RecordidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageBinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlantDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpecialStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpecialStockNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageUnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScantimestampDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScannedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MLT_2_beDataSet = New MLT2_VB._MLT_2_beDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ScannedTableAdapter = New MLT2_VB._MLT_2_beDataSetTableAdapters.ScannedTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScannedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MLT_2_beDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(595, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Delete Selected Record(s)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Bin:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(200, 8)
        Me.TextBox2.MaxLength = 10
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(86, 20)
        Me.TextBox2.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Matl:"
        '
        'ClearFilterButton
        '
        Me.ClearFilterButton.Location = New System.Drawing.Point(294, 6)
        Me.ClearFilterButton.Name = "ClearFilterButton"
        Me.ClearFilterButton.Size = New System.Drawing.Size(75, 23)
        Me.ClearFilterButton.TabIndex = 12
        Me.ClearFilterButton.Text = "Clear Filters"
        Me.ClearFilterButton.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(44, 10)
        Me.TextBox1.MaxLength = 18
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecordidDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn, Me.MaterialDataGridViewTextBoxColumn, Me.StorageBinDataGridViewTextBoxColumn, Me.PlantDataGridViewTextBoxColumn, Me.StorageLocationDataGridViewTextBoxColumn, Me.BatchDataGridViewTextBoxColumn, Me.SpecialStockDataGridViewTextBoxColumn, Me.SpecialStockNumberDataGridViewTextBoxColumn, Me.StorageUnitDataGridViewTextBoxColumn, Me.ScantimestampDataGridViewTextBoxColumn, Me.CurrentUserDataGridViewTextBoxColumn, Me.RemarksDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ScannedBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 40)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1161, 413)
        Me.DataGridView1.TabIndex = 0
        '
        'RecordidDataGridViewTextBoxColumn
        '
        Me.RecordidDataGridViewTextBoxColumn.DataPropertyName = "recordid"
        Me.RecordidDataGridViewTextBoxColumn.HeaderText = "recordid"
        Me.RecordidDataGridViewTextBoxColumn.Name = "RecordidDataGridViewTextBoxColumn"
        Me.RecordidDataGridViewTextBoxColumn.ReadOnly = True
        Me.RecordidDataGridViewTextBoxColumn.Visible = False
        '
        'QuantityDataGridViewTextBoxColumn
        '
        Me.QuantityDataGridViewTextBoxColumn.DataPropertyName = "quantity"
        Me.QuantityDataGridViewTextBoxColumn.HeaderText = "Count Qty"
        Me.QuantityDataGridViewTextBoxColumn.Name = "QuantityDataGridViewTextBoxColumn"
        Me.QuantityDataGridViewTextBoxColumn.ReadOnly = True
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
        Me.StorageBinDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.StorageBinDataGridViewTextBoxColumn.DataPropertyName = "Storage Bin"
        Me.StorageBinDataGridViewTextBoxColumn.HeaderText = "Storage Bin"
        Me.StorageBinDataGridViewTextBoxColumn.Name = "StorageBinDataGridViewTextBoxColumn"
        Me.StorageBinDataGridViewTextBoxColumn.ReadOnly = True
        Me.StorageBinDataGridViewTextBoxColumn.Width = 80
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
        Me.SpecialStockDataGridViewTextBoxColumn.Visible = False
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
        'StorageUnitDataGridViewTextBoxColumn
        '
        Me.StorageUnitDataGridViewTextBoxColumn.DataPropertyName = "Storage Unit"
        Me.StorageUnitDataGridViewTextBoxColumn.HeaderText = "Storage Unit"
        Me.StorageUnitDataGridViewTextBoxColumn.Name = "StorageUnitDataGridViewTextBoxColumn"
        Me.StorageUnitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ScantimestampDataGridViewTextBoxColumn
        '
        Me.ScantimestampDataGridViewTextBoxColumn.DataPropertyName = "scan_timestamp"
        Me.ScantimestampDataGridViewTextBoxColumn.HeaderText = "Time Stamp"
        Me.ScantimestampDataGridViewTextBoxColumn.Name = "ScantimestampDataGridViewTextBoxColumn"
        Me.ScantimestampDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CurrentUserDataGridViewTextBoxColumn
        '
        Me.CurrentUserDataGridViewTextBoxColumn.DataPropertyName = "CurrentUser"
        Me.CurrentUserDataGridViewTextBoxColumn.HeaderText = "User"
        Me.CurrentUserDataGridViewTextBoxColumn.Name = "CurrentUserDataGridViewTextBoxColumn"
        Me.CurrentUserDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RemarksDataGridViewTextBoxColumn
        '
        Me.RemarksDataGridViewTextBoxColumn.DataPropertyName = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.HeaderText = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.Name = "RemarksDataGridViewTextBoxColumn"
        Me.RemarksDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ScannedBindingSource
        '
        Me.ScannedBindingSource.DataMember = "Scanned"
        Me.ScannedBindingSource.DataSource = Me._MLT_2_beDataSet
        '
        '_MLT_2_beDataSet
        '
        Me._MLT_2_beDataSet.DataSetName = "_MLT_2_beDataSet"
        Me._MLT_2_beDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(761, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(151, 23)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Edit Selected Record"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ScannedTableAdapter
        '
        Me.ScannedTableAdapter.ClearBeforeFill = True
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 470)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ClearFilterButton)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.Text = "Scanned Records"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScannedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MLT_2_beDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ClearFilterButton As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents _MLT_2_beDataSet As MLT2_VB._MLT_2_beDataSet
    Friend WithEvents ScannedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScannedTableAdapter As MLT2_VB._MLT_2_beDataSetTableAdapters.ScannedTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RecordidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageBinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlantDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpecialStockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpecialStockNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageUnitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScantimestampDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemarksDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
