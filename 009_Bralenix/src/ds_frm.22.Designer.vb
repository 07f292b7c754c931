Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_vat_exceptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_sv' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_es' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_pt' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_it' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_ro' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_sl' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_sr' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_hr' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_lt' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_lv' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_et' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_ru' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_ua' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_bg' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_el' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_except_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_except.vat_except_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_except_tr' in table 'tbl_vat_except' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_except.vat_except_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_enNull()
            Me(Me.tabletbl_vat_except.vat_except_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_frNull()
            Me(Me.tabletbl_vat_except.vat_except_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_csNull()
            Me(Me.tabletbl_vat_except.vat_except_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_skNull()
            Me(Me.tabletbl_vat_except.vat_except_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_plNull()
            Me(Me.tabletbl_vat_except.vat_except_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_huNull()
            Me(Me.tabletbl_vat_except.vat_except_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_deNull()
            Me(Me.tabletbl_vat_except.vat_except_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_nlNull()
            Me(Me.tabletbl_vat_except.vat_except_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_daNull()
            Me(Me.tabletbl_vat_except.vat_except_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_fiNull()
            Me(Me.tabletbl_vat_except.vat_except_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_noNull()
            Me(Me.tabletbl_vat_except.vat_except_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_svNull()
            Me(Me.tabletbl_vat_except.vat_except_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_esNull()
            Me(Me.tabletbl_vat_except.vat_except_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_ptNull()
            Me(Me.tabletbl_vat_except.vat_except_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_itNull()
            Me(Me.tabletbl_vat_except.vat_except_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_roNull()
            Me(Me.tabletbl_vat_except.vat_except_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_slNull()
            Me(Me.tabletbl_vat_except.vat_except_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_srNull()
            Me(Me.tabletbl_vat_except.vat_except_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_hrNull()
            Me(Me.tabletbl_vat_except.vat_except_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_ltNull()
            Me(Me.tabletbl_vat_except.vat_except_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_lvNull()
            Me(Me.tabletbl_vat_except.vat_except_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_etNull()
            Me(Me.tabletbl_vat_except.vat_except_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_ruNull()
            Me(Me.tabletbl_vat_except.vat_except_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_uaNull()
            Me(Me.tabletbl_vat_except.vat_except_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_bgNull()
            Me(Me.tabletbl_vat_except.vat_except_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_elNull()
            Me(Me.tabletbl_vat_except.vat_except_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_except_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_except.vat_except_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_except_trNull()
            Me(Me.tabletbl_vat_except.vat_except_trColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_curRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_cur As tbl_curDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_cur = CType(Me.Table,tbl_curDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cur() As Integer
            Get
                Return CType(Me(Me.tabletbl_cur.id_curColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cur.id_curColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cur() As String
            Get
                Return CType(Me(Me.tabletbl_cur.curColumn),String)
            End Get
            Set
                Me(Me.tabletbl_cur.curColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_vatRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_vat As tbl_vatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_vat = CType(Me.Table,tbl_vatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_vat() As Integer
            Get
                Return CType(Me(Me.tabletbl_vat.id_vatColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_vat.id_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat.vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat' in table 'tbl_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat.vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvatNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat.vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvatNull()
            Me(Me.tabletbl_vat.vatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_termsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_terms As tbl_termsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_terms = CType(Me.Table,tbl_termsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_terms() As Integer
            Get
                Return CType(Me(Me.tabletbl_terms.id_termsColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_terms.id_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_en' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_fr' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_cs' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_sk' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_pl' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_terms.terms_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms_hu' in table 'tbl_terms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_terms.terms_huColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
