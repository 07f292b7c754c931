Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_custRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_direct() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_directColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_direct' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_directColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_logo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_logoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_logo' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_compl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_complColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_compl' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_complColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_status' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_web() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_webColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_web' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_webColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust.cust_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_note' in table 'tbl_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust.cust_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_rdateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_rdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_rdateNull()
            Me(Me.tabletbl_cust.cust_rdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_regNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_regColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_regNull()
            Me(Me.tabletbl_cust.cust_regColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_directNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_directColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_directNull()
            Me(Me.tabletbl_cust.cust_directColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_logoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_logoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_logoNull()
            Me(Me.tabletbl_cust.cust_logoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_cust.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_complNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_complColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_complNull()
            Me(Me.tabletbl_cust.cust_complColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_statusNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_statusNull()
            Me(Me.tabletbl_cust.cust_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_webNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_webColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_webNull()
            Me(Me.tabletbl_cust.cust_webColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust.cust_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_noteNull()
            Me(Me.tabletbl_cust.cust_noteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_contRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_cont As tbl_contDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_cont = CType(Me.Table,tbl_contDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cont() As Integer
            Get
                Return CType(Me(Me.tabletbl_cont.id_contColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cont.id_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_cont.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cont.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_cont.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cont.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_lname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cont.cont_lnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_lname' in table 'tbl_cont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cont.cont_lnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cont.cont_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_fname' in table 'tbl_cont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cont.cont_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_fnc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cont.cont_fncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_fnc' in table 'tbl_cont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cont.cont_fncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cont.cont_phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_phone' in table 'tbl_cont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cont.cont_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cont.cont_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_mobile' in table 'tbl_cont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cont.cont_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_mail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cont.cont_mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_mail' in table 'tbl_cont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cont.cont_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cont.cont_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_note' in table 'tbl_cont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cont.cont_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_lnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cont.cont_lnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_lnameNull()
            Me(Me.tabletbl_cont.cont_lnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_fnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cont.cont_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_fnameNull()
            Me(Me.tabletbl_cont.cont_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_fncNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cont.cont_fncColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_fncNull()
            Me(Me.tabletbl_cont.cont_fncColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_phoneNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cont.cont_phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_phoneNull()
            Me(Me.tabletbl_cont.cont_phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_mobileNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cont.cont_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_mobileNull()
            Me(Me.tabletbl_cont.cont_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_mailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cont.cont_mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_mailNull()
            Me(Me.tabletbl_cont.cont_mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cont.cont_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_noteNull()
            Me(Me.tabletbl_cont.cont_noteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_legRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_leg As tbl_legDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_leg = CType(Me.Table,tbl_legDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_leg() As Integer
            Get
                Return CType(Me(Me.tabletbl_leg.id_legColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_leg.id_legColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_leg.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_leg.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_leg.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_leg.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leg_corpnb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_leg.leg_corpnbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'leg_corpnb' in table 'tbl_leg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_leg.leg_corpnbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leg_vatnb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_leg.leg_vatnbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'leg_vatnb' in table 'tbl_leg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_leg.leg_vatnbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leg_regnb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_leg.leg_regnbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'leg_regnb' in table 'tbl_leg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_leg.leg_regnbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leg_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_leg.leg_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'leg_note' in table 'tbl_leg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_leg.leg_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isleg_corpnbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_leg.leg_corpnbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setleg_corpnbNull()
            Me(Me.tabletbl_leg.leg_corpnbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isleg_vatnbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_leg.leg_vatnbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setleg_vatnbNull()
            Me(Me.tabletbl_leg.leg_vatnbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isleg_regnbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_leg.leg_regnbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setleg_regnbNull()
            Me(Me.tabletbl_leg.leg_regnbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isleg_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_leg.leg_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setleg_noteNull()
            Me(Me.tabletbl_leg.leg_noteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_bnkRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_bnk As tbl_bnkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_bnk = CType(Me.Table,tbl_bnkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_bnk() As Integer
            Get
                Return CType(Me(Me.tabletbl_bnk.id_bnkColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_bnk.id_bnkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_bnk.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_bnk.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_bnk.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_bnk.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bnk_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_bnk.bnk_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bnk_name' in table 'tbl_bnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_bnk.bnk_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bnk_account() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_bnk.bnk_accountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bnk_account' in table 'tbl_bnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_bnk.bnk_accountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bnk_iban() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_bnk.bnk_ibanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bnk_iban' in table 'tbl_bnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_bnk.bnk_ibanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bnk_bic() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_bnk.bnk_bicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bnk_bic' in table 'tbl_bnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_bnk.bnk_bicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bnk_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_bnk.bnk_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bnk_note' in table 'tbl_bnk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_bnk.bnk_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbnk_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_bnk.bnk_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbnk_nameNull()
            Me(Me.tabletbl_bnk.bnk_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbnk_accountNull() As Boolean
            Return Me.IsNull(Me.tabletbl_bnk.bnk_accountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbnk_accountNull()
            Me(Me.tabletbl_bnk.bnk_accountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbnk_ibanNull() As Boolean
            Return Me.IsNull(Me.tabletbl_bnk.bnk_ibanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbnk_ibanNull()
            Me(Me.tabletbl_bnk.bnk_ibanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbnk_bicNull() As Boolean
            Return Me.IsNull(Me.tabletbl_bnk.bnk_bicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbnk_bicNull()
            Me(Me.tabletbl_bnk.bnk_bicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbnk_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_bnk.bnk_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbnk_noteNull()
            Me(Me.tabletbl_bnk.bnk_noteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_addrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_addr As tbl_addrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_addr = CType(Me.Table,tbl_addrDataTable)
        End Sub
        
    End Class
    
End Class
