' Kept out of the build until the test project references 009 (define BRALENIX then, or drop this guard).
#If BRALENIX Then
Imports Bralenix
Imports Xunit

' m_bnd's datasets and adapters on a fresh copy of the shipped database, joined as the program joins them.
<Collection("database")>
Public Class DatasetTests
    Implements IDisposable

    Private ReadOnly str_dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ds_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        IO.Directory.CreateDirectory(str_dir)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BralenixDB.sdf"), IO.Path.Combine(str_dir, "BralenixDB.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", str_dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_bnd.ds.Clear()
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        IO.Directory.Delete(str_dir, True)
    End Sub

    ' A new row in a ds_frm table from column, value pairs; the other columns keep their defaults.
    Private Shared Function f_row(tbl As DataTable, ParamArray values() As Object) As DataRow
        Dim row As DataRow = tbl.NewRow()
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        tbl.Rows.Add(row)
        Return row
    End Function

    <Fact>
    Public Sub Customer_with_address_phone_mail_and_bank_saves_through_m_records_and_opens_again()
        TestSupport.AnswerDialogs()
        m_bnd.sub_bnds_open()
        Assert.Equal("EUR", m_bnd.ds.tbl_cur(0).cur)

        f_row(m_bnd.ds.tbl_cust, "id_cust", 1, "cust_name", "ACME", "cust_reg", "y")
        f_row(m_bnd.ds.tbl_addr, "id_addr", 1, "id_cust", 1, "id_supp", 0, "addr_city", "Lyon")
        f_row(m_bnd.ds.tbl_phone, "id_phone", 1, "id_cust", 1, "id_supp", 0, "phone", "0102")
        f_row(m_bnd.ds.tbl_mail, "id_mail", 1, "id_cust", 1, "id_supp", 0, "mail", "a@acme.example")
        f_row(m_bnd.ds.tbl_bnk, "id_bnk", 1, "id_cust", 1, "id_supp", 0, "bnk_iban", "FR76")
        m_records.sub_cust_updt()
        m_bnd.ds.tbl_cust.FindByid_cust(1).cust_name = "ACME SA"
        m_records.sub_cust_updt()

        m_bnd.ds.Clear()
        m_bnd.sub_bnds_open()
        Assert.DoesNotContain(TestSupport.Shown, Function(s) s.Contains("m_bnd") OrElse s.Contains("m_records"))
        Assert.Equal("ACME SA", m_bnd.ds.tbl_cust.FindByid_cust(1).cust_name)
        Assert.Equal("Lyon", m_bnd.ds.tbl_addr.FindByid_addr(1).addr_city)
        Assert.Equal("0102", m_bnd.ds.tbl_phone.FindByid_phone(1).phone)
        Assert.Equal("a@acme.example", m_bnd.ds.tbl_mail.FindByid_mail(1).mail)
        Assert.Equal("FR76", m_bnd.ds.tbl_bnk.FindByid_bnk(1).bnk_iban)
        Assert.Equal("ACME SA", m_bnd.ds_list.tbl_cust_lst.FindByid_cust(1).cust_name)
    End Sub

End Class
#End If
