Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_cst_rptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_da' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fi' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_no' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sv' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_es' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pt' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_it' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ro' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sl' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sr' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hr' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_lt' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_lv' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_et' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ru' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ua' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_bg' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_el' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_tr' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_en' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_fr' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_cs' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sk' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_pl' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_hu' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_de' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_nl' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_da' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_fi' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_no' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sv' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_es' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_pt' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_it' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ro' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sl' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sr' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_hr' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_lt' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_lv' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_et' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt.lng_t_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ru' in table 'tbl_dtl_cst_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt.lng_t_ruColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
