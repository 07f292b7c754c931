Imports Xunit
Imports Bralenix

' Rows typed into the new row of a bound, filtered grid (bnds_mono: a Mono host fault).
<Collection("database")>
Public Class GridTests
    Implements IDisposable

    ' Another run's Save may have left the shared test settings empty (DESIGN: Mono's empty settings).
    Public Sub New()
        Bralenix.My.MySettings.Default.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Bralenix.My.MyProject.Forms.frm_01_mdi.Close()
    End Sub

    ' Start screen › Customers › Add (modal): the name, then each address typed as the user does it
    ' (click into the new row, type, Tab, type), then Validate.
    Private Shared Sub sub_add(str_name As String, ParamArray str_addr() As String)
        Dim frm_add As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        Dim h As EventHandler = Nothing
        h = Sub()
                RemoveHandler frm_add.Shown, h
                frm_add.BeginInvoke(Sub()
                                        frm_add.txt_1.Text = str_name
                                        Dim dgv As DataGridView = frm_add.dgv_addr
                                        dgv.Focus()
                                        For Each str_a In str_addr
                                            dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("addr_1") : Application.DoEvents()
                                            dgv.BeginEdit(True) : dgv.EditingControl.Text = str_a : dgv.EndEdit()
                                            dgv.CurrentCell = dgv.CurrentRow.Cells("addr_2") : Application.DoEvents()
                                            dgv.BeginEdit(True) : dgv.EditingControl.Text = "Building B" : dgv.EndEdit()
                                            Application.DoEvents()
                                        Next
                                        frm_add.ActiveControl = frm_add.bt_validate ' the click takes the focus first
                                        frm_add.bt_validate.PerformClick()
                                    End Sub)
            End Sub
        AddHandler frm_add.Shown, h
        TestSupport.AnswerDialogs()
        Bralenix.My.MyProject.Forms.frm_customers.bt_add_Click(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub An_address_typed_into_the_new_row_is_saved_with_its_customer_and_the_next_one()
        TestSupport.OpenData()
        Dim row_prs = m_bnd.ds.tbl_prs.NewRow() : row_prs("id_prs") = 1 : row_prs("prs_profil") = "MAIN"
        m_bnd.ds.tbl_prs.Rows.Add(row_prs)
        m_bnd.adpt_prs.Update(m_bnd.ds.tbl_prs) ' (no setup guide)
        gstr_pass_1 = "lng"
        Bralenix.My.MyProject.Forms.frm_01_mdi.Show() : Application.DoEvents()
        CType(Bralenix.My.MyProject.Forms.frm_start.Controls.Find("bt_cmd_5", True)(0), Button).PerformClick()
        Application.DoEvents()

        sub_add("Acme", "1 Main Street")
        Assert.Equal({"The new record was added successfully."}, TestSupport.Shown)
        ' a second customer, opened while the first one's addresses are shown
        sub_add("Beta", "9 Road")
        Assert.Equal({"The new record was added successfully."}, TestSupport.Shown)
        Dim rows = m_bnd.adpt_addr.GetData().Select("", "id_addr")
        Assert.Equal({"1 1 Main Street Building B", "2 9 Road Building B"},
                     rows.Select(Function(r) r("id_cust") & " " & r("addr_1") & " " & r("addr_2")))
    End Sub

End Class
