Partial Public Class dsUtility
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cash_drawerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cheque_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncheque_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property credit_card_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncredit_card_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property debit_card_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndebit_card_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property closing_cashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclosing_cash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cash_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncash_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cheque_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncheque_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property credit_card_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncredit_card_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property debit_card_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndebit_card_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property closing_cash1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclosing_cash1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cash_drawerRow
            Get
                Return CType(Me.Rows(index),cash_drawerRow)
            End Get
        End Property
        
        Public Event cash_drawerRowChanging As cash_drawerRowChangeEventHandler
        
        Public Event cash_drawerRowChanged As cash_drawerRowChangeEventHandler
        
        Public Event cash_drawerRowDeleting As cash_drawerRowChangeEventHandler
        
        Public Event cash_drawerRowDeleted As cash_drawerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcash_drawerRow(ByVal row As cash_drawerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcash_drawerRow(  _
                    ByVal ID As UInteger,  _
                    ByVal close_date As Date,  _
                    ByVal cash_total As Decimal,  _
                    ByVal cheque_total As Decimal,  _
                    ByVal credit_card_total As Decimal,  _
                    ByVal debit_card_total As Decimal,  _
                    ByVal closing_cash As Decimal,  _
                    ByVal ID1 As Double,  _
                    ByVal cash_total1 As Double,  _
                    ByVal cheque_total1 As Double,  _
                    ByVal credit_card_total1 As Double,  _
                    ByVal debit_card_total1 As Double,  _
                    ByVal closing_cash1 As Double) As cash_drawerRow
            Dim rowcash_drawerRow As cash_drawerRow = CType(Me.NewRow,cash_drawerRow)
            Dim columnValuesArray() As Object = New Object() {ID, close_date, cash_total, cheque_total, credit_card_total, debit_card_total, closing_cash, ID1, cash_total1, cheque_total1, credit_card_total1, debit_card_total1, closing_cash1}
            rowcash_drawerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcash_drawerRow)
            Return rowcash_drawerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As UInteger) As cash_drawerRow
            Return CType(Me.Rows.Find(New Object() {ID}),cash_drawerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cash_drawerDataTable = CType(MyBase.Clone,cash_drawerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cash_drawerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnclose_date = MyBase.Columns("close_date")
            Me.columncash_total = MyBase.Columns("cash_total")
            Me.columncheque_total = MyBase.Columns("cheque_total")
            Me.columncredit_card_total = MyBase.Columns("credit_card_total")
            Me.columndebit_card_total = MyBase.Columns("debit_card_total")
            Me.columnclosing_cash = MyBase.Columns("closing_cash")
            Me.columnID1 = MyBase.Columns("ID1")
            Me.columncash_total1 = MyBase.Columns("cash_total1")
            Me.columncheque_total1 = MyBase.Columns("cheque_total1")
            Me.columncredit_card_total1 = MyBase.Columns("credit_card_total1")
            Me.columndebit_card_total1 = MyBase.Columns("debit_card_total1")
            Me.columnclosing_cash1 = MyBase.Columns("closing_cash1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnclose_date = New Global.System.Data.DataColumn("close_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclose_date)
            Me.columncash_total = New Global.System.Data.DataColumn("cash_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncash_total)
            Me.columncheque_total = New Global.System.Data.DataColumn("cheque_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheque_total)
            Me.columncredit_card_total = New Global.System.Data.DataColumn("credit_card_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncredit_card_total)
            Me.columndebit_card_total = New Global.System.Data.DataColumn("debit_card_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndebit_card_total)
            Me.columnclosing_cash = New Global.System.Data.DataColumn("closing_cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclosing_cash)
            Me.columnID1 = New Global.System.Data.DataColumn("ID1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1)
            Me.columncash_total1 = New Global.System.Data.DataColumn("cash_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncash_total1)
            Me.columncheque_total1 = New Global.System.Data.DataColumn("cheque_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheque_total1)
            Me.columncredit_card_total1 = New Global.System.Data.DataColumn("credit_card_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncredit_card_total1)
            Me.columndebit_card_total1 = New Global.System.Data.DataColumn("debit_card_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndebit_card_total1)
            Me.columnclosing_cash1 = New Global.System.Data.DataColumn("closing_cash1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclosing_cash1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnID1}, false))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnID1.AllowDBNull = false
            Me.columnID1.Unique = true
            Me.columnID1.Caption = "ID"
            Me.columncash_total1.Caption = "cash_total"
            Me.columncheque_total1.Caption = "cheque_total"
            Me.columncredit_card_total1.Caption = "credit_card_total"
            Me.columndebit_card_total1.Caption = "debit_card_total"
            Me.columnclosing_cash1.Caption = "closing_cash"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcash_drawerRow() As cash_drawerRow
            Return CType(Me.NewRow,cash_drawerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cash_drawerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cash_drawerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cash_drawerRowChanged(Me, New cash_drawerRowChangeEvent(CType(e.Row,cash_drawerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cash_drawerRowChanging(Me, New cash_drawerRowChangeEvent(CType(e.Row,cash_drawerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cash_drawerRowDeleted(Me, New cash_drawerRowChangeEvent(CType(e.Row,cash_drawerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cash_drawerRowDeleting(Me, New cash_drawerRowChangeEvent(CType(e.Row,cash_drawerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecash_drawerRow(ByVal row As cash_drawerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsUtility = New dsUtility()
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
            attribute2.FixedValue = "cash_drawerDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class drawer_processDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnclose_date As Global.System.Data.DataColumn
        
        Private columndrawer_cash As Global.System.Data.DataColumn
        
        Private columndrawer_cheque As Global.System.Data.DataColumn
        
        Private columndrawer_credit As Global.System.Data.DataColumn
        
        Private columndrawer_debit As Global.System.Data.DataColumn
        
        Private columnsystem_cash As Global.System.Data.DataColumn
        
        Private columnsystem_cheque As Global.System.Data.DataColumn
        
        Private columnsystem_credit As Global.System.Data.DataColumn
        
        Private columnsystem_debit As Global.System.Data.DataColumn
        
        Private columndiff_cash As Global.System.Data.DataColumn
        
        Private columndiff_cheque As Global.System.Data.DataColumn
        
        Private columndiff_credit As Global.System.Data.DataColumn
        
        Private columndiff_debit As Global.System.Data.DataColumn
        
        Private columnpayouts As Global.System.Data.DataColumn
        
        Private columnID1 As Global.System.Data.DataColumn
        
        Private columndrawer_cash1 As Global.System.Data.DataColumn
        
        Private columndrawer_cheque1 As Global.System.Data.DataColumn
        
        Private columndrawer_credit1 As Global.System.Data.DataColumn
        
        Private columndrawer_debit1 As Global.System.Data.DataColumn
        
        Private columnsystem_cash1 As Global.System.Data.DataColumn
        
        Private columnsystem_cheque1 As Global.System.Data.DataColumn
        
        Private columnsystem_credit1 As Global.System.Data.DataColumn
        
        Private columnsystem_debit1 As Global.System.Data.DataColumn
        
        Private columndiff_cash1 As Global.System.Data.DataColumn
        
        Private columndiff_cheque1 As Global.System.Data.DataColumn
        
        Private columndiff_credit1 As Global.System.Data.DataColumn
        
        Private columndiff_debit1 As Global.System.Data.DataColumn
        
        Private columnpayouts1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "drawer_process"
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
        Public ReadOnly Property close_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclose_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drawer_cashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawer_cash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drawer_chequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawer_cheque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drawer_creditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawer_credit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drawer_debitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawer_debit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property system_cashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsystem_cash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property system_chequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsystem_cheque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property system_creditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsystem_credit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property system_debitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsystem_debit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diff_cashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiff_cash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diff_chequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiff_cheque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diff_creditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiff_credit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diff_debitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiff_debit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payoutsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayouts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drawer_cash1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawer_cash1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drawer_cheque1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawer_cheque1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drawer_credit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawer_credit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drawer_debit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawer_debit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property system_cash1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsystem_cash1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property system_cheque1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsystem_cheque1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property system_credit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsystem_credit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property system_debit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsystem_debit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diff_cash1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiff_cash1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diff_cheque1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiff_cheque1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diff_credit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiff_credit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diff_debit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiff_debit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payouts1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayouts1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As drawer_processRow
            Get
                Return CType(Me.Rows(index),drawer_processRow)
            End Get
        End Property
        
        Public Event drawer_processRowChanging As drawer_processRowChangeEventHandler
        
        Public Event drawer_processRowChanged As drawer_processRowChangeEventHandler
        
        Public Event drawer_processRowDeleting As drawer_processRowChangeEventHandler
        
        Public Event drawer_processRowDeleted As drawer_processRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddrawer_processRow(ByVal row As drawer_processRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddrawer_processRow(  _
                    ByVal ID As UInteger,  _
                    ByVal close_date As Date,  _
                    ByVal drawer_cash As Decimal,  _
                    ByVal drawer_cheque As Decimal,  _
                    ByVal drawer_credit As Decimal,  _
                    ByVal drawer_debit As Decimal,  _
                    ByVal system_cash As Decimal,  _
                    ByVal system_cheque As Decimal,  _
                    ByVal system_credit As Decimal,  _
                    ByVal system_debit As Decimal,  _
                    ByVal diff_cash As Decimal,  _
                    ByVal diff_cheque As Decimal,  _
                    ByVal diff_credit As Decimal,  _
                    ByVal diff_debit As Decimal,  _
                    ByVal payouts As Decimal,  _
                    ByVal ID1 As Double,  _
                    ByVal drawer_cash1 As Double,  _
                    ByVal drawer_cheque1 As Double,  _
                    ByVal drawer_credit1 As Double,  _
                    ByVal drawer_debit1 As Double,  _
                    ByVal system_cash1 As Double,  _
                    ByVal system_cheque1 As Double,  _
                    ByVal system_credit1 As Double,  _
                    ByVal system_debit1 As Double,  _
                    ByVal diff_cash1 As Double,  _
                    ByVal diff_cheque1 As Double,  _
                    ByVal diff_credit1 As Double,  _
                    ByVal diff_debit1 As Double,  _
                    ByVal payouts1 As Double) As drawer_processRow
            Dim rowdrawer_processRow As drawer_processRow = CType(Me.NewRow,drawer_processRow)
            Dim columnValuesArray() As Object = New Object() {ID, close_date, drawer_cash, drawer_cheque, drawer_credit, drawer_debit, system_cash, system_cheque, system_credit, system_debit, diff_cash, diff_cheque, diff_credit, diff_debit, payouts, ID1, drawer_cash1, drawer_cheque1, drawer_credit1, drawer_debit1, system_cash1, system_cheque1, system_credit1, system_debit1, diff_cash1, diff_cheque1, diff_credit1, diff_debit1, payouts1}
            rowdrawer_processRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdrawer_processRow)
            Return rowdrawer_processRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As UInteger) As drawer_processRow
            Return CType(Me.Rows.Find(New Object() {ID}),drawer_processRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As drawer_processDataTable = CType(MyBase.Clone,drawer_processDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New drawer_processDataTable
        End Function
        
    End Class
    
End Class
