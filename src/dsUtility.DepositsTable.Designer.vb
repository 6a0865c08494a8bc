Partial Public Class dsUtility
    Inherits Global.System.Data.DataSet
    
    Partial Public Class drawer_processDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnclose_date = MyBase.Columns("close_date")
            Me.columndrawer_cash = MyBase.Columns("drawer_cash")
            Me.columndrawer_cheque = MyBase.Columns("drawer_cheque")
            Me.columndrawer_credit = MyBase.Columns("drawer_credit")
            Me.columndrawer_debit = MyBase.Columns("drawer_debit")
            Me.columnsystem_cash = MyBase.Columns("system_cash")
            Me.columnsystem_cheque = MyBase.Columns("system_cheque")
            Me.columnsystem_credit = MyBase.Columns("system_credit")
            Me.columnsystem_debit = MyBase.Columns("system_debit")
            Me.columndiff_cash = MyBase.Columns("diff_cash")
            Me.columndiff_cheque = MyBase.Columns("diff_cheque")
            Me.columndiff_credit = MyBase.Columns("diff_credit")
            Me.columndiff_debit = MyBase.Columns("diff_debit")
            Me.columnpayouts = MyBase.Columns("payouts")
            Me.columnID1 = MyBase.Columns("ID1")
            Me.columndrawer_cash1 = MyBase.Columns("drawer_cash1")
            Me.columndrawer_cheque1 = MyBase.Columns("drawer_cheque1")
            Me.columndrawer_credit1 = MyBase.Columns("drawer_credit1")
            Me.columndrawer_debit1 = MyBase.Columns("drawer_debit1")
            Me.columnsystem_cash1 = MyBase.Columns("system_cash1")
            Me.columnsystem_cheque1 = MyBase.Columns("system_cheque1")
            Me.columnsystem_credit1 = MyBase.Columns("system_credit1")
            Me.columnsystem_debit1 = MyBase.Columns("system_debit1")
            Me.columndiff_cash1 = MyBase.Columns("diff_cash1")
            Me.columndiff_cheque1 = MyBase.Columns("diff_cheque1")
            Me.columndiff_credit1 = MyBase.Columns("diff_credit1")
            Me.columndiff_debit1 = MyBase.Columns("diff_debit1")
            Me.columnpayouts1 = MyBase.Columns("payouts1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnclose_date = New Global.System.Data.DataColumn("close_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclose_date)
            Me.columndrawer_cash = New Global.System.Data.DataColumn("drawer_cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawer_cash)
            Me.columndrawer_cheque = New Global.System.Data.DataColumn("drawer_cheque", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawer_cheque)
            Me.columndrawer_credit = New Global.System.Data.DataColumn("drawer_credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawer_credit)
            Me.columndrawer_debit = New Global.System.Data.DataColumn("drawer_debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawer_debit)
            Me.columnsystem_cash = New Global.System.Data.DataColumn("system_cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_cash)
            Me.columnsystem_cheque = New Global.System.Data.DataColumn("system_cheque", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_cheque)
            Me.columnsystem_credit = New Global.System.Data.DataColumn("system_credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_credit)
            Me.columnsystem_debit = New Global.System.Data.DataColumn("system_debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_debit)
            Me.columndiff_cash = New Global.System.Data.DataColumn("diff_cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiff_cash)
            Me.columndiff_cheque = New Global.System.Data.DataColumn("diff_cheque", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiff_cheque)
            Me.columndiff_credit = New Global.System.Data.DataColumn("diff_credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiff_credit)
            Me.columndiff_debit = New Global.System.Data.DataColumn("diff_debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiff_debit)
            Me.columnpayouts = New Global.System.Data.DataColumn("payouts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayouts)
            Me.columnID1 = New Global.System.Data.DataColumn("ID1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1)
            Me.columndrawer_cash1 = New Global.System.Data.DataColumn("drawer_cash1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawer_cash1)
            Me.columndrawer_cheque1 = New Global.System.Data.DataColumn("drawer_cheque1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawer_cheque1)
            Me.columndrawer_credit1 = New Global.System.Data.DataColumn("drawer_credit1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawer_credit1)
            Me.columndrawer_debit1 = New Global.System.Data.DataColumn("drawer_debit1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawer_debit1)
            Me.columnsystem_cash1 = New Global.System.Data.DataColumn("system_cash1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_cash1)
            Me.columnsystem_cheque1 = New Global.System.Data.DataColumn("system_cheque1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_cheque1)
            Me.columnsystem_credit1 = New Global.System.Data.DataColumn("system_credit1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_credit1)
            Me.columnsystem_debit1 = New Global.System.Data.DataColumn("system_debit1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_debit1)
            Me.columndiff_cash1 = New Global.System.Data.DataColumn("diff_cash1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiff_cash1)
            Me.columndiff_cheque1 = New Global.System.Data.DataColumn("diff_cheque1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiff_cheque1)
            Me.columndiff_credit1 = New Global.System.Data.DataColumn("diff_credit1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiff_credit1)
            Me.columndiff_debit1 = New Global.System.Data.DataColumn("diff_debit1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiff_debit1)
            Me.columnpayouts1 = New Global.System.Data.DataColumn("payouts1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayouts1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnID1}, false))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnID1.AllowDBNull = false
            Me.columnID1.Unique = true
            Me.columnID1.Caption = "ID"
            Me.columndrawer_cash1.Caption = "drawer_cash"
            Me.columndrawer_cheque1.Caption = "drawer_cheque"
            Me.columndrawer_credit1.Caption = "drawer_credit"
            Me.columndrawer_debit1.Caption = "drawer_debit"
            Me.columnsystem_cash1.Caption = "system_cash"
            Me.columnsystem_cheque1.Caption = "system_cheque"
            Me.columnsystem_credit1.Caption = "system_credit"
            Me.columnsystem_debit1.Caption = "system_debit"
            Me.columndiff_cash1.Caption = "diff_cash"
            Me.columndiff_cheque1.Caption = "diff_cheque"
            Me.columndiff_credit1.Caption = "diff_credit"
            Me.columndiff_debit1.Caption = "diff_debit"
            Me.columnpayouts1.Caption = "payouts"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdrawer_processRow() As drawer_processRow
            Return CType(Me.NewRow,drawer_processRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New drawer_processRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(drawer_processRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.drawer_processRowChangedEvent) Is Nothing) Then
                RaiseEvent drawer_processRowChanged(Me, New drawer_processRowChangeEvent(CType(e.Row,drawer_processRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.drawer_processRowChangingEvent) Is Nothing) Then
                RaiseEvent drawer_processRowChanging(Me, New drawer_processRowChangeEvent(CType(e.Row,drawer_processRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.drawer_processRowDeletedEvent) Is Nothing) Then
                RaiseEvent drawer_processRowDeleted(Me, New drawer_processRowChangeEvent(CType(e.Row,drawer_processRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.drawer_processRowDeletingEvent) Is Nothing) Then
                RaiseEvent drawer_processRowDeleting(Me, New drawer_processRowChangeEvent(CType(e.Row,drawer_processRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedrawer_processRow(ByVal row As drawer_processRow)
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
            attribute2.FixedValue = "drawer_processDataTable"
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
    Partial Public Class depositsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columndeposit_date As Global.System.Data.DataColumn
        
        Private columndeposit_type As Global.System.Data.DataColumn
        
        Private columndeposit_amount As Global.System.Data.DataColumn
        
        Private columnperiod As Global.System.Data.DataColumn
        
        Private columnID1 As Global.System.Data.DataColumn
        
        Private columndeposit_amount1 As Global.System.Data.DataColumn
        
        Private columnperiod1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "deposits"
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
        Public ReadOnly Property deposit_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposit_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deposit_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposit_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deposit_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposit_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperiod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deposit_amount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposit_amount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property period1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperiod1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As depositsRow
            Get
                Return CType(Me.Rows(index),depositsRow)
            End Get
        End Property
        
        Public Event depositsRowChanging As depositsRowChangeEventHandler
        
        Public Event depositsRowChanged As depositsRowChangeEventHandler
        
        Public Event depositsRowDeleting As depositsRowChangeEventHandler
        
        Public Event depositsRowDeleted As depositsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddepositsRow(ByVal row As depositsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddepositsRow(ByVal ID As UInteger, ByVal deposit_date As Date, ByVal deposit_type As String, ByVal deposit_amount As Decimal, ByVal period As UInteger, ByVal ID1 As Double, ByVal deposit_amount1 As Double, ByVal period1 As Double) As depositsRow
            Dim rowdepositsRow As depositsRow = CType(Me.NewRow,depositsRow)
            Dim columnValuesArray() As Object = New Object() {ID, deposit_date, deposit_type, deposit_amount, period, ID1, deposit_amount1, period1}
            rowdepositsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdepositsRow)
            Return rowdepositsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As UInteger) As depositsRow
            Return CType(Me.Rows.Find(New Object() {ID}),depositsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As depositsDataTable = CType(MyBase.Clone,depositsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New depositsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columndeposit_date = MyBase.Columns("deposit_date")
            Me.columndeposit_type = MyBase.Columns("deposit_type")
            Me.columndeposit_amount = MyBase.Columns("deposit_amount")
            Me.columnperiod = MyBase.Columns("period")
            Me.columnID1 = MyBase.Columns("ID1")
            Me.columndeposit_amount1 = MyBase.Columns("deposit_amount1")
            Me.columnperiod1 = MyBase.Columns("period1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columndeposit_date = New Global.System.Data.DataColumn("deposit_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposit_date)
            Me.columndeposit_type = New Global.System.Data.DataColumn("deposit_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposit_type)
            Me.columndeposit_amount = New Global.System.Data.DataColumn("deposit_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposit_amount)
            Me.columnperiod = New Global.System.Data.DataColumn("period", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperiod)
            Me.columnID1 = New Global.System.Data.DataColumn("ID1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1)
            Me.columndeposit_amount1 = New Global.System.Data.DataColumn("deposit_amount1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposit_amount1)
            Me.columnperiod1 = New Global.System.Data.DataColumn("period1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperiod1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnID1}, false))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columndeposit_type.MaxLength = 64
            Me.columndeposit_amount.AllowDBNull = false
            Me.columnperiod.AllowDBNull = false
            Me.columnID1.AllowDBNull = false
            Me.columnID1.Unique = true
            Me.columnID1.Caption = "ID"
            Me.columndeposit_amount1.Caption = "deposit_amount"
            Me.columnperiod1.Caption = "period"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdepositsRow() As depositsRow
            Return CType(Me.NewRow,depositsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New depositsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(depositsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.depositsRowChangedEvent) Is Nothing) Then
                RaiseEvent depositsRowChanged(Me, New depositsRowChangeEvent(CType(e.Row,depositsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.depositsRowChangingEvent) Is Nothing) Then
                RaiseEvent depositsRowChanging(Me, New depositsRowChangeEvent(CType(e.Row,depositsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.depositsRowDeletedEvent) Is Nothing) Then
                RaiseEvent depositsRowDeleted(Me, New depositsRowChangeEvent(CType(e.Row,depositsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.depositsRowDeletingEvent) Is Nothing) Then
                RaiseEvent depositsRowDeleting(Me, New depositsRowChangeEvent(CType(e.Row,depositsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedepositsRow(ByVal row As depositsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
