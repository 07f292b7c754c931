Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_rptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.dtl_qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_qty' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.dtl_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.dtl_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_total' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.dtl_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_en' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fr' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_cs' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sk' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pl' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hu' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_de' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_nl' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_da' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fi' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_no' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sv' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_es' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pt' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_it' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ro' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sl' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sr' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hr' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lt' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lv' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_et' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ru' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ua' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_bg' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_el' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.cat_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_tr' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.cat_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_en' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fr' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_cs' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sk' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pl' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hu' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_de' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_nl' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_da' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fi' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_no' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sv' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_es' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pt' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.lng_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_it' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.lng_itColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
