' Edits one tbl_prch row chosen in frm_purchases, with its tbl_dtl_cst rows, supplier and profile.
' Load reads frm_purchases' paid and done dates to pick a lock state, then runs sub_start,
' sub_dft_values (which reads the row ids and puts the row in edit) and sub_flt (which filters the
' bound lists), in that order. Shown keeps the current number and enables only the boxes the lock
' state allows. Leave and Validated handlers check the number and the dates and set h_lbl_flt and
' h_lbl_prch_year. Validate moves the detail rows to the chosen supplier, saves and reselects the
' row in frm_purchases, while Cancel refills the tables and reruns the loading steps.
Imports Bralenix.m_varsys
Imports Bralenix.m_maxlgt

Imports System.ComponentModel

Public Class frm_purchases_mdf
    Inherits frm_01_mod
#Region "Declarations"

    ''' <summary>
    ''' Id of the edited row, copied from frm_purchases.h_lbl_id in sub_dft_values;
    ''' bt_validate_Click uses it to pick the tbl_dtl_cst rows and to reselect the row in
    ''' frm_purchases' listing.
    ''' </summary>
    Dim str_id_prch As String = ""
    ''' <summary>
    ''' Number in txt_1 when the form is shown; txt_1_Validated puts it back on empty, short or
    ''' refused input and skips the duplicate search when the text still equals it.
    ''' </summary>
    Dim str_prch_nb As String = ""
    ''' <summary>
    ''' Holds the supplier as loaded, not the one chosen later; bt_validate_Click matches detail
    ''' rows on it before moving them to h_lbl_id_supp.
    ''' </summary>
    Dim str_id_supp As String = ""         ' 2 - récupére le 'id_supp' du fournisseur
    ''' <summary>
    ''' Lock state read by sub_enabled: "paied", "supplied", or empty, which leaves every edit box
    ''' open.
    ''' </summary>
    Dim str_enabled As String = ""
    Dim str_id_prs As String = ""

#End Region
#Region "Form Handlers"

    Private Sub frm_purchases_mdf_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)
#Region "Form Setup"
        '' Messages 
        If IsDate(frm_purchases.txt_paid.Text) Then

            msg.sub_msg_334(gstr_appli)
            '"This record is already paied ! "

            str_enabled = "paied"
        End If
        ' A done date with a paid text that is neither empty nor a date sets no lock state.
        If IsDate(frm_purchases.txt_done_date.Text) And frm_purchases.txt_paid.Text = "" Then

            msg.sub_msg_334(gstr_appli)
            '"This record is already supplied ! "

            str_enabled = "supplied"
        End If

        ''
        ContextMenuStrip = cntm_mod
        ' Only cancel and validate stay in the menu, wired to the same handlers as the buttons.
        cntm_mod_option.Visible = False
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_close.Visible = False
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click
        AddHandler cntm_mod_validate.Click, AddressOf bt_validate_Click

        '' Dsgn

        sub_fonts_purchases_mdf()
        sub_clr_purchases_mdf()
        sub_dsgn_purchases_mdf()

        '' Form Setup

        Call sub_start()
        ' When gstr_error holds "error" after setup, the shared flag is cleared before closing,
        ' and no values are loaded.
        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If

        '' Previous values loading

        Call sub_dft_values()

        '' Filter loading

        Call sub_flt()

        '' Focus

        txt_date.Focus()

#End Region
#Region "profil"


        ' The profile list is unfiltered so any profile id from frm_purchases can be selected; a
        ' non-numeric id leaves the selection made in sub_flt.
        bnds_prs.Filter = ""

        h_lbl_id_prs.Text = frm_purchases.h_lbl_id_prs.Text
        If IsNumeric(h_lbl_id_prs.Text) Then
            lst_profil.SelectedValue = CInt(h_lbl_id_prs.Text)
        End If

#End Region
#Region "Dates"
        ' Each date text is rewritten as the current culture's short date; text that is not a
        ' date, empty included, is left as it is.
        Dim dt As Date
        If IsDate(Me.txt_date.Text) Then _
        dt = CDate(txt_date.Text) : Me.txt_date.Text = dt.ToShortDateString
        If IsDate(Me.txt_due_date.Text) Then _
        dt = CDate(txt_due_date.Text) : Me.txt_due_date.Text = dt.ToShortDateString
        If IsDate(Me.txt_done_date.Text) Then _
        dt = CDate(txt_done_date.Text) : Me.txt_done_date.Text = dt.ToShortDateString
        If IsDate(Me.txt_paid.Text) Then _
        dt = CDate(txt_paid.Text) : Me.txt_paid.Text = dt.ToShortDateString
#End Region

    End Sub

    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)
#Region "Enabling"

        ' Taken in Shown, after the bindings have filled txt_1, so it is the number as stored.
        str_prch_nb = txt_1.Text

        sub_enabled()

#End Region
#Region "profil"
        str_id_prs = h_lbl_id_prs.Text

#End Region

        Me.Opacity = 100

    End Sub

#End Region
#Region "Locales"
#Region "lst_suppliers"

    Private Sub lst_suppliers_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_suppliers.SelectedValueChanged
        ' Messages 
        ' Display 

        Try
            ' A chosen supplier sets h_lbl_id_supp and shows its mail rows; no selection stores
            ' "0" and filters on -1.
            If Not IsNothing(lst_suppliers.SelectedValue) Then _
            h_lbl_id_supp.Text = lst_suppliers.SelectedValue.ToString() : bnds_mail.Filter = "[id_supp] = '" + lst_suppliers.SelectedValue.ToString + "'" _
            Else h_lbl_id_supp.Text = "0" : bnds_mail.Filter = "[id_supp] = -1"

        Catch ex As Exception

            msg.sub_msg_000("frm_purchases_mdf / lst_suppliers_SelectedValueChanged", Err.Description, gstr_appli)
            ' On error the cancel path reloads the tables and the loaded values.
            bt_cancel.PerformClick()

        End Try

    End Sub

    Private Sub lst_suppliers_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_suppliers.SelectionChangeCommitted
        ' Ref au fournisseur intégrée au champ txt_1 pour une numérotation commencant par ce ref. 
        ' Cette ref est annulée si le changement de fournisseur intervient pendant la saisie

        If Not IsNothing(txt_1.Text) Then
            ' Swaps the last three characters of the number for the first three of the supplier's
            ' text, or all of it when shorter. Example: "PR0012ABC" with supplier "Durand" gives
            ' "PR0012" + "Dur" = "PR0012Dur".
            Dim str_txt As String = "" : str_txt = txt_1.Text : str_txt = str_txt.Substring(0, str_txt.Length - 3)
            Dim str_ref As String = "" : If lst_suppliers.Text.Length > 3 Then str_ref = lst_suppliers.Text.Substring(0, 3) Else str_ref = lst_suppliers.Text
            txt_1.Text = str_txt + str_ref
        End If
    End Sub

#End Region
#Region "lst_profil"
    ''' <summary>
    ''' Anything not numeric, Nothing included, stores "0" in h_lbl_id_prs.
    ''' </summary>
    Private Sub lst_profil_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_profil.SelectedValueChanged
        If IsNumeric(lst_profil.SelectedValue) Then
            h_lbl_id_prs.Text = lst_profil.SelectedValue.ToString
        Else
            h_lbl_id_prs.Text = "0"
        End If
        bt_validate.Focus()
    End Sub
