Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_cst_rpt_suppDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_dtl_cst_rpt_suppRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Addtbl_dtl_cst_rpt_suppRow( _
                    ByVal id_ord As Integer,  _
                    ByVal id_cat As Integer,  _
                    ByVal id_lng_s As Integer,  _
                    ByVal id_lng_t As Integer,  _
                    ByVal dtl_rate As Decimal,  _
                    ByVal dtl_qty As Decimal,  _
                    ByVal dtl_total As Decimal,  _
                    ByVal cat_en As String,  _
                    ByVal cat_fr As String,  _
                    ByVal cat_cs As String,  _
                    ByVal cat_sk As String,  _
                    ByVal cat_pl As String,  _
                    ByVal cat_hu As String,  _
                    ByVal cat_de As String,  _
                    ByVal cat_nl As String,  _
                    ByVal cat_da As String,  _
                    ByVal cat_fi As String,  _
                    ByVal cat_no As String,  _
                    ByVal cat_sv As String,  _
                    ByVal cat_es As String,  _
                    ByVal cat_pt As String,  _
                    ByVal cat_it As String,  _
                    ByVal cat_ro As String,  _
                    ByVal cat_sl As String,  _
                    ByVal cat_sr As String,  _
                    ByVal cat_hr As String,  _
                    ByVal cat_lt As String,  _
                    ByVal cat_lv As String,  _
                    ByVal cat_et As String,  _
                    ByVal cat_ru As String,  _
                    ByVal cat_ua As String,  _
                    ByVal cat_bg As String,  _
                    ByVal cat_el As String,  _
                    ByVal cat_tr As String,  _
                    ByVal lng_en As String,  _
                    ByVal lng_fr As String,  _
                    ByVal lng_cs As String,  _
                    ByVal lng_sk As String,  _
                    ByVal lng_pl As String,  _
                    ByVal lng_hu As String,  _
                    ByVal lng_de As String,  _
                    ByVal lng_nl As String,  _
                    ByVal lng_da As String,  _
                    ByVal lng_fi As String,  _
                    ByVal lng_no As String,  _
                    ByVal lng_sv As String,  _
                    ByVal lng_es As String,  _
                    ByVal lng_pt As String,  _
                    ByVal lng_it As String,  _
                    ByVal lng_ro As String,  _
                    ByVal lng_sl As String,  _
                    ByVal lng_sr As String,  _
                    ByVal lng_hr As String,  _
                    ByVal lng_lt As String,  _
                    ByVal lng_lv As String,  _
                    ByVal lng_et As String,  _
                    ByVal lng_ru As String,  _
                    ByVal lng_ua As String,  _
                    ByVal lng_bg As String,  _
                    ByVal lng_el As String,  _
                    ByVal lng_tr As String,  _
                    ByVal lng_t_en As String,  _
                    ByVal lng_t_fr As String,  _
                    ByVal lng_t_cs As String,  _
                    ByVal lng_t_sk As String,  _
                    ByVal lng_t_pl As String,  _
                    ByVal lng_t_hu As String,  _
                    ByVal lng_t_de As String,  _
                    ByVal lng_t_nl As String,  _
                    ByVal lng_t_da As String,  _
                    ByVal lng_t_fi As String,  _
                    ByVal lng_t_no As String,  _
                    ByVal lng_t_sv As String,  _
                    ByVal lng_t_es As String,  _
                    ByVal lng_t_pt As String,  _
                    ByVal lng_t_it As String,  _
                    ByVal lng_t_ro As String,  _
                    ByVal lng_t_sl As String,  _
                    ByVal lng_t_sr As String,  _
                    ByVal lng_t_hr As String,  _
                    ByVal lng_t_lt As String,  _
                    ByVal lng_t_lv As String,  _
                    ByVal lng_t_et As String,  _
                    ByVal lng_t_ru As String,  _
                    ByVal lng_t_ua As String,  _
                    ByVal lng_t_bg As String,  _
                    ByVal lng_t_el As String,  _
                    ByVal lng_t_tr As String,  _
                    ByVal id_dtl_cst As Integer,  _
                    ByVal id_prch As Integer,  _
                    ByVal id_supp As Integer,  _
                    ByVal supplier As String) As tbl_dtl_cst_rpt_suppRow
            Dim rowtbl_dtl_cst_rpt_suppRow As tbl_dtl_cst_rpt_suppRow = CType(Me.NewRow,tbl_dtl_cst_rpt_suppRow)
            Dim columnValuesArray() As Object = New Object() {id_ord, id_cat, id_lng_s, id_lng_t, dtl_rate, dtl_qty, dtl_total, cat_en, cat_fr, cat_cs, cat_sk, cat_pl, cat_hu, cat_de, cat_nl, cat_da, cat_fi, cat_no, cat_sv, cat_es, cat_pt, cat_it, cat_ro, cat_sl, cat_sr, cat_hr, cat_lt, cat_lv, cat_et, cat_ru, cat_ua, cat_bg, cat_el, cat_tr, lng_en, lng_fr, lng_cs, lng_sk, lng_pl, lng_hu, lng_de, lng_nl, lng_da, lng_fi, lng_no, lng_sv, lng_es, lng_pt, lng_it, lng_ro, lng_sl, lng_sr, lng_hr, lng_lt, lng_lv, lng_et, lng_ru, lng_ua, lng_bg, lng_el, lng_tr, lng_t_en, lng_t_fr, lng_t_cs, lng_t_sk, lng_t_pl, lng_t_hu, lng_t_de, lng_t_nl, lng_t_da, lng_t_fi, lng_t_no, lng_t_sv, lng_t_es, lng_t_pt, lng_t_it, lng_t_ro, lng_t_sl, lng_t_sr, lng_t_hr, lng_t_lt, lng_t_lv, lng_t_et, lng_t_ru, lng_t_ua, lng_t_bg, lng_t_el, lng_t_tr, id_dtl_cst, id_prch, id_supp, supplier}
            rowtbl_dtl_cst_rpt_suppRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_dtl_cst_rpt_suppRow)
            Return rowtbl_dtl_cst_rpt_suppRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_dtl_cst_rpt_suppDataTable = CType(MyBase.Clone,tbl_dtl_cst_rpt_suppDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_dtl_cst_rpt_suppDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_ord = MyBase.Columns("id_ord")
            Me.columnid_cat = MyBase.Columns("id_cat")
            Me.columnid_lng_s = MyBase.Columns("id_lng_s")
            Me.columnid_lng_t = MyBase.Columns("id_lng_t")
            Me.columndtl_rate = MyBase.Columns("dtl_rate")
            Me.columndtl_qty = MyBase.Columns("dtl_qty")
            Me.columndtl_total = MyBase.Columns("dtl_total")
            Me.columncat_en = MyBase.Columns("cat_en")
            Me.columncat_fr = MyBase.Columns("cat_fr")
            Me.columncat_cs = MyBase.Columns("cat_cs")
            Me.columncat_sk = MyBase.Columns("cat_sk")
            Me.columncat_pl = MyBase.Columns("cat_pl")
            Me.columncat_hu = MyBase.Columns("cat_hu")
            Me.columncat_de = MyBase.Columns("cat_de")
            Me.columncat_nl = MyBase.Columns("cat_nl")
            Me.columncat_da = MyBase.Columns("cat_da")
            Me.columncat_fi = MyBase.Columns("cat_fi")
            Me.columncat_no = MyBase.Columns("cat_no")
            Me.columncat_sv = MyBase.Columns("cat_sv")
            Me.columncat_es = MyBase.Columns("cat_es")
            Me.columncat_pt = MyBase.Columns("cat_pt")
            Me.columncat_it = MyBase.Columns("cat_it")
            Me.columncat_ro = MyBase.Columns("cat_ro")
            Me.columncat_sl = MyBase.Columns("cat_sl")
            Me.columncat_sr = MyBase.Columns("cat_sr")
            Me.columncat_hr = MyBase.Columns("cat_hr")
            Me.columncat_lt = MyBase.Columns("cat_lt")
            Me.columncat_lv = MyBase.Columns("cat_lv")
            Me.columncat_et = MyBase.Columns("cat_et")
            Me.columncat_ru = MyBase.Columns("cat_ru")
            Me.columncat_ua = MyBase.Columns("cat_ua")
            Me.columncat_bg = MyBase.Columns("cat_bg")
            Me.columncat_el = MyBase.Columns("cat_el")
            Me.columncat_tr = MyBase.Columns("cat_tr")
            Me.columnlng_en = MyBase.Columns("lng_en")
            Me.columnlng_fr = MyBase.Columns("lng_fr")
            Me.columnlng_cs = MyBase.Columns("lng_cs")
            Me.columnlng_sk = MyBase.Columns("lng_sk")
            Me.columnlng_pl = MyBase.Columns("lng_pl")
            Me.columnlng_hu = MyBase.Columns("lng_hu")
            Me.columnlng_de = MyBase.Columns("lng_de")
            Me.columnlng_nl = MyBase.Columns("lng_nl")
            Me.columnlng_da = MyBase.Columns("lng_da")
            Me.columnlng_fi = MyBase.Columns("lng_fi")
            Me.columnlng_no = MyBase.Columns("lng_no")
            Me.columnlng_sv = MyBase.Columns("lng_sv")
            Me.columnlng_es = MyBase.Columns("lng_es")
            Me.columnlng_pt = MyBase.Columns("lng_pt")
            Me.columnlng_it = MyBase.Columns("lng_it")
            Me.columnlng_ro = MyBase.Columns("lng_ro")
            Me.columnlng_sl = MyBase.Columns("lng_sl")
            Me.columnlng_sr = MyBase.Columns("lng_sr")
            Me.columnlng_hr = MyBase.Columns("lng_hr")
            Me.columnlng_lt = MyBase.Columns("lng_lt")
            Me.columnlng_lv = MyBase.Columns("lng_lv")
            Me.columnlng_et = MyBase.Columns("lng_et")
            Me.columnlng_ru = MyBase.Columns("lng_ru")
            Me.columnlng_ua = MyBase.Columns("lng_ua")
            Me.columnlng_bg = MyBase.Columns("lng_bg")
            Me.columnlng_el = MyBase.Columns("lng_el")
            Me.columnlng_tr = MyBase.Columns("lng_tr")
            Me.columnlng_t_en = MyBase.Columns("lng_t_en")
            Me.columnlng_t_fr = MyBase.Columns("lng_t_fr")
            Me.columnlng_t_cs = MyBase.Columns("lng_t_cs")
            Me.columnlng_t_sk = MyBase.Columns("lng_t_sk")
            Me.columnlng_t_pl = MyBase.Columns("lng_t_pl")
            Me.columnlng_t_hu = MyBase.Columns("lng_t_hu")
            Me.columnlng_t_de = MyBase.Columns("lng_t_de")
            Me.columnlng_t_nl = MyBase.Columns("lng_t_nl")
            Me.columnlng_t_da = MyBase.Columns("lng_t_da")
            Me.columnlng_t_fi = MyBase.Columns("lng_t_fi")
            Me.columnlng_t_no = MyBase.Columns("lng_t_no")
            Me.columnlng_t_sv = MyBase.Columns("lng_t_sv")
            Me.columnlng_t_es = MyBase.Columns("lng_t_es")
            Me.columnlng_t_pt = MyBase.Columns("lng_t_pt")
            Me.columnlng_t_it = MyBase.Columns("lng_t_it")
            Me.columnlng_t_ro = MyBase.Columns("lng_t_ro")
            Me.columnlng_t_sl = MyBase.Columns("lng_t_sl")
            Me.columnlng_t_sr = MyBase.Columns("lng_t_sr")
            Me.columnlng_t_hr = MyBase.Columns("lng_t_hr")
            Me.columnlng_t_lt = MyBase.Columns("lng_t_lt")
            Me.columnlng_t_lv = MyBase.Columns("lng_t_lv")
            Me.columnlng_t_et = MyBase.Columns("lng_t_et")
            Me.columnlng_t_ru = MyBase.Columns("lng_t_ru")
            Me.columnlng_t_ua = MyBase.Columns("lng_t_ua")
            Me.columnlng_t_bg = MyBase.Columns("lng_t_bg")
            Me.columnlng_t_el = MyBase.Columns("lng_t_el")
            Me.columnlng_t_tr = MyBase.Columns("lng_t_tr")
            Me.columnid_dtl_cst = MyBase.Columns("id_dtl_cst")
            Me.columnid_prch = MyBase.Columns("id_prch")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnsupplier = MyBase.Columns("supplier")
        End Sub
        
    End Class
    
End Class
