Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_inv_listingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_listing.inv_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_year' in table 'tbl_inv_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_listing.inv_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_listing.inv_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_nbNull()
            Me(Me.tabletbl_inv_listing.inv_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_listing.inv_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_yearNull()
            Me(Me.tabletbl_inv_listing.inv_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_inv_yearRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_inv_year As tbl_inv_yearDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_inv_year = CType(Me.Table,tbl_inv_yearDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_year.inv_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_year' in table 'tbl_inv_year' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_year.inv_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_year.inv_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_yearNull()
            Me(Me.tabletbl_inv_year.inv_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_inv_frmRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_inv_frm As tbl_inv_frmDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_inv_frm = CType(Me.Table,tbl_inv_frmDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv_frm.id_invColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv_frm.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.id_custColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cust' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_addr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.id_addrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_addr' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.id_addrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_faddr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.id_faddrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_faddr' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.id_faddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.id_prsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_prs' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.id_prsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_nb' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_date' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_year' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_paid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_paid' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_project() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_projectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_project' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_projectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_refcust() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_refcustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_refcust' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_refcustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_terms() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_termsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_terms' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_total' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_vat' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_cur() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_curColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_cur' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_curColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_cur_issued() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_cur_issuedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_cur_issued' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_cur_issuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_rate' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_note' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_flt' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_depositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_deposit' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_depositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_object() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.inv_objectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_object' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.inv_objectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_acc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.id_accColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_acc' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.id_accColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.faddr_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_1' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.faddr_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.faddr_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_2' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.faddr_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_pcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.faddr_pcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_pcode' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.faddr_pcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_city() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.faddr_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_city' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.faddr_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_country() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.faddr_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_country' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.faddr_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.addr_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_1' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.addr_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.addr_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_2' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.addr_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_pcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.addr_pcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_pcode' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.addr_pcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_city() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.addr_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_city' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.addr_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_country() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.addr_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_country' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.addr_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_terms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.id_termsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_terms' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.id_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_appli_leg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_frm.id_appli_legColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_appli_leg' in table 'tbl_inv_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_frm.id_appli_legColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.id_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_custNull()
            Me(Me.tabletbl_inv_frm.id_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_addrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.id_addrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_addrNull()
            Me(Me.tabletbl_inv_frm.id_addrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_faddrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.id_faddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_faddrNull()
            Me(Me.tabletbl_inv_frm.id_faddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_prsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.id_prsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_prsNull()
            Me(Me.tabletbl_inv_frm.id_prsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_nbNull()
            Me(Me.tabletbl_inv_frm.inv_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_dateNull()
            Me(Me.tabletbl_inv_frm.inv_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_yearNull()
            Me(Me.tabletbl_inv_frm.inv_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_paidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_paidColumn)
        End Function
        
    End Class
    
End Class
