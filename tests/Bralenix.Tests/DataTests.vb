' Tests the generated table adapters of ds_frm and ds_lst against a private copy of the database.
' Rows are built in typed DataTables, written with Update, and read back with GetData or Fill.
' xUnit builds a new instance for each test, so the field initializer copies the database afresh
' and Dispose removes it. The "database" collection keeps these tests from running alongside other
' classes that share DataDirectory.
Imports Xunit
Imports Bralenix

' The program's table adapters on a fresh copy of the shipped BralenixDB.sdf, through the SQL Server
' Compact stand-in. |DataDirectory| in the adapters' connection string names the copy's folder.
<Collection("database")>
Public Class DataTests
    Implements IDisposable

    Private ReadOnly str_dir As String = TestSupport.FreshData()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' DataDirectory is cleared first, so it no longer points into the folder that is deleted
        ' next.
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        IO.Directory.Delete(str_dir, True)
    End Sub

    <Fact>
    Public Sub An_estimate_is_inserted_updated_and_deleted_with_its_text_amount_and_date()
        Dim adpt As New ds_frmTableAdapters.tbl_est_adpt()
        Dim tbl As New ds_frm.tbl_estDataTable()
        Dim row = tbl.Newtbl_estRow()
        row.est_nb = "DE-42-1000" : row.est_total = 1234567.89D : row.est_date = "15/12/2024"
        tbl.Addtbl_estRow(row)
        ' The Added row becomes one INSERT, and 1 is the count of rows affected. GetData then
        ' relies on the fresh copy holding no estimates, so index 0 is this row.
        Assert.Equal(1, adpt.Update(tbl))

        Dim tbl_read = adpt.GetData()
        Assert.Equal("DE-42-1000", tbl_read(0).est_nb)
        ' The amount must come back exactly with its cents. The update to 0.01 below checks the
        ' smallest step.
        Assert.Equal(1234567.89D, tbl_read(0).est_total)
        Assert.Equal("15/12/2024", tbl_read(0).est_date)

        tbl_read(0).est_total = 0.01D
        Assert.Equal(1, adpt.Update(tbl_read))
        tbl_read = adpt.GetData()
        Assert.Equal(0.01D, tbl_read(0).est_total)

        tbl_read(0).Delete()
        Assert.Equal(1, adpt.Update(tbl_read))
        Assert.Equal(0, adpt.GetData().Count)
    End Sub

    <Fact>
    Public Sub The_supplier_costs_report_joins_the_supplier_name_and_the_starter_category_and_language()
        Dim tbl_supp As New ds_frm.tbl_suppDataTable()
        Dim supp = tbl_supp.Newtbl_suppRow()
        supp.id_supp = 3 : supp.supp_name = "Dupont" : supp.supp_compl = "SARL"
        tbl_supp.Addtbl_suppRow(supp)
        ' The supplier with id 3 is written before the cost row that names it. Category and
        ' language id 1 are expected to be starter rows already in the copy.
        Call New ds_frmTableAdapters.tbl_supp_adpt().Update(tbl_supp)
        Dim tbl_cst As New ds_frm.tbl_dtl_cstDataTable()
        Dim cst = tbl_cst.Newtbl_dtl_cstRow()
        cst.id_supp = 3 : cst.id_cat = 1 : cst.id_lng_s = 1 : cst.id_lng_t = 1
        tbl_cst.Addtbl_dtl_cstRow(cst)
        Call New ds_frmTableAdapters.tbl_dtl_cst_adpt().Update(tbl_cst)

        Dim tbl_rpt As New ds_lst.tbl_dtl_cst_rpt_suppDataTable()
        Call New ds_lstTableAdapters.tbl_dtl_cst_rpt_supp_adpt().Fill(tbl_rpt)
        ' The report's supplier column is the name and the complement joined by one space.
        Assert.Equal("Dupont SARL", tbl_rpt(0)("supplier"))
        Assert.Equal("TRANSLATION", tbl_rpt(0)("cat_en"))
        Assert.Equal("ENGLISH", tbl_rpt(0)("lng_t_en"))
    End Sub

    <Fact>
    Public Sub A_second_estimate_with_the_same_id_fails_and_the_error_names_the_key()
        Dim adpt As New ds_frmTableAdapters.tbl_est_adpt()
        Dim tbl_1 As New ds_frm.tbl_estDataTable()
        tbl_1.Addtbl_estRow(tbl_1.Newtbl_estRow())
        tbl_1(0).id_est = 7
        adpt.Update(tbl_1)
        Dim tbl_2 As New ds_frm.tbl_estDataTable()
        tbl_2.Addtbl_estRow(tbl_2.Newtbl_estRow())
        tbl_2(0).id_est = 7

        ' ThrowsAny accepts any DbException subclass the provider raises. The data adapter also
        ' sets an error on the failed row, which HasErrors reports.
        Dim ex = Assert.ThrowsAny(Of Data.Common.DbException)(Sub() adpt.Update(tbl_2))
        Assert.Contains("tbl_est.id_est", ex.Message)
        Assert.True(tbl_2(0).HasErrors)
    End Sub

End Class
