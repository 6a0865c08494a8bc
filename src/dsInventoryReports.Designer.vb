'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInventoryReports"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsInventoryReports
    Inherits Global.System.Data.DataSet
    
    Private tableminimum_quantities As minimum_quantitiesDataTable
    
    Private tablemaster_inventory As master_inventoryDataTable
    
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
            If (Not (ds.Tables("minimum_quantities")) Is Nothing) Then
                MyBase.Tables.Add(New minimum_quantitiesDataTable(ds.Tables("minimum_quantities")))
            End If
            If (Not (ds.Tables("master_inventory")) Is Nothing) Then
                MyBase.Tables.Add(New master_inventoryDataTable(ds.Tables("master_inventory")))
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
    Public ReadOnly Property minimum_quantities() As minimum_quantitiesDataTable
        Get
            Return Me.tableminimum_quantities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property master_inventory() As master_inventoryDataTable
        Get
            Return Me.tablemaster_inventory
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
        Dim cln As dsInventoryReports = CType(MyBase.Clone,dsInventoryReports)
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
            If (Not (ds.Tables("minimum_quantities")) Is Nothing) Then
                MyBase.Tables.Add(New minimum_quantitiesDataTable(ds.Tables("minimum_quantities")))
            End If
            If (Not (ds.Tables("master_inventory")) Is Nothing) Then
                MyBase.Tables.Add(New master_inventoryDataTable(ds.Tables("master_inventory")))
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
        Me.tableminimum_quantities = CType(MyBase.Tables("minimum_quantities"),minimum_quantitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableminimum_quantities) Is Nothing) Then
                Me.tableminimum_quantities.InitVars
            End If
        End If
        Me.tablemaster_inventory = CType(MyBase.Tables("master_inventory"),master_inventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemaster_inventory) Is Nothing) Then
                Me.tablemaster_inventory.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsInventoryReports"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsInventoryReports.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableminimum_quantities = New minimum_quantitiesDataTable()
        MyBase.Tables.Add(Me.tableminimum_quantities)
        Me.tablemaster_inventory = New master_inventoryDataTable()
        MyBase.Tables.Add(Me.tablemaster_inventory)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeminimum_quantities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemaster_inventory() As Boolean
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
        Dim ds As dsInventoryReports = New dsInventoryReports()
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
    
    Public Delegate Sub minimum_quantitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As minimum_quantitiesRowChangeEvent)
    
    Public Delegate Sub master_inventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As master_inventoryRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class minimum_quantitiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of minimum_quantitiesRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnpart_number As Global.System.Data.DataColumn
        
        Private columnline_code As Global.System.Data.DataColumn
        
        Private columncategory As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnvendor_number As Global.System.Data.DataColumn
        
        Private columnpreferred_vendor As Global.System.Data.DataColumn
        
        Private columnabsolute_minimum As Global.System.Data.DataColumn
        
        Private columnminimum_quantity As Global.System.Data.DataColumn
        
        Private columnproduct_multiple As Global.System.Data.DataColumn
        
        Private columnreorder_qty As Global.System.Data.DataColumn
        
        Private columntaxable As Global.System.Data.DataColumn
        
        Private columnprod_cat As Global.System.Data.DataColumn
        
        Private columnvendor_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "minimum_quantities"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vendor_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendor_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preferred_vendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreferred_vendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property absolute_minimumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabsolute_minimum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property minimum_quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminimum_quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property product_multipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproduct_multiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reorder_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreorder_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prod_catColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprod_cat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vendor_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendor_name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As minimum_quantitiesRow
            Get
                Return CType(Me.Rows(index),minimum_quantitiesRow)
            End Get
        End Property
        
        Public Event minimum_quantitiesRowChanging As minimum_quantitiesRowChangeEventHandler
        
        Public Event minimum_quantitiesRowChanged As minimum_quantitiesRowChangeEventHandler
        
        Public Event minimum_quantitiesRowDeleting As minimum_quantitiesRowChangeEventHandler
        
        Public Event minimum_quantitiesRowDeleted As minimum_quantitiesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addminimum_quantitiesRow(ByVal row As minimum_quantitiesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addminimum_quantitiesRow( _
                    ByVal part_number As String,  _
                    ByVal line_code As String,  _
                    ByVal category As Integer,  _
                    ByVal description As String,  _
                    ByVal vendor_number As String,  _
                    ByVal preferred_vendor As Integer,  _
                    ByVal absolute_minimum As Integer,  _
                    ByVal minimum_quantity As Integer,  _
                    ByVal product_multiple As Integer,  _
                    ByVal reorder_qty As Integer,  _
                    ByVal taxable As Integer,  _
                    ByVal prod_cat As String,  _
                    ByVal vendor_name As String) As minimum_quantitiesRow
            Dim rowminimum_quantitiesRow As minimum_quantitiesRow = CType(Me.NewRow,minimum_quantitiesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, part_number, line_code, category, description, vendor_number, preferred_vendor, absolute_minimum, minimum_quantity, product_multiple, reorder_qty, taxable, prod_cat, vendor_name}
            rowminimum_quantitiesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowminimum_quantitiesRow)
            Return rowminimum_quantitiesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As minimum_quantitiesRow
            Return CType(Me.Rows.Find(New Object() {ID}),minimum_quantitiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As minimum_quantitiesDataTable = CType(MyBase.Clone,minimum_quantitiesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New minimum_quantitiesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnpart_number = MyBase.Columns("part_number")
            Me.columnline_code = MyBase.Columns("line_code")
            Me.columncategory = MyBase.Columns("category")
            Me.columndescription = MyBase.Columns("description")
            Me.columnvendor_number = MyBase.Columns("vendor_number")
            Me.columnpreferred_vendor = MyBase.Columns("preferred_vendor")
            Me.columnabsolute_minimum = MyBase.Columns("absolute_minimum")
            Me.columnminimum_quantity = MyBase.Columns("minimum_quantity")
            Me.columnproduct_multiple = MyBase.Columns("product_multiple")
            Me.columnreorder_qty = MyBase.Columns("reorder_qty")
            Me.columntaxable = MyBase.Columns("taxable")
            Me.columnprod_cat = MyBase.Columns("prod_cat")
            Me.columnvendor_name = MyBase.Columns("vendor_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnpart_number = New Global.System.Data.DataColumn("part_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_number)
            Me.columnline_code = New Global.System.Data.DataColumn("line_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_code)
            Me.columncategory = New Global.System.Data.DataColumn("category", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategory)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnvendor_number = New Global.System.Data.DataColumn("vendor_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor_number)
            Me.columnpreferred_vendor = New Global.System.Data.DataColumn("preferred_vendor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreferred_vendor)
            Me.columnabsolute_minimum = New Global.System.Data.DataColumn("absolute_minimum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabsolute_minimum)
            Me.columnminimum_quantity = New Global.System.Data.DataColumn("minimum_quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminimum_quantity)
            Me.columnproduct_multiple = New Global.System.Data.DataColumn("product_multiple", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproduct_multiple)
            Me.columnreorder_qty = New Global.System.Data.DataColumn("reorder_qty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreorder_qty)
            Me.columntaxable = New Global.System.Data.DataColumn("taxable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxable)
            Me.columnprod_cat = New Global.System.Data.DataColumn("prod_cat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprod_cat)
            Me.columnvendor_name = New Global.System.Data.DataColumn("vendor_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor_name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnpart_number.MaxLength = 256
            Me.columnline_code.MaxLength = 128
            Me.columndescription.MaxLength = 256
            Me.columnvendor_number.MaxLength = 256
            Me.columnprod_cat.MaxLength = 50
            Me.columnvendor_name.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newminimum_quantitiesRow() As minimum_quantitiesRow
            Return CType(Me.NewRow,minimum_quantitiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New minimum_quantitiesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(minimum_quantitiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.minimum_quantitiesRowChangedEvent) Is Nothing) Then
                RaiseEvent minimum_quantitiesRowChanged(Me, New minimum_quantitiesRowChangeEvent(CType(e.Row,minimum_quantitiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.minimum_quantitiesRowChangingEvent) Is Nothing) Then
                RaiseEvent minimum_quantitiesRowChanging(Me, New minimum_quantitiesRowChangeEvent(CType(e.Row,minimum_quantitiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.minimum_quantitiesRowDeletedEvent) Is Nothing) Then
                RaiseEvent minimum_quantitiesRowDeleted(Me, New minimum_quantitiesRowChangeEvent(CType(e.Row,minimum_quantitiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.minimum_quantitiesRowDeletingEvent) Is Nothing) Then
                RaiseEvent minimum_quantitiesRowDeleting(Me, New minimum_quantitiesRowChangeEvent(CType(e.Row,minimum_quantitiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeminimum_quantitiesRow(ByVal row As minimum_quantitiesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsInventoryReports = New dsInventoryReports()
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
            attribute2.FixedValue = "minimum_quantitiesDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class master_inventoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of master_inventoryRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnpart_number As Global.System.Data.DataColumn
        
        Private columnline_code As Global.System.Data.DataColumn
        
        Private columncategory As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnvendor_number As Global.System.Data.DataColumn
        
        Private columnpreferred_vendor As Global.System.Data.DataColumn
        
        Private columnunit_cost As Global.System.Data.DataColumn
        
        Private columnabsolute_minimum As Global.System.Data.DataColumn
        
        Private columnminimum_quantity As Global.System.Data.DataColumn
        
        Private columnmtd_sales As Global.System.Data.DataColumn
        
        Private columnytd_sales As Global.System.Data.DataColumn
        
        Private columnproduct_multiple As Global.System.Data.DataColumn
        
        Private columnreorder_qty As Global.System.Data.DataColumn
        
        Private columnretail_price As Global.System.Data.DataColumn
        
        Private columntaxable As Global.System.Data.DataColumn
        
        Private columncore_charge As Global.System.Data.DataColumn
        
        Private columnprod_cat As Global.System.Data.DataColumn
        
        Private columnvendor_name As Global.System.Data.DataColumn
        
        Private columnqty_on_hand As Global.System.Data.DataColumn
        
        Private columnqty_on_order As Global.System.Data.DataColumn
        
        Private columnqty_on_hold As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "master_inventory"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vendor_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendor_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preferred_vendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreferred_vendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unit_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property absolute_minimumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabsolute_minimum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property minimum_quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminimum_quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtd_salesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtd_sales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ytd_salesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnytd_sales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property product_multipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproduct_multiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reorder_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreorder_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retail_priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretail_price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property core_chargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncore_charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prod_catColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprod_cat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vendor_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendor_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qty_on_handColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty_on_hand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qty_on_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty_on_order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qty_on_holdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty_on_hold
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As master_inventoryRow
            Get
                Return CType(Me.Rows(index),master_inventoryRow)
            End Get
        End Property
        
        Public Event master_inventoryRowChanging As master_inventoryRowChangeEventHandler
        
        Public Event master_inventoryRowChanged As master_inventoryRowChangeEventHandler
        
        Public Event master_inventoryRowDeleting As master_inventoryRowChangeEventHandler
        
        Public Event master_inventoryRowDeleted As master_inventoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addmaster_inventoryRow(ByVal row As master_inventoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addmaster_inventoryRow( _
                    ByVal part_number As String,  _
                    ByVal line_code As String,  _
                    ByVal category As Integer,  _
                    ByVal description As String,  _
                    ByVal vendor_number As String,  _
                    ByVal preferred_vendor As Integer,  _
                    ByVal unit_cost As Double,  _
                    ByVal absolute_minimum As Integer,  _
                    ByVal minimum_quantity As Integer,  _
                    ByVal mtd_sales As Double,  _
                    ByVal ytd_sales As Double,  _
                    ByVal product_multiple As Integer,  _
                    ByVal reorder_qty As Integer,  _
                    ByVal retail_price As Double,  _
                    ByVal taxable As Integer,  _
                    ByVal core_charge As Double,  _
                    ByVal prod_cat As String,  _
                    ByVal vendor_name As String,  _
                    ByVal qty_on_hand As Double,  _
                    ByVal qty_on_order As Double,  _
                    ByVal qty_on_hold As Double) As master_inventoryRow
            Dim rowmaster_inventoryRow As master_inventoryRow = CType(Me.NewRow,master_inventoryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, part_number, line_code, category, description, vendor_number, preferred_vendor, unit_cost, absolute_minimum, minimum_quantity, mtd_sales, ytd_sales, product_multiple, reorder_qty, retail_price, taxable, core_charge, prod_cat, vendor_name, qty_on_hand, qty_on_order, qty_on_hold}
            rowmaster_inventoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmaster_inventoryRow)
            Return rowmaster_inventoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As master_inventoryDataTable = CType(MyBase.Clone,master_inventoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New master_inventoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnpart_number = MyBase.Columns("part_number")
            Me.columnline_code = MyBase.Columns("line_code")
            Me.columncategory = MyBase.Columns("category")
            Me.columndescription = MyBase.Columns("description")
            Me.columnvendor_number = MyBase.Columns("vendor_number")
            Me.columnpreferred_vendor = MyBase.Columns("preferred_vendor")
            Me.columnunit_cost = MyBase.Columns("unit_cost")
            Me.columnabsolute_minimum = MyBase.Columns("absolute_minimum")
            Me.columnminimum_quantity = MyBase.Columns("minimum_quantity")
            Me.columnmtd_sales = MyBase.Columns("mtd_sales")
            Me.columnytd_sales = MyBase.Columns("ytd_sales")
            Me.columnproduct_multiple = MyBase.Columns("product_multiple")
            Me.columnreorder_qty = MyBase.Columns("reorder_qty")
            Me.columnretail_price = MyBase.Columns("retail_price")
            Me.columntaxable = MyBase.Columns("taxable")
            Me.columncore_charge = MyBase.Columns("core_charge")
            Me.columnprod_cat = MyBase.Columns("prod_cat")
            Me.columnvendor_name = MyBase.Columns("vendor_name")
            Me.columnqty_on_hand = MyBase.Columns("qty_on_hand")
            Me.columnqty_on_order = MyBase.Columns("qty_on_order")
            Me.columnqty_on_hold = MyBase.Columns("qty_on_hold")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnpart_number = New Global.System.Data.DataColumn("part_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_number)
            Me.columnline_code = New Global.System.Data.DataColumn("line_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_code)
            Me.columncategory = New Global.System.Data.DataColumn("category", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategory)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnvendor_number = New Global.System.Data.DataColumn("vendor_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor_number)
            Me.columnpreferred_vendor = New Global.System.Data.DataColumn("preferred_vendor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreferred_vendor)
            Me.columnunit_cost = New Global.System.Data.DataColumn("unit_cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_cost)
            Me.columnabsolute_minimum = New Global.System.Data.DataColumn("absolute_minimum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabsolute_minimum)
            Me.columnminimum_quantity = New Global.System.Data.DataColumn("minimum_quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminimum_quantity)
            Me.columnmtd_sales = New Global.System.Data.DataColumn("mtd_sales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtd_sales)
            Me.columnytd_sales = New Global.System.Data.DataColumn("ytd_sales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnytd_sales)
            Me.columnproduct_multiple = New Global.System.Data.DataColumn("product_multiple", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproduct_multiple)
            Me.columnreorder_qty = New Global.System.Data.DataColumn("reorder_qty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreorder_qty)
            Me.columnretail_price = New Global.System.Data.DataColumn("retail_price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretail_price)
            Me.columntaxable = New Global.System.Data.DataColumn("taxable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxable)
            Me.columncore_charge = New Global.System.Data.DataColumn("core_charge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncore_charge)
            Me.columnprod_cat = New Global.System.Data.DataColumn("prod_cat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprod_cat)
            Me.columnvendor_name = New Global.System.Data.DataColumn("vendor_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor_name)
            Me.columnqty_on_hand = New Global.System.Data.DataColumn("qty_on_hand", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty_on_hand)
            Me.columnqty_on_order = New Global.System.Data.DataColumn("qty_on_order", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty_on_order)
            Me.columnqty_on_hold = New Global.System.Data.DataColumn("qty_on_hold", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty_on_hold)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnpart_number.MaxLength = 50
            Me.columnline_code.MaxLength = 128
            Me.columndescription.MaxLength = 50
            Me.columnvendor_number.MaxLength = 50
            Me.columnprod_cat.MaxLength = 50
            Me.columnvendor_name.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newmaster_inventoryRow() As master_inventoryRow
            Return CType(Me.NewRow,master_inventoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New master_inventoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(master_inventoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.master_inventoryRowChangedEvent) Is Nothing) Then
                RaiseEvent master_inventoryRowChanged(Me, New master_inventoryRowChangeEvent(CType(e.Row,master_inventoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.master_inventoryRowChangingEvent) Is Nothing) Then
                RaiseEvent master_inventoryRowChanging(Me, New master_inventoryRowChangeEvent(CType(e.Row,master_inventoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.master_inventoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent master_inventoryRowDeleted(Me, New master_inventoryRowChangeEvent(CType(e.Row,master_inventoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.master_inventoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent master_inventoryRowDeleting(Me, New master_inventoryRowChangeEvent(CType(e.Row,master_inventoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removemaster_inventoryRow(ByVal row As master_inventoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsInventoryReports = New dsInventoryReports()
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
            attribute2.FixedValue = "master_inventoryDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class minimum_quantitiesRow
        Inherits Global.System.Data.DataRow
        
        Private tableminimum_quantities As minimum_quantitiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableminimum_quantities = CType(Me.Table,minimum_quantitiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableminimum_quantities.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableminimum_quantities.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.part_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_number' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.part_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.line_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'line_code' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.line_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property category() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.categoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendor_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.vendor_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor_number' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.vendor_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preferred_vendor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.preferred_vendorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'preferred_vendor' in table 'minimum_quantities' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.preferred_vendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property absolute_minimum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.absolute_minimumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'absolute_minimum' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.absolute_minimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property minimum_quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.minimum_quantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'minimum_quantity' in table 'minimum_quantities' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.minimum_quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property product_multiple() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.product_multipleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'product_multiple' in table 'minimum_quantities' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.product_multipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reorder_qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.reorder_qtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reorder_qty' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.reorder_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.taxableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxable' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.taxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod_cat() As String
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.prod_catColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_cat' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.prod_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendor_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableminimum_quantities.vendor_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor_name' in table 'minimum_quantities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableminimum_quantities.vendor_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_numberNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.part_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_numberNull()
            Me(Me.tableminimum_quantities.part_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isline_codeNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.line_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setline_codeNull()
            Me(Me.tableminimum_quantities.line_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscategoryNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.categoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcategoryNull()
            Me(Me.tableminimum_quantities.categoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableminimum_quantities.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvendor_numberNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.vendor_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvendor_numberNull()
            Me(Me.tableminimum_quantities.vendor_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispreferred_vendorNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.preferred_vendorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpreferred_vendorNull()
            Me(Me.tableminimum_quantities.preferred_vendorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabsolute_minimumNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.absolute_minimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabsolute_minimumNull()
            Me(Me.tableminimum_quantities.absolute_minimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isminimum_quantityNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.minimum_quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setminimum_quantityNull()
            Me(Me.tableminimum_quantities.minimum_quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isproduct_multipleNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.product_multipleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setproduct_multipleNull()
            Me(Me.tableminimum_quantities.product_multipleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreorder_qtyNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.reorder_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreorder_qtyNull()
            Me(Me.tableminimum_quantities.reorder_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxableNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.taxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxableNull()
            Me(Me.tableminimum_quantities.taxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod_catNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.prod_catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod_catNull()
            Me(Me.tableminimum_quantities.prod_catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvendor_nameNull() As Boolean
            Return Me.IsNull(Me.tableminimum_quantities.vendor_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvendor_nameNull()
            Me(Me.tableminimum_quantities.vendor_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class master_inventoryRow
        Inherits Global.System.Data.DataRow
        
        Private tablemaster_inventory As master_inventoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemaster_inventory = CType(Me.Table,master_inventoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.part_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_number' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.part_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.line_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'line_code' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.line_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property category() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.categoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendor_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.vendor_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor_number' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.vendor_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preferred_vendor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.preferred_vendorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'preferred_vendor' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.preferred_vendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unit_cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.unit_costColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_cost' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.unit_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property absolute_minimum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.absolute_minimumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'absolute_minimum' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.absolute_minimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property minimum_quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.minimum_quantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'minimum_quantity' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.minimum_quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtd_sales() As Double
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.mtd_salesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mtd_sales' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.mtd_salesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ytd_sales() As Double
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.ytd_salesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ytd_sales' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.ytd_salesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property product_multiple() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.product_multipleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'product_multiple' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.product_multipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reorder_qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.reorder_qtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reorder_qty' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.reorder_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retail_price() As Double
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.retail_priceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retail_price' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.retail_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.taxableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxable' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.taxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property core_charge() As Double
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.core_chargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'core_charge' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.core_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod_cat() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.prod_catColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_cat' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.prod_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendor_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.vendor_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor_name' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.vendor_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty_on_hand() As Double
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.qty_on_handColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty_on_hand' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.qty_on_handColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty_on_order() As Double
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.qty_on_orderColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty_on_order' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.qty_on_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty_on_hold() As Double
            Get
                Try 
                    Return CType(Me(Me.tablemaster_inventory.qty_on_holdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty_on_hold' in table 'master_inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaster_inventory.qty_on_holdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablemaster_inventory.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_numberNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.part_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_numberNull()
            Me(Me.tablemaster_inventory.part_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isline_codeNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.line_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setline_codeNull()
            Me(Me.tablemaster_inventory.line_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscategoryNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.categoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcategoryNull()
            Me(Me.tablemaster_inventory.categoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tablemaster_inventory.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvendor_numberNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.vendor_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvendor_numberNull()
            Me(Me.tablemaster_inventory.vendor_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispreferred_vendorNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.preferred_vendorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpreferred_vendorNull()
            Me(Me.tablemaster_inventory.preferred_vendorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_costNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.unit_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_costNull()
            Me(Me.tablemaster_inventory.unit_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabsolute_minimumNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.absolute_minimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabsolute_minimumNull()
            Me(Me.tablemaster_inventory.absolute_minimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isminimum_quantityNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.minimum_quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setminimum_quantityNull()
            Me(Me.tablemaster_inventory.minimum_quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismtd_salesNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.mtd_salesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmtd_salesNull()
            Me(Me.tablemaster_inventory.mtd_salesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isytd_salesNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.ytd_salesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setytd_salesNull()
            Me(Me.tablemaster_inventory.ytd_salesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isproduct_multipleNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.product_multipleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setproduct_multipleNull()
            Me(Me.tablemaster_inventory.product_multipleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreorder_qtyNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.reorder_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreorder_qtyNull()
            Me(Me.tablemaster_inventory.reorder_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isretail_priceNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.retail_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setretail_priceNull()
            Me(Me.tablemaster_inventory.retail_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxableNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.taxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxableNull()
            Me(Me.tablemaster_inventory.taxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscore_chargeNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.core_chargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcore_chargeNull()
            Me(Me.tablemaster_inventory.core_chargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod_catNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.prod_catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod_catNull()
            Me(Me.tablemaster_inventory.prod_catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvendor_nameNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.vendor_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvendor_nameNull()
            Me(Me.tablemaster_inventory.vendor_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isqty_on_handNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.qty_on_handColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setqty_on_handNull()
            Me(Me.tablemaster_inventory.qty_on_handColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isqty_on_orderNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.qty_on_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setqty_on_orderNull()
            Me(Me.tablemaster_inventory.qty_on_orderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isqty_on_holdNull() As Boolean
            Return Me.IsNull(Me.tablemaster_inventory.qty_on_holdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setqty_on_holdNull()
            Me(Me.tablemaster_inventory.qty_on_holdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class minimum_quantitiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As minimum_quantitiesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As minimum_quantitiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As minimum_quantitiesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class master_inventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As master_inventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As master_inventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As master_inventoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
