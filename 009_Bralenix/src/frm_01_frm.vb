Public Class frm_01_frm

#Region "Events"
    Friend Overridable Sub frm_01_frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        '——————————————————————
        ' Init
        '——————————————————————

        ' instructions générales
        Me.ContextMenuStrip = cntm_frm

        ' The context menu items reuse the button handlers, so a menu item and its button always
        ' behave the same. Exit is routed through pct_quit_Click.
        AddHandler cntm_frm_list.Click, AddressOf bt_liste_Click
        AddHandler cntm_frm_option.Click, AddressOf bt_option_Click
        AddHandler cntm_frm_print.Click, AddressOf bt_print_Click
        AddHandler cntm_frm_preview.Click, AddressOf bt_view_Click
        AddHandler cntm_frm_add.Click, AddressOf bt_add_Click
        AddHandler cntm_frm_modify.Click, AddressOf bt_modify_Click
        AddHandler cntm_frm_delete.Click, AddressOf bt_delete_Click
        AddHandler cntm_frm_exit.Click, AddressOf pct_quit_Click

        ' The option entry stays hidden in the context menu, while bt_option keeps its caption.
        cntm_frm_option.Visible = False
        frm_01_mdi.AppMenu_print.Enabled = True
        frm_01_mdi.AppMenu_preview.Enabled = True
        frm_01_mdi.menu_bt_print.Enabled = True
        frm_01_mdi.menu_bt_preview.Enabled = True

        ' Fonts are applied before layout because sub_dsgn_frm reads heights such as
        ' lst_year.Height, which a ComboBox takes from its font. Colours are applied before
        ' sub_dsgn_frm. Texts come last.
        sub_fonts_frm()
        sub_clr_frm()
        sub_dsgn_frm()
        sub_txt_frm()

        ' instructions spécifiques 
        Dim int_print As Integer = My.Settings.st_print

        ' Si l'utilisateur n'a pas fait son enregistrement (version d'évaluation), le nombre d'impressions disponible est limité.
        ' Si le compteur est épuisé, les boutons impression et aperçu sont grisés.
        If gstr_rgst = "no" Then
            ' At load the two buttons are greyed out only in trial mode and only when the counter
            ' is already below 1. The MDI print and preview menus enabled above are not affected
            ' by this test.
            If int_print < 1 Then
                bt_print.Enabled = False
                bt_view.Enabled = False
            End If
        End If

        ' si nous disposons d'une image, d'un lien ou d'un titre diffusion, nous les chargeons
        pct_pub.ImageLocation = gstr_pub_img_path
        lbl_pub.Text = gstr_pub_text

        ' Nous masquons le conteneur image diffusion si aucune image définie
        If gstr_pub_img = "" Then
            ' The picture box is hidden when gstr_pub_img is empty.
            pct_pub.Visible = False
        End If

        ' Nous masquons le texte diffusion si aucune zone texte n'est défini
        If gstr_pub_text = "" Then
            ' An empty gstr_pub_text hides the label and leaves the image alone.
            lbl_pub.Visible = False
        End If

    End Sub ' frm_01_frm_Load

    Friend Overridable Sub frm_01_frm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown


    End Sub ' frm_01_frm_Shown

    ' Mono (a host fault): the listing and the year list of a closed screen stay bound to the program's shared sources, which the
    ' screen opened next filters (the invoices screen its orders) or moves (a year picked), and their selection handlers then refilter
    ' the shared sources under that screen (a grouped invoice showed one order's line; an order's page went to the year's first). They are unbound as the screen closes.
    Private Sub frm_01_frm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        lst_listing.DataSource = Nothing
        If lst_year IsNot Nothing Then lst_year.DataSource = Nothing ' (the statistics screen lets its year list go as it closes)
    End Sub

    ' Mono (a host fault): its Close validates every box (Windows the one with focus, here the listing), which writes each into the
    ' record and refuses the Close on one it cannot read: after a switch of language an amount shown in the old one ("0.00" in French)
    ' kept the screen open beside the start screen. A screen's boxes only show its record.
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    Friend Sub frm_01_frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' This shortcut reaches the form even while a child control has focus, because KeyPreview
        ' is True in the designer.
        If e.Alt AndAlso e.KeyCode = Keys.X Then
            pct_quit_Click(sender, e)
        End If
    End Sub ' frm_01_frm_KeyDown

    ' structure
    Friend Overridable Sub lst_year_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_year.SelectedValueChanged

    End Sub ' lst_year_SelectedValueChanged

    ''' <summary>
    ''' Owner drawing is used because lst_year has DrawMode set to OwnerDrawFixed in the designer.
    ''' </summary>
    Friend Sub lst_year_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lst_year.DrawItem
        ' propriété fond bouton sélectionné
        Dim bg_selection_brush As Brush = New SolidBrush(dsgn.clr_year_bg)

        ' propriété texte bouton sélectionné
        e.DrawBackground()

        ' si le contrôle a le focus, le bouton aura un fond de couleur
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            ' The selection fill is drawn after DrawBackground, so the dsgn colour replaces the
            ' system highlight.
            e.Graphics.FillRectangle(bg_selection_brush, e.Bounds)
        End If
        bg_selection_brush.Dispose()

        ' propriété texte bouton 
        Using fr_selection_brush As Brush = New SolidBrush(e.ForeColor)


            ' ecriture du texte des items
            If lst_year.Items.Count > 0 And e.Index >= 0 Then
                ' DrawItem can be raised with an Index of −1, for example for an empty edit area.
                ' Drawing is skipped in that case.
                e.Graphics.DrawString( _
                    lst_year.GetItemText(lst_year.Items(e.Index)), _
                    e.Font, fr_selection_brush, e.Bounds)

            End If
        End Using

        ' dessiner rectangle sur le contrôle si le contrôle a le focus
        e.DrawFocusRectangle()
    End Sub ' lst_year_DrawItem

    ' liste
    Friend Sub lst_listing_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lst_listing.DrawItem
        ' propriété fond bouton sélectionné
        Dim bg_selection_brush As Brush = New SolidBrush(dsgn.clr_lst_select)

        ' propriété texte bouton sélectionné
        e.DrawBackground()

        ' si le contrôle a le focus, le bouton aura un fond de couleur
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(bg_selection_brush, e.Bounds)
        End If
        bg_selection_brush.Dispose()

        ' propriété texte bouton 
        Using fr_selection_brush As Brush = New SolidBrush(e.ForeColor)


            ' ecriture du texte des items
            If lst_listing.Items.Count > 0 And e.Index >= 0 Then
                e.Graphics.DrawString( _
                    lst_listing.GetItemText(lst_listing.Items(e.Index)), _
                    e.Font, fr_selection_brush, e.Bounds)

            End If
        End Using

        ' dessiner rectangle sur le contrôle si le contrôle a le focus
        e.DrawFocusRectangle()
    End Sub ' lst_listing_DrawItem

    Friend Overridable Sub lst_listing_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lst_listing.MouseWheel

    End Sub ' lst_listing_MouseWheel

    Friend Overridable Sub lst_listing_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_listing.SelectedValueChanged
    End Sub

    Friend Overridable Sub lst_listing_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_listing.SelectedIndexChanged
        ' Mono (a host fault) raises SelectedIndexChanged before SelectedValueChanged: the screen's id first.
        lst_listing_SelectedValueChanged(sender, e)
    End Sub

    '—————————————————————————————————————————
    ' Paramétrisation de la liste
    '—————————————————————————————————————————
    Friend Sub lst_listing_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_listing.Validated
    End Sub

    ' COMPLEMENTS
    ' diffusion
    Private Sub pct_pub_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_pub.MouseHover

        ' sous conditions 

        If pnl_pub.Visible Then
            ' The hand cursor is shown only while pnl_pub is visible. MouseLeave always restores
            ' the default cursor.
            Me.Cursor = Cursors.Hand
        End If

    End Sub ' pct_pub_MouseHover

    Private Sub pct_pub_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_pub.MouseLeave

        Me.Cursor = Cursors.Default

    End Sub ' pct_pub_MouseLeave

    Private Sub pct_pub_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_pub.Click

        ' Déclarations
        Dim bl_connex As Boolean

        ' Vérification de connexion
        bl_connex = wb.f_check_connexion

        ' Without a connection the user gets message 001 and the link is not opened.
        If bl_connex = False Then
            msg.sub_msg_001(gstr_appli)
            Exit Sub
        End If

        fnc.sub_open_web(gstr_pub_link, gstr_appli)

    End Sub

    ' COMPTE BOUTONS
    Friend Sub bt_account_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_account.Click

        ' Déclarations
        Const bool_1 As Boolean = True ' Controle connexion obligatoire
        Dim bool_2 As Boolean ' test connexion

        ' Vérification de connexion
        bool_2 = wb.f_check_connexion

        ' The first true Case wins. Because bool_1 is the constant True, the second Case amounts
        ' to bool_2 being True.
        Select Case True
            Case Not bool_2
                ' envoi du message et arret immédiat
                msg.sub_msg_001(gstr_appli)

            Case bool_2 = bool_1
                ' ouverture du lien vers la page de connexion 
                fnc.sub_open_web(wb.str_link_account, gstr_appli)
                Exit Sub

        End Select
    End Sub ' bt_account_Click

#End Region
#Region "buttons forms"

    ' indicateurs de page

    Friend Overridable Sub pct_left_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_left.Click

    End Sub 'pct_left_Click

    Friend Overridable Sub pct_right_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_right.Click

    End Sub 'pct_right_Click

    ' BOUTONS
    ' bouton de type
    Friend Sub bt_cmd_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_1.Click
        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' ouverture du formulaire
        sub_open_frm(frm_estimates)

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_cmd_1_Click

    Friend Sub bt_cmd_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_2.Click
        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' ouverture du formulaire
        sub_open_frm(frm_orders)

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_cmd_2_Click

    Friend Sub bt_cmd_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_3.Click
        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' ouverture du formulaire
        sub_open_frm(frm_purchases)

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_cmd_3_Click

    Friend Sub bt_cmd_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_4.Click
        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' ouverture du formulaire
        sub_open_frm(frm_invoices)

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub ' bt_cmd_4_Click

    Friend Sub bt_cmd_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_5.Click
        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' ouverture du formulaire
        sub_open_frm(frm_customers)

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_cmd_5_Click

    Friend Sub bt_cmd_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_6.Click
        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' ouverture du formulaire
        sub_open_frm(frm_suppliers)

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_cmd_6_Click

    Friend Sub bt_cmd_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_7.Click
        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' ouverture du formulaire
        sub_open_frm(frm_stats)

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_cmd_7_Click

    ''' <summary>
    ''' Unlike bt_cmd_1 to bt_cmd_7, this button opens its form through sub_open_modal.
    ''' </summary>
    Friend Sub bt_cmd_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_8.Click
        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' ouverture du formulaire
        sub_open_modal(frm_invoicing)

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_cmd_8_Click

    ' bouton d'action
    Friend Sub bt_liste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_liste.Click

        ' Déclarations
        Dim frm As String

        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' nous savons quel formulaire de liste appelé suivant le formulaire actif
        frm = frm_01_mdi.ActiveMdiChild.Name

        ' The active MDI child is matched on its Name string. A renamed child form falls through
        ' to Case Else.
        Select Case True

            Case frm = "frm_estimates"
                ' ouverture du formulaire
                sub_open_modal(lst_estimates)

            Case frm = "frm_orders"
                ' ouverture du formulaire
                sub_open_modal(lst_orders)

            Case frm = "frm_purchases"
                ' ouverture du formulaire
                sub_open_modal(lst_purchases)

            Case frm = "frm_invoices"
                ' ouverture du formulaire
                sub_open_modal(lst_invoices)

            Case frm = "frm_customers"
                ' ouverture du formulaire
                sub_open_modal(lst_customers)

            Case frm = "frm_suppliers"
                ' ouverture du formulaire
                sub_open_modal(lst_suppliers)
            Case Else
                MsgBox("Aucun formulaire modal")
        End Select

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_liste_Click

    Friend Overridable Sub bt_option_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_option.Click

    End Sub ' bt_option_Click

    Friend Overridable Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_print.Click

        'Déclarations
        Dim int_print As Integer = My.Settings.st_print

        ' Le compteur de test est géré par un fichier de paramètres

        ' si l'utilisateur n'a pas de code d'enregistrement présent
        If gstr_rgst = "no" Then

            ' le nombre d'impression possibles
            If int_print > 0 Then

                ' message indiquant que l'utilisateur n'est pas enregistré
                ' avec le nombre d'impression restantes
                MsgBox(lng.str_print_info & int_print)
                ' The message shows the count before it is lowered: a stored 3 displays 3 and
                ' saves 2. At 1 the value saved is 0, and the buttons stay enabled until the next
                ' click takes the ElseIf branch.
                int_print -= 1
                ' The counter is written back and saved at once, so the remaining count carries
                ' over between sessions. Any value of gstr_rgst other than exactly "no" skips the
                ' counter entirely.
                My.Settings.st_print = int_print
                ' enregistrer les nouvelles valeurs
                My.Settings.Save()

                ' test pour un nombre d'impression restante inférieure à 1
            ElseIf int_print < 1 Then
                ' désactiver les 2 boutons d'impression
                ' si il n'y a plus la possibilité d'imprimer
                bt_print.Enabled = False
                bt_view.Enabled = False
            End If

        End If
    End Sub 'bt_print_Click

    Friend Overridable Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_view.Click

        'Déclarations
        Dim int_print As Integer = My.Settings.st_print

        ' si l'utilisateur n'a pas de code d'enregistrement présent
        If gstr_rgst = "no" Then

            ' le nombre d'impression possibles
            If int_print > 0 Then

                ' message indiquant que l'utilisateur n'est pas enregistré
                ' avec le nombre d'impression restantes
                MsgBox(lng.str_print_info & int_print)
                ' Preview uses the same st_print counter as printing, so each preview also spends
                ' one of the limited trial prints.
                int_print -= 1
                My.Settings.st_print = int_print
                ' enregistrer les nouvelles valeurs
                My.Settings.Save()

                ' test pour un nombre d'impression restante inférieure à 1
            ElseIf int_print < 1 Then
                ' désactiver les 2 boutons d'impression
                ' si il n'y a plus la possibilité d'imprimer
                bt_print.Enabled = False
                bt_view.Enabled = False
            End If
        End If
    End Sub ' bt_view_Click

    Friend Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_add.Click
        ' Déclarations
        Dim frm As String

        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' spécification du mode pour life check
        gstr_pass_1 = "0"

        ' nous savons quel formulaire d'ajout doit être ouvert selon le formulaire actif
        frm = frm_01_mdi.ActiveMdiChild.Name

        ' gstr_pass_1 is set to "0" before dispatch to mark add mode. bt_modify_Click fills the
        ' same global with a record ID instead.
        Select Case True

            Case frm = "frm_estimates"
                ' ouverture du formulaire
                sub_open_modal(frm_estimates_add)

            Case frm = "frm_orders"
                ' ouverture du formulaire
                sub_open_modal(frm_orders_add)

            Case frm = "frm_purchases"
                ' ouverture du formulaire
                sub_open_modal(frm_purchases_add)

            ' For invoices, add opens frm_invoicing, the same modal form that bt_cmd_8 opens.
            Case frm = "frm_invoices"
                ' ouverture du formulaire
                sub_open_modal(frm_invoicing)

            Case frm = "frm_customers"
                ' ouverture du formulaire
                sub_open_modal(frm_customers_add)

            Case frm = "frm_suppliers"
                ' ouverture du formulaire
                sub_open_modal(frm_suppliers_add)
            Case Else
                MsgBox("Aucun formulaire modal")
        End Select

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_add_Click

    Friend Overridable Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_modify.Click
        ' Déclarations
        Dim frm As String

        ' curseur attente
        Me.Cursor = Cursors.WaitCursor

        ' nous savons quel formulaire doit être ouvert selon le formulaire actif
        frm = frm_01_mdi.ActiveMdiChild.Name

        ' on teste en premier lieu si la zone d'ID a bien une valeur
        ' nous testons suivant le contrôle texte qui a été défini
        Select Case True

            ' The ID comes from h_lbl_id on the matching list form. When it is empty, message 330
            ' is shown and no modify form opens.
            Case frm = "frm_estimates"
                ' valeur transmise au formulaire de modification
                gstr_pass_1 = frm_estimates.h_lbl_id.Text
                ' si vide ou null
                If gstr_pass_1 = String.Empty Or IsNothing(gstr_pass_1) Then
                    ' message d'erreur choix liste 
                    msg.sub_msg_330(gstr_appli)
                    ' The cursor is reset here because Exit Sub skips the reset at the end of the
                    ' method.
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' ouverture du formulaire
                sub_open_modal(frm_estimates_mdf)

            Case frm = "frm_orders"
                ' valeur transmise au formulaire de modification
                gstr_pass_1 = frm_orders.h_lbl_id.Text
                ' si vide ou null
                If gstr_pass_1 = String.Empty Or IsNothing(gstr_pass_1) Then
                    ' message d'erreur choix liste 
                    msg.sub_msg_330(gstr_appli)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' ouverture du formulaire
                sub_open_modal(frm_orders_mdf)

            Case frm = "frm_purchases"
                ' valeur transmise au formulaire de modification
                gstr_pass_1 = frm_purchases.h_lbl_id.Text
                ' si vide ou null
                If gstr_pass_1 = String.Empty Or IsNothing(gstr_pass_1) Then
                    ' message d'erreur choix liste 
                    msg.sub_msg_330(gstr_appli)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' ouverture du formulaire
                sub_open_modal(frm_purchases_mdf)

            Case frm = "frm_invoices"
                ' valeur transmise au formulaire de modification
                gstr_pass_1 = frm_invoices.h_lbl_id.Text
                ' si vide ou null
                If gstr_pass_1 = String.Empty Or IsNothing(gstr_pass_1) Then
                    ' message d'erreur choix liste 
                    msg.sub_msg_330(gstr_appli)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' ouverture du formulaire
                sub_open_modal(frm_invoices_mdf)

            Case frm = "frm_customers"
                ' valeur transmise au formulaire de modification
                gstr_pass_1 = frm_customers.h_lbl_id.Text
                ' si vide ou null
                If gstr_pass_1 = String.Empty Or IsNothing(gstr_pass_1) Then
                    ' message d'erreur choix liste 
                    msg.sub_msg_330(gstr_appli)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' ouverture du formulaire
                sub_open_modal(frm_customers_mdf)

            Case frm = "frm_suppliers"
                ' valeur transmise au formulaire de modification
                gstr_pass_1 = frm_suppliers.h_lbl_id.Text
                ' si vide ou null
                If gstr_pass_1 = String.Empty Or IsNothing(gstr_pass_1) Then
                    ' message d'erreur choix liste 
                    msg.sub_msg_330(gstr_appli)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' ouverture du formulaire
                sub_open_modal(frm_suppliers_mdf)

            Case Else
                MsgBox("Aucun formulaire modal")
        End Select

        ' annulation curseur
        Me.Cursor = Cursors.Default
    End Sub 'bt_modify_Click

    Friend Overridable Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_delete.Click

    End Sub 'bt_delete_Click

    ''' <summary>
    ''' This is also reached through Alt+X and the context menu Exit item.
    ''' </summary>
    Friend Sub pct_quit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_quit.Click
        ' sortir de l'application
        sub_exit()

    End Sub ' pct_quit_Click

#End Region
#Region "functions"
    '—————————————————————————————————————————
    ' textes form du menu panel local
    '—————————————————————————————————————————
    Friend Sub sub_txt_frm()

        'boutons
        bt_cmd_1.Text = lng.str_bt_estimates
        bt_cmd_2.Text = lng.str_bt_orders
        bt_cmd_3.Text = lng.str_bt_purchases
        bt_cmd_4.Text = lng.str_bt_invoices
        bt_cmd_5.Text = lng.str_bt_customers
        bt_cmd_6.Text = lng.str_bt_suppliers
        bt_cmd_7.Text = lng.str_bt_stats
        bt_cmd_8.Text = lng.str_bt_invoicing
        bt_liste.Text = lng.str_bt_liste
        bt_option.Text = lng.str_bt_selection
        bt_print.Text = lng.str_bt_print
        bt_view.Text = lng.str_bt_preview
        bt_add.Text = lng.str_bt_add
        bt_modify.Text = lng.str_bt_modify
        bt_delete.Text = lng.str_bt_delete
        ' This caption is fixed and is not taken from lng.
        bt_account.Text = "My account"
        cntm_frm_list.Text = lng.str_bt_liste
        cntm_frm_print.Text = lng.str_bt_print
        cntm_frm_preview.Text = lng.str_bt_preview
        cntm_frm_add.Text = lng.str_bt_add
        cntm_frm_modify.Text = lng.str_bt_modify
        cntm_frm_delete.Text = lng.str_bt_delete
        cntm_frm_exit.Text = lng.str_exit

    End Sub ' sub_txt_frm


    '—————————————————————————————————————————
    ' design du menu panel local
    '—————————————————————————————————————————
    Friend Sub sub_dsgn_frm()
        '——————————————————————
        ' Variables
        '——————————————————————
        Me.Left = -20000 ' disparition formulaire si Visible = false est omis

        '——————————————————————
        ' Déclarations 
        '——————————————————————
        Dim int_y As Integer ' position haut
        ' These 70 px are kept free at the bottom when computing the heights of the tabs, the list
        ' and the action panel.
        Dim int_bar As Integer = 70 ' taille de la barre de statut
        Dim int_gap As Integer ' espace entre les boutons

        '——————————————————————
        ' Design
        '——————————————————————
        ' conteneurs
        pnl_a.Location = New Point(0, 0)
        pnl_a.Width = dsgn.int_mdi_w
        pnl_a.Height = dsgn.int_pnl_a_h

        ' The command bar is placed 50 px above the bottom of the MDI area.
        pnl_b.Location = New Point(0, dsgn.int_mdi_h - 50)
        pnl_b.Width = dsgn.int_mdi_w
        pnl_b.Height = dsgn.int_pnl_b_h

        ' The tab control starts at 15% of the MDI width and spans 70% of it. For example, a width
        ' of 1000 gives Left 150 and Width 700.
        tbc_1.Location = New Point(dsgn.int_mdi_w * 0.15, 105)
        tbc_1.Width = dsgn.int_mdi_w * 0.7
        tbc_1.Height = dsgn.int_mdi_h - tbc_1.Top - int_bar
        ' Each tab is 19% of the control width, so five fit on a row (5 × 0.19 = 0.95) and the ten
        ' pages wrap onto two rows. For example, a width of 700 gives tabs 133 px wide.
        tbc_1.ItemSize = New Size(tbc_1.Width * 0.19, 25)
        tbc_1.SizeMode = TabSizeMode.Fixed
        ' The MinimumSize is set after the computed Width and Height, so on a small MDI area it
        ' enlarges the control back to at least 700 × 400.
        tbc_1.MinimumSize = New System.Drawing.Size(700, 400)

        txt_1.Location = New Point(tbc_1.Width * 0.05, tbc_1.Height * 0.1)
        txt_1.Width = tbc_1.Width * 0.4

        ' The list sits below the tab header row, starts at 1.5% of the width and ends 5 px before
        ' the tabs. For example, with a width of 1000 it runs from 15 to 145, which is 130 px
        ' wide.
        lst_listing.Location = New Point(dsgn.int_mdi_w * 0.015, tbc_1.Top + tbc_1.ItemSize.Height)
        lst_listing.Width = tbc_1.Left - lst_listing.Left - 5
        lst_listing.Height = dsgn.int_mdi_h - lst_listing.Top - int_bar
        ' The list keeps its computed width but never gets shorter than 375 px.
        lst_listing.MinimumSize = New System.Drawing.Size(lst_listing.Width, 375)
        lst_listing.ItemHeight = 16

        ' The left arrow, the 40 px counter and the right arrow are chained left to right at the
        ' top edge of the tab control.
        pct_left.Location = New Point(lst_listing.Left, tbc_1.Top)
        lbl_counter.Location = New Point(pct_left.Left + pct_left.Width, pct_left.Top)
        lbl_counter.Width = 40
        lbl_counter.Height = pct_left.Height
        pct_right.Location = New Point(lbl_counter.Left + lbl_counter.Width, pct_left.Top)

        ' The action panel takes whatever width remains to the right of the tabs, for example 1000
        ' − (150 + 700) = 150.
        pnl_c.Location = New Point(tbc_1.Left + tbc_1.Width, lst_listing.Top)
        pnl_c.Width = dsgn.int_mdi_w - (tbc_1.Left + tbc_1.Width)
        pnl_c.Height = dsgn.int_mdi_h - pnl_c.Top - int_bar
        pnl_c.MinimumSize = New System.Drawing.Size(dsgn.int_bt_w, 375)

        ' boutons de liste
        dsgn.sub_dsgn_bt_c(bt_liste)
        ' Each sub_dsgn_bt_c call comes before its Location line because the positions read the
        ' button height after styling.
        bt_liste.Location = New Point(pnl_c.Width * 0.25, 0)
        dsgn.sub_dsgn_bt_c(bt_option)
        bt_option.Location = New Point(bt_liste.Left, bt_liste.Top + bt_liste.Height + pnl_c.Height * 0.03)
        dsgn.sub_dsgn_bt_c(bt_print)
        bt_print.Location = New Point(bt_liste.Left, pnl_c.Height * 0.4)
        dsgn.sub_dsgn_bt_c(bt_view)
        bt_view.Location = New Point(bt_liste.Left, bt_print.Top + bt_print.Height + pnl_c.Height * 0.03)
        dsgn.sub_dsgn_bt_c(bt_delete)
        bt_delete.Location = New Point(bt_liste.Left, pnl_c.Height - bt_delete.Height)
        dsgn.sub_dsgn_bt_c(bt_modify)
        ' The add, modify and delete buttons are stacked upward from the bottom of pnl_c, with
        ' gaps of 3% of its height. For example, a height of 400 with 25 px buttons gives delete
        ' at 375, modify at 338 and add at 301.
        bt_modify.Location = New Point(bt_liste.Left, bt_delete.Top - bt_delete.Height - pnl_c.Height * 0.03)
        dsgn.sub_dsgn_bt_c(bt_add)
        bt_add.Location = New Point(bt_liste.Left, bt_modify.Top - bt_modify.Height - pnl_c.Height * 0.03)
        lst_year.Size = New System.Drawing.Size(60, 20)
        lst_year.Location = New Point(lst_listing.Left, 48)

        ' propriétés du panneau des libellés
        lbl_title.Width = (pnl_a.Width * 0.5) - 20
        lbl_title.Height = 25
        lbl_title.Location = New Point(pnl_a.Width * 0.5, 20)
        lbl_subtitle.Width = lbl_title.Width
        lbl_subtitle.Height = lst_year.Height
        lbl_subtitle.Location = New Point(lbl_title.Left, lst_year.Top)

        ' The account button sits at 80% of the panel width and 60% of its height.
        bt_account.Location = New Point(pnl_a.Width * 0.8, pnl_a.Height * 0.6)

        lbl_type.Location = New Point(lst_listing.Left, 7)

        ' boutons de type
        dsgn.sub_dsgn_bt_cmd(bt_cmd_1)
        bt_cmd_1.Location = New Point(tbc_1.Left, 5)
        int_y = bt_cmd_1.Top
        ' The leftover width after eight command buttons is split into ten gaps. For example, a
        ' width of 700 with 70 px buttons gives (700 − 560) / 10 = 14. The result of "/" is a
        ' Double that is rounded into the Integer.
        int_gap = (tbc_1.Width - (bt_cmd_1.Width * 8)) / 10
        dsgn.sub_dsgn_bt_cmd(bt_cmd_2)
        bt_cmd_2.Location = New Point(bt_cmd_1.Left + bt_cmd_1.Width + int_gap, int_y)
        dsgn.sub_dsgn_bt_cmd(bt_cmd_3)
        ' Every step adds bt_cmd_1.Width, so the spacing stays even only while all command buttons
        ' share that width.
        bt_cmd_3.Location = New Point(bt_cmd_2.Left + bt_cmd_1.Width + int_gap, int_y)
        dsgn.sub_dsgn_bt_cmd(bt_cmd_4)
        bt_cmd_4.Location = New Point(bt_cmd_3.Left + bt_cmd_1.Width + int_gap, int_y)
        dsgn.sub_dsgn_bt_cmd(bt_cmd_5)
        bt_cmd_5.Location = New Point(bt_cmd_4.Left + bt_cmd_1.Width + int_gap, int_y)
        dsgn.sub_dsgn_bt_cmd(bt_cmd_6)
        bt_cmd_6.Location = New Point(bt_cmd_5.Left + bt_cmd_1.Width + int_gap, int_y)
        dsgn.sub_dsgn_bt_cmd(bt_cmd_7)
        bt_cmd_7.Location = New Point(bt_cmd_6.Left + bt_cmd_1.Width + int_gap, int_y)
        dsgn.sub_dsgn_bt_cmd(bt_cmd_8)
        ' bt_cmd_8 is aligned to the right edge of the tab control rather than following the gap
        ' chain.
        bt_cmd_8.Location = New Point((tbc_1.Left + tbc_1.Width) - bt_cmd_1.Width, int_y)

        ' bouton de sortie
        pct_quit.Height = bt_cmd_1.Height
        pct_quit.Width = bt_cmd_1.Height
        ' The quit image is square, with the height of a command button as its side, and is
        ' centred horizontally over pnl_c.
        pct_quit.Location = New Point(pnl_c.Left + ((pnl_c.Width - pct_quit.Width) * 0.5), int_y)

        ' diffusion
        pnl_pub.Size = New System.Drawing.Size(200, 65)
        pnl_pub.Location = New Point(tbc_1.Left, 10)
        pct_pub.Size = New System.Drawing.Size(150, 50)
        pct_pub.Location = New Point(0, 0)
        lbl_pub.Size = New System.Drawing.Size(pnl_pub.Width, 15)
        lbl_pub.Location = New Point(0, 50)


    End Sub ' sub_dsgn_frm

    '—————————————————————————————————————————
    ' polices du menu panel local
    '—————————————————————————————————————————
    Friend Sub sub_fonts_frm()
        ' parentaux
        lbl_title.Font = dsgn.fnt_lbl_title
        lbl_subtitle.Font = dsgn.fnt_lbl_subtitle
        lbl_type.Font = dsgn.fnt_lbl_type
        lst_listing.Font = dsgn.fnt_lst_listing
        lst_year.Font = dsgn.fnt_lst_year
        tbc_1.Font = dsgn.fnt_tbc
        txt_1.Font = dsgn.fnt_txt_1
        lbl_counter.Font = dsgn.fnt_lbl_counter
        bt_account.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular)
        lbl_pub.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Bold)

    End Sub ' sub_fonts_frm

    '—————————————————————————————————————————
    ' couleurs du menu panel local
    '—————————————————————————————————————————
    Friend Sub sub_clr_frm()
        '——————————————————————
        ' Déclaration
        '——————————————————————
        Dim tb As TabPage

        ' forms
        BackColor = dsgn.clr_fond
        pnl_a.BackColor = dsgn.clr_pnl_a
        pnl_b.BackColor = dsgn.clr_pnl_b
        pnl_c.BackColor = dsgn.clr_pnl_c

        ' parent
        lbl_title.ForeColor = dsgn.clr_title
        lbl_subtitle.ForeColor = dsgn.clr_subtitle
        lbl_type.ForeColor = dsgn.clr_type
        lst_listing.BackColor = dsgn.ListColor
        lst_year.BackColor = dsgn.clr_year_bg
        lst_year.ForeColor = dsgn.clr_year_fr
        lbl_counter.ForeColor = dsgn.clr_lbl_counter

        ' controls
        bt_account.BackColor = dsgn.clr_pnl_a
        bt_account.ForeColor = dsgn.clr_title

        ' parent time
        txt_1.BackColor = dsgn.clr_txt_1_bg
        txt_1.ForeColor = dsgn.clr_txt_1_fr

        ' tabpages
        For Each tb In tbc_1.TabPages
            tb.BackColor = dsgn.clr_tbp
        Next

        ' diffusion
        If pnl_a.BackColor = Color.White Then
            lbl_pub.ForeColor = Color.Black
        Else
            lbl_pub.ForeColor = Color.White
        End If

    End Sub ' sub_clr_frm

#End Region

    Friend Overridable Sub tbp_02_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbp_02.Enter

    End Sub
End Class
