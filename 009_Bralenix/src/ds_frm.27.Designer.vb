Option Strict Off
Option Explicit On

Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_srvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_id_slng() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_id_slngColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_id_slng' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_id_slngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_id_tlng() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_id_tlngColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_id_tlng' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_id_tlngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_wordNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_wordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_wordNull()
            Me(Me.tabletbl_srv.srv_wordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_pageNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_pageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_pageNull()
            Me(Me.tabletbl_srv.srv_pageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_proofNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_proofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_proofNull()
            Me(Me.tabletbl_srv.srv_proofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_miniNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_miniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_miniNull()
            Me(Me.tabletbl_srv.srv_miniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_hourNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_hourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_hourNull()
            Me(Me.tabletbl_srv.srv_hourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_dayNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_dayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_dayNull()
            Me(Me.tabletbl_srv.srv_dayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_consNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_consColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_consNull()
            Me(Me.tabletbl_srv.srv_consColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_simNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_simColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_simNull()
            Me(Me.tabletbl_srv.srv_simColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_judgeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_judgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_judgeNull()
            Me(Me.tabletbl_srv.srv_judgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_qltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_qltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_qltNull()
            Me(Me.tabletbl_srv.srv_qltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_noteNull()
            Me(Me.tabletbl_srv.srv_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_id_slngNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_id_slngColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_id_slngNull()
            Me(Me.tabletbl_srv.srv_id_slngColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_id_tlngNull() As Boolean
            Return Me.IsNull(Me.tabletbl_srv.srv_id_tlngColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_id_tlngNull()
            Me(Me.tabletbl_srv.srv_id_tlngColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_ordRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_ord As tbl_ordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ord = CType(Me.Table,tbl_ordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_ord.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_ord.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.id_custColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cust' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cont() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.id_contColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cont' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.id_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_addr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.id_addrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_addr' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.id_addrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_faddr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.id_faddrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_faddr' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.id_faddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_faddr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_faddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_faddr' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_faddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.id_invColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_inv' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_inv_bn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_inv_bnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_inv_bn' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_inv_bnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_nb' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_date' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_project() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_projectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_project' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_projectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_refcust() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_refcustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_refcust' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_refcustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_object() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_objectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_object' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_objectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_due_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_due_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_due_date' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_due_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_done_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_done_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_done_date' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_done_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_costs' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_total' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_note' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_curr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_currColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_curr' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_currColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.ord_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_flt' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.ord_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_est() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ord.id_estColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_est' in table 'tbl_ord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ord.id_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_custNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.id_custColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_custNull()
            Me(Me.tabletbl_ord.id_custColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_contNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.id_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_contNull()
            Me(Me.tabletbl_ord.id_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_addrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.id_addrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_addrNull()
            Me(Me.tabletbl_ord.id_addrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_faddrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.id_faddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_faddrNull()
            Me(Me.tabletbl_ord.id_faddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_faddrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_faddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_faddrNull()
            Me(Me.tabletbl_ord.ord_faddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_invNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.id_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_invNull()
            Me(Me.tabletbl_ord.id_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_inv_bnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_inv_bnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_inv_bnNull()
            Me(Me.tabletbl_ord.ord_inv_bnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_nbNull()
            Me(Me.tabletbl_ord.ord_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_dateNull()
            Me(Me.tabletbl_ord.ord_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_ord.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_projectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_projectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_projectNull()
            Me(Me.tabletbl_ord.ord_projectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_refcustNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_refcustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_refcustNull()
            Me(Me.tabletbl_ord.ord_refcustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_objectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_objectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_objectNull()
            Me(Me.tabletbl_ord.ord_objectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_due_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_due_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_due_dateNull()
            Me(Me.tabletbl_ord.ord_due_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_done_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_done_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_done_dateNull()
            Me(Me.tabletbl_ord.ord_done_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_costsNull()
            Me(Me.tabletbl_ord.ord_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_totalNull()
            Me(Me.tabletbl_ord.ord_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_noteNull()
            Me(Me.tabletbl_ord.ord_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_currNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_currColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_currNull()
            Me(Me.tabletbl_ord.ord_currColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.ord_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_fltNull()
            Me(Me.tabletbl_ord.ord_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_estNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ord.id_estColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_estNull()
            Me(Me.tabletbl_ord.id_estColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_prchRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch As tbl_prchDataTable
        
    End Class
    
End Class
