Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_cust_lstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_lst.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'tbl_cust_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_lst.phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_lst.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'tbl_cust_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_lst.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobil() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_lst.mobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobil' in table 'tbl_cust_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_lst.mobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_lst.mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mail' in table 'tbl_cust_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_lst.mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_regNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_lst.cust_regColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_regNull()
            Me(Me.tabletbl_cust_lst.cust_regColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_lst.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_cust_lst.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_webNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_lst.cust_webColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_webNull()
            Me(Me.tabletbl_cust_lst.cust_webColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphoneNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_lst.phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphoneNull()
            Me(Me.tabletbl_cust_lst.phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_lst.faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxNull()
            Me(Me.tabletbl_cust_lst.faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobilNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_lst.mobilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobilNull()
            Me(Me.tabletbl_cust_lst.mobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_lst.mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmailNull()
            Me(Me.tabletbl_cust_lst.mailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_pmfe_custRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_pmfe_cust As tbl_pmfe_custDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_pmfe_cust = CType(Me.Table,tbl_pmfe_custDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_cust.id_custColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cust' in table 'tbl_pmfe_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_cust.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_phone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_cust.id_phoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_phone' in table 'tbl_pmfe_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_cust.id_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_fax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_cust.id_faxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_fax' in table 'tbl_pmfe_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_cust.id_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mobil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_cust.id_mobilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_mobil' in table 'tbl_pmfe_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_cust.id_mobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mail() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_cust.id_mailColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_mail' in table 'tbl_pmfe_cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_cust.id_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_pmfe_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_pmfe_cust.id_pmfe_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_pmfe_cust.id_pmfe_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_cust.id_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_custNull()
            Me(Me.tabletbl_pmfe_cust.id_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_phoneNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_cust.id_phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_phoneNull()
            Me(Me.tabletbl_pmfe_cust.id_phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_faxNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_cust.id_faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_faxNull()
            Me(Me.tabletbl_pmfe_cust.id_faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mobilNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_cust.id_mobilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mobilNull()
            Me(Me.tabletbl_pmfe_cust.id_mobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_cust.id_mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mailNull()
            Me(Me.tabletbl_pmfe_cust.id_mailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_pmfe_suppRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_pmfe_supp As tbl_pmfe_suppDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_pmfe_supp = CType(Me.Table,tbl_pmfe_suppDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_supp.id_suppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_supp' in table 'tbl_pmfe_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_supp.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_phone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_supp.id_phoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_phone' in table 'tbl_pmfe_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_supp.id_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_fax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_supp.id_faxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_fax' in table 'tbl_pmfe_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_supp.id_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mobil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_supp.id_mobilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_mobil' in table 'tbl_pmfe_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_supp.id_mobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mail() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_pmfe_supp.id_mailColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_mail' in table 'tbl_pmfe_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_pmfe_supp.id_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_pmfe_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_pmfe_supp.id_pmfe_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_pmfe_supp.id_pmfe_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_suppNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_supp.id_suppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_suppNull()
            Me(Me.tabletbl_pmfe_supp.id_suppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_phoneNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_supp.id_phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_phoneNull()
            Me(Me.tabletbl_pmfe_supp.id_phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_faxNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_supp.id_faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_faxNull()
            Me(Me.tabletbl_pmfe_supp.id_faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mobilNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_supp.id_mobilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mobilNull()
            Me(Me.tabletbl_pmfe_supp.id_mobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_pmfe_supp.id_mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mailNull()
            Me(Me.tabletbl_pmfe_supp.id_mailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_supp_lstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_supp_lst As tbl_supp_lstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_supp_lst = CType(Me.Table,tbl_supp_lstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_supp_lst.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_supp_lst.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_lst.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'tbl_supp_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_lst.phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_lst.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'tbl_supp_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_lst.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobil() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_lst.mobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobil' in table 'tbl_supp_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_lst.mobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_lst.mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mail' in table 'tbl_supp_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_lst.mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_lst.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'tbl_supp_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_lst.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphoneNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_lst.phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphoneNull()
            Me(Me.tabletbl_supp_lst.phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_lst.faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxNull()
            Me(Me.tabletbl_supp_lst.faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobilNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_lst.mobilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobilNull()
            Me(Me.tabletbl_supp_lst.mobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_lst.mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmailNull()
            Me(Me.tabletbl_supp_lst.mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_lst.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tabletbl_supp_lst.nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_dtl_rptRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_dtl_rpt As tbl_dtl_rptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_dtl_rpt = CType(Me.Table,tbl_dtl_rptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_dtl() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_rpt.id_dtlColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.id_dtlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.id_ordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_ord' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.id_invColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_inv' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_est() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.id_estColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_est' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.id_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.id_catColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cat' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.id_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_s() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.id_lng_sColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_lng_s' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.id_lng_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_t() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.id_lng_tColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_lng_t' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.id_lng_tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_rpt.dtl_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_rate' in table 'tbl_dtl_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_rpt.dtl_rateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
