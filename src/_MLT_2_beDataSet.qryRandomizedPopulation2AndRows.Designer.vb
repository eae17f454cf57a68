Partial Public Class _MLT_2_beDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryRandomizedPopulation2DataTable
        Inherits Global.System.Data.TypedTableBase(Of qryRandomizedPopulation2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRecordID = MyBase.Columns("RecordID")
            Me.columnrandomnumber = MyBase.Columns("randomnumber")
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
            Me.columnrandomnumber = New Global.System.Data.DataColumn("randomnumber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrandomnumber)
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
            Me.columnRecordID.AutoIncrement = true
            Me.columnRecordID.AutoIncrementSeed = -1
            Me.columnRecordID.AutoIncrementStep = -1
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
        Public Function NewqryRandomizedPopulation2Row() As qryRandomizedPopulation2Row
            Return CType(Me.NewRow,qryRandomizedPopulation2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryRandomizedPopulation2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryRandomizedPopulation2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryRandomizedPopulation2RowChanged(Me, New qryRandomizedPopulation2RowChangeEvent(CType(e.Row,qryRandomizedPopulation2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryRandomizedPopulation2RowChanging(Me, New qryRandomizedPopulation2RowChangeEvent(CType(e.Row,qryRandomizedPopulation2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryRandomizedPopulation2RowDeleted(Me, New qryRandomizedPopulation2RowChangeEvent(CType(e.Row,qryRandomizedPopulation2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryRandomizedPopulation2RowDeleting(Me, New qryRandomizedPopulation2RowChangeEvent(CType(e.Row,qryRandomizedPopulation2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveqryRandomizedPopulation2Row(ByVal row As qryRandomizedPopulation2Row)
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
            attribute2.FixedValue = "qryRandomizedPopulation2DataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CommentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableComments As CommentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComments = CType(Me.Table,CommentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableComments.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableComments.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CommentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComments.CommentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommentDate' in table 'Comments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComments.CommentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableComments.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'Comments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComments.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsCommentDateNull() As Boolean
            Return Me.IsNull(Me.tableComments.CommentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetCommentDateNull()
            Me(Me.tableComments.CommentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableComments.CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetCommentNull()
            Me(Me.tableComments.CommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class filteredLX02Row
        Inherits Global.System.Data.DataRow
        
        Private tablefilteredLX02 As filteredLX02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefilteredLX02 = CType(Me.Table,filteredLX02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RecordID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.RecordIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecordID' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.RecordIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Material() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.MaterialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Material' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.MaterialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Plant() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.PlantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plant' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.PlantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Storage_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.Storage_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Storage Location' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.Storage_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stock_Category() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.Stock_CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock Category' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.Stock_CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Batch() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.BatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Batch' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.BatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Special_Stock() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.Special_StockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special Stock' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.Special_StockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Special_Stock_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.Special_Stock_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special Stock Number' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.Special_Stock_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Material_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.Material_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Material Description' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.Material_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Storage_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.Storage_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Storage Type' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.Storage_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Storage_Bin() As String
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.Storage_BinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Storage Bin' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.Storage_BinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Available_stock() As Double
            Get
                Try 
                    Return CType(Me(Me.tablefilteredLX02.Available_stockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Available stock' in table 'filteredLX02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefilteredLX02.Available_stockColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
