Option Strict Off
Option Explicit On

Partial Public Class _MLT_2_beDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LX02DataTable
        Inherits Global.System.Data.TypedTableBase(Of LX02Row)
        
        Private columnRecordID As Global.System.Data.DataColumn
        
        Private columnMaterial As Global.System.Data.DataColumn
        
        Private columnPlant As Global.System.Data.DataColumn
        
        Private columnStorage_Location As Global.System.Data.DataColumn
        
        Private columnStock_Category As Global.System.Data.DataColumn
        
        Private columnBatch As Global.System.Data.DataColumn
        
        Private columnSpecial_Stock As Global.System.Data.DataColumn
        
        Private columnSpecial_Stock_Number As Global.System.Data.DataColumn
        
        Private columnMaterial_Description As Global.System.Data.DataColumn
        
        Private columnStorage_Type As Global.System.Data.DataColumn
        
        Private columnStorage_Bin As Global.System.Data.DataColumn
        
        Private columnAvailable_stock As Global.System.Data.DataColumn
        
        Private columnBase_Unit_of_Measure As Global.System.Data.DataColumn
        
        Private columnStorage_Unit As Global.System.Data.DataColumn
        
        Private _columnSLED_BBD As Global.System.Data.DataColumn
        
        Private columnSLAC As Global.System.Data.DataColumn
        
        Private columnGroup As Global.System.Data.DataColumn
        
        Private columnFSC As Global.System.Data.DataColumn
        
        Private columnSMIC As Global.System.Data.DataColumn
        
        Private columnCOG As Global.System.Data.DataColumn
        
        Private columnMCC As Global.System.Data.DataColumn
        
        Private columnSMCC As Global.System.Data.DataColumn
        
        Private columnCIIC As Global.System.Data.DataColumn
        
        Private columnCCI As Global.System.Data.DataColumn
        
        Private columnMaterial_Doc As Global.System.Data.DataColumn
        
        Private columnWhse As Global.System.Data.DataColumn
        
        Private columnSType As Global.System.Data.DataColumn
        
        Private columnSSection As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LX02DataTable = CType(MyBase.Clone,LX02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LX02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRecordID = MyBase.Columns("RecordID")
            Me.columnMaterial = MyBase.Columns("Material")
            Me.columnPlant = MyBase.Columns("Plant")
            Me.columnStorage_Location = MyBase.Columns("Storage Location")
            Me.columnStock_Category = MyBase.Columns("Stock Category")
            Me.columnBatch = MyBase.Columns("Batch")
            Me.columnSpecial_Stock = MyBase.Columns("Special Stock")
            Me.columnSpecial_Stock_Number = MyBase.Columns("Special Stock Number")
            Me.columnMaterial_Description = MyBase.Columns("Material Description")
            Me.columnStorage_Type = MyBase.Columns("Storage Type")
            Me.columnStorage_Bin = MyBase.Columns("Storage Bin")
            Me.columnAvailable_stock = MyBase.Columns("Available stock")
            Me.columnBase_Unit_of_Measure = MyBase.Columns("Base Unit of Measure")
            Me.columnStorage_Unit = MyBase.Columns("Storage Unit")
            Me._columnSLED_BBD = MyBase.Columns("SLED/BBD")
            Me.columnSLAC = MyBase.Columns("SLAC")
            Me.columnGroup = MyBase.Columns("Group")
            Me.columnFSC = MyBase.Columns("FSC")
            Me.columnSMIC = MyBase.Columns("SMIC")
            Me.columnCOG = MyBase.Columns("COG")
            Me.columnMCC = MyBase.Columns("MCC")
            Me.columnSMCC = MyBase.Columns("SMCC")
            Me.columnCIIC = MyBase.Columns("CIIC")
            Me.columnCCI = MyBase.Columns("CCI")
            Me.columnMaterial_Doc = MyBase.Columns("Material Doc")
            Me.columnWhse = MyBase.Columns("Whse")
            Me.columnSType = MyBase.Columns("SType")
            Me.columnSSection = MyBase.Columns("SSection")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRecordID = New Global.System.Data.DataColumn("RecordID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordID)
            Me.columnMaterial = New Global.System.Data.DataColumn("Material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial)
            Me.columnPlant = New Global.System.Data.DataColumn("Plant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlant)
            Me.columnStorage_Location = New Global.System.Data.DataColumn("Storage Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorage_Location)
            Me.columnStock_Category = New Global.System.Data.DataColumn("Stock Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Category)
            Me.columnBatch = New Global.System.Data.DataColumn("Batch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatch)
            Me.columnSpecial_Stock = New Global.System.Data.DataColumn("Special Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial_Stock)
            Me.columnSpecial_Stock_Number = New Global.System.Data.DataColumn("Special Stock Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial_Stock_Number)
            Me.columnMaterial_Description = New Global.System.Data.DataColumn("Material Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial_Description)
            Me.columnStorage_Type = New Global.System.Data.DataColumn("Storage Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorage_Type)
            Me.columnStorage_Bin = New Global.System.Data.DataColumn("Storage Bin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorage_Bin)
            Me.columnAvailable_stock = New Global.System.Data.DataColumn("Available stock", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailable_stock)
            Me.columnBase_Unit_of_Measure = New Global.System.Data.DataColumn("Base Unit of Measure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_Unit_of_Measure)
            Me.columnStorage_Unit = New Global.System.Data.DataColumn("Storage Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorage_Unit)
            Me._columnSLED_BBD = New Global.System.Data.DataColumn("SLED/BBD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSLED_BBD.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSLED_BBD")
            Me._columnSLED_BBD.ExtendedProperties.Add("Generator_UserColumnName", "SLED/BBD")
            MyBase.Columns.Add(Me._columnSLED_BBD)
            Me.columnSLAC = New Global.System.Data.DataColumn("SLAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLAC)
            Me.columnGroup = New Global.System.Data.DataColumn("Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnFSC = New Global.System.Data.DataColumn("FSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSC)
            Me.columnSMIC = New Global.System.Data.DataColumn("SMIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMIC)
            Me.columnCOG = New Global.System.Data.DataColumn("COG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOG)
            Me.columnMCC = New Global.System.Data.DataColumn("MCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCC)
            Me.columnSMCC = New Global.System.Data.DataColumn("SMCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMCC)
            Me.columnCIIC = New Global.System.Data.DataColumn("CIIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIIC)
            Me.columnCCI = New Global.System.Data.DataColumn("CCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCI)
            Me.columnMaterial_Doc = New Global.System.Data.DataColumn("Material Doc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial_Doc)
            Me.columnWhse = New Global.System.Data.DataColumn("Whse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhse)
            Me.columnSType = New Global.System.Data.DataColumn("SType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSType)
            Me.columnSSection = New Global.System.Data.DataColumn("SSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSection)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecordID}, true))
            Me.columnRecordID.AutoIncrement = true
            Me.columnRecordID.AutoIncrementSeed = -1
            Me.columnRecordID.AutoIncrementStep = -1
            Me.columnRecordID.AllowDBNull = false
            Me.columnRecordID.Unique = true
            Me.columnMaterial.MaxLength = 255
            Me.columnPlant.MaxLength = 255
            Me.columnStorage_Location.MaxLength = 255
            Me.columnStock_Category.MaxLength = 255
            Me.columnBatch.MaxLength = 255
            Me.columnSpecial_Stock.MaxLength = 255
            Me.columnSpecial_Stock_Number.MaxLength = 255
            Me.columnMaterial_Description.MaxLength = 255
            Me.columnStorage_Type.MaxLength = 255
            Me.columnStorage_Bin.MaxLength = 255
            Me.columnBase_Unit_of_Measure.MaxLength = 255
            Me.columnStorage_Unit.MaxLength = 255
            Me._columnSLED_BBD.MaxLength = 255
            Me.columnSLAC.MaxLength = 2
            Me.columnGroup.MaxLength = 1
            Me.columnFSC.MaxLength = 4
            Me.columnSMIC.MaxLength = 2
            Me.columnCOG.MaxLength = 9
            Me.columnMCC.MaxLength = 1
            Me.columnSMCC.MaxLength = 1
            Me.columnCIIC.MaxLength = 1
            Me.columnCCI.MaxLength = 1
            Me.columnMaterial_Doc.MaxLength = 10
            Me.columnWhse.MaxLength = 3
            Me.columnSType.MaxLength = 3
            Me.columnSSection.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewLX02Row() As LX02Row
            Return CType(Me.NewRow,LX02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LX02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LX02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LX02RowChangedEvent) Is Nothing) Then
                RaiseEvent LX02RowChanged(Me, New LX02RowChangeEvent(CType(e.Row,LX02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LX02RowChangingEvent) Is Nothing) Then
                RaiseEvent LX02RowChanging(Me, New LX02RowChangeEvent(CType(e.Row,LX02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LX02RowDeletedEvent) Is Nothing) Then
                RaiseEvent LX02RowDeleted(Me, New LX02RowChangeEvent(CType(e.Row,LX02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LX02RowDeletingEvent) Is Nothing) Then
                RaiseEvent LX02RowDeleting(Me, New LX02RowChangeEvent(CType(e.Row,LX02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveLX02Row(ByVal row As LX02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _MLT_2_beDataSet = New _MLT_2_beDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LX02DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LX02_backupDataTable
        Inherits Global.System.Data.TypedTableBase(Of LX02_backupRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMaterial As Global.System.Data.DataColumn
        
        Private columnPlant As Global.System.Data.DataColumn
        
        Private columnStorage_Location As Global.System.Data.DataColumn
        
        Private columnStock_Category As Global.System.Data.DataColumn
        
        Private columnBatch As Global.System.Data.DataColumn
        
        Private columnMaterial_Description As Global.System.Data.DataColumn
        
        Private columnSpecial_Stock As Global.System.Data.DataColumn
        
        Private columnSpecial_Stock_Number As Global.System.Data.DataColumn
        
        Private columnStorage_Type As Global.System.Data.DataColumn
        
        Private columnStorage_Bin As Global.System.Data.DataColumn
        
        Private columnAvailable_stock As Global.System.Data.DataColumn
        
        Private columnBase_Unit_of_Measure As Global.System.Data.DataColumn
        
        Private columnStorage_Unit As Global.System.Data.DataColumn
        
        Private _columnSLED_BBD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LX02_backup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PlantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Storage_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorage_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Stock_CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Category
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Material_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterial_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Special_StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial_Stock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Special_Stock_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial_Stock_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Storage_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorage_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Storage_BinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorage_Bin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Available_stockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvailable_stock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Base_Unit_of_MeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_Unit_of_Measure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Storage_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorage_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _SLED_BBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSLED_BBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LX02_backupRow
            Get
                Return CType(Me.Rows(index),LX02_backupRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LX02_backupRowChanging As LX02_backupRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LX02_backupRowChanged As LX02_backupRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LX02_backupRowDeleting As LX02_backupRowChangeEventHandler
        
    End Class
    
End Class
