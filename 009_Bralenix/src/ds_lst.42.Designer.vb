Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_prch_deliveryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_delivery.prch_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_nb' in table 'tbl_prch_delivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_delivery.prch_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_delivery.prch_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_year' in table 'tbl_prch_delivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_delivery.prch_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_due_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_delivery.prch_due_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_due_date' in table 'tbl_prch_delivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_delivery.prch_due_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_done_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_delivery.prch_done_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_done_date' in table 'tbl_prch_delivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_delivery.prch_done_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_delivery.prch_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_total' in table 'tbl_prch_delivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_delivery.prch_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_delivery.prch_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_flt' in table 'tbl_prch_delivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_delivery.prch_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_delivery.prch_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_nbNull()
            Me(Me.tabletbl_prch_delivery.prch_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_delivery.prch_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_yearNull()
            Me(Me.tabletbl_prch_delivery.prch_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_due_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_delivery.prch_due_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_due_dateNull()
            Me(Me.tabletbl_prch_delivery.prch_due_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_done_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_delivery.prch_done_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_done_dateNull()
            Me(Me.tabletbl_prch_delivery.prch_done_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_delivery.prch_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_totalNull()
            Me(Me.tabletbl_prch_delivery.prch_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_delivery.prch_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_fltNull()
            Me(Me.tabletbl_prch_delivery.prch_fltColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_prch_paidRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch_paid As tbl_prch_paidDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch_paid = CType(Me.Table,tbl_prch_paidDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_paid.id_prchColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_paid.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_paid.prch_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_nb' in table 'tbl_prch_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_paid.prch_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_paid.prch_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_year' in table 'tbl_prch_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_paid.prch_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_done_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_paid.prch_done_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_done_date' in table 'tbl_prch_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_paid.prch_done_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_paid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_paid.prch_paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_paid' in table 'tbl_prch_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_paid.prch_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_paid.prch_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_total' in table 'tbl_prch_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_paid.prch_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_paid.prch_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_flt' in table 'tbl_prch_paid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_paid.prch_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_paid.prch_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_nbNull()
            Me(Me.tabletbl_prch_paid.prch_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_paid.prch_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_yearNull()
            Me(Me.tabletbl_prch_paid.prch_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_done_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_paid.prch_done_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_done_dateNull()
            Me(Me.tabletbl_prch_paid.prch_done_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_paidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_paid.prch_paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_paidNull()
            Me(Me.tabletbl_prch_paid.prch_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_paid.prch_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_totalNull()
            Me(Me.tabletbl_prch_paid.prch_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_paid.prch_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_fltNull()
            Me(Me.tabletbl_prch_paid.prch_fltColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_ord_invRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_ord_inv As tbl_ord_invDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ord_inv = CType(Me.Table,tbl_ord_invDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_ord_inv.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_ord_inv.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.id_custColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cust' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_addr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.id_addrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_addr' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.id_addrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_faddr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.id_faddrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_faddr' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.id_faddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.id_invColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_inv' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.ord_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_nb' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.ord_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.ord_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_total' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.ord_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addresse() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.addresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addresse' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.addresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_city() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.addr_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_city' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.addr_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddresse() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.faddresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddresse' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.faddresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_city() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord_inv.faddr_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_city' in table 'tbl_ord_inv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord_inv.faddr_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.id_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_custNull()
            Me(Me.tabletbl_ord_inv.id_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_addrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.id_addrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_addrNull()
            Me(Me.tabletbl_ord_inv.id_addrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_faddrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.id_faddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_faddrNull()
            Me(Me.tabletbl_ord_inv.id_faddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_invNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.id_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_invNull()
            Me(Me.tabletbl_ord_inv.id_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.ord_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_nbNull()
            Me(Me.tabletbl_ord_inv.ord_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_ord_inv.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.ord_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_totalNull()
            Me(Me.tabletbl_ord_inv.ord_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_ord_inv.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddresseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.addresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddresseNull()
            Me(Me.tabletbl_ord_inv.addresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_cityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.addr_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_cityNull()
            Me(Me.tabletbl_ord_inv.addr_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaddresseNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.faddresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaddresseNull()
            Me(Me.tabletbl_ord_inv.faddresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_cityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord_inv.faddr_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_cityNull()
            Me(Me.tabletbl_ord_inv.faddr_cityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_inv_listingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_inv_listing As tbl_inv_listingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_inv_listing = CType(Me.Table,tbl_inv_listingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Return CType(Me(Me.tabletbl_inv_listing.id_invColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_inv_listing.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inv_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_inv_listing.inv_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inv_nb' in table 'tbl_inv_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_inv_listing.inv_nbColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
