Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_supp_selRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_miniNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_miniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_miniNull()
            Me(Me.tabletbl_supp_sel.srv_miniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_hourNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_hourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_hourNull()
            Me(Me.tabletbl_supp_sel.srv_hourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_dayNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_dayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_dayNull()
            Me(Me.tabletbl_supp_sel.srv_dayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_consNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_consColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_consNull()
            Me(Me.tabletbl_supp_sel.srv_consColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_simNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_simColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_simNull()
            Me(Me.tabletbl_supp_sel.srv_simColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_judgeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_judgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_judgeNull()
            Me(Me.tabletbl_supp_sel.srv_judgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_qltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_qltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_qltNull()
            Me(Me.tabletbl_supp_sel.srv_qltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_noteNull()
            Me(Me.tabletbl_supp_sel.srv_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_id_slngNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_id_slngColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_id_slngNull()
            Me(Me.tabletbl_supp_sel.srv_id_slngColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_id_tlngNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_id_tlngColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_id_tlngNull()
            Me(Me.tabletbl_supp_sel.srv_id_tlngColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_ord_listingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_ord_listing As tbl_ord_listingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ord_listing = CType(Me.Table,tbl_ord_listingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_ord_listing.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_ord_listing.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_listing.ord_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_nb' in table 'tbl_ord_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_listing.ord_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_listing.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_ord_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_listing.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_listing.id_invColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_inv' in table 'tbl_ord_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_listing.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_inv_bn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_listing.ord_inv_bnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_inv_bn' in table 'tbl_ord_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_listing.ord_inv_bnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_listing.ord_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_nbNull()
            Me(Me.tabletbl_ord_listing.ord_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_listing.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_ord_listing.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_invNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_listing.id_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_invNull()
            Me(Me.tabletbl_ord_listing.id_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_inv_bnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_listing.ord_inv_bnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_inv_bnNull()
            Me(Me.tabletbl_ord_listing.ord_inv_bnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_cont_listingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_cont_listing As tbl_cont_listingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_cont_listing = CType(Me.Table,tbl_cont_listingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cont() As Integer
            Get
                Return CType(Me(Me.tabletbl_cont_listing.id_contColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cont_listing.id_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contact() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cont_listing.contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contact' in table 'tbl_cont_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cont_listing.contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_cont_listing.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cont_listing.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_cont_listing.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cont_listing.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontactNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cont_listing.contactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontactNull()
            Me(Me.tabletbl_cont_listing.contactColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_ord_yearRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_ord_year As tbl_ord_yearDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ord_year = CType(Me.Table,tbl_ord_yearDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_year.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_ord_year' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_year.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_year.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_ord_year.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_ord_lstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_ord_lst As tbl_ord_lstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ord_lst = CType(Me.Table,tbl_ord_lstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_ord_lst.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_ord_lst.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.id_custColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cust' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_inv_bn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_inv_bnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_inv_bn' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_inv_bnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_nb' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_date' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_refcust() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_refcustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_refcust' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_refcustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_due_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_due_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_due_date' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_due_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_done_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_done_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_done_date' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_done_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_costs' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_total' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.marginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'margin' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.marginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_flt' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.id_invColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_inv' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_diff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_lst.ord_diffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_diff' in table 'tbl_ord_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_lst.ord_diffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.id_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_custNull()
            Me(Me.tabletbl_ord_lst.id_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_inv_bnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_inv_bnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_inv_bnNull()
            Me(Me.tabletbl_ord_lst.ord_inv_bnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_nbNull()
            Me(Me.tabletbl_ord_lst.ord_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_dateNull()
            Me(Me.tabletbl_ord_lst.ord_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_ord_lst.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_refcustNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_refcustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_refcustNull()
            Me(Me.tabletbl_ord_lst.ord_refcustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_due_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_due_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_due_dateNull()
            Me(Me.tabletbl_ord_lst.ord_due_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_done_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_done_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_done_dateNull()
            Me(Me.tabletbl_ord_lst.ord_done_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_costsNull()
            Me(Me.tabletbl_ord_lst.ord_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_totalNull()
            Me(Me.tabletbl_ord_lst.ord_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_ord_lst.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmarginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.marginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmarginNull()
            Me(Me.tabletbl_ord_lst.marginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_fltNull()
            Me(Me.tabletbl_ord_lst.ord_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
