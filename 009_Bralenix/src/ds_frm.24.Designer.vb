Partial Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_lngRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_da' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fi' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_no' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sv' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_es' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pt' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_it' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ro' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sl' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sr' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hr' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_lt' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_lv' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_et' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ru' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ua' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_bg' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_el' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_lng.lng_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_tr' in table 'tbl_lng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_lng.lng_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_frNull()
            Me(Me.tabletbl_lng.lng_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_csNull()
            Me(Me.tabletbl_lng.lng_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_skNull()
            Me(Me.tabletbl_lng.lng_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_plNull()
            Me(Me.tabletbl_lng.lng_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_huNull()
            Me(Me.tabletbl_lng.lng_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_deNull()
            Me(Me.tabletbl_lng.lng_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_nlNull()
            Me(Me.tabletbl_lng.lng_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_daNull()
            Me(Me.tabletbl_lng.lng_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_fiNull()
            Me(Me.tabletbl_lng.lng_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_noNull()
            Me(Me.tabletbl_lng.lng_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_svNull()
            Me(Me.tabletbl_lng.lng_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_esNull()
            Me(Me.tabletbl_lng.lng_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ptNull()
            Me(Me.tabletbl_lng.lng_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_itNull()
            Me(Me.tabletbl_lng.lng_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_roNull()
            Me(Me.tabletbl_lng.lng_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_slNull()
            Me(Me.tabletbl_lng.lng_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_srNull()
            Me(Me.tabletbl_lng.lng_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_hrNull()
            Me(Me.tabletbl_lng.lng_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ltNull()
            Me(Me.tabletbl_lng.lng_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_lvNull()
            Me(Me.tabletbl_lng.lng_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_etNull()
            Me(Me.tabletbl_lng.lng_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ruNull()
            Me(Me.tabletbl_lng.lng_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_uaNull()
            Me(Me.tabletbl_lng.lng_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_bgNull()
            Me(Me.tabletbl_lng.lng_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_elNull()
            Me(Me.tabletbl_lng.lng_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_lng.lng_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_trNull()
            Me(Me.tabletbl_lng.lng_trColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_accRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_acc As tbl_accDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_acc = CType(Me.Table,tbl_accDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_acc() As Integer
            Get
                Return CType(Me(Me.tabletbl_acc.id_accColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_acc.id_accColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acc_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_acc.acc_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acc_name' in table 'tbl_acc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_acc.acc_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acc_bank() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_acc.acc_bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acc_bank' in table 'tbl_acc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_acc.acc_bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acc_iban() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_acc.acc_ibanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acc_iban' in table 'tbl_acc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_acc.acc_ibanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acc_bic() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_acc.acc_bicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acc_bic' in table 'tbl_acc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_acc.acc_bicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isacc_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_acc.acc_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setacc_nameNull()
            Me(Me.tabletbl_acc.acc_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isacc_bankNull() As Boolean
            Return Me.IsNull(Me.tabletbl_acc.acc_bankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setacc_bankNull()
            Me(Me.tabletbl_acc.acc_bankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isacc_ibanNull() As Boolean
            Return Me.IsNull(Me.tabletbl_acc.acc_ibanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setacc_ibanNull()
            Me(Me.tabletbl_acc.acc_ibanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isacc_bicNull() As Boolean
            Return Me.IsNull(Me.tabletbl_acc.acc_bicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setacc_bicNull()
            Me(Me.tabletbl_acc.acc_bicColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_custRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_cust As tbl_custDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_cust = CType(Me.Table,tbl_custDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_cust.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cust.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_rdate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_rdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_rdate' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_rdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_reg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_regColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_reg' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_regColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
