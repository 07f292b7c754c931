Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_cst_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_dtl_cst_rptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_ord = New Global.System.Data.DataColumn("id_ord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ord)
            Me.columnid_cat = New Global.System.Data.DataColumn("id_cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cat)
            Me.columnid_lng_s = New Global.System.Data.DataColumn("id_lng_s", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_lng_s)
            Me.columnid_lng_t = New Global.System.Data.DataColumn("id_lng_t", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_lng_t)
            Me.columndtl_rate = New Global.System.Data.DataColumn("dtl_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtl_rate)
            Me.columndtl_qty = New Global.System.Data.DataColumn("dtl_qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtl_qty)
            Me.columndtl_total = New Global.System.Data.DataColumn("dtl_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtl_total)
            Me.columncat_en = New Global.System.Data.DataColumn("cat_en", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_en)
            Me.columncat_fr = New Global.System.Data.DataColumn("cat_fr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_fr)
            Me.columncat_cs = New Global.System.Data.DataColumn("cat_cs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_cs)
            Me.columncat_sk = New Global.System.Data.DataColumn("cat_sk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_sk)
            Me.columncat_pl = New Global.System.Data.DataColumn("cat_pl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_pl)
            Me.columncat_hu = New Global.System.Data.DataColumn("cat_hu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_hu)
            Me.columncat_de = New Global.System.Data.DataColumn("cat_de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_de)
            Me.columncat_nl = New Global.System.Data.DataColumn("cat_nl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_nl)
            Me.columncat_da = New Global.System.Data.DataColumn("cat_da", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_da)
            Me.columncat_fi = New Global.System.Data.DataColumn("cat_fi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_fi)
            Me.columncat_no = New Global.System.Data.DataColumn("cat_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_no)
            Me.columncat_sv = New Global.System.Data.DataColumn("cat_sv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_sv)
            Me.columncat_es = New Global.System.Data.DataColumn("cat_es", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_es)
            Me.columncat_pt = New Global.System.Data.DataColumn("cat_pt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_pt)
            Me.columncat_it = New Global.System.Data.DataColumn("cat_it", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_it)
            Me.columncat_ro = New Global.System.Data.DataColumn("cat_ro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_ro)
            Me.columncat_sl = New Global.System.Data.DataColumn("cat_sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_sl)
            Me.columncat_sr = New Global.System.Data.DataColumn("cat_sr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_sr)
            Me.columncat_hr = New Global.System.Data.DataColumn("cat_hr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_hr)
            Me.columncat_lt = New Global.System.Data.DataColumn("cat_lt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_lt)
            Me.columncat_lv = New Global.System.Data.DataColumn("cat_lv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_lv)
            Me.columncat_et = New Global.System.Data.DataColumn("cat_et", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_et)
            Me.columncat_ru = New Global.System.Data.DataColumn("cat_ru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_ru)
            Me.columncat_ua = New Global.System.Data.DataColumn("cat_ua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_ua)
            Me.columncat_bg = New Global.System.Data.DataColumn("cat_bg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_bg)
            Me.columncat_el = New Global.System.Data.DataColumn("cat_el", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_el)
            Me.columncat_tr = New Global.System.Data.DataColumn("cat_tr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_tr)
            Me.columnlng_en = New Global.System.Data.DataColumn("lng_en", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_en)
            Me.columnlng_fr = New Global.System.Data.DataColumn("lng_fr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_fr)
            Me.columnlng_cs = New Global.System.Data.DataColumn("lng_cs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_cs)
            Me.columnlng_sk = New Global.System.Data.DataColumn("lng_sk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_sk)
            Me.columnlng_pl = New Global.System.Data.DataColumn("lng_pl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_pl)
            Me.columnlng_hu = New Global.System.Data.DataColumn("lng_hu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_hu)
            Me.columnlng_de = New Global.System.Data.DataColumn("lng_de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_de)
            Me.columnlng_nl = New Global.System.Data.DataColumn("lng_nl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_nl)
            Me.columnlng_da = New Global.System.Data.DataColumn("lng_da", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_da)
            Me.columnlng_fi = New Global.System.Data.DataColumn("lng_fi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_fi)
            Me.columnlng_no = New Global.System.Data.DataColumn("lng_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_no)
            Me.columnlng_sv = New Global.System.Data.DataColumn("lng_sv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_sv)
            Me.columnlng_es = New Global.System.Data.DataColumn("lng_es", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_es)
            Me.columnlng_pt = New Global.System.Data.DataColumn("lng_pt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_pt)
            Me.columnlng_it = New Global.System.Data.DataColumn("lng_it", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_it)
            Me.columnlng_ro = New Global.System.Data.DataColumn("lng_ro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_ro)
            Me.columnlng_sl = New Global.System.Data.DataColumn("lng_sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_sl)
            Me.columnlng_sr = New Global.System.Data.DataColumn("lng_sr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_sr)
            Me.columnlng_hr = New Global.System.Data.DataColumn("lng_hr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_hr)
            Me.columnlng_lt = New Global.System.Data.DataColumn("lng_lt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_lt)
            Me.columnlng_lv = New Global.System.Data.DataColumn("lng_lv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_lv)
            Me.columnlng_et = New Global.System.Data.DataColumn("lng_et", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_et)
            Me.columnlng_ru = New Global.System.Data.DataColumn("lng_ru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_ru)
            Me.columnlng_ua = New Global.System.Data.DataColumn("lng_ua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_ua)
            Me.columnlng_bg = New Global.System.Data.DataColumn("lng_bg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_bg)
            Me.columnlng_el = New Global.System.Data.DataColumn("lng_el", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_el)
            Me.columnlng_tr = New Global.System.Data.DataColumn("lng_tr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_tr)
            Me.columnlng_t_en = New Global.System.Data.DataColumn("lng_t_en", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_en)
            Me.columnlng_t_fr = New Global.System.Data.DataColumn("lng_t_fr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_fr)
            Me.columnlng_t_cs = New Global.System.Data.DataColumn("lng_t_cs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_cs)
            Me.columnlng_t_sk = New Global.System.Data.DataColumn("lng_t_sk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_sk)
            Me.columnlng_t_pl = New Global.System.Data.DataColumn("lng_t_pl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_pl)
            Me.columnlng_t_hu = New Global.System.Data.DataColumn("lng_t_hu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_hu)
            Me.columnlng_t_de = New Global.System.Data.DataColumn("lng_t_de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_de)
            Me.columnlng_t_nl = New Global.System.Data.DataColumn("lng_t_nl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_nl)
            Me.columnlng_t_da = New Global.System.Data.DataColumn("lng_t_da", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_da)
            Me.columnlng_t_fi = New Global.System.Data.DataColumn("lng_t_fi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_fi)
            Me.columnlng_t_no = New Global.System.Data.DataColumn("lng_t_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_no)
            Me.columnlng_t_sv = New Global.System.Data.DataColumn("lng_t_sv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_sv)
            Me.columnlng_t_es = New Global.System.Data.DataColumn("lng_t_es", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_es)
            Me.columnlng_t_pt = New Global.System.Data.DataColumn("lng_t_pt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_pt)
            Me.columnlng_t_it = New Global.System.Data.DataColumn("lng_t_it", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_it)
            Me.columnlng_t_ro = New Global.System.Data.DataColumn("lng_t_ro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_ro)
            Me.columnlng_t_sl = New Global.System.Data.DataColumn("lng_t_sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_sl)
            Me.columnlng_t_sr = New Global.System.Data.DataColumn("lng_t_sr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_sr)
            Me.columnlng_t_hr = New Global.System.Data.DataColumn("lng_t_hr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_hr)
            Me.columnlng_t_lt = New Global.System.Data.DataColumn("lng_t_lt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_lt)
            Me.columnlng_t_lv = New Global.System.Data.DataColumn("lng_t_lv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_lv)
            Me.columnlng_t_et = New Global.System.Data.DataColumn("lng_t_et", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_et)
            Me.columnlng_t_ru = New Global.System.Data.DataColumn("lng_t_ru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_ru)
            Me.columnlng_t_ua = New Global.System.Data.DataColumn("lng_t_ua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_ua)
            Me.columnlng_t_bg = New Global.System.Data.DataColumn("lng_t_bg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_bg)
            Me.columnlng_t_el = New Global.System.Data.DataColumn("lng_t_el", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_el)
            Me.columnlng_t_tr = New Global.System.Data.DataColumn("lng_t_tr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_t_tr)
            Me.columnid_dtl_cst = New Global.System.Data.DataColumn("id_dtl_cst", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_dtl_cst)
            Me.columnid_prch = New Global.System.Data.DataColumn("id_prch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prch)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnid_ord.DefaultValue = CType(0, Integer)
            Me.columnid_cat.DefaultValue = CType(0, Integer)
            Me.columnid_lng_s.DefaultValue = CType(0, Integer)
            Me.columnid_lng_t.DefaultValue = CType(0, Integer)
            Me.columndtl_rate.DefaultValue = CType(0.0!, Decimal)
            Me.columndtl_qty.DefaultValue = CType(0.0!, Decimal)
            Me.columndtl_total.DefaultValue = CType(0.0!, Decimal)
            Me.columncat_en.ReadOnly = true
            Me.columncat_en.DefaultValue = "" 
            Me.columncat_en.MaxLength = 30
            Me.columncat_fr.ReadOnly = true
            Me.columncat_fr.DefaultValue = "" 
            Me.columncat_fr.MaxLength = 30
            Me.columncat_cs.ReadOnly = true
            Me.columncat_cs.DefaultValue = "" 
            Me.columncat_cs.MaxLength = 30
            Me.columncat_sk.ReadOnly = true
            Me.columncat_sk.DefaultValue = "" 
            Me.columncat_sk.MaxLength = 30
            Me.columncat_pl.ReadOnly = true
            Me.columncat_pl.DefaultValue = "" 
            Me.columncat_pl.MaxLength = 30
            Me.columncat_hu.ReadOnly = true
            Me.columncat_hu.DefaultValue = "" 
            Me.columncat_hu.MaxLength = 30
            Me.columncat_de.ReadOnly = true
            Me.columncat_de.DefaultValue = "" 
            Me.columncat_de.MaxLength = 30
            Me.columncat_nl.ReadOnly = true
            Me.columncat_nl.DefaultValue = "" 
            Me.columncat_nl.MaxLength = 30
            Me.columncat_da.ReadOnly = true
            Me.columncat_da.DefaultValue = "" 
            Me.columncat_da.MaxLength = 30
            Me.columncat_fi.ReadOnly = true
            Me.columncat_fi.DefaultValue = "" 
            Me.columncat_fi.MaxLength = 30
            Me.columncat_no.ReadOnly = true
            Me.columncat_no.DefaultValue = "" 
            Me.columncat_no.MaxLength = 30
            Me.columncat_sv.ReadOnly = true
            Me.columncat_sv.DefaultValue = "" 
            Me.columncat_sv.MaxLength = 30
            Me.columncat_es.ReadOnly = true
            Me.columncat_es.DefaultValue = "" 
            Me.columncat_es.MaxLength = 30
            Me.columncat_pt.ReadOnly = true
            Me.columncat_pt.DefaultValue = "" 
            Me.columncat_pt.MaxLength = 30
            Me.columncat_it.ReadOnly = true
            Me.columncat_it.DefaultValue = "" 
            Me.columncat_it.MaxLength = 30
            Me.columncat_ro.ReadOnly = true
            Me.columncat_ro.DefaultValue = "" 
            Me.columncat_ro.MaxLength = 30
            Me.columncat_sl.ReadOnly = true
            Me.columncat_sl.DefaultValue = "" 
            Me.columncat_sl.MaxLength = 30
            Me.columncat_sr.ReadOnly = true
            Me.columncat_sr.DefaultValue = "" 
            Me.columncat_sr.MaxLength = 30
            Me.columncat_hr.ReadOnly = true
            Me.columncat_hr.DefaultValue = "" 
            Me.columncat_hr.MaxLength = 30
            Me.columncat_lt.ReadOnly = true
            Me.columncat_lt.DefaultValue = "" 
            Me.columncat_lt.MaxLength = 30
            Me.columncat_lv.ReadOnly = true
            Me.columncat_lv.DefaultValue = "" 
            Me.columncat_lv.MaxLength = 30
            Me.columncat_et.ReadOnly = true
            Me.columncat_et.DefaultValue = "" 
            Me.columncat_et.MaxLength = 30
            Me.columncat_ru.ReadOnly = true
            Me.columncat_ru.DefaultValue = "" 
            Me.columncat_ru.MaxLength = 30
            Me.columncat_ua.ReadOnly = true
            Me.columncat_ua.DefaultValue = "" 
            Me.columncat_ua.MaxLength = 30
            Me.columncat_bg.ReadOnly = true
            Me.columncat_bg.DefaultValue = "" 
            Me.columncat_bg.MaxLength = 30
            Me.columncat_el.ReadOnly = true
            Me.columncat_el.DefaultValue = "" 
            Me.columncat_el.MaxLength = 30
            Me.columncat_tr.ReadOnly = true
            Me.columncat_tr.DefaultValue = "" 
            Me.columncat_tr.MaxLength = 30
            Me.columnlng_en.ReadOnly = true
            Me.columnlng_en.DefaultValue = "" 
            Me.columnlng_en.MaxLength = 30
            Me.columnlng_fr.ReadOnly = true
            Me.columnlng_fr.DefaultValue = "" 
            Me.columnlng_fr.MaxLength = 30
            Me.columnlng_cs.ReadOnly = true
            Me.columnlng_cs.DefaultValue = "" 
            Me.columnlng_cs.MaxLength = 30
            Me.columnlng_sk.ReadOnly = true
            Me.columnlng_sk.DefaultValue = "" 
            Me.columnlng_sk.MaxLength = 30
            Me.columnlng_pl.ReadOnly = true
            Me.columnlng_pl.DefaultValue = "" 
            Me.columnlng_pl.MaxLength = 30
            Me.columnlng_hu.ReadOnly = true
            Me.columnlng_hu.DefaultValue = "" 
            Me.columnlng_hu.MaxLength = 30
            Me.columnlng_de.ReadOnly = true
            Me.columnlng_de.DefaultValue = "" 
            Me.columnlng_de.MaxLength = 30
            Me.columnlng_nl.ReadOnly = true
            Me.columnlng_nl.DefaultValue = "" 
            Me.columnlng_nl.MaxLength = 30
            Me.columnlng_da.ReadOnly = true
            Me.columnlng_da.DefaultValue = "" 
            Me.columnlng_da.MaxLength = 30
            Me.columnlng_fi.ReadOnly = true
            Me.columnlng_fi.DefaultValue = "" 
            Me.columnlng_fi.MaxLength = 30
            Me.columnlng_no.ReadOnly = true
            Me.columnlng_no.DefaultValue = "" 
            Me.columnlng_no.MaxLength = 30
            Me.columnlng_sv.ReadOnly = true
            Me.columnlng_sv.DefaultValue = "" 
            Me.columnlng_sv.MaxLength = 30
            Me.columnlng_es.ReadOnly = true
            Me.columnlng_es.DefaultValue = "" 
            Me.columnlng_es.MaxLength = 30
            Me.columnlng_pt.ReadOnly = true
            Me.columnlng_pt.DefaultValue = "" 
            Me.columnlng_pt.MaxLength = 30
            Me.columnlng_it.ReadOnly = true
            Me.columnlng_it.DefaultValue = "" 
            Me.columnlng_it.MaxLength = 30
            Me.columnlng_ro.ReadOnly = true
            Me.columnlng_ro.DefaultValue = "" 
            Me.columnlng_ro.MaxLength = 30
            Me.columnlng_sl.ReadOnly = true
            Me.columnlng_sl.DefaultValue = "" 
            Me.columnlng_sl.MaxLength = 30
            Me.columnlng_sr.ReadOnly = true
            Me.columnlng_sr.DefaultValue = "" 
            Me.columnlng_sr.MaxLength = 30
            Me.columnlng_hr.ReadOnly = true
            Me.columnlng_hr.DefaultValue = "" 
            Me.columnlng_hr.MaxLength = 30
            Me.columnlng_lt.ReadOnly = true
            Me.columnlng_lt.DefaultValue = "" 
            Me.columnlng_lt.MaxLength = 30
            Me.columnlng_lv.ReadOnly = true
            Me.columnlng_lv.DefaultValue = "" 
            Me.columnlng_lv.MaxLength = 30
            Me.columnlng_et.ReadOnly = true
            Me.columnlng_et.DefaultValue = "" 
            Me.columnlng_et.MaxLength = 30
            Me.columnlng_ru.ReadOnly = true
            Me.columnlng_ru.DefaultValue = "" 
            Me.columnlng_ru.MaxLength = 30
            Me.columnlng_ua.ReadOnly = true
            Me.columnlng_ua.DefaultValue = "" 
            Me.columnlng_ua.MaxLength = 30
            Me.columnlng_bg.ReadOnly = true
            Me.columnlng_bg.DefaultValue = "" 
            Me.columnlng_bg.MaxLength = 30
            Me.columnlng_el.ReadOnly = true
            Me.columnlng_el.DefaultValue = "" 
            Me.columnlng_el.MaxLength = 30
            Me.columnlng_tr.ReadOnly = true
            Me.columnlng_tr.DefaultValue = "" 
            Me.columnlng_tr.MaxLength = 30
            Me.columnlng_t_en.ReadOnly = true
            Me.columnlng_t_en.DefaultValue = "" 
            Me.columnlng_t_en.MaxLength = 30
            Me.columnlng_t_fr.ReadOnly = true
            Me.columnlng_t_fr.DefaultValue = "" 
            Me.columnlng_t_fr.MaxLength = 30
            Me.columnlng_t_cs.ReadOnly = true
            Me.columnlng_t_cs.DefaultValue = "" 
            Me.columnlng_t_cs.MaxLength = 30
            Me.columnlng_t_sk.ReadOnly = true
            Me.columnlng_t_sk.DefaultValue = "" 
            Me.columnlng_t_sk.MaxLength = 30
            Me.columnlng_t_pl.ReadOnly = true
            Me.columnlng_t_pl.DefaultValue = "" 
            Me.columnlng_t_pl.MaxLength = 30
            Me.columnlng_t_hu.ReadOnly = true
            Me.columnlng_t_hu.DefaultValue = "" 
            Me.columnlng_t_hu.MaxLength = 30
            Me.columnlng_t_de.ReadOnly = true
            Me.columnlng_t_de.DefaultValue = "" 
            Me.columnlng_t_de.MaxLength = 30
            Me.columnlng_t_nl.ReadOnly = true
            Me.columnlng_t_nl.DefaultValue = "" 
            Me.columnlng_t_nl.MaxLength = 30
            Me.columnlng_t_da.ReadOnly = true
            Me.columnlng_t_da.DefaultValue = "" 
            Me.columnlng_t_da.MaxLength = 30
            Me.columnlng_t_fi.ReadOnly = true
            Me.columnlng_t_fi.DefaultValue = "" 
            Me.columnlng_t_fi.MaxLength = 30
            Me.columnlng_t_no.ReadOnly = true
            Me.columnlng_t_no.DefaultValue = "" 
            Me.columnlng_t_no.MaxLength = 30
            Me.columnlng_t_sv.ReadOnly = true
            Me.columnlng_t_sv.DefaultValue = "" 
            Me.columnlng_t_sv.MaxLength = 30
            Me.columnlng_t_es.ReadOnly = true
            Me.columnlng_t_es.DefaultValue = "" 
            Me.columnlng_t_es.MaxLength = 30
            Me.columnlng_t_pt.ReadOnly = true
            Me.columnlng_t_pt.DefaultValue = "" 
            Me.columnlng_t_pt.MaxLength = 30
            Me.columnlng_t_it.ReadOnly = true
            Me.columnlng_t_it.DefaultValue = "" 
            Me.columnlng_t_it.MaxLength = 30
            Me.columnlng_t_ro.ReadOnly = true
            Me.columnlng_t_ro.DefaultValue = "" 
            Me.columnlng_t_ro.MaxLength = 30
            Me.columnlng_t_sl.ReadOnly = true
            Me.columnlng_t_sl.DefaultValue = "" 
            Me.columnlng_t_sl.MaxLength = 30
            Me.columnlng_t_sr.ReadOnly = true
            Me.columnlng_t_sr.DefaultValue = "" 
            Me.columnlng_t_sr.MaxLength = 30
            Me.columnlng_t_hr.ReadOnly = true
            Me.columnlng_t_hr.DefaultValue = "" 
            Me.columnlng_t_hr.MaxLength = 30
            Me.columnlng_t_lt.ReadOnly = true
            Me.columnlng_t_lt.DefaultValue = "" 
            Me.columnlng_t_lt.MaxLength = 30
            Me.columnlng_t_lv.ReadOnly = true
            Me.columnlng_t_lv.DefaultValue = "" 
            Me.columnlng_t_lv.MaxLength = 30
            Me.columnlng_t_et.ReadOnly = true
            Me.columnlng_t_et.DefaultValue = "" 
            Me.columnlng_t_et.MaxLength = 30
            Me.columnlng_t_ru.ReadOnly = true
            Me.columnlng_t_ru.DefaultValue = "" 
            Me.columnlng_t_ru.MaxLength = 30
            Me.columnlng_t_ua.ReadOnly = true
            Me.columnlng_t_ua.DefaultValue = "" 
            Me.columnlng_t_ua.MaxLength = 30
            Me.columnlng_t_bg.ReadOnly = true
            Me.columnlng_t_bg.DefaultValue = "" 
            Me.columnlng_t_bg.MaxLength = 30
            Me.columnlng_t_el.ReadOnly = true
            Me.columnlng_t_el.DefaultValue = "" 
            Me.columnlng_t_el.MaxLength = 30
            Me.columnlng_t_tr.ReadOnly = true
            Me.columnlng_t_tr.DefaultValue = "" 
            Me.columnlng_t_tr.MaxLength = 30
            Me.columnid_dtl_cst.ReadOnly = true
            Me.columnid_dtl_cst.DefaultValue = CType(0, Integer)
            Me.columnid_prch.ReadOnly = true
            Me.columnid_prch.DefaultValue = CType(0, Integer)
            Me.columnid_supp.ReadOnly = true
            Me.columnid_supp.DefaultValue = CType(0, Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_dtl_cst_rptRow() As tbl_dtl_cst_rptRow
            Return CType(Me.NewRow,tbl_dtl_cst_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_dtl_cst_rptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_dtl_cst_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_dtl_cst_rptRowChanged(Me, New tbl_dtl_cst_rptRowChangeEvent(CType(e.Row,tbl_dtl_cst_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_dtl_cst_rptRowChanging(Me, New tbl_dtl_cst_rptRowChangeEvent(CType(e.Row,tbl_dtl_cst_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_dtl_cst_rptRowDeleted(Me, New tbl_dtl_cst_rptRowChangeEvent(CType(e.Row,tbl_dtl_cst_rptRow), e.Action))
        End Sub
        
    End Class
    
End Class
