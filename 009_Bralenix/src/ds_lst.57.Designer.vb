Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_cst_rptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ruNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_uaNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_bgNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_elNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_trNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_enNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_frNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_csNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_skNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_plNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_huNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_deNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_nlNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_daNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_fiNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_noNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_svNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_esNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ptNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_itNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_roNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_slNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_srNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_hrNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ltNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_lvNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_etNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_ruNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_uaNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_bgNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_elNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.lng_t_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_trNull()
            Me(Me.tabletbl_dtl_cst_rpt.lng_t_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_dtl_cstNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.id_dtl_cstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_dtl_cstNull()
            Me(Me.tabletbl_dtl_cst_rpt.id_dtl_cstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_prchNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.id_prchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_prchNull()
            Me(Me.tabletbl_dtl_cst_rpt.id_prchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_suppNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt.id_suppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_suppNull()
            Me(Me.tabletbl_dtl_cst_rpt.id_suppColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_dtl_cst_rpt_suppRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_dtl_cst_rpt_supp As tbl_dtl_cst_rpt_suppDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_dtl_cst_rpt_supp = CType(Me.Table,tbl_dtl_cst_rpt_suppDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.id_ordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_ord' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.id_catColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_cat' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.id_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_s() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.id_lng_sColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_lng_s' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.id_lng_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_t() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.id_lng_tColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_lng_t' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.id_lng_tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_rate' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_qty' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_total' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_en' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fr' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_cs' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sk' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pl' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hu' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_de' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_nl' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_da' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fi' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.cat_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_no' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.cat_noColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