#End Region
#Region "txt_1"

    Friend Overrides Sub txt_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Leave(sender, e)
        ' Turns validation back on, since bt_validate_Click turns it off before closing.
        txt_1.CausesValidation = True
    End Sub

    Friend Overrides Sub txt_1_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Validated(sender, e)
#Region "Messages"
        ' Messages
        ' "rfr. arise from this entry, please give an other ref. or open this ref. "
        ' "rfr. exists yet, please remove it"
        ' "5 characters minimum, please remove or correct rfr."
#End Region
        Try

            ' Checks run in order: empty, under five characters, unchanged, duplicate. Each
            ' refusal puts str_prch_nb back. Example: "AB12" has four characters, so message 013
            ' is shown and the old number returns.
            If Trim(txt_1.Text) = String.Empty Or IsNothing(txt_1.Text) Then
                msg.sub_msg_011(gstr_appli)
                txt_1.Focus()
                txt_1.Text = str_prch_nb
                Exit Sub
            End If

            ' The length test counts untrimmed text, so "  AB1" passes with five characters.
            If txt_1.Text.Length < 5 Then
                msg.sub_msg_013("5", gstr_appli)
                txt_1.Focus()
                txt_1.Text = str_prch_nb
                Exit Sub
            End If

            If Trim(txt_1.Text) = str_prch_nb Then
                txt_date.Focus()
                Exit Sub
            End If

            ' The filter is cleared so Find searches every row of the list; it returns -1 when no
            ' row has that prch_nb. An unchanged number has already left above, so the row's own
            ' stored number is not matched.
            bnds_prch_lst.Filter = ""
            Dim i As Integer : Dim str_pass As String : Dim int_rslt As Integer : str_pass = Trim(txt_1.Text) : i = bnds_prch_lst.Find("prch_nb", str_pass)
            If i <> -1 Then
                int_rslt = msg.f_msg_016(gstr_appli)
                ' No restores the old number, and any other answer
                ' keeps the duplicate.
                If int_rslt = vbNo Then
                    txt_1.Text = str_prch_nb
                    txt_date.Focus()
                Else
                    txt_date.Focus()
                End If
            End If

        Catch ex As Exception

            msg.sub_msg_000("frm_purchases_mdf / txt_1_validated", Err.Description, gstr_appli)

            ' Any error leaves the stored number in place.
            txt_1.Text = str_prch_nb

        End Try
    End Sub

