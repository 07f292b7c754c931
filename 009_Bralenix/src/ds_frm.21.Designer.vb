Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_catRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_no' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sv' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_es' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pt' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_it' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ro' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sl' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sr' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hr' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lt' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_lv' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_et' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ru' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_ua' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_bg' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_el' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_tr' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_frNull()
            Me(Me.tabletbl_cat.cat_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_csNull()
            Me(Me.tabletbl_cat.cat_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_skNull()
            Me(Me.tabletbl_cat.cat_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_plNull()
            Me(Me.tabletbl_cat.cat_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_huNull()
            Me(Me.tabletbl_cat.cat_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_deNull()
            Me(Me.tabletbl_cat.cat_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_nlNull()
            Me(Me.tabletbl_cat.cat_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_daNull()
            Me(Me.tabletbl_cat.cat_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_fiNull()
            Me(Me.tabletbl_cat.cat_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_noNull()
            Me(Me.tabletbl_cat.cat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_svNull()
            Me(Me.tabletbl_cat.cat_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_esNull()
            Me(Me.tabletbl_cat.cat_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ptNull()
            Me(Me.tabletbl_cat.cat_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_itNull()
            Me(Me.tabletbl_cat.cat_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_roNull()
            Me(Me.tabletbl_cat.cat_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_slNull()
            Me(Me.tabletbl_cat.cat_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_srNull()
            Me(Me.tabletbl_cat.cat_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_hrNull()
            Me(Me.tabletbl_cat.cat_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ltNull()
            Me(Me.tabletbl_cat.cat_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_lvNull()
            Me(Me.tabletbl_cat.cat_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_etNull()
            Me(Me.tabletbl_cat.cat_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ruNull()
            Me(Me.tabletbl_cat.cat_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_uaNull()
            Me(Me.tabletbl_cat.cat_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_bgNull()
            Me(Me.tabletbl_cat.cat_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_elNull()
            Me(Me.tabletbl_cat.cat_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cat.cat_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_trNull()
            Me(Me.tabletbl_cat.cat_trColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_vat_exceptRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_vat_except As tbl_vat_exceptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_vat_except = CType(Me.Table,tbl_vat_exceptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_vat_except() As Integer
            Get
                Return CType(Me(Me.tabletbl_vat_except.id_vat_exceptColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_vat_except.id_vat_exceptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_en' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_fr' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_cs' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_sk' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_pl' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_hu' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_de' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_nl' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_da' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_fi' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_no' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_noColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
