Partial Public Class dsOrders
    Inherits Global.System.Data.DataSet
    
    Partial Public Class invoice_headersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.invoice_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_total' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.invoice_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property period() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.periodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'period' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property province() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.provinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'province' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.provinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property postal_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.postal_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'postal_code' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.postal_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.tax1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax1' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.tax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.tax2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax2' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.tax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property salesperson_id1() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.salesperson_id1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salesperson_id1' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.salesperson_id1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sub_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.sub_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sub_total1' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.sub_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.tax11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax11' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.tax11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.tax21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax21' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.tax21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_headers.invoice_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_total1' in table 'invoice_headers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_headers.invoice_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_numberNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.invoice_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_numberNull()
            Me(Me.tableinvoice_headers.invoice_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_idNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.customer_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_idNull()
            Me(Me.tableinvoice_headers.customer_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issalesperson_idNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.salesperson_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsalesperson_idNull()
            Me(Me.tableinvoice_headers.salesperson_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispo_numberNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.po_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpo_numberNull()
            Me(Me.tableinvoice_headers.po_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorder_dateNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.order_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorder_dateNull()
            Me(Me.tableinvoice_headers.order_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issub_totalNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.sub_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsub_totalNull()
            Me(Me.tableinvoice_headers.sub_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_totalNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.invoice_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_totalNull()
            Me(Me.tableinvoice_headers.invoice_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperiodNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperiodNull()
            Me(Me.tableinvoice_headers.periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tableinvoice_headers.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tableinvoice_headers.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableinvoice_headers.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprovinceNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.provinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprovinceNull()
            Me(Me.tableinvoice_headers.provinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispostal_codeNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.postal_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpostal_codeNull()
            Me(Me.tableinvoice_headers.postal_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.tax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax1Null()
            Me(Me.tableinvoice_headers.tax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax2Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.tax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax2Null()
            Me(Me.tableinvoice_headers.tax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issalesperson_id1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.salesperson_id1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsalesperson_id1Null()
            Me(Me.tableinvoice_headers.salesperson_id1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issub_total1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.sub_total1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsub_total1Null()
            Me(Me.tableinvoice_headers.sub_total1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax11Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.tax11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax11Null()
            Me(Me.tableinvoice_headers.tax11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax21Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.tax21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax21Null()
            Me(Me.tableinvoice_headers.tax21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_total1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_headers.invoice_total1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_total1Null()
            Me(Me.tableinvoice_headers.invoice_total1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class invoice_detailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableinvoice_details As invoice_detailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvoice_details = CType(Me.Table,invoice_detailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableinvoice_details.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableinvoice_details.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.invoice_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_number' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.invoice_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.line_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'line_code' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.line_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.part_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_number' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.part_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retail_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.retail_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retail_price' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.retail_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sell_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.sell_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sell_price' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.sell_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.qtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extended() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.extendedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'extended' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.extendedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retail_price1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.retail_price1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retail_price1' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.retail_price1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sell_price1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.sell_price1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sell_price1' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.sell_price1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extended1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.extended1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'extended1' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.extended1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_numberNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.invoice_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_numberNull()
            Me(Me.tableinvoice_details.invoice_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isline_codeNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.line_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setline_codeNull()
            Me(Me.tableinvoice_details.line_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_numberNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.part_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_numberNull()
            Me(Me.tableinvoice_details.part_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableinvoice_details.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isretail_priceNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.retail_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setretail_priceNull()
            Me(Me.tableinvoice_details.retail_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issell_priceNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.sell_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsell_priceNull()
            Me(Me.tableinvoice_details.sell_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyNull()
            Me(Me.tableinvoice_details.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsextendedNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.extendedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetextendedNull()
            Me(Me.tableinvoice_details.extendedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isretail_price1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.retail_price1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setretail_price1Null()
            Me(Me.tableinvoice_details.retail_price1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issell_price1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.sell_price1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsell_price1Null()
            Me(Me.tableinvoice_details.sell_price1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isextended1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.extended1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setextended1Null()
            Me(Me.tableinvoice_details.extended1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class paymentsRow
        Inherits Global.System.Data.DataRow
        
        Private tablepayments As paymentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepayments = CType(Me.Table,paymentsDataTable)
        End Sub
        
    End Class
    
End Class
