Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_rpt_invRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_fiNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_noNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_svNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_esNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ptNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_itNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_roNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_slNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_srNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_hrNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ltNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_lvNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_etNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ruNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_uaNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_bgNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_elNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_trNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_enNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_frNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_csNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_skNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_plNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_huNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_deNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_nlNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_daNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_fiNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_noNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_svNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_esNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ptNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_itNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_roNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_slNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_srNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_hrNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ltNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_lvNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_etNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ruNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_uaNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_bgNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_elNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.lng_t_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_trNull()
            Me(Me.tabletbl_dtl_rpt_inv.lng_t_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_invNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.id_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_invNull()
            Me(Me.tabletbl_dtl_rpt_inv.id_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_refcustNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.ord_refcustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_refcustNull()
            Me(Me.tabletbl_dtl_rpt_inv.ord_refcustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt_inv.ord_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_dateNull()
            Me(Me.tabletbl_dtl_rpt_inv.ord_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_prch_supp_addRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch_supp_add As tbl_prch_supp_addDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch_supp_add = CType(Me.Table,tbl_prch_supp_addDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_supp_add.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_supp_add.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_supp_add.id_prchColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_supp_add.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch_supp_add.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch_supp_add.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_supp_add.supplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supplier' in table 'tbl_prch_supp_add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_supp_add.supplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssupplierNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_supp_add.supplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsupplierNull()
            Me(Me.tabletbl_prch_supp_add.supplierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_prch_ord_addRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_prch_ord_add As tbl_prch_ord_addDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch_ord_add = CType(Me.Table,tbl_prch_ord_addDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_ord_add.id_ordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_ord' in table 'tbl_prch_ord_add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_ord_add.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_ord_add.id_prchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_prch' in table 'tbl_prch_ord_add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_ord_add.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_ord_add.id_suppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_supp' in table 'tbl_prch_ord_add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_ord_add.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch_ord_add.ord_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_nb' in table 'tbl_prch_ord_add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch_ord_add.ord_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_ordNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_ord_add.id_ordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_ordNull()
            Me(Me.tabletbl_prch_ord_add.id_ordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_prchNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_ord_add.id_prchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_prchNull()
            Me(Me.tabletbl_prch_ord_add.id_prchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_suppNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_ord_add.id_suppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_suppNull()
            Me(Me.tabletbl_prch_ord_add.id_suppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch_ord_add.ord_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_nbNull()
            Me(Me.tabletbl_prch_ord_add.ord_nbColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_dtl_cst_rptRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_dtl_cst_rpt As tbl_dtl_cst_rptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_dtl_cst_rpt = CType(Me.Table,tbl_dtl_cst_rptDataTable)
        End Sub
        
    End Class
    
End Class
