Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_ord_glbRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_glb.rst_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_totalNull()
            Me(Me.tabletbl_sts_ord_glb.rst_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_glb.rst_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_costsNull()
            Me(Me.tabletbl_sts_ord_glb.rst_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_marginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_glb.rst_marginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_marginNull()
            Me(Me.tabletbl_sts_ord_glb.rst_marginColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_custRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_cust As tbl_sts_custDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_cust = CType(Me.Table,tbl_sts_custDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_sts_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust.cust_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_total' in table 'tbl_sts_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust.cust_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust.cust_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_costs' in table 'tbl_sts_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust.cust_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust.cust_marginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_margin' in table 'tbl_sts_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust.cust_marginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_sts_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_reg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust.cust_regColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_reg' in table 'tbl_sts_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust.cust_regColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_sts_cust.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust.cust_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_totalNull()
            Me(Me.tabletbl_sts_cust.cust_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust.cust_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_costsNull()
            Me(Me.tabletbl_sts_cust.cust_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_marginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust.cust_marginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_marginNull()
            Me(Me.tabletbl_sts_cust.cust_marginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_sts_cust.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_regNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust.cust_regColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_regNull()
            Me(Me.tabletbl_sts_cust.cust_regColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_cust_glbRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_cust_glb As tbl_sts_cust_glbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_cust_glb = CType(Me.Table,tbl_sts_cust_glbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust_glb.cust_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_total' in table 'tbl_sts_cust_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust_glb.cust_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust_glb.cust_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_costs' in table 'tbl_sts_cust_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust_glb.cust_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust_glb.cust_marginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_margin' in table 'tbl_sts_cust_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust_glb.cust_marginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust_glb.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_sts_cust_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust_glb.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_reg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cust_glb.cust_regColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_reg' in table 'tbl_sts_cust_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cust_glb.cust_regColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust_glb.cust_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_totalNull()
            Me(Me.tabletbl_sts_cust_glb.cust_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust_glb.cust_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_costsNull()
            Me(Me.tabletbl_sts_cust_glb.cust_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_marginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust_glb.cust_marginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_marginNull()
            Me(Me.tabletbl_sts_cust_glb.cust_marginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust_glb.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_sts_cust_glb.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_regNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cust_glb.cust_regColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_regNull()
            Me(Me.tabletbl_sts_cust_glb.cust_regColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_sts_lng_sRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_lng_s As tbl_sts_lng_sDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_lng_s = CType(Me.Table,tbl_sts_lng_sDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_total' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_en' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fr' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_cs' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sk' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pl' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hu' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_de' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_nl' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_da' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fi' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_no' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sv' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_es' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pt' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_it' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ro' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sl' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sr' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hr' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_hrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
