Partial Public Class dsUtility
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub daily_summaryRowChangeEventHandler(ByVal sender As Object, ByVal e As daily_summaryRowChangeEvent)
    
    Public Delegate Sub daily_summary_detailRowChangeEventHandler(ByVal sender As Object, ByVal e As daily_summary_detailRowChangeEvent)
    
    Public Delegate Sub cash_drawerRowChangeEventHandler(ByVal sender As Object, ByVal e As cash_drawerRowChangeEvent)
    
    Public Delegate Sub drawer_processRowChangeEventHandler(ByVal sender As Object, ByVal e As drawer_processRowChangeEvent)
    
    Public Delegate Sub depositsRowChangeEventHandler(ByVal sender As Object, ByVal e As depositsRowChangeEvent)
    
    Partial Public Class drawer_processRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drawer_credit1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.drawer_credit1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawer_credit1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.drawer_credit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drawer_debit1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.drawer_debit1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawer_debit1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.drawer_debit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property system_cash1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.system_cash1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_cash1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.system_cash1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property system_cheque1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.system_cheque1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_cheque1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.system_cheque1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property system_credit1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.system_credit1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_credit1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.system_credit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property system_debit1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.system_debit1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_debit1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.system_debit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diff_cash1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.diff_cash1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff_cash1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.diff_cash1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diff_cheque1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.diff_cheque1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff_cheque1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.diff_cheque1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diff_credit1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.diff_credit1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff_credit1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.diff_credit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diff_debit1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.diff_debit1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff_debit1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.diff_debit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payouts1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledrawer_process.payouts1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payouts1' in table 'drawer_process' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledrawer_process.payouts1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclose_dateNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.close_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclose_dateNull()
            Me(Me.tabledrawer_process.close_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdrawer_cashNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.drawer_cashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdrawer_cashNull()
            Me(Me.tabledrawer_process.drawer_cashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdrawer_chequeNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.drawer_chequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdrawer_chequeNull()
            Me(Me.tabledrawer_process.drawer_chequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdrawer_creditNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.drawer_creditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdrawer_creditNull()
            Me(Me.tabledrawer_process.drawer_creditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdrawer_debitNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.drawer_debitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdrawer_debitNull()
            Me(Me.tabledrawer_process.drawer_debitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issystem_cashNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.system_cashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsystem_cashNull()
            Me(Me.tabledrawer_process.system_cashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issystem_chequeNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.system_chequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsystem_chequeNull()
            Me(Me.tabledrawer_process.system_chequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issystem_creditNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.system_creditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsystem_creditNull()
            Me(Me.tabledrawer_process.system_creditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issystem_debitNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.system_debitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsystem_debitNull()
            Me(Me.tabledrawer_process.system_debitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiff_cashNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.diff_cashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiff_cashNull()
            Me(Me.tabledrawer_process.diff_cashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiff_chequeNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.diff_chequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiff_chequeNull()
            Me(Me.tabledrawer_process.diff_chequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiff_creditNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.diff_creditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiff_creditNull()
            Me(Me.tabledrawer_process.diff_creditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiff_debitNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.diff_debitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiff_debitNull()
            Me(Me.tabledrawer_process.diff_debitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspayoutsNull() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.payoutsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpayoutsNull()
            Me(Me.tabledrawer_process.payoutsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdrawer_cash1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.drawer_cash1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdrawer_cash1Null()
            Me(Me.tabledrawer_process.drawer_cash1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdrawer_cheque1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.drawer_cheque1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdrawer_cheque1Null()
            Me(Me.tabledrawer_process.drawer_cheque1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdrawer_credit1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.drawer_credit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdrawer_credit1Null()
            Me(Me.tabledrawer_process.drawer_credit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdrawer_debit1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.drawer_debit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdrawer_debit1Null()
            Me(Me.tabledrawer_process.drawer_debit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issystem_cash1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.system_cash1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsystem_cash1Null()
            Me(Me.tabledrawer_process.system_cash1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issystem_cheque1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.system_cheque1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsystem_cheque1Null()
            Me(Me.tabledrawer_process.system_cheque1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issystem_credit1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.system_credit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsystem_credit1Null()
            Me(Me.tabledrawer_process.system_credit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issystem_debit1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.system_debit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsystem_debit1Null()
            Me(Me.tabledrawer_process.system_debit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiff_cash1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.diff_cash1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiff_cash1Null()
            Me(Me.tabledrawer_process.diff_cash1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiff_cheque1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.diff_cheque1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiff_cheque1Null()
            Me(Me.tabledrawer_process.diff_cheque1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiff_credit1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.diff_credit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiff_credit1Null()
            Me(Me.tabledrawer_process.diff_credit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiff_debit1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.diff_debit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiff_debit1Null()
            Me(Me.tabledrawer_process.diff_debit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispayouts1Null() As Boolean
            Return Me.IsNull(Me.tabledrawer_process.payouts1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpayouts1Null()
            Me(Me.tabledrawer_process.payouts1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for table deposits.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class depositsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledeposits As depositsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledeposits = CType(Me.Table,depositsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As UInteger
            Get
                Return CType(Me(Me.tabledeposits.IDColumn),UInteger)
            End Get
            Set
                Me(Me.tabledeposits.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deposit_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledeposits.deposit_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deposit_date' in table 'deposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeposits.deposit_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deposit_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeposits.deposit_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deposit_type' in table 'deposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeposits.deposit_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deposit_amount() As Decimal
            Get
                Return CType(Me(Me.tabledeposits.deposit_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tabledeposits.deposit_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property period() As UInteger
            Get
                Return CType(Me(Me.tabledeposits.periodColumn),UInteger)
            End Get
            Set
                Me(Me.tabledeposits.periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1() As Double
            Get
                Return CType(Me(Me.tabledeposits.ID1Column),Double)
            End Get
            Set
                Me(Me.tabledeposits.ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deposit_amount1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledeposits.deposit_amount1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deposit_amount1' in table 'deposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeposits.deposit_amount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property period1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledeposits.period1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'period1' in table 'deposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeposits.period1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdeposit_dateNull() As Boolean
            Return Me.IsNull(Me.tabledeposits.deposit_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdeposit_dateNull()
            Me(Me.tabledeposits.deposit_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdeposit_typeNull() As Boolean
            Return Me.IsNull(Me.tabledeposits.deposit_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdeposit_typeNull()
            Me(Me.tabledeposits.deposit_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdeposit_amount1Null() As Boolean
            Return Me.IsNull(Me.tabledeposits.deposit_amount1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdeposit_amount1Null()
            Me(Me.tabledeposits.deposit_amount1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isperiod1Null() As Boolean
            Return Me.IsNull(Me.tabledeposits.period1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setperiod1Null()
            Me(Me.tabledeposits.period1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class daily_summaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As daily_summaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As daily_summaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As daily_summaryRow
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
    Public Class daily_summary_detailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As daily_summary_detailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As daily_summary_detailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As daily_summary_detailRow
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
    Public Class cash_drawerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cash_drawerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cash_drawerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cash_drawerRow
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
    Public Class drawer_processRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As drawer_processRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As drawer_processRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As drawer_processRow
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
    Public Class depositsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As depositsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As depositsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As depositsRow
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
