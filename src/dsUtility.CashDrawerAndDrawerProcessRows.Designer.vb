Partial Public Class dsUtility
    Inherits Global.System.Data.DataSet
    
    Partial Public Class daily_summary_detailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledaily_summary_detail.amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'daily_summary_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaily_summary_detail.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabledaily_summary_detail.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabledaily_summary_detail.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaily_summary_detail.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'daily_summary_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaily_summary_detail.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledaily_summary_detail.amount1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount1' in table 'daily_summary_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaily_summary_detail.amount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istransaction_numberNull() As Boolean
            Return Me.IsNull(Me.tabledaily_summary_detail.transaction_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settransaction_numberNull()
            Me(Me.tabledaily_summary_detail.transaction_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_idNull() As Boolean
            Return Me.IsNull(Me.tabledaily_summary_detail.customer_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_idNull()
            Me(Me.tabledaily_summary_detail.customer_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istransaction_typeNull() As Boolean
            Return Me.IsNull(Me.tabledaily_summary_detail.transaction_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settransaction_typeNull()
            Me(Me.tabledaily_summary_detail.transaction_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispayment_typeNull() As Boolean
            Return Me.IsNull(Me.tabledaily_summary_detail.payment_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpayment_typeNull()
            Me(Me.tabledaily_summary_detail.payment_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tabledaily_summary_detail.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tabledaily_summary_detail.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tabledaily_summary_detail.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tabledaily_summary_detail.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamount1Null() As Boolean
            Return Me.IsNull(Me.tabledaily_summary_detail.amount1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamount1Null()
            Me(Me.tabledaily_summary_detail.amount1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cash_drawerRow
        Inherits Global.System.Data.DataRow
        
        Private tablecash_drawer As cash_drawerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecash_drawer = CType(Me.Table,cash_drawerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As UInteger
            Get
                Return CType(Me(Me.tablecash_drawer.IDColumn),UInteger)
            End Get
            Set
                Me(Me.tablecash_drawer.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property close_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.close_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'close_date' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.close_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cash_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.cash_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cash_total' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.cash_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cheque_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.cheque_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cheque_total' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.cheque_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property credit_card_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.credit_card_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credit_card_total' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.credit_card_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debit_card_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.debit_card_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debit_card_total' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.debit_card_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property closing_cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.closing_cashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'closing_cash' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.closing_cashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1() As Double
            Get
                Return CType(Me(Me.tablecash_drawer.ID1Column),Double)
            End Get
            Set
                Me(Me.tablecash_drawer.ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cash_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.cash_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cash_total1' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.cash_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cheque_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.cheque_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cheque_total1' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.cheque_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property credit_card_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.credit_card_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credit_card_total1' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.credit_card_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debit_card_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.debit_card_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debit_card_total1' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.debit_card_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property closing_cash1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecash_drawer.closing_cash1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'closing_cash1' in table 'cash_drawer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecash_drawer.closing_cash1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclose_dateNull() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.close_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclose_dateNull()
            Me(Me.tablecash_drawer.close_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscash_totalNull() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.cash_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcash_totalNull()
            Me(Me.tablecash_drawer.cash_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ischeque_totalNull() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.cheque_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcheque_totalNull()
            Me(Me.tablecash_drawer.cheque_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscredit_card_totalNull() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.credit_card_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcredit_card_totalNull()
            Me(Me.tablecash_drawer.credit_card_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdebit_card_totalNull() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.debit_card_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdebit_card_totalNull()
            Me(Me.tablecash_drawer.debit_card_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclosing_cashNull() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.closing_cashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclosing_cashNull()
            Me(Me.tablecash_drawer.closing_cashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscash_total1Null() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.cash_total1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcash_total1Null()
            Me(Me.tablecash_drawer.cash_total1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ischeque_total1Null() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.cheque_total1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcheque_total1Null()
            Me(Me.tablecash_drawer.cheque_total1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscredit_card_total1Null() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.credit_card_total1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcredit_card_total1Null()
            Me(Me.tablecash_drawer.credit_card_total1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdebit_card_total1Null() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.debit_card_total1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdebit_card_total1Null()
            Me(Me.tablecash_drawer.debit_card_total1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclosing_cash1Null() As Boolean
            Return Me.IsNull(Me.tablecash_drawer.closing_cash1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclosing_cash1Null()
            Me(Me.tablecash_drawer.closing_cash1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class drawer_processRow
        Inherits Global.System.Data.DataRow
        
        Private tabledrawer_process As drawer_processDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledrawer_process = CType(Me.Table,drawer_processDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As UInteger
            Get
                Return CType(Me(Me.tabledrawer_process.IDColumn),UInteger)
            End Get
            Set
                Me(Me.tabledrawer_process.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property close_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.close_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'close_date' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.close_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drawer_cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.drawer_cashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawer_cash' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.drawer_cashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drawer_cheque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.drawer_chequeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawer_cheque' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.drawer_chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drawer_credit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.drawer_creditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawer_credit' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.drawer_creditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drawer_debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.drawer_debitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawer_debit' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.drawer_debitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property system_cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.system_cashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_cash' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.system_cashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property system_cheque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.system_chequeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_cheque' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.system_chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property system_credit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.system_creditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_credit' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.system_creditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property system_debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.system_debitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_debit' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.system_debitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diff_cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.diff_cashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff_cash' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.diff_cashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diff_cheque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.diff_chequeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff_cheque' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.diff_chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diff_credit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.diff_creditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff_credit' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.diff_creditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diff_debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.diff_debitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff_debit' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.diff_debitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payouts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.payoutsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payouts' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.payoutsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1() As Double
            Get
                Return CType(Me(Me.tabledrawer_process.ID1Column),Double)
            End Get
            Set
                Me(Me.tabledrawer_process.ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drawer_cash1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.drawer_cash1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawer_cash1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.drawer_cash1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drawer_cheque1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.drawer_cheque1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawer_cheque1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.drawer_cheque1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
