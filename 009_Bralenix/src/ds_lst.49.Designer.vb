Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_rptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_qtyNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.dtl_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_qtyNull()
            Me(Me.tabletbl_dtl_rpt.dtl_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.dtl_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_totalNull()
            Me(Me.tabletbl_dtl_rpt.dtl_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_enNull()
            Me(Me.tabletbl_dtl_rpt.cat_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_frNull()
            Me(Me.tabletbl_dtl_rpt.cat_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_csNull()
            Me(Me.tabletbl_dtl_rpt.cat_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_skNull()
            Me(Me.tabletbl_dtl_rpt.cat_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_plNull()
            Me(Me.tabletbl_dtl_rpt.cat_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_huNull()
            Me(Me.tabletbl_dtl_rpt.cat_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_deNull()
            Me(Me.tabletbl_dtl_rpt.cat_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_nlNull()
            Me(Me.tabletbl_dtl_rpt.cat_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_daNull()
            Me(Me.tabletbl_dtl_rpt.cat_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_fiNull()
            Me(Me.tabletbl_dtl_rpt.cat_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_noNull()
            Me(Me.tabletbl_dtl_rpt.cat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_svNull()
            Me(Me.tabletbl_dtl_rpt.cat_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_esNull()
            Me(Me.tabletbl_dtl_rpt.cat_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ptNull()
            Me(Me.tabletbl_dtl_rpt.cat_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_itNull()
            Me(Me.tabletbl_dtl_rpt.cat_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_roNull()
            Me(Me.tabletbl_dtl_rpt.cat_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_slNull()
            Me(Me.tabletbl_dtl_rpt.cat_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_srNull()
            Me(Me.tabletbl_dtl_rpt.cat_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_hrNull()
            Me(Me.tabletbl_dtl_rpt.cat_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ltNull()
            Me(Me.tabletbl_dtl_rpt.cat_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_lvNull()
            Me(Me.tabletbl_dtl_rpt.cat_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_etNull()
            Me(Me.tabletbl_dtl_rpt.cat_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_ruNull()
            Me(Me.tabletbl_dtl_rpt.cat_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_uaNull()
            Me(Me.tabletbl_dtl_rpt.cat_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_bgNull()
            Me(Me.tabletbl_dtl_rpt.cat_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_elNull()
            Me(Me.tabletbl_dtl_rpt.cat_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.cat_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_trNull()
            Me(Me.tabletbl_dtl_rpt.cat_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_enNull()
            Me(Me.tabletbl_dtl_rpt.lng_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_frNull()
            Me(Me.tabletbl_dtl_rpt.lng_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_csNull()
            Me(Me.tabletbl_dtl_rpt.lng_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_skNull()
            Me(Me.tabletbl_dtl_rpt.lng_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_plNull()
            Me(Me.tabletbl_dtl_rpt.lng_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_huNull()
            Me(Me.tabletbl_dtl_rpt.lng_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_deNull()
            Me(Me.tabletbl_dtl_rpt.lng_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_nlNull()
            Me(Me.tabletbl_dtl_rpt.lng_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_daNull()
            Me(Me.tabletbl_dtl_rpt.lng_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_fiNull()
            Me(Me.tabletbl_dtl_rpt.lng_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_noNull()
            Me(Me.tabletbl_dtl_rpt.lng_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_svNull()
            Me(Me.tabletbl_dtl_rpt.lng_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_esNull()
            Me(Me.tabletbl_dtl_rpt.lng_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ptNull()
            Me(Me.tabletbl_dtl_rpt.lng_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_itNull()
            Me(Me.tabletbl_dtl_rpt.lng_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_roNull()
            Me(Me.tabletbl_dtl_rpt.lng_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_slNull()
            Me(Me.tabletbl_dtl_rpt.lng_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_srNull()
            Me(Me.tabletbl_dtl_rpt.lng_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_hrNull()
            Me(Me.tabletbl_dtl_rpt.lng_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ltNull()
            Me(Me.tabletbl_dtl_rpt.lng_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_lvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_lvNull()
            Me(Me.tabletbl_dtl_rpt.lng_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_etNull()
            Me(Me.tabletbl_dtl_rpt.lng_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ruNull()
            Me(Me.tabletbl_dtl_rpt.lng_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_uaNull()
            Me(Me.tabletbl_dtl_rpt.lng_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_bgNull()
            Me(Me.tabletbl_dtl_rpt.lng_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_elNull()
            Me(Me.tabletbl_dtl_rpt.lng_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_trNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_trNull()
            Me(Me.tabletbl_dtl_rpt.lng_trColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_enNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_frNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_csNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_skNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_plNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_huNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_deNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_nlNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_daNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_fiNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_noNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_svNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_t_esNull()
            Me(Me.tabletbl_dtl_rpt.lng_t_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_t_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_rpt.lng_t_ptColumn)
        End Function
        
    End Class
    
End Class
