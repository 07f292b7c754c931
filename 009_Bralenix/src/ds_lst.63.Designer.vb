Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_srv_rptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_es' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_pt' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_it' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ro' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sl' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sr' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_hr' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_lt' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_lv' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_et' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ru' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ua' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_bg' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_el' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.lng_t_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_tr' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.lng_t_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_id_slng() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_id_slngColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_id_slng' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_id_slngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_id_tlng() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_id_tlngColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_id_tlng' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_id_tlngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_srv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.id_srvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_srv' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.id_srvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.id_suppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_supp' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_word() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_wordColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_word' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_wordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_page() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_pageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_page' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_pageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_proof() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_proofColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_proof' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_proofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_mini() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_miniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_mini' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_miniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_hour() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_hourColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_hour' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_hourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_day() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_dayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_day' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_cons() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_consColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_cons' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_consColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_sim() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_simColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_sim' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_simColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_judge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_judgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_judge' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_judgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_qlt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_qltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_qlt' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_qltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv_rpt.srv_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_note' in table 'tbl_srv_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv_rpt.srv_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_enNull()
            Me(Me.tabletbl_srv_rpt.lng_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_frNull()
            Me(Me.tabletbl_srv_rpt.lng_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_csNull()
            Me(Me.tabletbl_srv_rpt.lng_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_skNull()
            Me(Me.tabletbl_srv_rpt.lng_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_plNull()
            Me(Me.tabletbl_srv_rpt.lng_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_huNull()
            Me(Me.tabletbl_srv_rpt.lng_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_deNull()
            Me(Me.tabletbl_srv_rpt.lng_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_nlNull()
            Me(Me.tabletbl_srv_rpt.lng_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_daNull()
            Me(Me.tabletbl_srv_rpt.lng_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_fiNull()
            Me(Me.tabletbl_srv_rpt.lng_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_noNull()
            Me(Me.tabletbl_srv_rpt.lng_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_svNull()
            Me(Me.tabletbl_srv_rpt.lng_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_esNull()
            Me(Me.tabletbl_srv_rpt.lng_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ptNull()
            Me(Me.tabletbl_srv_rpt.lng_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_itNull()
            Me(Me.tabletbl_srv_rpt.lng_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_roNull()
            Me(Me.tabletbl_srv_rpt.lng_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_slNull()
            Me(Me.tabletbl_srv_rpt.lng_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_srNull()
            Me(Me.tabletbl_srv_rpt.lng_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_hrNull()
            Me(Me.tabletbl_srv_rpt.lng_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ltNull()
            Me(Me.tabletbl_srv_rpt.lng_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_lvNull()
            Me(Me.tabletbl_srv_rpt.lng_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_etNull()
            Me(Me.tabletbl_srv_rpt.lng_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv_rpt.lng_ruColumn)
        End Function
        
    End Class
    
End Class
