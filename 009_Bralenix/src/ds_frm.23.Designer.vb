Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_termsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_de' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_nl' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_da' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_fi' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_no' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_sv' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_es' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_pt' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_it' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_ro' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_sl' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_sr' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_hr' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_lt' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_lv' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_et' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_ru' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_ua' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_bg' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_el' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_tr' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_enNull()
            Me(Me.tabletbl_terms.terms_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_frNull()
            Me(Me.tabletbl_terms.terms_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_csNull()
            Me(Me.tabletbl_terms.terms_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_skNull()
            Me(Me.tabletbl_terms.terms_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_plNull()
            Me(Me.tabletbl_terms.terms_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_huNull()
            Me(Me.tabletbl_terms.terms_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_deNull()
            Me(Me.tabletbl_terms.terms_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_nlNull()
            Me(Me.tabletbl_terms.terms_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_daNull()
            Me(Me.tabletbl_terms.terms_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_fiNull()
            Me(Me.tabletbl_terms.terms_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_noNull()
            Me(Me.tabletbl_terms.terms_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_svNull()
            Me(Me.tabletbl_terms.terms_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_esNull()
            Me(Me.tabletbl_terms.terms_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_ptNull()
            Me(Me.tabletbl_terms.terms_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_itNull()
            Me(Me.tabletbl_terms.terms_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_roNull()
            Me(Me.tabletbl_terms.terms_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_slNull()
            Me(Me.tabletbl_terms.terms_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_srNull()
            Me(Me.tabletbl_terms.terms_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_hrNull()
            Me(Me.tabletbl_terms.terms_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_ltNull()
            Me(Me.tabletbl_terms.terms_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_lvNull()
            Me(Me.tabletbl_terms.terms_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_etNull()
            Me(Me.tabletbl_terms.terms_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_ruNull()
            Me(Me.tabletbl_terms.terms_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_uaNull()
            Me(Me.tabletbl_terms.terms_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_bgNull()
            Me(Me.tabletbl_terms.terms_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_elNull()
            Me(Me.tabletbl_terms.terms_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterms_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_terms.terms_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterms_trNull()
            Me(Me.tabletbl_terms.terms_trColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_lngRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_lng As tbl_lngDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_lng = CType(Me.Table,tbl_lngDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng() As Integer
            Get
                Return CType(Me(Me.tabletbl_lng.id_lngColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_lng.id_lngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_en() As String
            Get
                Return CType(Me(Me.tabletbl_lng.lng_enColumn),String)
            End Get
            Set
                Me(Me.tabletbl_lng.lng_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fr' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_cs' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sk' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pl' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hu' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_de' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_nl' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_nlColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
