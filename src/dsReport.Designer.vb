'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReport"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsReport
    Inherits Global.System.Data.DataSet
    
    Private tablestatement_print As statement_printDataTable
    
    Private tablecustomer_aged_report As customer_aged_reportDataTable
    
    Private tablecustomer_sales_history As customer_sales_historyDataTable
    
    Private tablevendor_purchase_history As vendor_purchase_historyDataTable
    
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
            If (Not (ds.Tables("statement_print")) Is Nothing) Then
                MyBase.Tables.Add(New statement_printDataTable(ds.Tables("statement_print")))
            End If
            If (Not (ds.Tables("customer_aged_report")) Is Nothing) Then
                MyBase.Tables.Add(New customer_aged_reportDataTable(ds.Tables("customer_aged_report")))
            End If
            If (Not (ds.Tables("customer_sales_history")) Is Nothing) Then
                MyBase.Tables.Add(New customer_sales_historyDataTable(ds.Tables("customer_sales_history")))
            End If
            If (Not (ds.Tables("vendor_purchase_history")) Is Nothing) Then
                MyBase.Tables.Add(New vendor_purchase_historyDataTable(ds.Tables("vendor_purchase_history")))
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
    Public ReadOnly Property statement_print() As statement_printDataTable
        Get
            Return Me.tablestatement_print
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer_aged_report() As customer_aged_reportDataTable
        Get
            Return Me.tablecustomer_aged_report
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer_sales_history() As customer_sales_historyDataTable
        Get
            Return Me.tablecustomer_sales_history
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendor_purchase_history() As vendor_purchase_historyDataTable
        Get
            Return Me.tablevendor_purchase_history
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
        Dim cln As dsReport = CType(MyBase.Clone,dsReport)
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
            If (Not (ds.Tables("statement_print")) Is Nothing) Then
                MyBase.Tables.Add(New statement_printDataTable(ds.Tables("statement_print")))
            End If
            If (Not (ds.Tables("customer_aged_report")) Is Nothing) Then
                MyBase.Tables.Add(New customer_aged_reportDataTable(ds.Tables("customer_aged_report")))
            End If
            If (Not (ds.Tables("customer_sales_history")) Is Nothing) Then
                MyBase.Tables.Add(New customer_sales_historyDataTable(ds.Tables("customer_sales_history")))
            End If
            If (Not (ds.Tables("vendor_purchase_history")) Is Nothing) Then
                MyBase.Tables.Add(New vendor_purchase_historyDataTable(ds.Tables("vendor_purchase_history")))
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
        Me.tablestatement_print = CType(MyBase.Tables("statement_print"),statement_printDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestatement_print) Is Nothing) Then
                Me.tablestatement_print.InitVars
            End If
        End If
        Me.tablecustomer_aged_report = CType(MyBase.Tables("customer_aged_report"),customer_aged_reportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer_aged_report) Is Nothing) Then
                Me.tablecustomer_aged_report.InitVars
            End If
        End If
        Me.tablecustomer_sales_history = CType(MyBase.Tables("customer_sales_history"),customer_sales_historyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer_sales_history) Is Nothing) Then
                Me.tablecustomer_sales_history.InitVars
            End If
        End If
        Me.tablevendor_purchase_history = CType(MyBase.Tables("vendor_purchase_history"),vendor_purchase_historyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendor_purchase_history) Is Nothing) Then
                Me.tablevendor_purchase_history.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsReport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsReport.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablestatement_print = New statement_printDataTable()
        MyBase.Tables.Add(Me.tablestatement_print)
        Me.tablecustomer_aged_report = New customer_aged_reportDataTable()
        MyBase.Tables.Add(Me.tablecustomer_aged_report)
        Me.tablecustomer_sales_history = New customer_sales_historyDataTable()
        MyBase.Tables.Add(Me.tablecustomer_sales_history)
        Me.tablevendor_purchase_history = New vendor_purchase_historyDataTable()
        MyBase.Tables.Add(Me.tablevendor_purchase_history)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializestatement_print() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustomer_aged_report() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustomer_sales_history() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevendor_purchase_history() As Boolean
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
        Dim ds As dsReport = New dsReport()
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
    
    Public Delegate Sub statement_printRowChangeEventHandler(ByVal sender As Object, ByVal e As statement_printRowChangeEvent)
    
    Public Delegate Sub customer_aged_reportRowChangeEventHandler(ByVal sender As Object, ByVal e As customer_aged_reportRowChangeEvent)
    
    Public Delegate Sub customer_sales_historyRowChangeEventHandler(ByVal sender As Object, ByVal e As customer_sales_historyRowChangeEvent)
    
    Public Delegate Sub vendor_purchase_historyRowChangeEventHandler(ByVal sender As Object, ByVal e As vendor_purchase_historyRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class statement_printDataTable
        Inherits Global.System.Data.TypedTableBase(Of statement_printRow)
        
        Private columnperiod As Global.System.Data.DataColumn
        
        Private columntransaction_type As Global.System.Data.DataColumn
        
        Private columntransaction_number As Global.System.Data.DataColumn
        
        Private columnpo_number As Global.System.Data.DataColumn
        
        Private columntransaction_date As Global.System.Data.DataColumn
        
        Private columncustomer As Global.System.Data.DataColumn
        
        Private columnperiod_end As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columnprovince As Global.System.Data.DataColumn
        
        Private columnpostal_code As Global.System.Data.DataColumn
        
        Private columnopening_balance As Global.System.Data.DataColumn
        
        Private columnclosing_balance As Global.System.Data.DataColumn
        
        Private columndays_0_30 As Global.System.Data.DataColumn
        
        Private columndays_30_60 As Global.System.Data.DataColumn
        
        Private columndays_60_90 As Global.System.Data.DataColumn
        
        Private columndays_90_plus As Global.System.Data.DataColumn
        
        Private columnamount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "statement_print"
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
        Public ReadOnly Property periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperiod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property transaction_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaction_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property transaction_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaction_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property po_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpo_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property transaction_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaction_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property period_endColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperiod_end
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
        Public ReadOnly Property opening_balanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopening_balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property closing_balanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclosing_balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_0_30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_0_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_30_60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_30_60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_60_90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_60_90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_90_plusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_90_plus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As statement_printRow
            Get
                Return CType(Me.Rows(index),statement_printRow)
            End Get
        End Property
        
        Public Event statement_printRowChanging As statement_printRowChangeEventHandler
        
        Public Event statement_printRowChanged As statement_printRowChangeEventHandler
        
        Public Event statement_printRowDeleting As statement_printRowChangeEventHandler
        
        Public Event statement_printRowDeleted As statement_printRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addstatement_printRow(ByVal row As statement_printRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addstatement_printRow( _
                    ByVal period As Integer,  _
                    ByVal transaction_type As String,  _
                    ByVal transaction_number As Integer,  _
                    ByVal po_number As String,  _
                    ByVal transaction_date As Date,  _
                    ByVal customer As Integer,  _
                    ByVal period_end As Date,  _
                    ByVal name As String,  _
                    ByVal address As String,  _
                    ByVal city As String,  _
                    ByVal province As String,  _
                    ByVal postal_code As String,  _
                    ByVal opening_balance As Double,  _
                    ByVal closing_balance As Double,  _
                    ByVal days_0_30 As Double,  _
                    ByVal days_30_60 As Double,  _
                    ByVal days_60_90 As Double,  _
                    ByVal days_90_plus As Double,  _
                    ByVal amount As Double) As statement_printRow
            Dim rowstatement_printRow As statement_printRow = CType(Me.NewRow,statement_printRow)
            Dim columnValuesArray() As Object = New Object() {period, transaction_type, transaction_number, po_number, transaction_date, customer, period_end, name, address, city, province, postal_code, opening_balance, closing_balance, days_0_30, days_30_60, days_60_90, days_90_plus, amount}
            rowstatement_printRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowstatement_printRow)
            Return rowstatement_printRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As statement_printDataTable = CType(MyBase.Clone,statement_printDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New statement_printDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnperiod = MyBase.Columns("period")
            Me.columntransaction_type = MyBase.Columns("transaction_type")
            Me.columntransaction_number = MyBase.Columns("transaction_number")
            Me.columnpo_number = MyBase.Columns("po_number")
            Me.columntransaction_date = MyBase.Columns("transaction_date")
            Me.columncustomer = MyBase.Columns("customer")
            Me.columnperiod_end = MyBase.Columns("period_end")
            Me.columnname = MyBase.Columns("name")
            Me.columnaddress = MyBase.Columns("address")
            Me.columncity = MyBase.Columns("city")
            Me.columnprovince = MyBase.Columns("province")
            Me.columnpostal_code = MyBase.Columns("postal_code")
            Me.columnopening_balance = MyBase.Columns("opening_balance")
            Me.columnclosing_balance = MyBase.Columns("closing_balance")
            Me.columndays_0_30 = MyBase.Columns("days_0_30")
            Me.columndays_30_60 = MyBase.Columns("days_30_60")
            Me.columndays_60_90 = MyBase.Columns("days_60_90")
            Me.columndays_90_plus = MyBase.Columns("days_90_plus")
            Me.columnamount = MyBase.Columns("amount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnperiod = New Global.System.Data.DataColumn("period", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperiod)
            Me.columntransaction_type = New Global.System.Data.DataColumn("transaction_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_type)
            Me.columntransaction_number = New Global.System.Data.DataColumn("transaction_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_number)
            Me.columnpo_number = New Global.System.Data.DataColumn("po_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpo_number)
            Me.columntransaction_date = New Global.System.Data.DataColumn("transaction_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_date)
            Me.columncustomer = New Global.System.Data.DataColumn("customer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer)
            Me.columnperiod_end = New Global.System.Data.DataColumn("period_end", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperiod_end)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnprovince = New Global.System.Data.DataColumn("province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovince)
            Me.columnpostal_code = New Global.System.Data.DataColumn("postal_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpostal_code)
            Me.columnopening_balance = New Global.System.Data.DataColumn("opening_balance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopening_balance)
            Me.columnclosing_balance = New Global.System.Data.DataColumn("closing_balance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclosing_balance)
            Me.columndays_0_30 = New Global.System.Data.DataColumn("days_0_30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_0_30)
            Me.columndays_30_60 = New Global.System.Data.DataColumn("days_30_60", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_30_60)
            Me.columndays_60_90 = New Global.System.Data.DataColumn("days_60_90", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_60_90)
            Me.columndays_90_plus = New Global.System.Data.DataColumn("days_90_plus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_90_plus)
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columntransaction_type.MaxLength = 50
            Me.columnpo_number.MaxLength = 128
            Me.columnname.MaxLength = 128
            Me.columnaddress.MaxLength = 128
            Me.columncity.MaxLength = 128
            Me.columnprovince.MaxLength = 64
            Me.columnpostal_code.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newstatement_printRow() As statement_printRow
            Return CType(Me.NewRow,statement_printRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New statement_printRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(statement_printRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.statement_printRowChangedEvent) Is Nothing) Then
                RaiseEvent statement_printRowChanged(Me, New statement_printRowChangeEvent(CType(e.Row,statement_printRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.statement_printRowChangingEvent) Is Nothing) Then
                RaiseEvent statement_printRowChanging(Me, New statement_printRowChangeEvent(CType(e.Row,statement_printRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.statement_printRowDeletedEvent) Is Nothing) Then
                RaiseEvent statement_printRowDeleted(Me, New statement_printRowChangeEvent(CType(e.Row,statement_printRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.statement_printRowDeletingEvent) Is Nothing) Then
                RaiseEvent statement_printRowDeleting(Me, New statement_printRowChangeEvent(CType(e.Row,statement_printRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removestatement_printRow(ByVal row As statement_printRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReport = New dsReport()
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
            attribute2.FixedValue = "statement_printDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class customer_aged_reportDataTable
        Inherits Global.System.Data.TypedTableBase(Of customer_aged_reportRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columncustomer_id As Global.System.Data.DataColumn
        
        Private columncustomer_name As Global.System.Data.DataColumn
        
        Private columncurrent As Global.System.Data.DataColumn
        
        Private columndays_30 As Global.System.Data.DataColumn
        
        Private columndays_60 As Global.System.Data.DataColumn
        
        Private columndays_90 As Global.System.Data.DataColumn
        
        Private columncustomer_total As Global.System.Data.DataColumn
        
        Private columnID1 As Global.System.Data.DataColumn
        
        Private columncustomer_id1 As Global.System.Data.DataColumn
        
        Private columncurrent_amount As Global.System.Data.DataColumn
        
        Private columndays_301 As Global.System.Data.DataColumn
        
        Private columndays_601 As Global.System.Data.DataColumn
        
        Private columndays_901 As Global.System.Data.DataColumn
        
        Private columncustomer_total1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "customer_aged_report"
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
        Public ReadOnly Property customer_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property currentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_id1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_id1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property current_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_301Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_301
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_601Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_601
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_901Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_901
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_total1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As customer_aged_reportRow
            Get
                Return CType(Me.Rows(index),customer_aged_reportRow)
            End Get
        End Property
        
        Public Event customer_aged_reportRowChanging As customer_aged_reportRowChangeEventHandler
        
        Public Event customer_aged_reportRowChanged As customer_aged_reportRowChangeEventHandler
        
        Public Event customer_aged_reportRowDeleting As customer_aged_reportRowChangeEventHandler
        
        Public Event customer_aged_reportRowDeleted As customer_aged_reportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcustomer_aged_reportRow(ByVal row As customer_aged_reportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcustomer_aged_reportRow( _
                    ByVal ID As UInteger,  _
                    ByVal customer_id As UInteger,  _
                    ByVal customer_name As String,  _
                    ByVal current As Decimal,  _
                    ByVal days_30 As Decimal,  _
                    ByVal days_60 As Decimal,  _
                    ByVal days_90 As Decimal,  _
                    ByVal customer_total As Decimal,  _
                    ByVal customer_id1 As Short,  _
                    ByVal current_amount As Double,  _
                    ByVal days_301 As Double,  _
                    ByVal days_601 As Double,  _
                    ByVal days_901 As Double,  _
                    ByVal customer_total1 As Double) As customer_aged_reportRow
            Dim rowcustomer_aged_reportRow As customer_aged_reportRow = CType(Me.NewRow,customer_aged_reportRow)
            Dim columnValuesArray() As Object = New Object() {ID, customer_id, customer_name, current, days_30, days_60, days_90, customer_total, Nothing, customer_id1, current_amount, days_301, days_601, days_901, customer_total1}
            rowcustomer_aged_reportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcustomer_aged_reportRow)
            Return rowcustomer_aged_reportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As UInteger) As customer_aged_reportRow
            Return CType(Me.Rows.Find(New Object() {ID}),customer_aged_reportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As customer_aged_reportDataTable = CType(MyBase.Clone,customer_aged_reportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New customer_aged_reportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columncustomer_id = MyBase.Columns("customer_id")
            Me.columncustomer_name = MyBase.Columns("customer_name")
            Me.columncurrent = MyBase.Columns("current")
            Me.columndays_30 = MyBase.Columns("days_30")
            Me.columndays_60 = MyBase.Columns("days_60")
            Me.columndays_90 = MyBase.Columns("days_90")
            Me.columncustomer_total = MyBase.Columns("customer_total")
            Me.columnID1 = MyBase.Columns("ID1")
            Me.columncustomer_id1 = MyBase.Columns("customer_id1")
            Me.columncurrent_amount = MyBase.Columns("current_amount")
            Me.columndays_301 = MyBase.Columns("days_301")
            Me.columndays_601 = MyBase.Columns("days_601")
            Me.columndays_901 = MyBase.Columns("days_901")
            Me.columncustomer_total1 = MyBase.Columns("customer_total1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columncustomer_id = New Global.System.Data.DataColumn("customer_id", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_id)
            Me.columncustomer_name = New Global.System.Data.DataColumn("customer_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_name)
            Me.columncurrent = New Global.System.Data.DataColumn("current", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent)
            Me.columndays_30 = New Global.System.Data.DataColumn("days_30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_30)
            Me.columndays_60 = New Global.System.Data.DataColumn("days_60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_60)
            Me.columndays_90 = New Global.System.Data.DataColumn("days_90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_90)
            Me.columncustomer_total = New Global.System.Data.DataColumn("customer_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_total)
            Me.columnID1 = New Global.System.Data.DataColumn("ID1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1)
            Me.columncustomer_id1 = New Global.System.Data.DataColumn("customer_id1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_id1)
            Me.columncurrent_amount = New Global.System.Data.DataColumn("current_amount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_amount)
            Me.columndays_301 = New Global.System.Data.DataColumn("days_301", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_301)
            Me.columndays_601 = New Global.System.Data.DataColumn("days_601", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_601)
            Me.columndays_901 = New Global.System.Data.DataColumn("days_901", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_901)
            Me.columncustomer_total1 = New Global.System.Data.DataColumn("customer_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_total1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnID1}, false))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columncustomer_name.MaxLength = 128
            Me.columnID1.AutoIncrement = true
            Me.columnID1.AutoIncrementSeed = -1
            Me.columnID1.AutoIncrementStep = -1
            Me.columnID1.AllowDBNull = false
            Me.columnID1.Unique = true
            Me.columnID1.Caption = "ID"
            Me.columncustomer_id1.Caption = "customer_id"
            Me.columndays_301.Caption = "days_30"
            Me.columndays_601.Caption = "days_60"
            Me.columndays_901.Caption = "days_90"
            Me.columncustomer_total1.Caption = "customer_total"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcustomer_aged_reportRow() As customer_aged_reportRow
            Return CType(Me.NewRow,customer_aged_reportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New customer_aged_reportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(customer_aged_reportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.customer_aged_reportRowChangedEvent) Is Nothing) Then
                RaiseEvent customer_aged_reportRowChanged(Me, New customer_aged_reportRowChangeEvent(CType(e.Row,customer_aged_reportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.customer_aged_reportRowChangingEvent) Is Nothing) Then
                RaiseEvent customer_aged_reportRowChanging(Me, New customer_aged_reportRowChangeEvent(CType(e.Row,customer_aged_reportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.customer_aged_reportRowDeletedEvent) Is Nothing) Then
                RaiseEvent customer_aged_reportRowDeleted(Me, New customer_aged_reportRowChangeEvent(CType(e.Row,customer_aged_reportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.customer_aged_reportRowDeletingEvent) Is Nothing) Then
                RaiseEvent customer_aged_reportRowDeleting(Me, New customer_aged_reportRowChangeEvent(CType(e.Row,customer_aged_reportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecustomer_aged_reportRow(ByVal row As customer_aged_reportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReport = New dsReport()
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
            attribute2.FixedValue = "customer_aged_reportDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class customer_sales_historyDataTable
        Inherits Global.System.Data.TypedTableBase(Of customer_sales_historyRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnsale_date As Global.System.Data.DataColumn
        
        Private columncustomer_name As Global.System.Data.DataColumn
        
        Private columninvoice_number As Global.System.Data.DataColumn
        
        Private columnline_code As Global.System.Data.DataColumn
        
        Private columnpart_number As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columnsales As Global.System.Data.DataColumn
        
        Private columncost As Global.System.Data.DataColumn
        
        Private columnprofit As Global.System.Data.DataColumn
        
        Private columnprofit_percent As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "customer_sales_history"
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
        Public ReadOnly Property sale_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsale_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property salesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property profitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property profit_percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofit_percent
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As customer_sales_historyRow
            Get
                Return CType(Me.Rows(index),customer_sales_historyRow)
            End Get
        End Property
        
        Public Event customer_sales_historyRowChanging As customer_sales_historyRowChangeEventHandler
        
        Public Event customer_sales_historyRowChanged As customer_sales_historyRowChangeEventHandler
        
        Public Event customer_sales_historyRowDeleting As customer_sales_historyRowChangeEventHandler
        
        Public Event customer_sales_historyRowDeleted As customer_sales_historyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcustomer_sales_historyRow(ByVal row As customer_sales_historyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcustomer_sales_historyRow( _
                    ByVal sale_date As Date,  _
                    ByVal customer_name As String,  _
                    ByVal invoice_number As Integer,  _
                    ByVal line_code As String,  _
                    ByVal part_number As String,  _
                    ByVal description As String,  _
                    ByVal quantity As Integer,  _
                    ByVal sales As Double,  _
                    ByVal cost As Double,  _
                    ByVal profit As Double,  _
                    ByVal profit_percent As Double) As customer_sales_historyRow
            Dim rowcustomer_sales_historyRow As customer_sales_historyRow = CType(Me.NewRow,customer_sales_historyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, sale_date, customer_name, invoice_number, line_code, part_number, description, quantity, sales, cost, profit, profit_percent}
            rowcustomer_sales_historyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcustomer_sales_historyRow)
            Return rowcustomer_sales_historyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As customer_sales_historyRow
            Return CType(Me.Rows.Find(New Object() {ID}),customer_sales_historyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As customer_sales_historyDataTable = CType(MyBase.Clone,customer_sales_historyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New customer_sales_historyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnsale_date = MyBase.Columns("sale_date")
            Me.columncustomer_name = MyBase.Columns("customer_name")
            Me.columninvoice_number = MyBase.Columns("invoice_number")
            Me.columnline_code = MyBase.Columns("line_code")
            Me.columnpart_number = MyBase.Columns("part_number")
            Me.columndescription = MyBase.Columns("description")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columnsales = MyBase.Columns("sales")
            Me.columncost = MyBase.Columns("cost")
            Me.columnprofit = MyBase.Columns("profit")
            Me.columnprofit_percent = MyBase.Columns("profit_percent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnsale_date = New Global.System.Data.DataColumn("sale_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsale_date)
            Me.columncustomer_name = New Global.System.Data.DataColumn("customer_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_name)
            Me.columninvoice_number = New Global.System.Data.DataColumn("invoice_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_number)
            Me.columnline_code = New Global.System.Data.DataColumn("line_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_code)
            Me.columnpart_number = New Global.System.Data.DataColumn("part_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_number)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columnsales = New Global.System.Data.DataColumn("sales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsales)
            Me.columncost = New Global.System.Data.DataColumn("cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncost)
            Me.columnprofit = New Global.System.Data.DataColumn("profit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofit)
            Me.columnprofit_percent = New Global.System.Data.DataColumn("profit_percent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofit_percent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columncustomer_name.MaxLength = 536870910
            Me.columnline_code.MaxLength = 128
            Me.columnpart_number.MaxLength = 536870910
            Me.columndescription.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcustomer_sales_historyRow() As customer_sales_historyRow
            Return CType(Me.NewRow,customer_sales_historyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New customer_sales_historyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(customer_sales_historyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.customer_sales_historyRowChangedEvent) Is Nothing) Then
                RaiseEvent customer_sales_historyRowChanged(Me, New customer_sales_historyRowChangeEvent(CType(e.Row,customer_sales_historyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.customer_sales_historyRowChangingEvent) Is Nothing) Then
                RaiseEvent customer_sales_historyRowChanging(Me, New customer_sales_historyRowChangeEvent(CType(e.Row,customer_sales_historyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.customer_sales_historyRowDeletedEvent) Is Nothing) Then
                RaiseEvent customer_sales_historyRowDeleted(Me, New customer_sales_historyRowChangeEvent(CType(e.Row,customer_sales_historyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.customer_sales_historyRowDeletingEvent) Is Nothing) Then
                RaiseEvent customer_sales_historyRowDeleting(Me, New customer_sales_historyRowChangeEvent(CType(e.Row,customer_sales_historyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecustomer_sales_historyRow(ByVal row As customer_sales_historyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReport = New dsReport()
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
            attribute2.FixedValue = "customer_sales_historyDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vendor_purchase_historyDataTable
        Inherits Global.System.Data.TypedTableBase(Of vendor_purchase_historyRow)
        
        Private columniD As Global.System.Data.DataColumn
        
        Private columnpo_number As Global.System.Data.DataColumn
        
        Private columnorder_date As Global.System.Data.DataColumn
        
        Private columnvendor As Global.System.Data.DataColumn
        
        Private columnline_code As Global.System.Data.DataColumn
        
        Private columnpart_number As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnunit_cost As Global.System.Data.DataColumn
        
        Private columncore_charge As Global.System.Data.DataColumn
        
        Private columnqty_ordered As Global.System.Data.DataColumn
        
        Private columnqty_received As Global.System.Data.DataColumn
        
        Private columnclosed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vendor_purchase_history"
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
        Public ReadOnly Property iDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property po_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpo_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property order_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorder_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unit_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property core_chargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncore_charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qty_orderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty_ordered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qty_receivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty_received
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property closedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclosed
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vendor_purchase_historyRow
            Get
                Return CType(Me.Rows(index),vendor_purchase_historyRow)
            End Get
        End Property
        
        Public Event vendor_purchase_historyRowChanging As vendor_purchase_historyRowChangeEventHandler
        
        Public Event vendor_purchase_historyRowChanged As vendor_purchase_historyRowChangeEventHandler
        
        Public Event vendor_purchase_historyRowDeleting As vendor_purchase_historyRowChangeEventHandler
        
        Public Event vendor_purchase_historyRowDeleted As vendor_purchase_historyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addvendor_purchase_historyRow(ByVal row As vendor_purchase_historyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addvendor_purchase_historyRow( _
                    ByVal po_number As Integer,  _
                    ByVal order_date As Date,  _
                    ByVal vendor As String,  _
                    ByVal line_code As String,  _
                    ByVal part_number As String,  _
                    ByVal description As String,  _
                    ByVal unit_cost As Double,  _
                    ByVal core_charge As Double,  _
                    ByVal qty_ordered As Integer,  _
                    ByVal qty_received As Integer,  _
                    ByVal closed As Integer) As vendor_purchase_historyRow
            Dim rowvendor_purchase_historyRow As vendor_purchase_historyRow = CType(Me.NewRow,vendor_purchase_historyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, po_number, order_date, vendor, line_code, part_number, description, unit_cost, core_charge, qty_ordered, qty_received, closed}
            rowvendor_purchase_historyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvendor_purchase_historyRow)
            Return rowvendor_purchase_historyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByiD(ByVal iD As Integer) As vendor_purchase_historyRow
            Return CType(Me.Rows.Find(New Object() {iD}),vendor_purchase_historyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vendor_purchase_historyDataTable = CType(MyBase.Clone,vendor_purchase_historyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vendor_purchase_historyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columniD = MyBase.Columns("iD")
            Me.columnpo_number = MyBase.Columns("po_number")
            Me.columnorder_date = MyBase.Columns("order_date")
            Me.columnvendor = MyBase.Columns("vendor")
            Me.columnline_code = MyBase.Columns("line_code")
            Me.columnpart_number = MyBase.Columns("part_number")
            Me.columndescription = MyBase.Columns("description")
            Me.columnunit_cost = MyBase.Columns("unit_cost")
            Me.columncore_charge = MyBase.Columns("core_charge")
            Me.columnqty_ordered = MyBase.Columns("qty_ordered")
            Me.columnqty_received = MyBase.Columns("qty_received")
            Me.columnclosed = MyBase.Columns("closed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columniD = New Global.System.Data.DataColumn("iD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniD)
            Me.columnpo_number = New Global.System.Data.DataColumn("po_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpo_number)
            Me.columnorder_date = New Global.System.Data.DataColumn("order_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_date)
            Me.columnvendor = New Global.System.Data.DataColumn("vendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor)
            Me.columnline_code = New Global.System.Data.DataColumn("line_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_code)
            Me.columnpart_number = New Global.System.Data.DataColumn("part_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_number)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnunit_cost = New Global.System.Data.DataColumn("unit_cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_cost)
            Me.columncore_charge = New Global.System.Data.DataColumn("core_charge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncore_charge)
            Me.columnqty_ordered = New Global.System.Data.DataColumn("qty_ordered", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty_ordered)
            Me.columnqty_received = New Global.System.Data.DataColumn("qty_received", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty_received)
            Me.columnclosed = New Global.System.Data.DataColumn("closed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclosed)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columniD}, true))
            Me.columniD.AutoIncrement = true
            Me.columniD.AutoIncrementSeed = -1
            Me.columniD.AutoIncrementStep = -1
            Me.columniD.AllowDBNull = false
            Me.columniD.Unique = true
            Me.columnvendor.MaxLength = 128
            Me.columnline_code.MaxLength = 128
            Me.columnpart_number.MaxLength = 128
            Me.columndescription.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newvendor_purchase_historyRow() As vendor_purchase_historyRow
            Return CType(Me.NewRow,vendor_purchase_historyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vendor_purchase_historyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vendor_purchase_historyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vendor_purchase_historyRowChangedEvent) Is Nothing) Then
                RaiseEvent vendor_purchase_historyRowChanged(Me, New vendor_purchase_historyRowChangeEvent(CType(e.Row,vendor_purchase_historyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vendor_purchase_historyRowChangingEvent) Is Nothing) Then
                RaiseEvent vendor_purchase_historyRowChanging(Me, New vendor_purchase_historyRowChangeEvent(CType(e.Row,vendor_purchase_historyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vendor_purchase_historyRowDeletedEvent) Is Nothing) Then
                RaiseEvent vendor_purchase_historyRowDeleted(Me, New vendor_purchase_historyRowChangeEvent(CType(e.Row,vendor_purchase_historyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vendor_purchase_historyRowDeletingEvent) Is Nothing) Then
                RaiseEvent vendor_purchase_historyRowDeleting(Me, New vendor_purchase_historyRowChangeEvent(CType(e.Row,vendor_purchase_historyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removevendor_purchase_historyRow(ByVal row As vendor_purchase_historyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReport = New dsReport()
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
            attribute2.FixedValue = "vendor_purchase_historyDataTable"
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
    Public Class statement_printRow
        Inherits Global.System.Data.DataRow
        
        Private tablestatement_print As statement_printDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestatement_print = CType(Me.Table,statement_printDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property period() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.periodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'period' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transaction_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.transaction_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaction_type' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.transaction_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transaction_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.transaction_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaction_number' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.transaction_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property po_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.po_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'po_number' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.po_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transaction_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.transaction_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaction_date' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.transaction_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.customerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.customerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property period_end() As Date
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.period_endColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'period_end' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.period_endColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property province() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.provinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'province' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.provinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property postal_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.postal_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'postal_code' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.postal_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opening_balance() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.opening_balanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opening_balance' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.opening_balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property closing_balance() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.closing_balanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'closing_balance' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.closing_balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_0_30() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.days_0_30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_0_30' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.days_0_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_30_60() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.days_30_60Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_30_60' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.days_30_60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_60_90() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.days_60_90Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_60_90' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.days_60_90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_90_plus() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.days_90_plusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_90_plus' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.days_90_plusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestatement_print.amountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'statement_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatement_print.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperiodNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperiodNull()
            Me(Me.tablestatement_print.periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istransaction_typeNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.transaction_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settransaction_typeNull()
            Me(Me.tablestatement_print.transaction_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istransaction_numberNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.transaction_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settransaction_numberNull()
            Me(Me.tablestatement_print.transaction_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispo_numberNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.po_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpo_numberNull()
            Me(Me.tablestatement_print.po_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istransaction_dateNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.transaction_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settransaction_dateNull()
            Me(Me.tablestatement_print.transaction_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustomerNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.customerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustomerNull()
            Me(Me.tablestatement_print.customerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isperiod_endNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.period_endColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setperiod_endNull()
            Me(Me.tablestatement_print.period_endColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablestatement_print.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablestatement_print.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tablestatement_print.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprovinceNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.provinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprovinceNull()
            Me(Me.tablestatement_print.provinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispostal_codeNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.postal_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpostal_codeNull()
            Me(Me.tablestatement_print.postal_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isopening_balanceNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.opening_balanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setopening_balanceNull()
            Me(Me.tablestatement_print.opening_balanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclosing_balanceNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.closing_balanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclosing_balanceNull()
            Me(Me.tablestatement_print.closing_balanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_0_30Null() As Boolean
            Return Me.IsNull(Me.tablestatement_print.days_0_30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_0_30Null()
            Me(Me.tablestatement_print.days_0_30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_30_60Null() As Boolean
            Return Me.IsNull(Me.tablestatement_print.days_30_60Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_30_60Null()
            Me(Me.tablestatement_print.days_30_60Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_60_90Null() As Boolean
            Return Me.IsNull(Me.tablestatement_print.days_60_90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_60_90Null()
            Me(Me.tablestatement_print.days_60_90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_90_plusNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.days_90_plusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_90_plusNull()
            Me(Me.tablestatement_print.days_90_plusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablestatement_print.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tablestatement_print.amountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class customer_aged_reportRow
        Inherits Global.System.Data.DataRow
        
        Private tablecustomer_aged_report As customer_aged_reportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecustomer_aged_report = CType(Me.Table,customer_aged_reportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As UInteger
            Get
                Return CType(Me(Me.tablecustomer_aged_report.IDColumn),UInteger)
            End Get
            Set
                Me(Me.tablecustomer_aged_report.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_id() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.customer_idColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer_id' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.customer_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.customer_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer_name' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.customer_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property current() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.currentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.currentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.days_30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_30' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.days_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.days_60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_60' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.days_60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.days_90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_90' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.days_90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.customer_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer_total' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.customer_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1() As Integer
            Get
                Return CType(Me(Me.tablecustomer_aged_report.ID1Column),Integer)
            End Get
            Set
                Me(Me.tablecustomer_aged_report.ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_id1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.customer_id1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer_id1' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.customer_id1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property current_amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.current_amountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_amount' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.current_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_301() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.days_301Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_301' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.days_301Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_601() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.days_601Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_601' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.days_601Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_901() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.days_901Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_901' in table 'customer_aged_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.days_901Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_aged_report.customer_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer_total1' in table 'customer_aged_report' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_aged_report.customer_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_idNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.customer_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_idNull()
            Me(Me.tablecustomer_aged_report.customer_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_nameNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.customer_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_nameNull()
            Me(Me.tablecustomer_aged_report.customer_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurrentNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.currentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurrentNull()
            Me(Me.tablecustomer_aged_report.currentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_30Null() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.days_30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_30Null()
            Me(Me.tablecustomer_aged_report.days_30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_60Null() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.days_60Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_60Null()
            Me(Me.tablecustomer_aged_report.days_60Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_90Null() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.days_90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_90Null()
            Me(Me.tablecustomer_aged_report.days_90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_totalNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.customer_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_totalNull()
            Me(Me.tablecustomer_aged_report.customer_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_id1Null() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.customer_id1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_id1Null()
            Me(Me.tablecustomer_aged_report.customer_id1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscurrent_amountNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.current_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcurrent_amountNull()
            Me(Me.tablecustomer_aged_report.current_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_301Null() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.days_301Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_301Null()
            Me(Me.tablecustomer_aged_report.days_301Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_601Null() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.days_601Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_601Null()
            Me(Me.tablecustomer_aged_report.days_601Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdays_901Null() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.days_901Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdays_901Null()
            Me(Me.tablecustomer_aged_report.days_901Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_total1Null() As Boolean
            Return Me.IsNull(Me.tablecustomer_aged_report.customer_total1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_total1Null()
            Me(Me.tablecustomer_aged_report.customer_total1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class customer_sales_historyRow
        Inherits Global.System.Data.DataRow
        
        Private tablecustomer_sales_history As customer_sales_historyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecustomer_sales_history = CType(Me.Table,customer_sales_historyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablecustomer_sales_history.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablecustomer_sales_history.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sale_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.sale_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sale_date' in table 'customer_sales_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.sale_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.customer_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer_name' in table 'customer_sales_history' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.customer_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.invoice_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_number' in table 'customer_sales_history' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.invoice_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.line_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'line_code' in table 'customer_sales_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.line_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.part_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_number' in table 'customer_sales_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.part_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'customer_sales_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.quantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'customer_sales_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.salesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales' in table 'customer_sales_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.salesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.costColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cost' in table 'customer_sales_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profit() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.profitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profit' in table 'customer_sales_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.profitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profit_percent() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_sales_history.profit_percentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profit_percent' in table 'customer_sales_history' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_sales_history.profit_percentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issale_dateNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.sale_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsale_dateNull()
            Me(Me.tablecustomer_sales_history.sale_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_nameNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.customer_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_nameNull()
            Me(Me.tablecustomer_sales_history.customer_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_numberNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.invoice_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_numberNull()
            Me(Me.tablecustomer_sales_history.invoice_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isline_codeNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.line_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setline_codeNull()
            Me(Me.tablecustomer_sales_history.line_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_numberNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.part_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_numberNull()
            Me(Me.tablecustomer_sales_history.part_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tablecustomer_sales_history.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tablecustomer_sales_history.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssalesNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.salesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsalesNull()
            Me(Me.tablecustomer_sales_history.salesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscostNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcostNull()
            Me(Me.tablecustomer_sales_history.costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofitNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.profitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofitNull()
            Me(Me.tablecustomer_sales_history.profitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprofit_percentNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_sales_history.profit_percentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprofit_percentNull()
            Me(Me.tablecustomer_sales_history.profit_percentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vendor_purchase_historyRow
        Inherits Global.System.Data.DataRow
        
        Private tablevendor_purchase_history As vendor_purchase_historyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevendor_purchase_history = CType(Me.Table,vendor_purchase_historyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iD() As Integer
            Get
                Return CType(Me(Me.tablevendor_purchase_history.iDColumn),Integer)
            End Get
            Set
                Me(Me.tablevendor_purchase_history.iDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property po_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.po_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'po_number' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.po_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property order_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.order_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'order_date' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.order_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendor() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.vendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.vendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.line_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'line_code' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.line_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.part_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_number' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.part_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'vendor_purchase_history' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unit_cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.unit_costColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_cost' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.unit_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property core_charge() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.core_chargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'core_charge' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.core_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty_ordered() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.qty_orderedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty_ordered' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.qty_orderedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty_received() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.qty_receivedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty_received' in table 'vendor_purchase_history' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.qty_receivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property closed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendor_purchase_history.closedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'closed' in table 'vendor_purchase_history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendor_purchase_history.closedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispo_numberNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.po_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpo_numberNull()
            Me(Me.tablevendor_purchase_history.po_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorder_dateNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.order_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorder_dateNull()
            Me(Me.tablevendor_purchase_history.order_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvendorNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.vendorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvendorNull()
            Me(Me.tablevendor_purchase_history.vendorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isline_codeNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.line_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setline_codeNull()
            Me(Me.tablevendor_purchase_history.line_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_numberNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.part_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_numberNull()
            Me(Me.tablevendor_purchase_history.part_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tablevendor_purchase_history.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_costNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.unit_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_costNull()
            Me(Me.tablevendor_purchase_history.unit_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscore_chargeNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.core_chargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcore_chargeNull()
            Me(Me.tablevendor_purchase_history.core_chargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isqty_orderedNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.qty_orderedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setqty_orderedNull()
            Me(Me.tablevendor_purchase_history.qty_orderedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isqty_receivedNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.qty_receivedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setqty_receivedNull()
            Me(Me.tablevendor_purchase_history.qty_receivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclosedNull() As Boolean
            Return Me.IsNull(Me.tablevendor_purchase_history.closedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclosedNull()
            Me(Me.tablevendor_purchase_history.closedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class statement_printRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As statement_printRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As statement_printRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As statement_printRow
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
    Public Class customer_aged_reportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As customer_aged_reportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As customer_aged_reportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As customer_aged_reportRow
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
    Public Class customer_sales_historyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As customer_sales_historyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As customer_sales_historyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As customer_sales_historyRow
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
    Public Class vendor_purchase_historyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vendor_purchase_historyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vendor_purchase_historyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vendor_purchase_historyRow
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