#End Region
#Region "Dates"

    Private Sub txt_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.Leave
        ' f_date_check returns "ok", "exit" or an error text. "ok" sets h_lbl_prch_year from the
        ' date, "exit" falls back to the current year, and bt_validate_Click later uses the year
        ' to reselect frm_purchases' year list.
        Dim rslt As String = fnc.f_date_check(txt_date)

        Select Case rslt
            Case "ok"

                If IsDate(txt_date.Text) Then h_lbl_prch_year.Text = Year(CDate(txt_date.Text)) ' an empty date passes the check too
            Case "exit"

                msg.sub_msg_010(gstr_appli)

                h_lbl_prch_year.Text = Year(Now)

            Case Else : msg.sub_msg_000("jrmfnc / sub_date_check", rslt, gstr_appli)
        End Select

    End Sub

    Private Sub txt_due_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_due_date.Leave
        ' An empty due date skips the check, so the field may stay blank.
        If Trim(txt_due_date.Text) = String.Empty Then

        Else

            Dim rslt As String = fnc.f_date_check(txt_due_date)

            Select Case rslt
                Case "ok"

                Case "exit"

                    msg.sub_msg_010(gstr_appli)

                Case Else : msg.sub_msg_000("jrmfnc / sub_date_check", rslt, gstr_appli)
            End Select
        End If

    End Sub

    Private Sub txt_done_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_done_date.Leave

        ' h_lbl_flt holds "p" when paid is a date, "d" when only a valid done date is set, and "n"
        ' otherwise. Example: done date emptied and paid empty gives "n".
        If Trim(txt_done_date.Text) = String.Empty Then _
        h_lbl_flt.Text = If(IsDate(txt_paid.Text), "p", "n") : Exit Sub

        Dim rslt As String = fnc.f_date_check(txt_done_date)

        Select Case rslt
            Case "ok"

                h_lbl_flt.Text = If(IsDate(txt_paid.Text), "p", "d")

            Case "exit"

                msg.sub_msg_010(gstr_appli)

                h_lbl_flt.Text = If(IsDate(txt_paid.Text), "p", "n")

            Case Else

                msg.sub_msg_000("jrmfnc / sub_date_check", rslt, gstr_appli)

                h_lbl_flt.Text = If(IsDate(txt_paid.Text), "p", "n")

        End Select

    End Sub

    Private Sub txt_paid_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_paid.Leave

        ' Clearing the paid date shows bt_cur again and falls back to "d" or "n" according to the
        ' done date.
        If Trim(txt_paid.Text) = String.Empty Then
            bt_cur.Visible = True
            If IsDate(txt_done_date.Text) Then
                h_lbl_flt.Text = "d"
            Else
                h_lbl_flt.Text = "n" : Exit Sub
            End If
        Else

            Dim rslt As String = fnc.f_date_check(txt_paid)

            Select Case rslt
                Case "ok"

                    h_lbl_flt.Text = "p"

                Case "exit"

                    msg.sub_msg_010(gstr_appli)

                    h_lbl_flt.Text = "d" : Exit Sub

                Case Else

                    msg.sub_msg_000("jrmfnc / sub_date_check", rslt, gstr_appli)

                    h_lbl_flt.Text = "d" : Exit Sub

            End Select
            ' Reached only after "ok", so bt_cur is shown only while the paid date is empty.
            If Trim(txt_paid.Text) = String.Empty Then
                bt_cur.Visible = True
            Else
                bt_cur.Visible = False
            End If
        End If
    End Sub

