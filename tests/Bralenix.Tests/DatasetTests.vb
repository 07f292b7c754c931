' Checks that a customer and its address, phone, mail and bank rows, saved through
' m_records.sub_cust_updt, are read back after the dataset is cleared and reopened by
' m_bnd.sub_bnds_open, list copy included.
Imports Bralenix
Imports Xunit

' m_bnd's datasets and adapters on a fresh copy of the shipped database, joined as the program joins them.
<Collection("database")>
Public Class DatasetTests

    ' A new row in a ds_frm table from column, value pairs; the other columns keep their defaults.
    Private Shared Sub sub_row(tbl As DataTable, ParamArray values() As Object)
        Dim row As DataRow = tbl.NewRow()
        ' Values alternate column name and value, so ("id_cust", 1, "cust_name", "ACME") sets two
        ' columns; an odd count fails on values(i + 1).
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        tbl.Rows.Add(row)
    End Sub

    <Fact>
    Public Sub Customer_with_address_phone_mail_and_bank_saves_through_m_records_and_opens_again()
        TestSupport.OpenData()
        Assert.Equal("EUR", m_bnd.ds.tbl_cur(0).cur)

        sub_row(m_bnd.ds.tbl_cust, "id_cust", 1, "cust_name", "ACME", "cust_reg", "y")
        ' Each child row points at customer 1 with supplier id 0.
        sub_row(m_bnd.ds.tbl_addr, "id_addr", 1, "id_cust", 1, "id_supp", 0, "addr_city", "Lyon")
        sub_row(m_bnd.ds.tbl_phone, "id_phone", 1, "id_cust", 1, "id_supp", 0, "phone", "0102")
        sub_row(m_bnd.ds.tbl_mail, "id_mail", 1, "id_cust", 1, "id_supp", 0, "mail", "a@acme.example")
        sub_row(m_bnd.ds.tbl_bnk, "id_bnk", 1, "id_cust", 1, "id_supp", 0, "bnk_iban", "FR76")
        ' The first save inserts the rows; the second sends the renamed row as an update, so the
        ' reopen must show "ACME SA".
        m_records.sub_cust_updt()
        m_bnd.ds.tbl_cust.FindByid_cust(1).cust_name = "ACME SA"
        m_records.sub_cust_updt()

        m_bnd.ds.Clear()
        m_bnd.sub_bnds_open()
        ' A message naming either module would mean the save or the reopen failed.
        Assert.DoesNotContain(TestSupport.Shown, Function(s) s.Contains("m_bnd") OrElse s.Contains("m_records"))
        Assert.Equal("ACME SA", m_bnd.ds.tbl_cust.FindByid_cust(1).cust_name)
        Assert.Equal("Lyon", m_bnd.ds.tbl_addr.FindByid_addr(1).addr_city)
        Assert.Equal("0102", m_bnd.ds.tbl_phone.FindByid_phone(1).phone)
        Assert.Equal("a@acme.example", m_bnd.ds.tbl_mail.FindByid_mail(1).mail)
        Assert.Equal("FR76", m_bnd.ds.tbl_bnk.FindByid_bnk(1).bnk_iban)
        Assert.Equal("ACME SA", m_bnd.ds_list.tbl_cust_lst.FindByid_cust(1).cust_name)
    End Sub

End Class
