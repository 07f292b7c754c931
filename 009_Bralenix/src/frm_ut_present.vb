''' <summary>
''' Lets the user pick a font and six colors for the application's look, previews each pick live on
''' this form, and stores the result in application settings. Load styles the form and calls
''' sub_start, which fills the combo boxes and selects the saved values. Shown then puts the form in
''' read-only mode through sub_bt(False). Modify unlocks the lists and the reset buttons, Cancel
''' reselects the saved values, and Validate writes the selections to My.Settings, reinitialises the
''' shared design object in m_varsys and restyles open forms. Every preview runs through the lists'
''' SelectedValueChanged handlers, so any code that sets SelectedItem also repaints.
''' </summary>
Public Class frm_ut_present
#Region "Form"
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)

        ' The shared font, color and design routines for this form run before sub_start, so the
        ' handlers fired by sub_start then overwrite parts of that base styling with the saved
        ' choices.
        m_fonts.sub_fonts_ut_present()
        m_colors.sub_clr_ut_present()
        m_design.sub_dsgn_ut_present()

        Me.sub_start()

    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)

        ' Starts in read-only mode: lists disabled, reset buttons hidden, and only Modify and
        ' Close offered.
        Me.sub_bt(False)

        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True

        ' Done after the button and title changes so they are already in place when the form
        ' becomes fully opaque.
        Me.Opacity = 100
    End Sub
#End Region

#Region "listes"
    ''' <summary>
    ''' Rebuilds the font of each direct child of the form and of pnl_c from the selected family
    ''' name, keeping each control's size; controls nested deeper in other containers are not
    ''' reached by these two loops.
    ''' </summary>
    Private Sub lst_font_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_font.SelectedValueChanged
        For Each lst_control As Control In Me.Controls
            ' A Font built from only a name and a size has the regular style, so any bold style a
            ' control had is dropped here.
            lst_control.Font = New Font(Me.lst_font.SelectedItem.ToString, lst_control.Font.Size)
        Next

        For Each pnl_c_control As Control In Me.pnl_c.Controls
            pnl_c_control.Font = New Font(Me.lst_font.SelectedItem.ToString, pnl_c_control.Font.Size)
        Next

        ' Runs after the loops so that, if the loops reached these two labels, their bold style is
        ' put back; no other control gets bold.
        Me.lbl_title.Font = New Font(Me.lst_font.SelectedItem.ToString, Me.lbl_title.Font.Size, FontStyle.Bold)
        Me.lbl_type.Font = New Font(Me.lst_font.SelectedItem.ToString, Me.lbl_type.Font.Size, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' sub_lst_colors binds a List(Of Color) without setting a value member, so SelectedValue is
    ''' the Color item itself; the sample label, the form and pnl_c all take it live.
    ''' </summary>
    Private Sub lst_clr_fond_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_clr_fond.SelectedValueChanged
        Me.lbl_ex_fond.BackColor = Me.lst_clr_fond.SelectedValue
        Me.BackColor = Me.lst_clr_fond.SelectedValue
        Me.pnl_c.BackColor = Me.lst_clr_fond.SelectedValue
    End Sub

    ''' <summary>
    ''' The panel color previews on both pnl_a and pnl_b as well as on its sample label.
    ''' </summary>
    Private Sub lst_clr_pnl_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_clr_pnl.SelectedValueChanged
        Me.lbl_ex_pnl.BackColor = Me.lst_clr_pnl.SelectedValue
        Me.pnl_a.BackColor = Me.lst_clr_pnl.SelectedValue
        Me.pnl_b.BackColor = Me.lst_clr_pnl.SelectedValue
    End Sub

    ''' <summary>
    ''' Only tbp_1 shows the tab page color live.
    ''' </summary>
    Private Sub lst_clr_tbp_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_clr_tbp.SelectedValueChanged
        Me.lbl_ex_tbp.BackColor = Me.lst_clr_tbp.SelectedValue
        Me.tbp_1.BackColor = Me.lst_clr_tbp.SelectedValue
    End Sub

    ''' <summary>
    ''' This color has no live target on this form; only its sample label changes, and the choice
    ''' takes effect elsewhere once Validate passes it to sub_clr_init.
    ''' </summary>
    Private Sub lst_clr_nb_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_clr_nb.SelectedValueChanged
        Me.lbl_ex_nb.BackColor = Me.lst_clr_nb.SelectedValue
    End Sub

    ''' <summary>
    ''' Text color of command buttons: both sample labels take it as ForeColor so together with the
    ''' background handler they show the text and background pair as a button would, and buttons
    ''' directly inside pnl_c are recolored.
    ''' </summary>
    Private Sub lst_clr_bt_fr_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_clr_bt_fr.SelectedValueChanged
        Me.lbl_clr_bt_fr.ForeColor = Me.lst_clr_bt_fr.SelectedValue
        Me.lbl_clr_bt_bg.ForeColor = Me.lst_clr_bt_fr.SelectedValue

        Me.lbl_ex_bt_fr.BackColor = Me.lst_clr_bt_fr.SelectedValue

        For Each pnl_c_control As Control In Me.pnl_c.Controls
            ' The type test limits the change to buttons; other controls in pnl_c keep their text
            ' color.
            If TypeOf pnl_c_control Is Button Then
                pnl_c_control.ForeColor = Me.lst_clr_bt_fr.SelectedValue
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mirror of the text color handler: both sample labels take this as BackColor, and each Button
    ''' directly in pnl_c takes it as its background.
    ''' </summary>
    Private Sub lst_clr_bt_bg_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_clr_bt_bg.SelectedValueChanged
        Me.lbl_clr_bt_bg.BackColor = Me.lst_clr_bt_bg.SelectedValue
        Me.lbl_clr_bt_fr.BackColor = Me.lst_clr_bt_bg.SelectedValue

        Me.lbl_ex_bt_bg.BackColor = Me.lst_clr_bt_bg.SelectedValue

        For Each pnl_c_control As Control In Me.pnl_c.Controls
            If TypeOf pnl_c_control Is Button Then
                pnl_c_control.BackColor = Me.lst_clr_bt_bg.SelectedValue
            End If
        Next
    End Sub
#End Region

#Region "design"
    ''' <summary>
    ''' Each reset button only sets SelectedItem to a default held in m_varsys.dsgn; the list's
    ''' change handler does the preview, and nothing is stored until Validate.
    ''' </summary>
    Private Sub bt_df_font_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_df_font.Click
        Me.lst_font.SelectedItem = m_varsys.dsgn.str_font_type_df
    End Sub

    Private Sub bt_df_fond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_df_fond.Click
        Me.lst_clr_fond.SelectedItem = m_varsys.dsgn.clr_fond_df
    End Sub

    Private Sub bt_df_pnl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_df_pnl.Click
        ' The panel default comes from DefaultPanelAColor even though the chosen panel color
        ' previews on both pnl_a and pnl_b.
        Me.lst_clr_pnl.SelectedItem = m_varsys.dsgn.DefaultPanelAColor
    End Sub

    Private Sub bt_df_tbp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_df_tbp.Click
        Me.lst_clr_tbp.SelectedItem = m_varsys.dsgn.DefaultTablePanelColor
    End Sub

    Private Sub bt_df_nb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_df_nb.Click
        Me.lst_clr_nb.SelectedItem = m_varsys.dsgn.clr_txt_1_fr_df
    End Sub

    Private Sub bt_df_bt_fr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_df_bt_fr.Click
        Me.lst_clr_bt_fr.SelectedItem = m_varsys.dsgn.clr_bt_cmd_fr_df
    End Sub

    Private Sub bt_df_bt_bg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_df_bt_bg.Click
        Me.lst_clr_bt_bg.SelectedItem = m_varsys.dsgn.clr_bt_cmd_bg_df
    End Sub
#End Region

#Region "bt menu"
    Friend Overrides Sub bt_modify_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)
        ' Switches to edit mode after the base handler has run, enabling the lists and showing the
        ' reset buttons.
        Me.sub_bt(True)
    End Sub

    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)

        ' Discards unsaved picks by reselecting the saved settings in the same pairing sub_start
        ' uses; each assignment that changes a selection fires its handler and so rolls back the
        ' live preview.
        Me.lst_font.SelectedItem = My.Settings.st_font

        Me.lst_clr_fond.SelectedItem = My.Settings.st_clr_fond
        Me.lst_clr_pnl.SelectedItem = My.Settings.st_clr_pnl
        Me.lst_clr_tbp.SelectedItem = My.Settings.st_clr_tbp

        ' lst_clr_nb is paired with st_clr_txt_1 here, in sub_start and in Validate.
        Me.lst_clr_nb.SelectedItem = My.Settings.st_clr_txt_1
        Me.lst_clr_bt_fr.SelectedItem = My.Settings.st_clr_bt_fr
        Me.lst_clr_bt_bg.SelectedItem = My.Settings.st_clr_bt_bg

        Me.sub_bt(False)
    End Sub

    ''' <summary>
    ''' Persists the choices and then propagates them in order: settings, the shared design object
    ''' in m_varsys, frm_utils_ca, the shared routines for that form, and finally the active MDI
    ''' child.
    ''' </summary>
    Friend Overrides Sub bt_validate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)

        ' Any exception inside the block is reported through sub_msg_000 with the error text.
        ' Because Save runs first, a failure in a later refresh step leaves the settings stored
        ' but skips sub_bt(False), so the form stays in edit mode.
        Try
            'sauvegarde des varaibles
            'fonts
            My.Settings.st_font = Me.lst_font.SelectedItem
            'couleurs
            My.Settings.st_clr_fond = Me.lst_clr_fond.SelectedItem
            My.Settings.st_clr_pnl = Me.lst_clr_pnl.SelectedItem
            My.Settings.st_clr_tbp = Me.lst_clr_tbp.SelectedItem
            My.Settings.st_clr_txt_1 = Me.lst_clr_nb.SelectedItem
            My.Settings.st_clr_bt_fr = Me.lst_clr_bt_fr.SelectedItem
            My.Settings.st_clr_bt_bg = Me.lst_clr_bt_bg.SelectedItem

            ' Writes the values assigned above to the settings store before any refresh step runs.
            My.Settings.Save()

            'màj des class - CONFIGURATION
            'fonts
            m_varsys.dsgn.sub_fonts_init(Me.lst_font.SelectedItem.ToString)
            'couleurs
            m_varsys.dsgn.sub_clr_init(Me.lst_clr_fond.SelectedItem, Me.lst_clr_pnl.SelectedItem, Me.lst_clr_tbp.SelectedItem, _
                                       Me.lst_clr_nb.SelectedItem, Me.lst_clr_bt_fr.SelectedItem, Me.lst_clr_bt_bg.SelectedItem)

            'màj des class - UTILISATEUR
            frm_utils_ca.sub_fonts_mod()
            frm_utils_ca.sub_clr_mod()

            'màj de la personnalisation des forms déja ouverts
            m_fonts.sub_fonts_utils_ca()
            m_colors.sub_clr_utils_ca()

            ' Only the active MDI child is restyled beyond the calls above: each known form runs
            ' its own font and color routines first, then the shared m_colors, m_fonts and
            ' m_design ones. A name not listed gets no extra refresh, frm_start gets no m_design
            ' call, and with no active child reading Name raises an exception that the Catch
            ' reports.
            Select Case frm_01_mdi.ActiveMdiChild.Name
                Case Is = "frm_start"
                    m_colors.sub_clr_start()
                    m_fonts.sub_fonts_start()
                Case Is = "frm_customers"
                    frm_customers.sub_fonts_frm()
                    frm_customers.sub_clr_frm()

                    m_colors.sub_clr_customers()
                    m_fonts.sub_fonts_customers()
                    m_design.sub_dsgn_customers()

                Case Is = "frm_estimates"
                    frm_estimates.sub_fonts_frm()
                    frm_estimates.sub_clr_frm()

                    m_colors.sub_clr_estimates()
                    m_fonts.sub_fonts_estimates()
                    m_design.sub_dsgn_estimates()

                Case Is = "frm_invoices"
                    frm_invoices.sub_fonts_frm()
                    frm_invoices.sub_clr_frm()

                    m_colors.sub_clr_invoices()
                    m_fonts.sub_fonts_invoices()
                    m_design.sub_dsgn_invoices()

                Case Is = "frm_orders"
                    frm_orders.sub_fonts_frm()
                    frm_orders.sub_clr_frm()

                    m_colors.sub_clr_orders()
                    m_fonts.sub_fonts_orders()
                    m_design.sub_dsgn_orders()

                Case Is = "frm_purchases"
                    frm_purchases.sub_fonts_frm()
                    frm_purchases.sub_clr_frm()

                    m_colors.sub_clr_purchases()
                    m_fonts.sub_fonts_purchases()
                    m_design.sub_dsgn_purchases()

                Case Is = "frm_suppliers"
                    frm_suppliers.sub_fonts_frm()
                    frm_suppliers.sub_clr_frm()

                    m_colors.sub_clr_suppliers()
                    m_fonts.sub_fonts_suppliers()
                    m_design.sub_dsgn_suppliers()
            End Select

            ' Returns to read-only mode only when every preceding step completed without an
            ' exception.
            Me.sub_bt(False)
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_ut_present / bt_validate", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Adds nothing to the base close behaviour.
        MyBase.bt_close_Click(sender, e)
    End Sub
