Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_catRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_no' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sv' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_es' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pt' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_it' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ro' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sl' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sr' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hr' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lt' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lv' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_et' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ru' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ua' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_bg' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_el' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_cat.cat_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_tr' in table 'tbl_sts_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_cat.cat_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_catNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.id_catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_catNull()
            Me(Me.tabletbl_sts_cat.id_catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_totalNull()
            Me(Me.tabletbl_sts_cat.cat_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_sts_cat.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_enNull()
            Me(Me.tabletbl_sts_cat.cat_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_frNull()
            Me(Me.tabletbl_sts_cat.cat_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_csNull()
            Me(Me.tabletbl_sts_cat.cat_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_skNull()
            Me(Me.tabletbl_sts_cat.cat_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_plNull()
            Me(Me.tabletbl_sts_cat.cat_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_huNull()
            Me(Me.tabletbl_sts_cat.cat_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_deNull()
            Me(Me.tabletbl_sts_cat.cat_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_nlNull()
            Me(Me.tabletbl_sts_cat.cat_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_daNull()
            Me(Me.tabletbl_sts_cat.cat_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_fiNull()
            Me(Me.tabletbl_sts_cat.cat_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_noNull()
            Me(Me.tabletbl_sts_cat.cat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_svNull()
            Me(Me.tabletbl_sts_cat.cat_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_esNull()
            Me(Me.tabletbl_sts_cat.cat_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ptNull()
            Me(Me.tabletbl_sts_cat.cat_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_itNull()
            Me(Me.tabletbl_sts_cat.cat_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_roNull()
            Me(Me.tabletbl_sts_cat.cat_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_slNull()
            Me(Me.tabletbl_sts_cat.cat_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_srNull()
            Me(Me.tabletbl_sts_cat.cat_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_hrNull()
            Me(Me.tabletbl_sts_cat.cat_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ltNull()
            Me(Me.tabletbl_sts_cat.cat_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_lvNull()
            Me(Me.tabletbl_sts_cat.cat_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_etNull()
            Me(Me.tabletbl_sts_cat.cat_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ruNull()
            Me(Me.tabletbl_sts_cat.cat_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_uaNull()
            Me(Me.tabletbl_sts_cat.cat_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_bgNull()
            Me(Me.tabletbl_sts_cat.cat_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_elNull()
            Me(Me.tabletbl_sts_cat.cat_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_cat.cat_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_trNull()
            Me(Me.tabletbl_sts_cat.cat_trColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_sts_lng_cmbRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_lng_cmb As tbl_sts_lng_cmbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_lng_cmb = CType(Me.Table,tbl_sts_lng_cmbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_cmb.lng_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_total' in table 'tbl_sts_lng_cmb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_cmb.lng_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_cmb.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_sts_lng_cmb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_cmb.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_cmb.lng_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_en' in table 'tbl_sts_lng_cmb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_cmb.lng_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_cmb.lng_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fr' in table 'tbl_sts_lng_cmb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_cmb.lng_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_cmb.lng_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_cs' in table 'tbl_sts_lng_cmb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_cmb.lng_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_cmb.lng_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sk' in table 'tbl_sts_lng_cmb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_cmb.lng_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_cmb.lng_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pl' in table 'tbl_sts_lng_cmb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_cmb.lng_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_cmb.lng_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hu' in table 'tbl_sts_lng_cmb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_cmb.lng_huColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
