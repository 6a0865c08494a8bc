Option Strict Off
Option Explicit On

Partial Public Class dsLists
    Inherits Global.System.Data.DataSet
    
    Partial Public Class company_dataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property company_phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablecompany_data.company_phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_phone' in table 'company_data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecompany_data.company_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property company_fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablecompany_data.company_faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_fax' in table 'company_data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecompany_data.company_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property company_email() As String
            Get
                Try 
                    Return CType(Me(Me.tablecompany_data.company_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_email' in table 'company_data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecompany_data.company_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property company_website() As String
            Get
                Try 
                    Return CType(Me(Me.tablecompany_data.company_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_website' in table 'company_data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecompany_data.company_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property company_address1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecompany_data.company_address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_address1' in table 'company_data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecompany_data.company_address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property company_address2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecompany_data.company_address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_address2' in table 'company_data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecompany_data.company_address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property charge_1_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecompany_data.charge_1_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'charge_1_name' in table 'company_data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecompany_data.charge_1_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property charge_2_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecompany_data.charge_2_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'charge_2_name' in table 'company_data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecompany_data.charge_2_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_nameNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_nameNull()
            Me(Me.tablecompany_data.company_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_cityNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_cityNull()
            Me(Me.tablecompany_data.company_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_provinceNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_provinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_provinceNull()
            Me(Me.tablecompany_data.company_provinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_postal_codeNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_postal_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_postal_codeNull()
            Me(Me.tablecompany_data.company_postal_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_phoneNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_phoneNull()
            Me(Me.tablecompany_data.company_phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_faxNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_faxNull()
            Me(Me.tablecompany_data.company_faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_emailNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_emailNull()
            Me(Me.tablecompany_data.company_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_websiteNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_websiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_websiteNull()
            Me(Me.tablecompany_data.company_websiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_address1Null() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_address1Null()
            Me(Me.tablecompany_data.company_address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_address2Null() As Boolean
            Return Me.IsNull(Me.tablecompany_data.company_address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_address2Null()
            Me(Me.tablecompany_data.company_address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ischarge_1_nameNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.charge_1_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcharge_1_nameNull()
            Me(Me.tablecompany_data.charge_1_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ischarge_2_nameNull() As Boolean
            Return Me.IsNull(Me.tablecompany_data.charge_2_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcharge_2_nameNull()
            Me(Me.tablecompany_data.charge_2_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class percent_price_levelsRow
        Inherits Global.System.Data.DataRow
        
        Private tablepercent_price_levels As percent_price_levelsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepercent_price_levels = CType(Me.Table,percent_price_levelsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablepercent_price_levels.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablepercent_price_levels.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_1' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_2' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_3' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_4' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_5' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_11' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_21() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_21' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_31() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_31Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_31' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_41() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_41Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_41' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level_51() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepercent_price_levels.level_51Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level_51' in table 'percent_price_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepercent_price_levels.level_51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_1Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_1Null()
            Me(Me.tablepercent_price_levels.level_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_2Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_2Null()
            Me(Me.tablepercent_price_levels.level_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_3Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_3Null()
            Me(Me.tablepercent_price_levels.level_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_4Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_4Null()
            Me(Me.tablepercent_price_levels.level_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_5Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_5Null()
            Me(Me.tablepercent_price_levels.level_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_11Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_11Null()
            Me(Me.tablepercent_price_levels.level_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_21Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_21Null()
            Me(Me.tablepercent_price_levels.level_21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_31Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_31Null()
            Me(Me.tablepercent_price_levels.level_31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_41Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_41Null()
            Me(Me.tablepercent_price_levels.level_41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islevel_51Null() As Boolean
            Return Me.IsNull(Me.tablepercent_price_levels.level_51Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlevel_51Null()
            Me(Me.tablepercent_price_levels.level_51Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class product_categoriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableproduct_categories As product_categoriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproduct_categories = CType(Me.Table,product_categoriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableproduct_categories.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableproduct_categories.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduct_categories.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'product_categories' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduct_categories.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableproduct_categories.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableproduct_categories.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vendorsRow
        Inherits Global.System.Data.DataRow
        
        Private tablevendors As vendorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevendors = CType(Me.Table,vendorsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablevendors.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablevendors.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address1' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address2' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property province() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.provinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'province' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.provinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property postal_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.postal_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'postal_code' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.postal_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablevendors.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablevendors.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress1Null() As Boolean
            Return Me.IsNull(Me.tablevendors.address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress1Null()
            Me(Me.tablevendors.address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress2Null() As Boolean
            Return Me.IsNull(Me.tablevendors.address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress2Null()
            Me(Me.tablevendors.address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tablevendors.cityColumn)
        End Function
        
    End Class
    
End Class
