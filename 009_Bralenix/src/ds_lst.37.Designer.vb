Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_srv_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_srv_rptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnsrv_id_slng = New Global.System.Data.DataColumn("srv_id_slng", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_id_slng)
            Me.columnsrv_id_tlng = New Global.System.Data.DataColumn("srv_id_tlng", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_id_tlng)
            Me.columnid_srv = New Global.System.Data.DataColumn("id_srv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_srv)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnsrv_word = New Global.System.Data.DataColumn("srv_word", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_word)
            Me.columnsrv_page = New Global.System.Data.DataColumn("srv_page", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_page)
            Me.columnsrv_proof = New Global.System.Data.DataColumn("srv_proof", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_proof)
            Me.columnsrv_mini = New Global.System.Data.DataColumn("srv_mini", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_mini)
            Me.columnsrv_hour = New Global.System.Data.DataColumn("srv_hour", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_hour)
            Me.columnsrv_day = New Global.System.Data.DataColumn("srv_day", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_day)
            Me.columnsrv_cons = New Global.System.Data.DataColumn("srv_cons", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_cons)
            Me.columnsrv_sim = New Global.System.Data.DataColumn("srv_sim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_sim)
            Me.columnsrv_judge = New Global.System.Data.DataColumn("srv_judge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_judge)
            Me.columnsrv_qlt = New Global.System.Data.DataColumn("srv_qlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_qlt)
            Me.columnsrv_note = New Global.System.Data.DataColumn("srv_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_note)
            Me.columnlng_en.ReadOnly = true
            Me.columnlng_en.DefaultValue = CType("", String)
            Me.columnlng_en.MaxLength = 30
            Me.columnlng_fr.ReadOnly = true
            Me.columnlng_fr.DefaultValue = CType("", String)
            Me.columnlng_fr.MaxLength = 30
            Me.columnlng_cs.ReadOnly = true
            Me.columnlng_cs.DefaultValue = CType("", String)
            Me.columnlng_cs.MaxLength = 30
            Me.columnlng_sk.ReadOnly = true
            Me.columnlng_sk.DefaultValue = CType("", String)
            Me.columnlng_sk.MaxLength = 30
            Me.columnlng_pl.ReadOnly = true
            Me.columnlng_pl.DefaultValue = CType("", String)
            Me.columnlng_pl.MaxLength = 30
            Me.columnlng_hu.ReadOnly = true
            Me.columnlng_hu.DefaultValue = CType("", String)
            Me.columnlng_hu.MaxLength = 30
            Me.columnlng_de.ReadOnly = true
            Me.columnlng_de.DefaultValue = CType("", String)
            Me.columnlng_de.MaxLength = 30
            Me.columnlng_nl.ReadOnly = true
            Me.columnlng_nl.DefaultValue = CType("", String)
            Me.columnlng_nl.MaxLength = 30
            Me.columnlng_da.ReadOnly = true
            Me.columnlng_da.DefaultValue = CType("", String)
            Me.columnlng_da.MaxLength = 30
            Me.columnlng_fi.ReadOnly = true
            Me.columnlng_fi.DefaultValue = CType("", String)
            Me.columnlng_fi.MaxLength = 30
            Me.columnlng_no.ReadOnly = true
            Me.columnlng_no.DefaultValue = CType("", String)
            Me.columnlng_no.MaxLength = 30
            Me.columnlng_sv.ReadOnly = true
            Me.columnlng_sv.DefaultValue = CType("", String)
            Me.columnlng_sv.MaxLength = 30
            Me.columnlng_es.ReadOnly = true
            Me.columnlng_es.DefaultValue = CType("", String)
            Me.columnlng_es.MaxLength = 30
            Me.columnlng_pt.ReadOnly = true
            Me.columnlng_pt.DefaultValue = CType("", String)
            Me.columnlng_pt.MaxLength = 30
            Me.columnlng_it.ReadOnly = true
            Me.columnlng_it.DefaultValue = CType("", String)
            Me.columnlng_it.MaxLength = 30
            Me.columnlng_ro.ReadOnly = true
            Me.columnlng_ro.DefaultValue = CType("", String)
            Me.columnlng_ro.MaxLength = 30
            Me.columnlng_sl.ReadOnly = true
            Me.columnlng_sl.DefaultValue = CType("", String)
            Me.columnlng_sl.MaxLength = 30
            Me.columnlng_sr.ReadOnly = true
            Me.columnlng_sr.DefaultValue = CType("", String)
            Me.columnlng_sr.MaxLength = 30
            Me.columnlng_hr.ReadOnly = true
            Me.columnlng_hr.DefaultValue = CType("", String)
            Me.columnlng_hr.MaxLength = 30
            Me.columnlng_lt.ReadOnly = true
            Me.columnlng_lt.DefaultValue = CType("", String)
            Me.columnlng_lt.MaxLength = 30
            Me.columnlng_lv.ReadOnly = true
            Me.columnlng_lv.DefaultValue = CType("", String)
            Me.columnlng_lv.MaxLength = 30
            Me.columnlng_et.ReadOnly = true
            Me.columnlng_et.DefaultValue = CType("", String)
            Me.columnlng_et.MaxLength = 30
            Me.columnlng_ru.ReadOnly = true
            Me.columnlng_ru.DefaultValue = CType("", String)
            Me.columnlng_ru.MaxLength = 30
            Me.columnlng_ua.ReadOnly = true
            Me.columnlng_ua.DefaultValue = CType("", String)
            Me.columnlng_ua.MaxLength = 30
            Me.columnlng_bg.ReadOnly = true
            Me.columnlng_bg.DefaultValue = CType("", String)
            Me.columnlng_bg.MaxLength = 30
            Me.columnlng_el.ReadOnly = true
            Me.columnlng_el.DefaultValue = CType("", String)
            Me.columnlng_el.MaxLength = 30
            Me.columnlng_tr.ReadOnly = true
            Me.columnlng_tr.DefaultValue = CType("", String)
            Me.columnlng_tr.MaxLength = 30
            Me.columnlng_t_en.ReadOnly = true
            Me.columnlng_t_en.DefaultValue = CType("", String)
            Me.columnlng_t_en.MaxLength = 30
            Me.columnlng_t_fr.ReadOnly = true
            Me.columnlng_t_fr.DefaultValue = CType("", String)
            Me.columnlng_t_fr.MaxLength = 30
            Me.columnlng_t_cs.ReadOnly = true
            Me.columnlng_t_cs.DefaultValue = CType("", String)
            Me.columnlng_t_cs.MaxLength = 30
            Me.columnlng_t_sk.ReadOnly = true
            Me.columnlng_t_sk.DefaultValue = CType("", String)
            Me.columnlng_t_sk.MaxLength = 30
            Me.columnlng_t_pl.ReadOnly = true
            Me.columnlng_t_pl.DefaultValue = CType("", String)
            Me.columnlng_t_pl.MaxLength = 30
            Me.columnlng_t_hu.ReadOnly = true
            Me.columnlng_t_hu.DefaultValue = CType("", String)
            Me.columnlng_t_hu.MaxLength = 30
            Me.columnlng_t_de.ReadOnly = true
            Me.columnlng_t_de.DefaultValue = CType("", String)
            Me.columnlng_t_de.MaxLength = 30
            Me.columnlng_t_nl.ReadOnly = true
            Me.columnlng_t_nl.DefaultValue = CType("", String)
            Me.columnlng_t_nl.MaxLength = 30
            Me.columnlng_t_da.ReadOnly = true
            Me.columnlng_t_da.DefaultValue = CType("", String)
            Me.columnlng_t_da.MaxLength = 30
            Me.columnlng_t_fi.ReadOnly = true
            Me.columnlng_t_fi.DefaultValue = CType("", String)
            Me.columnlng_t_fi.MaxLength = 30
            Me.columnlng_t_no.ReadOnly = true
            Me.columnlng_t_no.DefaultValue = CType("", String)
            Me.columnlng_t_no.MaxLength = 30
            Me.columnlng_t_sv.ReadOnly = true
            Me.columnlng_t_sv.DefaultValue = CType("", String)
            Me.columnlng_t_sv.MaxLength = 30
            Me.columnlng_t_es.ReadOnly = true
            Me.columnlng_t_es.DefaultValue = CType("", String)
            Me.columnlng_t_es.MaxLength = 30
            Me.columnlng_t_pt.ReadOnly = true
            Me.columnlng_t_pt.DefaultValue = CType("", String)
            Me.columnlng_t_pt.MaxLength = 30
            Me.columnlng_t_it.ReadOnly = true
            Me.columnlng_t_it.DefaultValue = CType("", String)
            Me.columnlng_t_it.MaxLength = 30
            Me.columnlng_t_ro.ReadOnly = true
            Me.columnlng_t_ro.DefaultValue = CType("", String)
            Me.columnlng_t_ro.MaxLength = 30
            Me.columnlng_t_sl.ReadOnly = true
            Me.columnlng_t_sl.DefaultValue = CType("", String)
            Me.columnlng_t_sl.MaxLength = 30
            Me.columnlng_t_sr.ReadOnly = true
            Me.columnlng_t_sr.DefaultValue = CType("", String)
            Me.columnlng_t_sr.MaxLength = 30
            Me.columnlng_t_hr.ReadOnly = true
            Me.columnlng_t_hr.DefaultValue = CType("", String)
            Me.columnlng_t_hr.MaxLength = 30
            Me.columnlng_t_lt.ReadOnly = true
            Me.columnlng_t_lt.DefaultValue = CType("", String)
            Me.columnlng_t_lt.MaxLength = 30
            Me.columnlng_t_lv.ReadOnly = true
            Me.columnlng_t_lv.DefaultValue = CType("", String)
            Me.columnlng_t_lv.MaxLength = 30
            Me.columnlng_t_et.ReadOnly = true
            Me.columnlng_t_et.DefaultValue = CType("", String)
            Me.columnlng_t_et.MaxLength = 30
            Me.columnlng_t_ru.ReadOnly = true
            Me.columnlng_t_ru.DefaultValue = CType("", String)
            Me.columnlng_t_ru.MaxLength = 30
            Me.columnlng_t_ua.ReadOnly = true
            Me.columnlng_t_ua.DefaultValue = CType("", String)
            Me.columnlng_t_ua.MaxLength = 30
            Me.columnlng_t_bg.ReadOnly = true
            Me.columnlng_t_bg.DefaultValue = CType("", String)
            Me.columnlng_t_bg.MaxLength = 30
            Me.columnlng_t_el.ReadOnly = true
            Me.columnlng_t_el.DefaultValue = CType("", String)
            Me.columnlng_t_el.MaxLength = 30
            Me.columnlng_t_tr.ReadOnly = true
            Me.columnlng_t_tr.DefaultValue = CType("", String)
            Me.columnlng_t_tr.MaxLength = 30
            Me.columnsrv_id_slng.ReadOnly = true
            Me.columnsrv_id_tlng.ReadOnly = true
            Me.columnid_srv.ReadOnly = true
            Me.columnid_supp.ReadOnly = true
            Me.columnsrv_word.ReadOnly = true
            Me.columnsrv_page.ReadOnly = true
            Me.columnsrv_proof.ReadOnly = true
            Me.columnsrv_mini.ReadOnly = true
            Me.columnsrv_hour.ReadOnly = true
            Me.columnsrv_day.ReadOnly = true
            Me.columnsrv_cons.ReadOnly = true
            Me.columnsrv_sim.ReadOnly = true
            Me.columnsrv_judge.ReadOnly = true
            Me.columnsrv_qlt.ReadOnly = true
            Me.columnsrv_qlt.MaxLength = 1
            Me.columnsrv_note.ReadOnly = true
            Me.columnsrv_note.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_srv_rptRow() As tbl_srv_rptRow
            Return CType(Me.NewRow,tbl_srv_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_srv_rptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_srv_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_srv_rptRowChanged(Me, New tbl_srv_rptRowChangeEvent(CType(e.Row,tbl_srv_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_srv_rptRowChanging(Me, New tbl_srv_rptRowChangeEvent(CType(e.Row,tbl_srv_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_srv_rptRowDeleted(Me, New tbl_srv_rptRowChangeEvent(CType(e.Row,tbl_srv_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_srv_rptRowDeleting(Me, New tbl_srv_rptRowChangeEvent(CType(e.Row,tbl_srv_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_srv_rptRow(ByVal row As tbl_srv_rptRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_lst = New ds_lst()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_srv_rptDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_vat_yearDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_vat_yearRow)
        
        Private columnvat_year As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_vat_year"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Event tbl_vat_yearRowChanging As tbl_vat_yearRowChangeEventHandler
        
        Public Event tbl_vat_yearRowChanged As tbl_vat_yearRowChangeEventHandler
        
        Public Event tbl_vat_yearRowDeleting As tbl_vat_yearRowChangeEventHandler
        
        Public Event tbl_vat_yearRowDeleted As tbl_vat_yearRowChangeEventHandler
        
    End Class
    
End Class
