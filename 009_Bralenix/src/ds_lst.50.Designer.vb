Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_rptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ptNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_itNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_roNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_slNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_srNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_hrNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ltNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_lvNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_etNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ruNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_uaNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_bgNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_elNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_trNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_trColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_dtl_rpt_invRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_dtl_rpt_inv = CType(Me.Table,tbl_dtl_rpt_invDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_dtl() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_rpt_inv.id_dtlColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.id_dtlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.id_catColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cat' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.id_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_s() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.id_lng_sColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_lng_s' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.id_lng_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_t() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.id_lng_tColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_lng_t' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.id_lng_tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.dtl_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_rate' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.dtl_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.dtl_qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_qty' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.dtl_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.dtl_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_total' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.dtl_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_en' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_cs' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sk' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hu' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_de' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_nl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_da' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fi' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_no' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sv' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_es' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pt' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_it' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ro' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lt' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lv' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_et' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ru' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ua' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_bg' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_el' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_elColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
