Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_inv_paidRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_paid.inv_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_date' in table 'tbl_inv_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_paid.inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_paid.inv_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_yearNull()
            Me(Me.tabletbl_inv_paid.inv_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_paidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_paid.inv_paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_paidNull()
            Me(Me.tabletbl_inv_paid.inv_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_ttcNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_paid.total_ttcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_ttcNull()
            Me(Me.tabletbl_inv_paid.total_ttcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_paid.inv_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_nbNull()
            Me(Me.tabletbl_inv_paid.inv_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_paid.inv_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_fltNull()
            Me(Me.tabletbl_inv_paid.inv_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinv_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_inv_paid.inv_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinv_dateNull()
            Me(Me.tabletbl_inv_paid.inv_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_vat_dclr_qRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_vat_dclr_q As tbl_vat_dclr_qDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_vat_dclr_q = CType(Me.Table,tbl_vat_dclr_qDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_period() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_dclr_q.vat_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_period' in table 'tbl_vat_dclr_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_dclr_q.vat_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_dclr_q.vat_baseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_base' in table 'tbl_vat_dclr_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_dclr_q.vat_baseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_dclr_q.vat_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_year' in table 'tbl_vat_dclr_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_dclr_q.vat_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_rate() As Decimal
            Get
                Return CType(Me(Me.tabletbl_vat_dclr_q.vat_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletbl_vat_dclr_q.vat_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_periodNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_dclr_q.vat_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_periodNull()
            Me(Me.tabletbl_vat_dclr_q.vat_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_baseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_dclr_q.vat_baseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_baseNull()
            Me(Me.tabletbl_vat_dclr_q.vat_baseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_dclr_q.vat_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_yearNull()
            Me(Me.tabletbl_vat_dclr_q.vat_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_vat_dclr_mRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_vat_dclr_m As tbl_vat_dclr_mDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_vat_dclr_m = CType(Me.Table,tbl_vat_dclr_mDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_dclr_m.vat_baseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_base' in table 'tbl_vat_dclr_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_dclr_m.vat_baseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_dclr_m.vat_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_year' in table 'tbl_vat_dclr_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_dclr_m.vat_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_rate() As Decimal
            Get
                Return CType(Me(Me.tabletbl_vat_dclr_m.vat_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletbl_vat_dclr_m.vat_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vat_period() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_vat_dclr_m.vat_periodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat_period' in table 'tbl_vat_dclr_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_vat_dclr_m.vat_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_baseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_dclr_m.vat_baseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_baseNull()
            Me(Me.tabletbl_vat_dclr_m.vat_baseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_dclr_m.vat_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_yearNull()
            Me(Me.tabletbl_vat_dclr_m.vat_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvat_periodNull() As Boolean
            Return Me.IsNull(Me.tabletbl_vat_dclr_m.vat_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvat_periodNull()
            Me(Me.tabletbl_vat_dclr_m.vat_periodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_est_listingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_est_listing As tbl_est_listingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_est_listing = CType(Me.Table,tbl_est_listingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_est() As Integer
            Get
                Return CType(Me(Me.tabletbl_est_listing.id_estColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_est_listing.id_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_listing.est_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_nb' in table 'tbl_est_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_listing.est_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_listing.est_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_year' in table 'tbl_est_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_listing.est_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_listing.est_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_nbNull()
            Me(Me.tabletbl_est_listing.est_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_listing.est_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_yearNull()
            Me(Me.tabletbl_est_listing.est_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_est_yearRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_est_year As tbl_est_yearDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_est_year = CType(Me.Table,tbl_est_yearDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_year.est_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_year' in table 'tbl_est_year' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_year.est_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_year.est_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_yearNull()
            Me(Me.tabletbl_est_year.est_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_est_lstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_est_lst As tbl_est_lstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_est_lst = CType(Me.Table,tbl_est_lstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_est() As Integer
            Get
                Return CType(Me(Me.tabletbl_est_lst.id_estColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_est_lst.id_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.est_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_nb' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.est_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.est_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_date' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.est_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.est_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_year' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.est_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.est_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_total' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.est_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_cust_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.est_cust_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_cust_type' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.est_cust_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_cust() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.est_custColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_cust' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.est_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.est_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_cont' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.est_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.ord_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_nb' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.ord_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est_lst.id_ordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_ord' in table 'tbl_est_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est_lst.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.est_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_nbNull()
            Me(Me.tabletbl_est_lst.est_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.est_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_dateNull()
            Me(Me.tabletbl_est_lst.est_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.est_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_yearNull()
            Me(Me.tabletbl_est_lst.est_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.est_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_totalNull()
            Me(Me.tabletbl_est_lst.est_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_cust_typeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.est_cust_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_cust_typeNull()
            Me(Me.tabletbl_est_lst.est_cust_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.est_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_custNull()
            Me(Me.tabletbl_est_lst.est_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_contNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.est_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_contNull()
            Me(Me.tabletbl_est_lst.est_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.ord_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_nbNull()
            Me(Me.tabletbl_est_lst.ord_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_ordNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est_lst.id_ordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_ordNull()
            Me(Me.tabletbl_est_lst.id_ordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_cust_lstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_cust_lst As tbl_cust_lstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_cust_lst = CType(Me.Table,tbl_cust_lstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_cust_lst.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cust_lst.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_reg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_lst.cust_regColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_reg' in table 'tbl_cust_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_lst.cust_regColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_lst.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_cust_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_lst.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_web() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_lst.cust_webColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_web' in table 'tbl_cust_lst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_lst.cust_webColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
