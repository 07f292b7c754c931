Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_inv_frmRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_paidNull()
            Me(Me.tabletbl_inv_frm.inv_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_projectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_projectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_projectNull()
            Me(Me.tabletbl_inv_frm.inv_projectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_refcustNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_refcustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_refcustNull()
            Me(Me.tabletbl_inv_frm.inv_refcustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_termsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_termsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_termsNull()
            Me(Me.tabletbl_inv_frm.inv_termsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_totalNull()
            Me(Me.tabletbl_inv_frm.inv_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_vatNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_vatNull()
            Me(Me.tabletbl_inv_frm.inv_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_curNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_curColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_curNull()
            Me(Me.tabletbl_inv_frm.inv_curColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_cur_issuedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_cur_issuedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_cur_issuedNull()
            Me(Me.tabletbl_inv_frm.inv_cur_issuedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_rateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_rateNull()
            Me(Me.tabletbl_inv_frm.inv_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_noteNull()
            Me(Me.tabletbl_inv_frm.inv_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_fltNull()
            Me(Me.tabletbl_inv_frm.inv_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_depositNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_depositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_depositNull()
            Me(Me.tabletbl_inv_frm.inv_depositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_objectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.inv_objectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_objectNull()
            Me(Me.tabletbl_inv_frm.inv_objectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_accNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.id_accColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_accNull()
            Me(Me.tabletbl_inv_frm.id_accColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_inv_frm.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.faddr_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_1Null()
            Me(Me.tabletbl_inv_frm.faddr_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.faddr_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_2Null()
            Me(Me.tabletbl_inv_frm.faddr_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_pcodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.faddr_pcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_pcodeNull()
            Me(Me.tabletbl_inv_frm.faddr_pcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_cityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.faddr_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_cityNull()
            Me(Me.tabletbl_inv_frm.faddr_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_countryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.faddr_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_countryNull()
            Me(Me.tabletbl_inv_frm.faddr_countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.addr_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_1Null()
            Me(Me.tabletbl_inv_frm.addr_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.addr_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_2Null()
            Me(Me.tabletbl_inv_frm.addr_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_pcodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.addr_pcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_pcodeNull()
            Me(Me.tabletbl_inv_frm.addr_pcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_cityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.addr_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_cityNull()
            Me(Me.tabletbl_inv_frm.addr_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_countryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.addr_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_countryNull()
            Me(Me.tabletbl_inv_frm.addr_countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_termsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.id_termsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_termsNull()
            Me(Me.tabletbl_inv_frm.id_termsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_appli_legNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_frm.id_appli_legColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_appli_legNull()
            Me(Me.tabletbl_inv_frm.id_appli_legColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_inv_lstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_inv_lst As tbl_inv_lstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_inv_lst = CType(Me.Table,tbl_inv_lstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv_lst.id_invColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv_lst.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.id_custColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cust' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.inv_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_nb' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.inv_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.inv_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_date' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.inv_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_year' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.inv_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_paid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.inv_paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_paid' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.inv_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.inv_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_total' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.inv_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.inv_vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_vat' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.inv_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.inv_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_flt' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.inv_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_ttc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.total_ttcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_ttc' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.total_ttcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property difference() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_lst.differenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'difference' in table 'tbl_inv_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_lst.differenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.id_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_custNull()
            Me(Me.tabletbl_inv_lst.id_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.inv_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_nbNull()
            Me(Me.tabletbl_inv_lst.inv_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.inv_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_dateNull()
            Me(Me.tabletbl_inv_lst.inv_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.inv_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_yearNull()
            Me(Me.tabletbl_inv_lst.inv_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_paidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.inv_paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_paidNull()
            Me(Me.tabletbl_inv_lst.inv_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.inv_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_totalNull()
            Me(Me.tabletbl_inv_lst.inv_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_vatNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.inv_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_vatNull()
            Me(Me.tabletbl_inv_lst.inv_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.inv_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_fltNull()
            Me(Me.tabletbl_inv_lst.inv_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvatNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvatNull()
            Me(Me.tabletbl_inv_lst.vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_ttcNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.total_ttcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_ttcNull()
            Me(Me.tabletbl_inv_lst.total_ttcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_inv_lst.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdifferenceNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_lst.differenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdifferenceNull()
            Me(Me.tabletbl_inv_lst.differenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_inv_paidRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_inv_paid As tbl_inv_paidDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_inv_paid = CType(Me.Table,tbl_inv_paidDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv_paid.id_invColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv_paid.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_paid.inv_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_year' in table 'tbl_inv_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_paid.inv_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_paid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_paid.inv_paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_paid' in table 'tbl_inv_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_paid.inv_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_ttc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_paid.total_ttcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_ttc' in table 'tbl_inv_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_paid.total_ttcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_paid.inv_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_nb' in table 'tbl_inv_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_paid.inv_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_paid.inv_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_flt' in table 'tbl_inv_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_paid.inv_fltColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
