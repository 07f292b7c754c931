Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_srv_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_srv_rptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_ruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_ru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_uaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_ua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_bgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_bg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_elColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_el
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_trColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_tr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_enColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_en
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_frColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_fr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_csColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_cs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_skColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_sk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_plColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_pl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_huColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_hu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_de
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_nlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_nl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_daColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_da
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_fiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_fi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_svColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_sv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_esColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_es
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_itColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_it
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_roColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_ro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_srColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_sr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_hrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_hr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_ltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_lt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_lvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_lv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_etColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_et
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_ruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_ru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_uaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_ua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_bgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_bg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_elColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_el
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_trColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_tr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_id_slngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_id_slng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_id_tlngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_id_tlng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_srvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_srv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_suppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_supp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_wordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_word
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_pageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_page
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_proofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_proof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_miniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_mini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_hourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_hour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_consColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_cons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_simColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_sim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_judgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_judge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_qltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_qlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_srv_rptRow
            Get
                Return CType(Me.Rows(index),tbl_srv_rptRow)
            End Get
        End Property
        
        Public Event tbl_srv_rptRowChanging As tbl_srv_rptRowChangeEventHandler
        
        Public Event tbl_srv_rptRowChanged As tbl_srv_rptRowChangeEventHandler
        
        Public Event tbl_srv_rptRowDeleting As tbl_srv_rptRowChangeEventHandler
        
        Public Event tbl_srv_rptRowDeleted As tbl_srv_rptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_srv_rptRow(ByVal row As tbl_srv_rptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_srv_rptRow(ByVal lng_en As String, ByVal lng_fr As String, ByVal lng_cs As String, ByVal lng_sk As String, ByVal lng_pl As String, ByVal lng_hu As String, ByVal lng_de As String, ByVal lng_nl As String, ByVal lng_da As String, ByVal lng_fi As String, ByVal lng_no As String, ByVal lng_sv As String, ByVal lng_es As String, ByVal lng_pt As String, ByVal lng_it As String, ByVal lng_ro As String, ByVal lng_sl As String, ByVal lng_sr As String, ByVal lng_hr As String, ByVal lng_lt As String, ByVal lng_lv As String, ByVal lng_et As String, ByVal lng_ru As String, ByVal lng_ua As String, ByVal lng_bg As String, ByVal lng_el As String, ByVal lng_tr As String, ByVal lng_t_en As String, ByVal lng_t_fr As String, ByVal lng_t_cs As String, ByVal lng_t_sk As String, ByVal lng_t_pl As String, ByVal lng_t_hu As String, ByVal lng_t_de As String, ByVal lng_t_nl As String, ByVal lng_t_da As String, ByVal lng_t_fi As String, ByVal lng_t_no As String, ByVal lng_t_sv As String, ByVal lng_t_es As String, ByVal lng_t_pt As String, ByVal lng_t_it As String, ByVal lng_t_ro As String, ByVal lng_t_sl As String, ByVal lng_t_sr As String, ByVal lng_t_hr As String, ByVal lng_t_lt As String, ByVal lng_t_lv As String, ByVal lng_t_et As String, ByVal lng_t_ru As String, ByVal lng_t_ua As String, ByVal lng_t_bg As String, ByVal lng_t_el As String, ByVal lng_t_tr As String, ByVal srv_id_slng As Integer, ByVal srv_id_tlng As Integer, ByVal id_srv As Integer, ByVal id_supp As Integer, ByVal srv_word As Decimal, ByVal srv_page As Decimal, ByVal srv_proof As Decimal, ByVal srv_mini As Decimal, ByVal srv_hour As Decimal, ByVal srv_day As Decimal, ByVal srv_cons As Boolean, ByVal srv_sim As Boolean, ByVal srv_judge As Boolean, ByVal srv_qlt As String, ByVal srv_note As String) As tbl_srv_rptRow
            Dim rowtbl_srv_rptRow As tbl_srv_rptRow = CType(Me.NewRow,tbl_srv_rptRow)
            Dim columnValuesArray() As Object = New Object() {lng_en, lng_fr, lng_cs, lng_sk, lng_pl, lng_hu, lng_de, lng_nl, lng_da, lng_fi, lng_no, lng_sv, lng_es, lng_pt, lng_it, lng_ro, lng_sl, lng_sr, lng_hr, lng_lt, lng_lv, lng_et, lng_ru, lng_ua, lng_bg, lng_el, lng_tr, lng_t_en, lng_t_fr, lng_t_cs, lng_t_sk, lng_t_pl, lng_t_hu, lng_t_de, lng_t_nl, lng_t_da, lng_t_fi, lng_t_no, lng_t_sv, lng_t_es, lng_t_pt, lng_t_it, lng_t_ro, lng_t_sl, lng_t_sr, lng_t_hr, lng_t_lt, lng_t_lv, lng_t_et, lng_t_ru, lng_t_ua, lng_t_bg, lng_t_el, lng_t_tr, srv_id_slng, srv_id_tlng, id_srv, id_supp, srv_word, srv_page, srv_proof, srv_mini, srv_hour, srv_day, srv_cons, srv_sim, srv_judge, srv_qlt, srv_note}
            rowtbl_srv_rptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_srv_rptRow)
            Return rowtbl_srv_rptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_srv_rptDataTable = CType(MyBase.Clone,tbl_srv_rptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_srv_rptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columnsrv_id_slng = MyBase.Columns("srv_id_slng")
            Me.columnsrv_id_tlng = MyBase.Columns("srv_id_tlng")
            Me.columnid_srv = MyBase.Columns("id_srv")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnsrv_word = MyBase.Columns("srv_word")
            Me.columnsrv_page = MyBase.Columns("srv_page")
            Me.columnsrv_proof = MyBase.Columns("srv_proof")
            Me.columnsrv_mini = MyBase.Columns("srv_mini")
            Me.columnsrv_hour = MyBase.Columns("srv_hour")
            Me.columnsrv_day = MyBase.Columns("srv_day")
            Me.columnsrv_cons = MyBase.Columns("srv_cons")
            Me.columnsrv_sim = MyBase.Columns("srv_sim")
            Me.columnsrv_judge = MyBase.Columns("srv_judge")
            Me.columnsrv_qlt = MyBase.Columns("srv_qlt")
            Me.columnsrv_note = MyBase.Columns("srv_note")
        End Sub
        
    End Class
    
End Class