#End Region

#Region "fonctions perso"
    ''' <summary>
    ''' Prepares the form in a fixed order: context menu and base form objects, localized texts,
    ''' then the list contents, and only then the saved selections, since SelectedItem can select
    ''' only an item the list already holds.
    ''' </summary>
    Private Sub sub_start()
        'context menu utils a propos
        m_varsys.fnc.sub_start_contextmenu(Me, Me.cntm_cfg)

        'init objects du form
        m_varsys.fnc.sub_start_frm(Me)

        'initialisation des textes
        m_lng.sub_txt_ut_present()

        'init des listes
        Me.sub_lst_fonts(Me.lst_font)

        Me.sub_lst_colors(Me.lst_clr_fond)
        Me.sub_lst_colors(Me.lst_clr_pnl)
        Me.sub_lst_colors(Me.lst_clr_tbp)

        Me.sub_lst_colors(Me.lst_clr_nb)
        Me.sub_lst_colors(Me.lst_clr_bt_fr)
        Me.sub_lst_colors(Me.lst_clr_bt_bg)

        'affichage des sauvegardes
        'fonts
        Me.lst_font.SelectedItem = My.Settings.st_font
        'couleurs
        Me.lst_clr_fond.SelectedItem = My.Settings.st_clr_fond
        Me.lst_clr_pnl.SelectedItem = My.Settings.st_clr_pnl
        Me.lst_clr_tbp.SelectedItem = My.Settings.st_clr_tbp

        Me.lst_clr_nb.SelectedItem = My.Settings.st_clr_txt_1
        Me.lst_clr_bt_fr.SelectedItem = My.Settings.st_clr_bt_fr
        Me.lst_clr_bt_bg.SelectedItem = My.Settings.st_clr_bt_bg

        'reglage des couleurs des boutons de commande
        Me.lbl_clr_bt_fr.BackColor = Me.lst_clr_bt_bg.SelectedValue
        ' Together with the line above, applies the selected button pair to the two sample labels
        ' directly, independent of whether the selections made above raised change events.
        Me.lbl_clr_bt_bg.ForeColor = Me.lst_clr_bt_fr.SelectedValue
    End Sub

    ''' <summary>
    ''' Toggles between edit mode (a = True) and read-only mode (False). Add and Delete stay hidden
    ''' in both modes, and the toolbar buttons and the cntm_cfg context menu items are switched in
    ''' step so both always offer the same commands.
    ''' </summary>
    Private Sub sub_bt(ByVal a As Boolean)
        Select Case a
            Case Is = True
                Me.bt_add.Visible = False
                Me.bt_delete.Visible = False
                Me.bt_modify.Visible = False
                Me.bt_close.Visible = False
                Me.bt_cancel.Visible = True
                Me.bt_validate.Visible = True

                Me.cntm_cfg_add.Visible = False
                Me.cntm_cfg_delete.Visible = False
                Me.cntm_cfg_modify.Visible = False
                Me.cntm_cfg_close.Visible = False
                Me.cntm_cfg_cancel.Visible = True
                Me.cntm_cfg_validate.Visible = True

                ' Enabling the lists and showing the reset buttons go together, so no selection
                ' can be changed by the user outside edit mode.
                Me.lst_font.Enabled = True

                Me.lst_clr_fond.Enabled = True
                Me.lst_clr_pnl.Enabled = True
                Me.lst_clr_tbp.Enabled = True
                Me.lst_clr_nb.Enabled = True
                Me.lst_clr_bt_fr.Enabled = True
                Me.lst_clr_bt_bg.Enabled = True

                Me.bt_df_font.Visible = True
                Me.bt_df_fond.Visible = True
                Me.bt_df_pnl.Visible = True
                Me.bt_df_tbp.Visible = True
                Me.bt_df_nb.Visible = True
                Me.bt_df_bt_fr.Visible = True
                Me.bt_df_bt_bg.Visible = True
            ' Read-only mode: Modify and Close shown, Cancel and Validate hidden, lists disabled
            ' and reset buttons hidden.
            Case Else
                Me.bt_add.Visible = False
                Me.bt_delete.Visible = False
                Me.bt_modify.Visible = True
                Me.bt_close.Visible = True
                Me.bt_cancel.Visible = False
                Me.bt_validate.Visible = False

                Me.cntm_cfg_add.Visible = False
                Me.cntm_cfg_delete.Visible = False
                Me.cntm_cfg_modify.Visible = True
                Me.cntm_cfg_close.Visible = True
                Me.cntm_cfg_cancel.Visible = False
                Me.cntm_cfg_validate.Visible = False

                Me.lst_font.Enabled = False

                Me.lst_clr_fond.Enabled = False
                Me.lst_clr_pnl.Enabled = False
                Me.lst_clr_tbp.Enabled = False
                Me.lst_clr_nb.Enabled = False
                Me.lst_clr_bt_fr.Enabled = False
                Me.lst_clr_bt_bg.Enabled = False

                Me.bt_df_font.Visible = False
                Me.bt_df_fond.Visible = False
                Me.bt_df_pnl.Visible = False
                Me.bt_df_tbp.Visible = False
                Me.bt_df_nb.Visible = False
                Me.bt_df_bt_fr.Visible = False
                Me.bt_df_bt_bg.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Fills a combo with a fixed set of seven font family names; they are plain strings, so
    ''' whether a font is installed is not checked here.
    ''' </summary>
    Private Sub sub_lst_fonts(ByRef a_lst As ComboBox)
        Dim lst_tmp As New List(Of String)

        lst_tmp.Add("Arial")
        lst_tmp.Add("Arial Narrow")
        lst_tmp.Add("Calibri")
        lst_tmp.Add("Microsoft Sans Serif")
        lst_tmp.Add("Mistral")
        lst_tmp.Add("Tahoma")
        lst_tmp.Add("Times New Roman")

        ' Sort orders the names with the default string comparer before the list becomes the
        ' combo's data source, so the combo shows exactly these items in that order.
        lst_tmp.Sort()
        a_lst.DataSource = lst_tmp
    End Sub

    ''' <summary>
    ''' Builds a new List(Of Color) of 140 named colors, already in alphabetical order and not
    ''' sorted further; the Color values themselves are the items, which is why the handlers can use
    ''' SelectedValue as a color.
    ''' </summary>
    Private Sub sub_lst_colors(ByRef a_lst As ComboBox)
        Dim lst_tmp As New List(Of Color)

        lst_tmp.Add(Color.AliceBlue)
        lst_tmp.Add(Color.AntiqueWhite)
        lst_tmp.Add(Color.Aqua)
        lst_tmp.Add(Color.Aquamarine)
        lst_tmp.Add(Color.Azure)
        lst_tmp.Add(Color.Beige)
        lst_tmp.Add(Color.Bisque)
        lst_tmp.Add(Color.Black)
        lst_tmp.Add(Color.BlanchedAlmond)
        lst_tmp.Add(Color.Blue)
        lst_tmp.Add(Color.BlueViolet)
        lst_tmp.Add(Color.Brown)
        lst_tmp.Add(Color.BurlyWood)
        lst_tmp.Add(Color.CadetBlue)
        lst_tmp.Add(Color.Chartreuse)
        lst_tmp.Add(Color.Chocolate)
        lst_tmp.Add(Color.Coral)
        lst_tmp.Add(Color.CornflowerBlue)
        lst_tmp.Add(Color.Cornsilk)
        lst_tmp.Add(Color.Crimson)
        lst_tmp.Add(Color.Cyan)
        lst_tmp.Add(Color.DarkBlue)
        lst_tmp.Add(Color.DarkCyan)
        lst_tmp.Add(Color.DarkGoldenrod)
        lst_tmp.Add(Color.DarkGray)
        lst_tmp.Add(Color.DarkGreen)
        lst_tmp.Add(Color.DarkKhaki)
        lst_tmp.Add(Color.DarkMagenta)
        lst_tmp.Add(Color.DarkOliveGreen)
        lst_tmp.Add(Color.DarkOrange)
        lst_tmp.Add(Color.DarkOrchid)
        lst_tmp.Add(Color.DarkRed)
        lst_tmp.Add(Color.DarkSalmon)
        lst_tmp.Add(Color.DarkSeaGreen)
        lst_tmp.Add(Color.DarkSlateBlue)
        lst_tmp.Add(Color.DarkSlateGray)
        lst_tmp.Add(Color.DarkTurquoise)
        lst_tmp.Add(Color.DarkViolet)
        lst_tmp.Add(Color.DeepPink)
        lst_tmp.Add(Color.DeepSkyBlue)
        lst_tmp.Add(Color.DimGray)
        lst_tmp.Add(Color.DodgerBlue)
        lst_tmp.Add(Color.Firebrick)
        lst_tmp.Add(Color.FloralWhite)
        lst_tmp.Add(Color.ForestGreen)
        lst_tmp.Add(Color.Fuchsia)
        lst_tmp.Add(Color.Gainsboro)
        lst_tmp.Add(Color.GhostWhite)
        lst_tmp.Add(Color.Gold)
        lst_tmp.Add(Color.Goldenrod)
        lst_tmp.Add(Color.Gray)
        lst_tmp.Add(Color.Green)
        lst_tmp.Add(Color.GreenYellow)
        lst_tmp.Add(Color.Honeydew)
        lst_tmp.Add(Color.HotPink)
        lst_tmp.Add(Color.IndianRed)
        lst_tmp.Add(Color.Indigo)
        lst_tmp.Add(Color.Ivory)
        lst_tmp.Add(Color.Khaki)
        lst_tmp.Add(Color.Lavender)
        lst_tmp.Add(Color.LavenderBlush)
        lst_tmp.Add(Color.LawnGreen)
        lst_tmp.Add(Color.LemonChiffon)
        lst_tmp.Add(Color.LightBlue)
        lst_tmp.Add(Color.LightCoral)
        lst_tmp.Add(Color.LightCyan)
        lst_tmp.Add(Color.LightGoldenrodYellow)
        lst_tmp.Add(Color.LightGray)
        lst_tmp.Add(Color.LightGreen)
        lst_tmp.Add(Color.LightPink)
        lst_tmp.Add(Color.LightSalmon)
        lst_tmp.Add(Color.LightSeaGreen)
        lst_tmp.Add(Color.LightSkyBlue)
        lst_tmp.Add(Color.LightSlateGray)
        lst_tmp.Add(Color.LightSteelBlue)
        lst_tmp.Add(Color.LightYellow)
        lst_tmp.Add(Color.Lime)
        lst_tmp.Add(Color.LimeGreen)
        lst_tmp.Add(Color.Linen)
        lst_tmp.Add(Color.Magenta)
        lst_tmp.Add(Color.Maroon)
        lst_tmp.Add(Color.MediumAquamarine)
        lst_tmp.Add(Color.MediumBlue)
        lst_tmp.Add(Color.MediumOrchid)
        lst_tmp.Add(Color.MediumPurple)
        lst_tmp.Add(Color.MediumSeaGreen)
        lst_tmp.Add(Color.MediumSlateBlue)
        lst_tmp.Add(Color.MediumSpringGreen)
        lst_tmp.Add(Color.MediumTurquoise)
        lst_tmp.Add(Color.MediumVioletRed)
        lst_tmp.Add(Color.MidnightBlue)
        lst_tmp.Add(Color.MintCream)
        lst_tmp.Add(Color.MistyRose)
        lst_tmp.Add(Color.Moccasin)
        lst_tmp.Add(Color.NavajoWhite)
        lst_tmp.Add(Color.Navy)
        lst_tmp.Add(Color.OldLace)
        lst_tmp.Add(Color.Olive)
        lst_tmp.Add(Color.OliveDrab)
        lst_tmp.Add(Color.Orange)
        lst_tmp.Add(Color.OrangeRed)
        lst_tmp.Add(Color.Orchid)
        lst_tmp.Add(Color.PaleGoldenrod)
        lst_tmp.Add(Color.PaleGreen)
        lst_tmp.Add(Color.PaleTurquoise)
        lst_tmp.Add(Color.PaleVioletRed)
        lst_tmp.Add(Color.PapayaWhip)
        lst_tmp.Add(Color.PeachPuff)
        lst_tmp.Add(Color.Peru)
        lst_tmp.Add(Color.Pink)
        lst_tmp.Add(Color.Plum)
        lst_tmp.Add(Color.PowderBlue)
        lst_tmp.Add(Color.Purple)
        lst_tmp.Add(Color.Red)
        lst_tmp.Add(Color.RosyBrown)
        lst_tmp.Add(Color.RoyalBlue)
        lst_tmp.Add(Color.SaddleBrown)
        lst_tmp.Add(Color.Salmon)
        lst_tmp.Add(Color.SandyBrown)
        lst_tmp.Add(Color.SeaGreen)
        lst_tmp.Add(Color.SeaShell)
        lst_tmp.Add(Color.Sienna)
        lst_tmp.Add(Color.Silver)
        lst_tmp.Add(Color.SkyBlue)
        lst_tmp.Add(Color.SlateBlue)
        lst_tmp.Add(Color.SlateGray)
        lst_tmp.Add(Color.Snow)
        lst_tmp.Add(Color.SpringGreen)
        lst_tmp.Add(Color.SteelBlue)
        lst_tmp.Add(Color.Tan)
        lst_tmp.Add(Color.Teal)
        lst_tmp.Add(Color.Thistle)
        lst_tmp.Add(Color.Tomato)
        lst_tmp.Add(Color.Turquoise)
        lst_tmp.Add(Color.Violet)
        lst_tmp.Add(Color.Wheat)
        lst_tmp.Add(Color.White)
        lst_tmp.Add(Color.WhiteSmoke)
        lst_tmp.Add(Color.Yellow)
        lst_tmp.Add(Color.YellowGreen)

        ' A new list per call keeps each combo's binding separate; combos bound to one shared list
        ' instance would share a currency manager and move their selections together.
        a_lst.DataSource = lst_tmp
    End Sub
#End Region

End Class
