'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsLists"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsLists
    Inherits Global.System.Data.DataSet
    
    Private tablecustomers As customersDataTable
    
    Private tableline_codes As line_codesDataTable
    
    Private tableprice_categories As price_categoriesDataTable
    
    Private tablecompany_data As company_dataDataTable
    
    Private tablepercent_price_levels As percent_price_levelsDataTable
    
    Private tableproduct_categories As product_categoriesDataTable
    
    Private tablevendors As vendorsDataTable
    
    Private tablediscount_levels As discount_levelsDataTable
    
    Private tablemaster_percent_levels As master_percent_levelsDataTable
    
    Private tablesalespeople As salespeopleDataTable
    
    Private tableperiods As periodsDataTable
    
    Private tableperiods2 As periods2DataTable
    
    Private tablecustomer_adjustments As customer_adjustmentsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("customers")) Is Nothing) Then
                MyBase.Tables.Add(New customersDataTable(ds.Tables("customers")))
            End If
            If (Not (ds.Tables("line_codes")) Is Nothing) Then
                MyBase.Tables.Add(New line_codesDataTable(ds.Tables("line_codes")))
            End If
            If (Not (ds.Tables("price_categories")) Is Nothing) Then
                MyBase.Tables.Add(New price_categoriesDataTable(ds.Tables("price_categories")))
            End If
            If (Not (ds.Tables("company_data")) Is Nothing) Then
                MyBase.Tables.Add(New company_dataDataTable(ds.Tables("company_data")))
            End If
            If (Not (ds.Tables("percent_price_levels")) Is Nothing) Then
                MyBase.Tables.Add(New percent_price_levelsDataTable(ds.Tables("percent_price_levels")))
            End If
            If (Not (ds.Tables("product_categories")) Is Nothing) Then
                MyBase.Tables.Add(New product_categoriesDataTable(ds.Tables("product_categories")))
            End If
            If (Not (ds.Tables("vendors")) Is Nothing) Then
                MyBase.Tables.Add(New vendorsDataTable(ds.Tables("vendors")))
            End If
            If (Not (ds.Tables("discount_levels")) Is Nothing) Then
                MyBase.Tables.Add(New discount_levelsDataTable(ds.Tables("discount_levels")))
            End If
            If (Not (ds.Tables("master_percent_levels")) Is Nothing) Then
                MyBase.Tables.Add(New master_percent_levelsDataTable(ds.Tables("master_percent_levels")))
            End If
            If (Not (ds.Tables("salespeople")) Is Nothing) Then
                MyBase.Tables.Add(New salespeopleDataTable(ds.Tables("salespeople")))
            End If
            If (Not (ds.Tables("periods")) Is Nothing) Then
                MyBase.Tables.Add(New periodsDataTable(ds.Tables("periods")))
            End If
            If (Not (ds.Tables("periods2")) Is Nothing) Then
                MyBase.Tables.Add(New periods2DataTable(ds.Tables("periods2")))
            End If
            If (Not (ds.Tables("customer_adjustments")) Is Nothing) Then
                MyBase.Tables.Add(New customer_adjustmentsDataTable(ds.Tables("customer_adjustments")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customers() As customersDataTable
        Get
            Return Me.tablecustomers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property line_codes() As line_codesDataTable
        Get
            Return Me.tableline_codes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property price_categories() As price_categoriesDataTable
        Get
            Return Me.tableprice_categories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property company_data() As company_dataDataTable
        Get
            Return Me.tablecompany_data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property percent_price_levels() As percent_price_levelsDataTable
        Get
            Return Me.tablepercent_price_levels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property product_categories() As product_categoriesDataTable
        Get
            Return Me.tableproduct_categories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendors() As vendorsDataTable
        Get
            Return Me.tablevendors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property discount_levels() As discount_levelsDataTable
        Get
            Return Me.tablediscount_levels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property master_percent_levels() As master_percent_levelsDataTable
        Get
            Return Me.tablemaster_percent_levels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property salespeople() As salespeopleDataTable
        Get
            Return Me.tablesalespeople
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property periods() As periodsDataTable
        Get
            Return Me.tableperiods
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property periods2() As periods2DataTable
        Get
            Return Me.tableperiods2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer_adjustments() As customer_adjustmentsDataTable
        Get
            Return Me.tablecustomer_adjustments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsLists = CType(MyBase.Clone,dsLists)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("customers")) Is Nothing) Then
                MyBase.Tables.Add(New customersDataTable(ds.Tables("customers")))
            End If
            If (Not (ds.Tables("line_codes")) Is Nothing) Then
                MyBase.Tables.Add(New line_codesDataTable(ds.Tables("line_codes")))
            End If
            If (Not (ds.Tables("price_categories")) Is Nothing) Then
                MyBase.Tables.Add(New price_categoriesDataTable(ds.Tables("price_categories")))
            End If
            If (Not (ds.Tables("company_data")) Is Nothing) Then
                MyBase.Tables.Add(New company_dataDataTable(ds.Tables("company_data")))
            End If
            If (Not (ds.Tables("percent_price_levels")) Is Nothing) Then
                MyBase.Tables.Add(New percent_price_levelsDataTable(ds.Tables("percent_price_levels")))
            End If
            If (Not (ds.Tables("product_categories")) Is Nothing) Then
                MyBase.Tables.Add(New product_categoriesDataTable(ds.Tables("product_categories")))
            End If
            If (Not (ds.Tables("vendors")) Is Nothing) Then
                MyBase.Tables.Add(New vendorsDataTable(ds.Tables("vendors")))
            End If
            If (Not (ds.Tables("discount_levels")) Is Nothing) Then
                MyBase.Tables.Add(New discount_levelsDataTable(ds.Tables("discount_levels")))
            End If
            If (Not (ds.Tables("master_percent_levels")) Is Nothing) Then
                MyBase.Tables.Add(New master_percent_levelsDataTable(ds.Tables("master_percent_levels")))
            End If
            If (Not (ds.Tables("salespeople")) Is Nothing) Then
                MyBase.Tables.Add(New salespeopleDataTable(ds.Tables("salespeople")))
            End If
            If (Not (ds.Tables("periods")) Is Nothing) Then
                MyBase.Tables.Add(New periodsDataTable(ds.Tables("periods")))
            End If
            If (Not (ds.Tables("periods2")) Is Nothing) Then
                MyBase.Tables.Add(New periods2DataTable(ds.Tables("periods2")))
            End If
            If (Not (ds.Tables("customer_adjustments")) Is Nothing) Then
                MyBase.Tables.Add(New customer_adjustmentsDataTable(ds.Tables("customer_adjustments")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecustomers = CType(MyBase.Tables("customers"),customersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomers) Is Nothing) Then
                Me.tablecustomers.InitVars
            End If
        End If
        Me.tableline_codes = CType(MyBase.Tables("line_codes"),line_codesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableline_codes) Is Nothing) Then
                Me.tableline_codes.InitVars
            End If
        End If
        Me.tableprice_categories = CType(MyBase.Tables("price_categories"),price_categoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprice_categories) Is Nothing) Then
                Me.tableprice_categories.InitVars
            End If
        End If
        Me.tablecompany_data = CType(MyBase.Tables("company_data"),company_dataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompany_data) Is Nothing) Then
                Me.tablecompany_data.InitVars
            End If
        End If
        Me.tablepercent_price_levels = CType(MyBase.Tables("percent_price_levels"),percent_price_levelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepercent_price_levels) Is Nothing) Then
                Me.tablepercent_price_levels.InitVars
            End If
        End If
        Me.tableproduct_categories = CType(MyBase.Tables("product_categories"),product_categoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduct_categories) Is Nothing) Then
                Me.tableproduct_categories.InitVars
            End If
        End If
        Me.tablevendors = CType(MyBase.Tables("vendors"),vendorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendors) Is Nothing) Then
                Me.tablevendors.InitVars
            End If
        End If
        Me.tablediscount_levels = CType(MyBase.Tables("discount_levels"),discount_levelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablediscount_levels) Is Nothing) Then
                Me.tablediscount_levels.InitVars
            End If
        End If
        Me.tablemaster_percent_levels = CType(MyBase.Tables("master_percent_levels"),master_percent_levelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemaster_percent_levels) Is Nothing) Then
                Me.tablemaster_percent_levels.InitVars
            End If
        End If
        Me.tablesalespeople = CType(MyBase.Tables("salespeople"),salespeopleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesalespeople) Is Nothing) Then
                Me.tablesalespeople.InitVars
            End If
        End If
        Me.tableperiods = CType(MyBase.Tables("periods"),periodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableperiods) Is Nothing) Then
                Me.tableperiods.InitVars
            End If
        End If
        Me.tableperiods2 = CType(MyBase.Tables("periods2"),periods2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableperiods2) Is Nothing) Then
                Me.tableperiods2.InitVars
            End If
        End If
        Me.tablecustomer_adjustments = CType(MyBase.Tables("customer_adjustments"),customer_adjustmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer_adjustments) Is Nothing) Then
                Me.tablecustomer_adjustments.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsLists"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsLists.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecustomers = New customersDataTable()
        MyBase.Tables.Add(Me.tablecustomers)
        Me.tableline_codes = New line_codesDataTable()
        MyBase.Tables.Add(Me.tableline_codes)
        Me.tableprice_categories = New price_categoriesDataTable()
        MyBase.Tables.Add(Me.tableprice_categories)
        Me.tablecompany_data = New company_dataDataTable()
        MyBase.Tables.Add(Me.tablecompany_data)
        Me.tablepercent_price_levels = New percent_price_levelsDataTable()
        MyBase.Tables.Add(Me.tablepercent_price_levels)
        Me.tableproduct_categories = New product_categoriesDataTable()
        MyBase.Tables.Add(Me.tableproduct_categories)
        Me.tablevendors = New vendorsDataTable()
        MyBase.Tables.Add(Me.tablevendors)
        Me.tablediscount_levels = New discount_levelsDataTable()
        MyBase.Tables.Add(Me.tablediscount_levels)
        Me.tablemaster_percent_levels = New master_percent_levelsDataTable()
        MyBase.Tables.Add(Me.tablemaster_percent_levels)
        Me.tablesalespeople = New salespeopleDataTable()
        MyBase.Tables.Add(Me.tablesalespeople)
        Me.tableperiods = New periodsDataTable()
        MyBase.Tables.Add(Me.tableperiods)
        Me.tableperiods2 = New periods2DataTable()
        MyBase.Tables.Add(Me.tableperiods2)
        Me.tablecustomer_adjustments = New customer_adjustmentsDataTable()
        MyBase.Tables.Add(Me.tablecustomer_adjustments)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeline_codes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprice_categories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecompany_data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepercent_price_levels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproduct_categories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevendors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializediscount_levels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemaster_percent_levels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesalespeople() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperiods() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperiods2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustomer_adjustments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsLists = New dsLists()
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
    
    Public Delegate Sub customersRowChangeEventHandler(ByVal sender As Object, ByVal e As customersRowChangeEvent)
    
    Public Delegate Sub line_codesRowChangeEventHandler(ByVal sender As Object, ByVal e As line_codesRowChangeEvent)
    
    Public Delegate Sub price_categoriesRowChangeEventHandler(ByVal sender As Object, ByVal e As price_categoriesRowChangeEvent)
    
    Public Delegate Sub company_dataRowChangeEventHandler(ByVal sender As Object, ByVal e As company_dataRowChangeEvent)
    
    Public Delegate Sub percent_price_levelsRowChangeEventHandler(ByVal sender As Object, ByVal e As percent_price_levelsRowChangeEvent)
    
    Public Delegate Sub product_categoriesRowChangeEventHandler(ByVal sender As Object, ByVal e As product_categoriesRowChangeEvent)
    
    Public Delegate Sub vendorsRowChangeEventHandler(ByVal sender As Object, ByVal e As vendorsRowChangeEvent)
    
    Public Delegate Sub discount_levelsRowChangeEventHandler(ByVal sender As Object, ByVal e As discount_levelsRowChangeEvent)
    
    Public Delegate Sub master_percent_levelsRowChangeEventHandler(ByVal sender As Object, ByVal e As master_percent_levelsRowChangeEvent)
    
    Public Delegate Sub salespeopleRowChangeEventHandler(ByVal sender As Object, ByVal e As salespeopleRowChangeEvent)
    
    Public Delegate Sub periodsRowChangeEventHandler(ByVal sender As Object, ByVal e As periodsRowChangeEvent)
    
    Public Delegate Sub periods2RowChangeEventHandler(ByVal sender As Object, ByVal e As periods2RowChangeEvent)
    
    Public Delegate Sub customer_adjustmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As customer_adjustmentsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class customersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncustomer_id As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columnprovince As Global.System.Data.DataColumn
        
        Private columnpostal_code As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columnprice_category As Global.System.Data.DataColumn
        
        Private columncontact As Global.System.Data.DataColumn
        
        Private columnphone As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnytd_sales As Global.System.Data.DataColumn
        
        Private columncurrent_balance As Global.System.Data.DataColumn
        
        Private columncredit_limit As Global.System.Data.DataColumn
        
        Private columndiscount_basis As Global.System.Data.DataColumn
        
        Private columnytd_sales1 As Global.System.Data.DataColumn
        
        Private columncurrent_balance1 As Global.System.Data.DataColumn
        
        Private columncredit_limit1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "customers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property postal_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpostal_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property price_categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprice_category
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ytd_salesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnytd_sales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property current_balanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property credit_limitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncredit_limit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discount_basisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscount_basis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ytd_sales1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnytd_sales1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property current_balance1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_balance1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property credit_limit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncredit_limit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As customersRow
            Get
                Return CType(Me.Rows(index),customersRow)
            End Get
        End Property
        
        Public Event customersRowChanging As customersRowChangeEventHandler
        
    End Class
    
End Class
