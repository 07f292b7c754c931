Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ord_lstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_invNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.id_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_invNull()
            Me(Me.tabletbl_ord_lst.id_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_diffNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_lst.ord_diffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_diffNull()
            Me(Me.tabletbl_ord_lst.ord_diffColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_ord_frmRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_ord_frm As tbl_ord_frmDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ord_frm = CType(Me.Table,tbl_ord_frmDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_ord_frm.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_ord_frm.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.id_custColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cust' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cont() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.id_contColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cont' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.id_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_addr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.id_addrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_addr' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.id_addrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_faddr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.id_faddrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_faddr' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.id_faddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_faddr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_faddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_faddr' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_faddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.id_invColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_inv' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_inv_bn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_inv_bnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_inv_bn' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_inv_bnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_nb' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_date' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_project() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_projectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_project' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_projectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_refcust() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_refcustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_refcust' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_refcustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_object() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_objectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_object' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_objectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_due_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_due_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_due_date' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_due_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_done_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_done_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_done_date' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_done_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_costs' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_total' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_note' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_curr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_currColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_curr' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_currColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.ord_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_flt' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.ord_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.addr_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_1' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.addr_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.addr_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_2' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.addr_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_pcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.addr_pcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_pcode' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.addr_pcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_city() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.addr_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_city' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.addr_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_country() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.addr_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_country' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.addr_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.faddr_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_1' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.faddr_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.faddr_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_2' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.faddr_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_pcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.faddr_pcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_pcode' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.faddr_pcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_city() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.faddr_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_city' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.faddr_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_country() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.faddr_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_country' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.faddr_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_lname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.cont_lnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_lname' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.cont_lnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.cont_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_fname' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.cont_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_fnc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.cont_fncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_fnc' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.cont_fncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.cont_phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_phone' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.cont_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.cont_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_mobile' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.cont_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cont_mail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.cont_mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cont_mail' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.cont_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_est() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_frm.id_estColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_est' in table 'tbl_ord_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_frm.id_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.id_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_custNull()
            Me(Me.tabletbl_ord_frm.id_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_contNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.id_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_contNull()
            Me(Me.tabletbl_ord_frm.id_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_addrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.id_addrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_addrNull()
            Me(Me.tabletbl_ord_frm.id_addrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_faddrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.id_faddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_faddrNull()
            Me(Me.tabletbl_ord_frm.id_faddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_faddrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_faddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_faddrNull()
            Me(Me.tabletbl_ord_frm.ord_faddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_invNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.id_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_invNull()
            Me(Me.tabletbl_ord_frm.id_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_inv_bnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_frm.ord_inv_bnColumn)
        End Function
        
    End Class
    
End Class
