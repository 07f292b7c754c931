Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_rpt_invRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.cat_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_tr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.cat_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_en' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_cs' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sk' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hu' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_de' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_nl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_da' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fi' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_no' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sv' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_es' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pt' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_it' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ro' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_lt' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_lv' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_et' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ru' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ua' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_bg' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_el' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_tr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_en' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_fr' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_cs' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sk' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_pl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_hu' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_de' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_nl' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_da' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_fi' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_no' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sv' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_es' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt_inv.lng_t_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_pt' in table 'tbl_dtl_rpt_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt_inv.lng_t_ptColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
