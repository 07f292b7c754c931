Option Strict Off
Option Explicit On

Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_cat_glbRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_frNull()
            Me(Me.tabletbl_sts_cat_glb.cat_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_csNull()
            Me(Me.tabletbl_sts_cat_glb.cat_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_skNull()
            Me(Me.tabletbl_sts_cat_glb.cat_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_plNull()
            Me(Me.tabletbl_sts_cat_glb.cat_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_huNull()
            Me(Me.tabletbl_sts_cat_glb.cat_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_deNull()
            Me(Me.tabletbl_sts_cat_glb.cat_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_nlNull()
            Me(Me.tabletbl_sts_cat_glb.cat_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_daNull()
            Me(Me.tabletbl_sts_cat_glb.cat_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_fiNull()
            Me(Me.tabletbl_sts_cat_glb.cat_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_noNull()
            Me(Me.tabletbl_sts_cat_glb.cat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_svNull()
            Me(Me.tabletbl_sts_cat_glb.cat_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_esNull()
            Me(Me.tabletbl_sts_cat_glb.cat_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ptNull()
            Me(Me.tabletbl_sts_cat_glb.cat_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_itNull()
            Me(Me.tabletbl_sts_cat_glb.cat_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_roNull()
            Me(Me.tabletbl_sts_cat_glb.cat_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_slNull()
            Me(Me.tabletbl_sts_cat_glb.cat_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_srNull()
            Me(Me.tabletbl_sts_cat_glb.cat_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_hrNull()
            Me(Me.tabletbl_sts_cat_glb.cat_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ltNull()
            Me(Me.tabletbl_sts_cat_glb.cat_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_lvNull()
            Me(Me.tabletbl_sts_cat_glb.cat_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_etNull()
            Me(Me.tabletbl_sts_cat_glb.cat_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ruNull()
            Me(Me.tabletbl_sts_cat_glb.cat_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_uaNull()
            Me(Me.tabletbl_sts_cat_glb.cat_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_bgNull()
            Me(Me.tabletbl_sts_cat_glb.cat_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_elNull()
            Me(Me.tabletbl_sts_cat_glb.cat_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_trNull()
            Me(Me.tabletbl_sts_cat_glb.cat_trColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_sts_ord_advRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_ord_adv As tbl_sts_ord_advDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_ord_adv = CType(Me.Table,tbl_sts_ord_advDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_nb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv.rst_nbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_nb' in table 'tbl_sts_ord_adv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv.rst_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv.rst_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_total' in table 'tbl_sts_ord_adv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv.rst_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv.rst_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_costs' in table 'tbl_sts_ord_adv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv.rst_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv.rst_marginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_margin' in table 'tbl_sts_ord_adv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv.rst_marginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv.rst_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_year' in table 'tbl_sts_ord_adv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv.rst_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv.rst_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_nbNull()
            Me(Me.tabletbl_sts_ord_adv.rst_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv.rst_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_totalNull()
            Me(Me.tabletbl_sts_ord_adv.rst_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv.rst_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_costsNull()
            Me(Me.tabletbl_sts_ord_adv.rst_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_marginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv.rst_marginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_marginNull()
            Me(Me.tabletbl_sts_ord_adv.rst_marginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv.rst_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_yearNull()
            Me(Me.tabletbl_sts_ord_adv.rst_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_sts_ord_adv_1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_ord_adv_1 As tbl_sts_ord_adv_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_ord_adv_1 = CType(Me.Table,tbl_sts_ord_adv_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_nb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv_1.rst_nbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_nb' in table 'tbl_sts_ord_adv_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv_1.rst_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv_1.rst_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_total' in table 'tbl_sts_ord_adv_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv_1.rst_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv_1.rst_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_costs' in table 'tbl_sts_ord_adv_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv_1.rst_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv_1.rst_marginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_margin' in table 'tbl_sts_ord_adv_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv_1.rst_marginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_adv_1.rst_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_year' in table 'tbl_sts_ord_adv_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_adv_1.rst_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv_1.rst_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_nbNull()
            Me(Me.tabletbl_sts_ord_adv_1.rst_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv_1.rst_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_totalNull()
            Me(Me.tabletbl_sts_ord_adv_1.rst_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv_1.rst_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_costsNull()
            Me(Me.tabletbl_sts_ord_adv_1.rst_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_marginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv_1.rst_marginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_marginNull()
            Me(Me.tabletbl_sts_ord_adv_1.rst_marginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_adv_1.rst_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_yearNull()
            Me(Me.tabletbl_sts_ord_adv_1.rst_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_sts_lng_s_glbRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_lng_s_glb As tbl_sts_lng_s_glbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_lng_s_glb = CType(Me.Table,tbl_sts_lng_s_glbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s_glb.lng_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_total' in table 'tbl_sts_lng_s_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s_glb.lng_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s_glb.lng_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_en' in table 'tbl_sts_lng_s_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s_glb.lng_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s_glb.lng_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fr' in table 'tbl_sts_lng_s_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s_glb.lng_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s_glb.lng_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_cs' in table 'tbl_sts_lng_s_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s_glb.lng_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s_glb.lng_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sk' in table 'tbl_sts_lng_s_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s_glb.lng_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s_glb.lng_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pl' in table 'tbl_sts_lng_s_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s_glb.lng_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s_glb.lng_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hu' in table 'tbl_sts_lng_s_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s_glb.lng_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s_glb.lng_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_de' in table 'tbl_sts_lng_s_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s_glb.lng_deColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
