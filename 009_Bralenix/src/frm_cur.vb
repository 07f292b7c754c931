''' <summary>
''' Converts a total into another currency: the original amount, currency name and rate arrive in
''' the global strings gstr_pass_1, gstr_pass_2 and gstr_pass_4, and the new amount is the original
''' times the rate, shown with two decimals. sub_start fills the controls from those globals and
''' from bnds_cur, and sets the initial button state; it runs on load and again after a cancel or a
''' failed validation. Changing the currency or leaving the rate box formats the rate and clicks
''' bt_ok, which recomputes the total and switches the buttons and context menu to validation mode.
''' Validating copies the result into the form named by gstr_pass_3, then closes.
''' </summary>
Public Class frm_cur

#Region " Form "
    Private Sub frm_cur_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
#End Region

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub
#End Region

#Region " Form Activite"
    ''' <summary>
    ''' Styling is applied before sub_start runs. If gstr_error holds "error" after that, the flag
    ''' is reset to an empty string and the form closes before its context menu is configured.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.frm_01_cfg_Load(sender, e)
        m_fonts.sub_fonts_cur()
        m_colors.sub_clr_cur()
        m_design.sub_dsgn_cur()
        Call sub_start()

        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If

        ' The context menu starts in "close" mode, which matches sub_start leaving only bt_close
        ' visible.
        fnc.sub_cntm_cfg("close", _
                       Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, _
                       Me.cntm_cfg_validate, Me.cntm_cfg_close)

    End Sub

    Private Sub frm_cur_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True
        Me.Opacity = 100

    End Sub
#End Region

#Region "Contrôles"
    Private Sub lst_cur_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_cur.SelectedValueChanged

    End Sub

    ''' <summary>
    ''' If the user picks the default currency shown in lbl_txt_cur_dft, a message is shown and the
    ''' rate is forced to 1. Any other currency also resets the rate to 1 and puts focus in the rate
    ''' box for a new entry. Both paths click bt_ok, so the converted total refreshes at once.
    ''' </summary>
    Private Sub lst_cur_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_cur.SelectionChangeCommitted
        If lbl_txt_cur_dft.Text = lst_cur.Text Then
            msg.sub_msg_338(gstr_appli)
            txt_rate.Text = "1"
            ' Passing the text through CDbl with N5 rewrites "1" with five decimals in the current
            ' culture's number format.
            txt_rate.Text = CDbl(txt_rate.Text).ToString("N5")
            bt_ok.PerformClick()
        Else
            txt_rate.Text = "1"
            txt_rate.Text = CDbl(txt_rate.Text).ToString("N5")
            bt_ok.PerformClick()
            txt_rate.Focus()
        End If
    End Sub

    Private Sub txt_rate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_rate.GotFocus
        Me.txt_rate.SelectAll()
    End Sub

    ''' <summary>
    ''' The decimal key is swapped to suit gstr_lng. Under "EN" a typed comma becomes a point; in
    ''' any other language a typed point becomes a comma.
    ''' </summary>
    Private Sub txt_rate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_rate.KeyPress
        Select Case gstr_lng
            Case "EN"
                If e.KeyChar = "," Then
                    e.KeyChar = "."
                End If
            Case Else
                If e.KeyChar = "." Then
                    e.KeyChar = ","
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the rate box. A non-numeric entry and a rate of zero or less each
    ''' show their own message and reset the rate to 1. The default currency accepts only a rate of
    ''' 1, so typing 1.2 on it becomes 1.00000. Every path clicks bt_ok to recompute.
    ''' </summary>
    Private Sub txt_rate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_rate.Leave
        If IsNumeric(txt_rate.Text) Then
            If CDbl(txt_rate.Text) > 0 Then
                If lbl_txt_cur_dft.Text = lst_cur.Text AndAlso CDbl(txt_rate.Text) <> 1 Then
                    msg.sub_msg_338(gstr_appli)
                    txt_rate.Text = "1"
                    txt_rate.Text = CDbl(txt_rate.Text).ToString("N5")
                    bt_ok.PerformClick()
                    txt_rate.Focus()
                Else
                    ' A valid rate such as 0.8 becomes 0.80000 before the total is recomputed.
                    txt_rate.Text = CDbl(txt_rate.Text).ToString("N5")
                    bt_ok.PerformClick()
                End If
            Else
                msg.sub_msg_017(gstr_appli)
                txt_rate.Text = "1"
                txt_rate.Text = CDbl(txt_rate.Text).ToString("N5")
                bt_ok.PerformClick()
                txt_rate.Focus()
            End If
        Else
            msg.sub_msg_015(gstr_appli)
            txt_rate.Text = "1"
            txt_rate.Text = CDbl(txt_rate.Text).ToString("N5")
            bt_ok.PerformClick()
            txt_rate.Focus()
        End If
    End Sub
#End Region

