Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_cst_rpt_suppRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_slNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_srNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_hrNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ltNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_lvNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_etNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ruNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_uaNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_bgNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_elNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.lng_t_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_trNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_dtl_cstNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.id_dtl_cstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_dtl_cstNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.id_dtl_cstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_prchNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.id_prchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_prchNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.id_prchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_suppNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.id_suppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_suppNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.id_suppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssupplierNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.supplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsupplierNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.supplierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_prch_frmRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch_frm As tbl_prch_frmDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch_frm = CType(Me.Table,tbl_prch_frmDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_frm.id_prchColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_frm.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_frm.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_frm.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_frm.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_frm.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prs() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_frm.id_prsColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_frm.id_prsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_nb' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_date' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_year' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_object() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_objectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_object' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_objectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_instr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_instrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_instr' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_instrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_due_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_due_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_due_date' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_due_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_done_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_done_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_done_date' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_done_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_paid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_paid' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_note' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_total' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_cur() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_curColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_cur' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_curColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_rate' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_total_cur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_total_curColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_total_cur' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_total_curColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_cur_issued() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_cur_issuedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_cur_issued' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_cur_issuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.prch_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_flt' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.prch_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_appli_leg() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_frm.id_appli_legColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_frm.id_appli_legColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_frm.supplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supplier' in table 'tbl_prch_frm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_frm.supplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_nbNull()
            Me(Me.tabletbl_prch_frm.prch_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_dateNull()
            Me(Me.tabletbl_prch_frm.prch_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_yearNull()
            Me(Me.tabletbl_prch_frm.prch_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_objectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_objectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_objectNull()
            Me(Me.tabletbl_prch_frm.prch_objectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_instrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_instrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_instrNull()
            Me(Me.tabletbl_prch_frm.prch_instrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_due_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_due_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_due_dateNull()
            Me(Me.tabletbl_prch_frm.prch_due_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_done_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_done_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_done_dateNull()
            Me(Me.tabletbl_prch_frm.prch_done_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_paidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_paidNull()
            Me(Me.tabletbl_prch_frm.prch_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_noteNull()
            Me(Me.tabletbl_prch_frm.prch_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_totalNull()
            Me(Me.tabletbl_prch_frm.prch_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_curNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_curColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_curNull()
            Me(Me.tabletbl_prch_frm.prch_curColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_rateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_rateNull()
            Me(Me.tabletbl_prch_frm.prch_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_total_curNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_total_curColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_total_curNull()
            Me(Me.tabletbl_prch_frm.prch_total_curColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_cur_issuedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_cur_issuedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_cur_issuedNull()
            Me(Me.tabletbl_prch_frm.prch_cur_issuedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.prch_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_fltNull()
            Me(Me.tabletbl_prch_frm.prch_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssupplierNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_frm.supplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsupplierNull()
            Me(Me.tabletbl_prch_frm.supplierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_mail_cust_suppRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_mail_cust_supp As tbl_mail_cust_suppDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_mail_cust_supp = CType(Me.Table,tbl_mail_cust_suppDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_mail_cust_supp.id_custColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cust' in table 'tbl_mail_cust_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_mail_cust_supp.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_mail_cust_supp.id_suppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_supp' in table 'tbl_mail_cust_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_mail_cust_supp.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_mail_cust_supp.mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mail' in table 'tbl_mail_cust_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_mail_cust_supp.mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_mail_cust_supp.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_mail_cust_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_mail_cust_supp.cust_nameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