#End Region
#Region "lbx_mail_DrawItem"

    Private Sub lbx_mail_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lbx_mail.DrawItem
        '' Sets Up the ListBox and determines whether it is Selected or Not

        Dim blsh_surf As New SolidBrush(dsgn.clr_tbp)

        ' The default background is drawn first; a selected item is then covered with the clr_tbp
        ' fill, and the text is drawn in clr_mail on top.
        e.DrawBackground()

        If ((e.State And DrawItemState.Selected) = DrawItemState.Selected) Then

            e.Graphics.FillRectangle(blsh_surf, e.Bounds)

        End If
        ' Created without Using, so it is disposed by hand once the fill is done.
        blsh_surf.Dispose()

        Using blsh_text As New SolidBrush(dsgn.clr_mail)

            ' The count test skips text drawing when the list is empty, the case where DrawItem is
            ' raised with index -1.
            If lbx_mail.Items.Count > 0 Then

                e.Graphics.DrawString(lbx_mail.GetItemText(lbx_mail.Items(e.Index)), e.Font, blsh_text, e.Bounds)

            End If

        End Using

        e.DrawFocusRectangle()

    End Sub

#End Region
#Region "Buttons"
    Private Sub bt_cur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cur.Click
        ' frm_cur gets its inputs through the shared gstr_pass_1 to gstr_pass_4: the total, the
        ' lbl_cur_issued text, this form's name and the rate.
        If Not IsNumeric(txt_totalht.Text) Then
            msg.sub_msg_015(gstr_appli)
            Exit Sub
        End If

        gstr_pass_1 = txt_totalht.Text
        gstr_pass_2 = lbl_cur_issued.Text
        gstr_pass_3 = Name
        gstr_pass_4 = h_lbl_rate.Text

        sub_open_modal(frm_cur)
    End Sub

    Private Sub bt_cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt_cancel.Click
        '' Cancel

        Call sub_cancel()

    End Sub

    Private Sub bt_validate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt_validate.Click

        ' The year is taken before saving so frm_purchases' year list can be set back to it.
        Dim str_pass As String = h_lbl_prch_year.Text

        ' An empty h_lbl_id falls back to the id read in sub_dft_values.
        If h_lbl_id.Text = "" Then

            h_lbl_id.Text = str_id_prch

        End If

        ' Both lists are shown again after a save or an "error" result; the exception path goes to
        ' sub_cancel without doing so.
        frm_purchases.lst_listing.Visible = False
        frm_purchases.lst_year.Visible = False
        Try

            ' Only detail rows of this id still on the loaded supplier move. Example: loaded
            ' supplier "4", chosen "7": rows with this id_prch and id_supp 4 get 7; other rows are
            ' unchanged.
            For Each row As Data.DataRow In ds.tbl_dtl_cst.Rows
                If row("id_prch") = CInt(str_id_prch) And row("id_supp") = CInt(str_id_supp) Then _
                row("id_supp") = CInt(h_lbl_id_supp.Text)
            Next

            Dim rslt As String = f_prch_mdf()
            If rslt = "error" Then
                frm_purchases.lst_listing.Visible = True
                frm_purchases.lst_year.Visible = True
                bt_cancel.PerformClick()
                Exit Sub
            End If
            ' EndEdit commits pending edits, the row edit begun in sub_dft_values included, before
            ' sub_prch_updt runs.
            bnds_dtl_cst.EndEdit()
            bnds_prch.EndEdit()
            sub_prch_updt()

            ' str_pass = Year of prch previously selected modified or not
            frm_purchases.lst_year.Text = str_pass

            ' The listing takes the saved id only after its year list is set.
            frm_purchases.lst_listing.SelectedValue = CInt(str_id_prch)

            bnds_mail.Filter = "[id_supp] = '" & CInt(h_lbl_id_supp.Text) & "'"

            frm_purchases.tbc_1.SelectTab(0)

            frm_purchases.lst_year.Visible = True
            frm_purchases.lst_listing.Visible = True

            ' Close runs only after the save, so a failed save never closes the form from here.
            txt_1.CausesValidation = False : Me.Close() ' Mono (a host fault): its Close validates every box (the number, just saved, would be found as another's)

        Catch ex As Exception

            msg.sub_msg_000("frm_purchases_mdf / bt_validate", Err.Description, gstr_appli)

            sub_cancel()

        End Try
    End Sub

    ''' <summary>
    ''' Also called directly from sub_flt with Nothing arguments; neither argument is read here.
    ''' </summary>
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete

        For Each row As System.Windows.Forms.DataGridViewRow In dgv_detail.Rows
            ' The combo columns show the names of the ids in the id columns. A negative id leaves the
            ' cell blank.
            If row.Cells("col_cst_id_cat").Value >= 0 Then row.Cells("col_cst_cat_lst").Value = fnc.f_dgv_cbx(row.Cells("col_cst_cat_lst"), row.Cells("col_cst_id_cat").Value)
            If row.Cells("col_cst_id_lng_s").Value >= 0 Then row.Cells("col_cst_lng_s_lst").Value = fnc.f_dgv_cbx(row.Cells("col_cst_lng_s_lst"), row.Cells("col_cst_id_lng_s").Value)
            If row.Cells("col_cst_id_lng_t").Value >= 0 Then row.Cells("col_cst_lng_t_lst").Value = fnc.f_dgv_cbx(row.Cells("col_cst_lng_t_lst"), row.Cells("col_cst_id_lng_t").Value)
        Next

    End Sub

    Private Sub dgv_detail_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail.DataError
        ' Handling DataError keeps the grid from raising its own error dialog; the text is empty
        ' when no exception is given.
        MsgBox("DataError : " & If(e.Exception IsNot Nothing, e.Exception.Message, ""))
    End Sub

#End Region

#End Region
#Region "Procedures"
#Region "sub_start()"
    ''' <summary>
    ''' Steps run in this order, with bindings last; Load checks gstr_error once it returns.
    ''' </summary>
    Private Sub sub_start()

        '' Context Menu 

        fnc.sub_start_contextmenu(Me, cntm_mod)

        '' Form 

        fnc.sub_start_frm(Me)

        '' Language 

        m_lng.sub_txt_purchases_mdf()

        '' Maxlgt

        m_maxlgt.sub_maxlgt_prch_mdf()

        '' bnd 

        m_bnd.sub_bnd_prch_mdf()
    End Sub
