Option Strict Off
Option Explicit On

Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_lng_cmb_glbRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_esNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ptNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_itNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_roNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_slNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_srNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_hrNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ltNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_lvNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_etNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ruNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_uaNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_bgNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_trNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.lng_t_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_elNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.lng_t_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_lng_sNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.id_lng_sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_lng_sNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.id_lng_sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_lng_tNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_cmb_glb.id_lng_tColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_lng_tNull()
            Me(Me.tabletbl_sts_lng_cmb_glb.id_lng_tColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_sts_cat_glbRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_cat_glb As tbl_sts_cat_glbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_cat_glb = CType(Me.Table,tbl_sts_cat_glbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.id_catColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cat' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.id_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_total' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_en' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fr' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_cs' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sk' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pl' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hu' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_de' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_nl' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_da' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fi' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_no' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sv' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_es' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pt' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_it' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ro' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sl' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sr' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hr' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lt' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lv' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_et' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ru' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ua' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_bg' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_el' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat_glb.cat_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_tr' in table 'tbl_sts_cat_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat_glb.cat_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_catNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.id_catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_catNull()
            Me(Me.tabletbl_sts_cat_glb.id_catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_totalNull()
            Me(Me.tabletbl_sts_cat_glb.cat_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_enNull()
            Me(Me.tabletbl_sts_cat_glb.cat_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat_glb.cat_frColumn)
        End Function
    End Class
    
End Class
