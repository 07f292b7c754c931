Option Strict Off
Option Explicit On

Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_estRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_dateNull()
            Me(Me.tabletbl_est.est_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_yearNull()
            Me(Me.tabletbl_est.est_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_objectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_objectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_objectNull()
            Me(Me.tabletbl_est.est_objectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_termsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_termsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_termsNull()
            Me(Me.tabletbl_est.est_termsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_commentsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_commentsNull()
            Me(Me.tabletbl_est.est_commentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_totalNull()
            Me(Me.tabletbl_est.est_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_curNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_curColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_curNull()
            Me(Me.tabletbl_est.est_curColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_cur_issuedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_cur_issuedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_cur_issuedNull()
            Me(Me.tabletbl_est.est_cur_issuedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_rateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_rateNull()
            Me(Me.tabletbl_est.est_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_noteNull()
            Me(Me.tabletbl_est.est_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_fltNull()
            Me(Me.tabletbl_est.est_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_cust_typeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_cust_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_cust_typeNull()
            Me(Me.tabletbl_est.est_cust_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_custNull()
            Me(Me.tabletbl_est.est_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_contNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_contNull()
            Me(Me.tabletbl_est.est_contColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_prsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prs As tbl_prsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prs = CType(Me.Table,tbl_prsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prs() As Integer
            Get
                Return CType(Me(Me.tabletbl_prs.id_prsColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prs.id_prsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_denom() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_denomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_denom' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_denomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_name' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_address() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_address' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_place() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_place' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_phone' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_mobile' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_mail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_mail' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_mail_contact() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_mail_contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_mail_contact' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_mail_contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_mail_supply() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_mail_supplyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_mail_supply' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_mail_supplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_mail_invoice() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_mail_invoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_mail_invoice' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_mail_invoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_web() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_webColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_web' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_webColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_teaser() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_teaserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_teaser' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_teaserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_info_ass() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_info_assColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_info_ass' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_info_assColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prs_profil() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prs.prs_profilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs_profil' in table 'tbl_prs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prs.prs_profilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_denomNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_denomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_denomNull()
            Me(Me.tabletbl_prs.prs_denomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_nameNull()
            Me(Me.tabletbl_prs.prs_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_addressNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_addressNull()
            Me(Me.tabletbl_prs.prs_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_placeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_placeNull()
            Me(Me.tabletbl_prs.prs_placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_phoneNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_phoneNull()
            Me(Me.tabletbl_prs.prs_phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_mobileNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_mobileNull()
            Me(Me.tabletbl_prs.prs_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_mailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_mailNull()
            Me(Me.tabletbl_prs.prs_mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_mail_contactNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_mail_contactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_mail_contactNull()
            Me(Me.tabletbl_prs.prs_mail_contactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_mail_supplyNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_mail_supplyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_mail_supplyNull()
            Me(Me.tabletbl_prs.prs_mail_supplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_mail_invoiceNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_mail_invoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_mail_invoiceNull()
            Me(Me.tabletbl_prs.prs_mail_invoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_webNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_webColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_webNull()
            Me(Me.tabletbl_prs.prs_webColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_teaserNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_teaserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_teaserNull()
            Me(Me.tabletbl_prs.prs_teaserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_info_assNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_info_assColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_info_assNull()
            Me(Me.tabletbl_prs.prs_info_assColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprs_profilNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prs.prs_profilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprs_profilNull()
            Me(Me.tabletbl_prs.prs_profilColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_invRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_inv As tbl_invDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_inv = CType(Me.Table,tbl_invDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv.id_invColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_addr() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv.id_addrColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv.id_addrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_faddr() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv.id_faddrColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv.id_faddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prs() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv.id_prsColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv.id_prsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_nb' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_date' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_year' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_paid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_paid' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_project() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_projectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_project' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_projectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_refcust() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_refcustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_refcust' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_refcustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_terms() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_termsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_terms' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_total' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_vat' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_cur() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv.inv_curColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_cur' in table 'tbl_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv.inv_curColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
