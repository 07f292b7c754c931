Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_rpt_invRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_dtl_rpt_inv As tbl_dtl_rpt_invDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_it' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ro' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_hr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_lt' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_lv' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_et' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ru' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ua' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_bg' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_el' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_tr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.id_invColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_inv' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_refcust() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.ord_refcustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_refcust' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.ord_refcustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.ord_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_date' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.ord_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_catNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.id_catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_catNull()
            Me(Me.tabletbl_dtl_rpt_inv.id_catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_lng_sNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.id_lng_sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_lng_sNull()
            Me(Me.tabletbl_dtl_rpt_inv.id_lng_sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_lng_tNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.id_lng_tColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_lng_tNull()
            Me(Me.tabletbl_dtl_rpt_inv.id_lng_tColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_rateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.dtl_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_rateNull()
            Me(Me.tabletbl_dtl_rpt_inv.dtl_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_qtyNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.dtl_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_qtyNull()
            Me(Me.tabletbl_dtl_rpt_inv.dtl_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.dtl_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_totalNull()
            Me(Me.tabletbl_dtl_rpt_inv.dtl_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_enNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_frNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_csNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_skNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_plNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_huNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_deNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_nlNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_daNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_fiNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_noNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_svNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_esNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ptNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_itNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_roNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_slNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_srNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_hrNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ltNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_lvNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_etNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ruNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_uaNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_bgNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_elNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.cat_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_trNull()
            Me(Me.tabletbl_dtl_rpt_inv.cat_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_enNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_frNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_csNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_skNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_plNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_huNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_deNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_nlNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_daNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_daColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
