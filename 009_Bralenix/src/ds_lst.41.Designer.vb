Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ord_frmRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_inv_bnNull()
            Me(Me.tabletbl_ord_frm.ord_inv_bnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_nbNull()
            Me(Me.tabletbl_ord_frm.ord_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_dateNull()
            Me(Me.tabletbl_ord_frm.ord_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_ord_frm.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_projectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_projectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_projectNull()
            Me(Me.tabletbl_ord_frm.ord_projectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_refcustNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_refcustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_refcustNull()
            Me(Me.tabletbl_ord_frm.ord_refcustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_objectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_objectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_objectNull()
            Me(Me.tabletbl_ord_frm.ord_objectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_due_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_due_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_due_dateNull()
            Me(Me.tabletbl_ord_frm.ord_due_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_done_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_done_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_done_dateNull()
            Me(Me.tabletbl_ord_frm.ord_done_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_costsNull()
            Me(Me.tabletbl_ord_frm.ord_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_totalNull()
            Me(Me.tabletbl_ord_frm.ord_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_noteNull()
            Me(Me.tabletbl_ord_frm.ord_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_currNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_currColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_currNull()
            Me(Me.tabletbl_ord_frm.ord_currColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_fltNull()
            Me(Me.tabletbl_ord_frm.ord_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_ord_frm.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.addr_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_1Null()
            Me(Me.tabletbl_ord_frm.addr_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.addr_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_2Null()
            Me(Me.tabletbl_ord_frm.addr_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_pcodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.addr_pcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_pcodeNull()
            Me(Me.tabletbl_ord_frm.addr_pcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_cityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.addr_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_cityNull()
            Me(Me.tabletbl_ord_frm.addr_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_countryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.addr_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_countryNull()
            Me(Me.tabletbl_ord_frm.addr_countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.faddr_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_1Null()
            Me(Me.tabletbl_ord_frm.faddr_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.faddr_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_2Null()
            Me(Me.tabletbl_ord_frm.faddr_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_pcodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.faddr_pcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_pcodeNull()
            Me(Me.tabletbl_ord_frm.faddr_pcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_cityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.faddr_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_cityNull()
            Me(Me.tabletbl_ord_frm.faddr_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_countryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.faddr_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_countryNull()
            Me(Me.tabletbl_ord_frm.faddr_countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_lnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.cont_lnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_lnameNull()
            Me(Me.tabletbl_ord_frm.cont_lnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_fnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.cont_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_fnameNull()
            Me(Me.tabletbl_ord_frm.cont_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_fncNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.cont_fncColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_fncNull()
            Me(Me.tabletbl_ord_frm.cont_fncColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_phoneNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.cont_phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_phoneNull()
            Me(Me.tabletbl_ord_frm.cont_phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_mobileNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.cont_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_mobileNull()
            Me(Me.tabletbl_ord_frm.cont_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscont_mailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.cont_mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcont_mailNull()
            Me(Me.tabletbl_ord_frm.cont_mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_estNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.id_estColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_estNull()
            Me(Me.tabletbl_ord_frm.id_estColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_prch_listingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch_listing As tbl_prch_listingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch_listing = CType(Me.Table,tbl_prch_listingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_listing.id_prchColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_listing.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_listing.prch_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_nb' in table 'tbl_prch_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_listing.prch_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_listing.prch_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_year' in table 'tbl_prch_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_listing.prch_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_listing.prch_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_nbNull()
            Me(Me.tabletbl_prch_listing.prch_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_listing.prch_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_yearNull()
            Me(Me.tabletbl_prch_listing.prch_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_prch_yearRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch_year As tbl_prch_yearDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch_year = CType(Me.Table,tbl_prch_yearDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_year.prch_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_year' in table 'tbl_prch_year' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_year.prch_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_year.prch_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_yearNull()
            Me(Me.tabletbl_prch_year.prch_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_prch_lstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch_lst As tbl_prch_lstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch_lst = CType(Me.Table,tbl_prch_lstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_lst.id_prchColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_lst.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.prch_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_nb' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.prch_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.prch_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_date' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.prch_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.prch_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_year' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.prch_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_due_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.prch_due_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_due_date' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.prch_due_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_done_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.prch_done_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_done_date' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.prch_done_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_paid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.prch_paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_paid' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.prch_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.prch_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_total' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.prch_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.supplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supplier' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.supplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_diff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_lst.prch_diffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_diff' in table 'tbl_prch_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_lst.prch_diffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.prch_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_nbNull()
            Me(Me.tabletbl_prch_lst.prch_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.prch_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_dateNull()
            Me(Me.tabletbl_prch_lst.prch_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.prch_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_yearNull()
            Me(Me.tabletbl_prch_lst.prch_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_due_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.prch_due_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_due_dateNull()
            Me(Me.tabletbl_prch_lst.prch_due_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_done_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.prch_done_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_done_dateNull()
            Me(Me.tabletbl_prch_lst.prch_done_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_paidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.prch_paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_paidNull()
            Me(Me.tabletbl_prch_lst.prch_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.prch_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_totalNull()
            Me(Me.tabletbl_prch_lst.prch_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssupplierNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.supplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsupplierNull()
            Me(Me.tabletbl_prch_lst.supplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_diffNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_lst.prch_diffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_diffNull()
            Me(Me.tabletbl_prch_lst.prch_diffColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_prch_deliveryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch_delivery As tbl_prch_deliveryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch_delivery = CType(Me.Table,tbl_prch_deliveryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_delivery.id_prchColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_delivery.id_prchColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