#Region "Procédures & Évènements"

    ''' <summary>
    ''' Multiplies the original total by the rate, then shows Cancel and Validate instead of Close.
    ''' For example, 250 at rate 1.20000 gives 300.00. If the conversion fails, for instance because
    ''' CDec cannot read the rate text, the error is shown and the cancel path restores the start
    ''' state.
    ''' </summary>
    Private Sub bt_ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_ok.Click
        Dim decVariable As Decimal
        decVariable = CDec(0)
        ' Only the original total is checked here. The rate text is checked only by the CDec call
        ' inside the Try.
        If IsNumeric(lbl_txt_ttl_orig.Text) = False Then
            msg.sub_msg_015(gstr_appli)
            Exit Sub
        End If
        Try
            With Me
                decVariable = CDec(.lbl_txt_ttl_orig.Text) * CDec(.txt_rate.Text)
                .lbl_txt_ttl_new.Text = decVariable.ToString("N2")
                .bt_close.Visible = False
                .bt_cancel.Visible = True
                .bt_validate.Visible = True

                fnc.sub_cntm_cfg("validate", _
                               Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, _
                               Me.cntm_cfg_validate, Me.cntm_cfg_close)

            End With
        Catch ex As Exception
            msg.sub_msg_000("frm_cur / bt_ok - calcul", Err.Description, gstr_appli)
            bt_cancel_Click(Me.bt_cancel, EventArgs.Empty)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every value from the globals, so any currency or rate change made on this form is
    ''' discarded.
    ''' </summary>
    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)

        Call sub_start()

        fnc.sub_cntm_cfg("close", _
                       Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, _
                       Me.cntm_cfg_validate, Me.cntm_cfg_close)

    End Sub

    ''' <summary>
    ''' Writes the result to the calling form named in gstr_pass_3. Estimates and purchases receive
    ''' the total already computed here. Invoices recompute each of their four amount fields times
    ''' the rate, formatted to two decimals. The chosen currency and the rate text go to the
    ''' caller's labels.
    ''' </summary>
    Friend Overrides Sub bt_validate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)

        Dim decVariable As Decimal
        decVariable = CDec(0)
        Try
            Select Case gstr_pass_3
                Case "frm_estimates_mdf"
                    With frm_estimates_mdf
                        .txt_totalht_cur.Text = Me.lbl_txt_ttl_new.Text
                        .lbl_cur.Text = Me.lst_cur.Text
                        .h_lbl_rate.Text = Me.txt_rate.Text
                    End With
                Case "frm_invoices_mdf"
                    With frm_invoices_mdf
                        decVariable = CDec(.txt_totalht.Text) * CDec(txt_rate.Text)
                        .txt_totalht_cur.Text = decVariable.ToString("N2")
                        decVariable = CDec(.txt_vat.Text) * CDec(txt_rate.Text)
                        .txt_vat_cur.Text = decVariable.ToString("N2")
                        decVariable = CDec(.txt_deposit.Text) * CDec(txt_rate.Text)
                        .txt_deposit_cur.Text = decVariable.ToString("N2")
                        decVariable = CDec(.txt_totalttc.Text) * CDec(txt_rate.Text)
                        .txt_totalttc_cur.Text = decVariable.ToString("N2")

                        .lbl_cur.Text = Me.lst_cur.Text
                        .h_lbl_rate.Text = Me.txt_rate.Text
                    End With
                Case "frm_purchases_mdf"
                    With frm_purchases_mdf
                        .txt_totalht_cur.Text = Me.lbl_txt_ttl_new.Text
                        .lbl_cur_issued.Text = Me.lst_cur.Text
                        .h_lbl_rate.Text = Me.txt_rate.Text
                    End With
                Case Else
                    msg.sub_msg_000("frm_cur / bt_validate - Select Case", Err.Description, gstr_appli)
                    Me.Close()
            End Select
            Me.Close()
        Catch ex As Exception
            msg.sub_msg_000("frm_cur / bt_validate", Err.Description, gstr_appli)
            Call sub_start()
        End Try
    End Sub
#End Region

#Region "Sub"
    Private Sub sub_start()
        fnc.sub_start_contextmenu(Me, Me.cntm_cfg)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_cur()

        '--- Vérification de la bonne valeur des variables
        With Me
            ' Non-numeric incoming globals fall back to an amount of 0 and a rate of 1, so the
            ' CDbl calls below can read them. For example, "abc" in both gives a total of 0.00 at
            ' a rate of 1.00000.
            If Not IsNumeric(gstr_pass_1) Then gstr_pass_1 = "0"
            If Not IsNumeric(gstr_pass_4) Then gstr_pass_4 = "1"
            .lbl_txt_ttl_orig.Text = gstr_pass_1
            .lbl_txt_cur_dft.Text = My.Settings.st_currency
            .txt_rate.Text = gstr_pass_4
            .txt_rate.Text = CDbl(.txt_rate.Text).ToString("N5")
            .lbl_txt_ttl_new.Text = CDbl(gstr_pass_1) * CDbl(gstr_pass_4)
            .lbl_txt_ttl_new.Text = CDbl(.lbl_txt_ttl_new.Text).ToString("N2")
        End With


        ' The list is bound to bnds_cur, displaying cur with id_cur as its value and sorted by
        ' cur. Setting Text afterwards selects the incoming currency from gstr_pass_2.
        Me.lst_cur.DisplayMember = "cur"
        Me.lst_cur.ValueMember = "id_cur"
        Me.lst_cur.DataSource = bnds_cur
        bnds_cur.Sort = "cur"
        Me.lst_cur.Text = gstr_pass_2

        ' In the start state only Close is visible. bt_ok_Click later replaces it with Cancel and
        ' Validate.
        With Me.bt_close
            .Visible = True
        End With
        Me.bt_cancel.Visible = False
        Me.bt_validate.Visible = False
    End Sub
#End Region

End Class
