Partial Public Class _MLT_2_beDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Comments")) Is Nothing) Then
                MyBase.Tables.Add(New CommentsDataTable(ds.Tables("Comments")))
            End If
            If (Not (ds.Tables("filteredLX02")) Is Nothing) Then
                MyBase.Tables.Add(New filteredLX02DataTable(ds.Tables("filteredLX02")))
            End If
            If (Not (ds.Tables("floor_to_book_IDs")) Is Nothing) Then
                MyBase.Tables.Add(New floor_to_book_IDsDataTable(ds.Tables("floor_to_book_IDs")))
            End If
            If (Not (ds.Tables("Globals")) Is Nothing) Then
                MyBase.Tables.Add(New GlobalsDataTable(ds.Tables("Globals")))
            End If
            If (Not (ds.Tables("Help")) Is Nothing) Then
                MyBase.Tables.Add(New HelpDataTable(ds.Tables("Help")))
            End If
            If (Not (ds.Tables("License")) Is Nothing) Then
                MyBase.Tables.Add(New LicenseDataTable(ds.Tables("License")))
            End If
            If (Not (ds.Tables("LX02")) Is Nothing) Then
                MyBase.Tables.Add(New LX02DataTable(ds.Tables("LX02")))
            End If
            If (Not (ds.Tables("LX02_backup")) Is Nothing) Then
                MyBase.Tables.Add(New LX02_backupDataTable(ds.Tables("LX02_backup")))
            End If
            If (Not (ds.Tables("LX02_randomizer")) Is Nothing) Then
                MyBase.Tables.Add(New LX02_randomizerDataTable(ds.Tables("LX02_randomizer")))
            End If
            If (Not (ds.Tables("Samples2")) Is Nothing) Then
                MyBase.Tables.Add(New Samples2DataTable(ds.Tables("Samples2")))
            End If
            If (Not (ds.Tables("Scanned")) Is Nothing) Then
                MyBase.Tables.Add(New ScannedDataTable(ds.Tables("Scanned")))
            End If
            If (Not (ds.Tables("Strata")) Is Nothing) Then
                MyBase.Tables.Add(New StrataDataTable(ds.Tables("Strata")))
            End If
            If (Not (ds.Tables("Strategies")) Is Nothing) Then
                MyBase.Tables.Add(New StrategiesDataTable(ds.Tables("Strategies")))
            End If
            If (Not (ds.Tables("temp_License")) Is Nothing) Then
                MyBase.Tables.Add(New temp_LicenseDataTable(ds.Tables("temp_License")))
            End If
            If (Not (ds.Tables("qry_book_to_floor")) Is Nothing) Then
                MyBase.Tables.Add(New qry_book_to_floorDataTable(ds.Tables("qry_book_to_floor")))
            End If
            If (Not (ds.Tables("qry_book_to_floor_1")) Is Nothing) Then
                MyBase.Tables.Add(New qry_book_to_floor_1DataTable(ds.Tables("qry_book_to_floor_1")))
            End If
            If (Not (ds.Tables("qry_book_to_floor_2")) Is Nothing) Then
                MyBase.Tables.Add(New qry_book_to_floor_2DataTable(ds.Tables("qry_book_to_floor_2")))
            End If
            If (Not (ds.Tables("qry_book_to_floor_3")) Is Nothing) Then
                MyBase.Tables.Add(New qry_book_to_floor_3DataTable(ds.Tables("qry_book_to_floor_3")))
            End If
            If (Not (ds.Tables("qry_book_to_floor_3b")) Is Nothing) Then
                MyBase.Tables.Add(New qry_book_to_floor_3bDataTable(ds.Tables("qry_book_to_floor_3b")))
            End If
            If (Not (ds.Tables("qry_floor_to_book")) Is Nothing) Then
                MyBase.Tables.Add(New qry_floor_to_bookDataTable(ds.Tables("qry_floor_to_book")))
            End If
            If (Not (ds.Tables("qry_IA_count")) Is Nothing) Then
                MyBase.Tables.Add(New qry_IA_countDataTable(ds.Tables("qry_IA_count")))
            End If
            If (Not (ds.Tables("qry_LAP_count")) Is Nothing) Then
                MyBase.Tables.Add(New qry_LAP_countDataTable(ds.Tables("qry_LAP_count")))
            End If
            If (Not (ds.Tables("qry_LAP_Type2")) Is Nothing) Then
                MyBase.Tables.Add(New qry_LAP_Type2DataTable(ds.Tables("qry_LAP_Type2")))
            End If
            If (Not (ds.Tables("qry_unique_bins")) Is Nothing) Then
                MyBase.Tables.Add(New qry_unique_binsDataTable(ds.Tables("qry_unique_bins")))
            End If
            If (Not (ds.Tables("qryLX02")) Is Nothing) Then
                MyBase.Tables.Add(New qryLX02DataTable(ds.Tables("qryLX02")))
            End If
            If (Not (ds.Tables("qryQueueLX02")) Is Nothing) Then
                MyBase.Tables.Add(New qryQueueLX02DataTable(ds.Tables("qryQueueLX02")))
            End If
            If (Not (ds.Tables("qryRandomizedPopulation")) Is Nothing) Then
                MyBase.Tables.Add(New qryRandomizedPopulationDataTable(ds.Tables("qryRandomizedPopulation")))
            End If
            If (Not (ds.Tables("qryRandomizedPopulation2")) Is Nothing) Then
                MyBase.Tables.Add(New qryRandomizedPopulation2DataTable(ds.Tables("qryRandomizedPopulation2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableComments = CType(MyBase.Tables("Comments"),CommentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComments) Is Nothing) Then
                Me.tableComments.InitVars
            End If
        End If
        Me.tablefilteredLX02 = CType(MyBase.Tables("filteredLX02"),filteredLX02DataTable)
        If (initTable = true) Then
            If (Not (Me.tablefilteredLX02) Is Nothing) Then
                Me.tablefilteredLX02.InitVars
            End If
        End If
        Me.tablefloor_to_book_IDs = CType(MyBase.Tables("floor_to_book_IDs"),floor_to_book_IDsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefloor_to_book_IDs) Is Nothing) Then
                Me.tablefloor_to_book_IDs.InitVars
            End If
        End If
        Me.tableGlobals = CType(MyBase.Tables("Globals"),GlobalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGlobals) Is Nothing) Then
                Me.tableGlobals.InitVars
            End If
        End If
        Me.tableHelp = CType(MyBase.Tables("Help"),HelpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHelp) Is Nothing) Then
                Me.tableHelp.InitVars
            End If
        End If
        Me.tableLicense = CType(MyBase.Tables("License"),LicenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLicense) Is Nothing) Then
                Me.tableLicense.InitVars
            End If
        End If
        Me.tableLX02 = CType(MyBase.Tables("LX02"),LX02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLX02) Is Nothing) Then
                Me.tableLX02.InitVars
            End If
        End If
        Me.tableLX02_backup = CType(MyBase.Tables("LX02_backup"),LX02_backupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLX02_backup) Is Nothing) Then
                Me.tableLX02_backup.InitVars
            End If
        End If
        Me.tableLX02_randomizer = CType(MyBase.Tables("LX02_randomizer"),LX02_randomizerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLX02_randomizer) Is Nothing) Then
                Me.tableLX02_randomizer.InitVars
            End If
        End If
        Me.tableSamples2 = CType(MyBase.Tables("Samples2"),Samples2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSamples2) Is Nothing) Then
                Me.tableSamples2.InitVars
            End If
        End If
        Me.tableScanned = CType(MyBase.Tables("Scanned"),ScannedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScanned) Is Nothing) Then
                Me.tableScanned.InitVars
            End If
        End If
        Me.tableStrata = CType(MyBase.Tables("Strata"),StrataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStrata) Is Nothing) Then
                Me.tableStrata.InitVars
            End If
        End If
        Me.tableStrategies = CType(MyBase.Tables("Strategies"),StrategiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStrategies) Is Nothing) Then
                Me.tableStrategies.InitVars
            End If
        End If
        Me.tabletemp_License = CType(MyBase.Tables("temp_License"),temp_LicenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletemp_License) Is Nothing) Then
                Me.tabletemp_License.InitVars
            End If
        End If
        Me.tableqry_book_to_floor = CType(MyBase.Tables("qry_book_to_floor"),qry_book_to_floorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_book_to_floor) Is Nothing) Then
                Me.tableqry_book_to_floor.InitVars
            End If
        End If
        Me.tableqry_book_to_floor_1 = CType(MyBase.Tables("qry_book_to_floor_1"),qry_book_to_floor_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_book_to_floor_1) Is Nothing) Then
                Me.tableqry_book_to_floor_1.InitVars
            End If
        End If
        Me.tableqry_book_to_floor_2 = CType(MyBase.Tables("qry_book_to_floor_2"),qry_book_to_floor_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_book_to_floor_2) Is Nothing) Then
                Me.tableqry_book_to_floor_2.InitVars
            End If
        End If
        Me.tableqry_book_to_floor_3 = CType(MyBase.Tables("qry_book_to_floor_3"),qry_book_to_floor_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_book_to_floor_3) Is Nothing) Then
                Me.tableqry_book_to_floor_3.InitVars
            End If
        End If
        Me.tableqry_book_to_floor_3b = CType(MyBase.Tables("qry_book_to_floor_3b"),qry_book_to_floor_3bDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_book_to_floor_3b) Is Nothing) Then
                Me.tableqry_book_to_floor_3b.InitVars
            End If
        End If
        Me.tableqry_floor_to_book = CType(MyBase.Tables("qry_floor_to_book"),qry_floor_to_bookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_floor_to_book) Is Nothing) Then
                Me.tableqry_floor_to_book.InitVars
            End If
        End If
        Me.tableqry_IA_count = CType(MyBase.Tables("qry_IA_count"),qry_IA_countDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_IA_count) Is Nothing) Then
                Me.tableqry_IA_count.InitVars
            End If
        End If
        Me.tableqry_LAP_count = CType(MyBase.Tables("qry_LAP_count"),qry_LAP_countDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_LAP_count) Is Nothing) Then
                Me.tableqry_LAP_count.InitVars
            End If
        End If
        Me.tableqry_LAP_Type2 = CType(MyBase.Tables("qry_LAP_Type2"),qry_LAP_Type2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_LAP_Type2) Is Nothing) Then
                Me.tableqry_LAP_Type2.InitVars
            End If
        End If
        Me.tableqry_unique_bins = CType(MyBase.Tables("qry_unique_bins"),qry_unique_binsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_unique_bins) Is Nothing) Then
                Me.tableqry_unique_bins.InitVars
            End If
        End If
        Me.tableqryLX02 = CType(MyBase.Tables("qryLX02"),qryLX02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryLX02) Is Nothing) Then
                Me.tableqryLX02.InitVars
            End If
        End If
        Me.tableqryQueueLX02 = CType(MyBase.Tables("qryQueueLX02"),qryQueueLX02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryQueueLX02) Is Nothing) Then
                Me.tableqryQueueLX02.InitVars
            End If
        End If
        Me.tableqryRandomizedPopulation = CType(MyBase.Tables("qryRandomizedPopulation"),qryRandomizedPopulationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryRandomizedPopulation) Is Nothing) Then
                Me.tableqryRandomizedPopulation.InitVars
            End If
        End If
        Me.tableqryRandomizedPopulation2 = CType(MyBase.Tables("qryRandomizedPopulation2"),qryRandomizedPopulation2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryRandomizedPopulation2) Is Nothing) Then
                Me.tableqryRandomizedPopulation2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "_MLT_2_beDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/_MLT_2_beDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableComments = New CommentsDataTable()
        MyBase.Tables.Add(Me.tableComments)
        Me.tablefilteredLX02 = New filteredLX02DataTable()
        MyBase.Tables.Add(Me.tablefilteredLX02)
        Me.tablefloor_to_book_IDs = New floor_to_book_IDsDataTable()
        MyBase.Tables.Add(Me.tablefloor_to_book_IDs)
        Me.tableGlobals = New GlobalsDataTable()
        MyBase.Tables.Add(Me.tableGlobals)
        Me.tableHelp = New HelpDataTable()
        MyBase.Tables.Add(Me.tableHelp)
        Me.tableLicense = New LicenseDataTable()
        MyBase.Tables.Add(Me.tableLicense)
        Me.tableLX02 = New LX02DataTable()
        MyBase.Tables.Add(Me.tableLX02)
        Me.tableLX02_backup = New LX02_backupDataTable()
        MyBase.Tables.Add(Me.tableLX02_backup)
        Me.tableLX02_randomizer = New LX02_randomizerDataTable()
        MyBase.Tables.Add(Me.tableLX02_randomizer)
        Me.tableSamples2 = New Samples2DataTable()
        MyBase.Tables.Add(Me.tableSamples2)
        Me.tableScanned = New ScannedDataTable()
        MyBase.Tables.Add(Me.tableScanned)
        Me.tableStrata = New StrataDataTable()
        MyBase.Tables.Add(Me.tableStrata)
        Me.tableStrategies = New StrategiesDataTable()
        MyBase.Tables.Add(Me.tableStrategies)
        Me.tabletemp_License = New temp_LicenseDataTable()
        MyBase.Tables.Add(Me.tabletemp_License)
        Me.tableqry_book_to_floor = New qry_book_to_floorDataTable()
        MyBase.Tables.Add(Me.tableqry_book_to_floor)
        Me.tableqry_book_to_floor_1 = New qry_book_to_floor_1DataTable()
        MyBase.Tables.Add(Me.tableqry_book_to_floor_1)
        Me.tableqry_book_to_floor_2 = New qry_book_to_floor_2DataTable()
        MyBase.Tables.Add(Me.tableqry_book_to_floor_2)
        Me.tableqry_book_to_floor_3 = New qry_book_to_floor_3DataTable()
        MyBase.Tables.Add(Me.tableqry_book_to_floor_3)
        Me.tableqry_book_to_floor_3b = New qry_book_to_floor_3bDataTable()
        MyBase.Tables.Add(Me.tableqry_book_to_floor_3b)
        Me.tableqry_floor_to_book = New qry_floor_to_bookDataTable()
        MyBase.Tables.Add(Me.tableqry_floor_to_book)
        Me.tableqry_IA_count = New qry_IA_countDataTable()
        MyBase.Tables.Add(Me.tableqry_IA_count)
        Me.tableqry_LAP_count = New qry_LAP_countDataTable()
        MyBase.Tables.Add(Me.tableqry_LAP_count)
        Me.tableqry_LAP_Type2 = New qry_LAP_Type2DataTable()
        MyBase.Tables.Add(Me.tableqry_LAP_Type2)
        Me.tableqry_unique_bins = New qry_unique_binsDataTable()
        MyBase.Tables.Add(Me.tableqry_unique_bins)
        Me.tableqryLX02 = New qryLX02DataTable()
        MyBase.Tables.Add(Me.tableqryLX02)
        Me.tableqryQueueLX02 = New qryQueueLX02DataTable()
        MyBase.Tables.Add(Me.tableqryQueueLX02)
        Me.tableqryRandomizedPopulation = New qryRandomizedPopulationDataTable()
        MyBase.Tables.Add(Me.tableqryRandomizedPopulation)
        Me.tableqryRandomizedPopulation2 = New qryRandomizedPopulation2DataTable()
        MyBase.Tables.Add(Me.tableqryRandomizedPopulation2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeComments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializefilteredLX02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializefloor_to_book_IDs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGlobals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeHelp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeLicense() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeLX02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeLX02_backup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeLX02_randomizer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSamples2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeScanned() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStrata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStrategies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetemp_License() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_book_to_floor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_book_to_floor_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_book_to_floor_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_book_to_floor_3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_book_to_floor_3b() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_floor_to_book() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_IA_count() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_LAP_count() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_LAP_Type2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqry_unique_bins() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqryLX02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqryQueueLX02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqryRandomizedPopulation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeqryRandomizedPopulation2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As _MLT_2_beDataSet = New _MLT_2_beDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CommentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CommentsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCommentDate As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Comments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CommentsRowChanging As CommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CommentsRowChanged As CommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CommentsRowDeleting As CommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CommentsRowDeleted As CommentsRowChangeEventHandler
        
    End Class
    
End Class