#End Region
#Region "sub_dft_values()"
    ''' <summary>
    ''' Filtering bnds_prch to the one id makes its Current the edited row; a non-numeric id throws
    ''' in CInt and is shown as an error.
    ''' </summary>
    Private Sub sub_dft_values()
        Try

            str_id_prch = frm_purchases.h_lbl_id.Text : str_id_supp = frm_purchases.h_lbl_id_supp.Text

            bnds_prch.Filter = "[id_prch] = '" & CInt(str_id_prch) & "'"
            CType(bnds_prch.Current, DataRowView).Row.BeginEdit() ' Mono (a host fault): its row is not held in edit, so each box validated wrote it and put back the flag, supplier and number set in code (the row's own BeginEdit: the view's waits for a box written, and after Cancel none was)

            lst_suppliers.SelectedValue = CInt(str_id_supp) ' the list holds numbers (Mono matches no text)

        Catch ex As Exception
            msg.sub_msg_000("frm_purchases_mdf / sub_dft_values", Err.Description, gstr_appli)
        End Try
    End Sub
#End Region
#Region "sub_flt()"
    Private Sub sub_flt()

        Try

            Dim str_supp As String = h_lbl_id_supp.Text
            Dim str_prs As String = h_lbl_id_prs.Text

            '' Filter

            If IsNumeric(str_id_prch) Then

                bnds_dtl_cst.Filter = "[id_prch] = '" & CInt(str_id_prch) & "'"
                dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
                If IsNumeric(str_supp) Then
                    ' The test reads the loaded supplier, str_id_supp, while the filter uses
                    ' h_lbl_id_supp; a loaded "0" shows no mail rows.
                    If str_id_supp = "0" Then
                        bnds_mail.Filter = "[id_supp] = -1"
                    Else
                        bnds_mail.Filter = "[id_supp] = '" & CInt(str_supp) & "'"
                    End If
                Else
                    bnds_mail.Filter = "[id_supp] = -1"
                End If
                bnds_prs.Filter = ""
                If IsNumeric(str_prs) Then
                    lst_profil.SelectedValue = CInt(str_prs)
                End If
            End If
            lbl_subtitle.Text = txt_1.Text

            ' Pads the id to four digits: "37" becomes "0037", and longer ids stay as they are.
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)

            ' Totals are rewritten with two decimals in the current culture, such as "1234.5" as
            ' "1,234.50"; non-numeric text throws and is reported below.
            lbl_detail_total.Text = FormatNumber(lbl_detail_total.Text, 2)
            txt_totalht.Text = FormatNumber(txt_totalht.Text, 2)
            txt_totalht_cur.Text = FormatNumber(txt_totalht_cur.Text, 2)

        Catch ex As Exception

            msg.sub_msg_000("frm_purchases_mdf / sub_flt", Err.Description, gstr_appli)

        End Try

    End Sub
#End Region
#Region "sub_cancel()"
    ''' <summary>
    ''' CancelEdit drops pending edits, then Fill reloads the table; sub_dft_values puts the row
    ''' back in edit and sub_flt reapplies the filters.
    ''' </summary>
    Private Sub sub_cancel()
        '' Cancel

        bnds_prch.CancelEdit() : adpt_prch.Fill(ds.tbl_prch)
        bnds_dtl_cst.CancelEdit() : adpt_dtl_cst.Fill(ds.tbl_dtl_cst)

        '' Dft values

        sub_dft_values()

        '' Filter loading

        sub_flt()

    End Sub
#End Region
#Region "sub_enabled()"
    ''' <summary>
    ''' Every TextBox on tbp_01 and the other edit controls are disabled first, then reopened by
    ''' lock state: "paied" opens only txt_paid, "supplied" only txt_done_date, and any other state
    ''' opens all of them.
    ''' </summary>
    Private Sub sub_enabled()
        For Each c As Control In Me.tbp_01.Controls
            If TypeOf c Is TextBox Then c.Enabled = False
        Next

        lst_suppliers.Enabled = False
        dgv_detail.Enabled = False
        txt_instructions.Enabled = False : txt_note.Enabled = False


        Select Case str_enabled

            Case "paied"

                txt_paid.Enabled = True : txt_paid.Focus()

            Case "supplied"

                txt_done_date.Enabled = True : txt_done_date.Focus()

            Case Else

                lst_suppliers.Enabled = True
                txt_1.Enabled = True
                txt_date.Enabled = True : txt_object.Enabled = True : txt_due_date.Enabled = True : txt_done_date.Enabled = True : txt_paid.Enabled = True
                txt_instructions.Enabled = True : txt_note.Enabled = True

                txt_date.Focus()

        End Select


    End Sub
#End Region
#End Region

End Class
