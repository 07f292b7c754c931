Imports Microsoft.Reporting.WinForms.ReportViewer


Partial Public Class frm_customers
    Inherits Bralenix.frm_01_frm

    Public WithEvents pct_bank_right As System.Windows.Forms.PictureBox
    Public WithEvents pct_bank_left As System.Windows.Forms.PictureBox
    Public WithEvents gb_customers As System.Windows.Forms.GroupBox
    Public WithEvents rb_occas As System.Windows.Forms.RadioButton
    Public WithEvents rb_regular As System.Windows.Forms.RadioButton
    Public WithEvents lbl_id As System.Windows.Forms.Label

#Region "Form_Load"

    ''' <summary>
    ''' Base load runs first, so the customer fonts, colors and design below are applied after
    ''' whatever the base form sets up.
    ''' </summary>
    Friend Overrides Sub frm_01_frm_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.frm_01_frm_Load(sender, e)

        'définir les polices des objets gérés par les fonctions de BralenixLng
        m_fonts.sub_fonts_customers()

        'définir les couleurs des objets gérés par les fonctions de BralenixLng
        m_colors.sub_clr_customers()

        'gérer le design de la fenêtre
        m_design.sub_dsgn_customers()

        'procédure de démarrage via BralenixFnc
        sub_start()

        ' onglet rapport
        rpv.RefreshReport()

        'aucune donnée 
        If m_bnd.ds.tbl_cust.Rows.Count < 1 Then

            ' The customer table has no rows at all, so there is nothing to select or filter.
            sub_no_records(True)

        Else

            'préselection sur client "régulier"
            rb_regular.Checked = True
            ' The listing is shared: it keeps the filter of its last use (Occasional, Orders › Add) until set here, before its
            ' first item is read and counted.
            m_bnd.bnds_cust_listing.Filter = "[cust_reg] = 'y'"

            sub_no_records(False)

            'on sélectionne la première valeur
            If lst_listing.Items.Count > 0 Then lst_listing.SelectedIndex = 0

            'on récupère le premier code identifiant la fiche (none listed: "0", which sub_flt below shows as none, as rb_regular_Click does)
            h_lbl_id.Text = If(lst_listing.Items.Count > 0, lst_listing.SelectedValue.ToString(), "0")

            ' préselection sur le bon cadran concernant la direct  DEFAUT
            If h_lbl_direct.Text = "y" Then

                ' The checkboxes read h_lbl_direct and h_lbl_logo as they stand before sub_flt
                ' runs below. Any value but "y", including empty, clears them.
                cbx_direct.Checked = True

            Else

                cbx_direct.Checked = False


            End If

            'préselection sur le cadran autorisation utilisation du log
            If h_lbl_logo.Text = "y" Then

                cbx_logo.Checked = True

            Else

                cbx_logo.Checked = False
                
            End If


            'procédure de filtrage initiale pour avoir les infos du premier item
            sub_flt(h_lbl_id.Text)

        End If

    End Sub

#End Region

#Region "Form_Shown"

    Friend Overrides Sub frm_01_frm_Shown(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.frm_01_frm_Shown(sender, e)

        'si la connexion à la bdd échoue, renvoi vers la fenêtre de démarrage
        If gstr_error = "error" Then

            ' The flag is cleared so a later Shown does not send the user back to the start window
            ' again unless a new error sets it.
            gstr_error = ""

            'ouvre la fenêtre de démarrage
            sub_open_frm(frm_start)
        End If

        'maximiser à la taille de l'écran
        Me.WindowState = FormWindowState.Maximized

    End Sub

#End Region

#Region "listing_KeyUp"
    Private Sub frm_customers_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Up Then

            ' At the first or last row the position stays where it is, so holding a key at either
            ' end does nothing.
            bnds_cust_listing.MovePrevious()

        End If

        If e.KeyCode = Keys.Down Then

            bnds_cust_listing.MoveNext()

        End If

    End Sub

#End Region

#Region "listing_MouseWheel"
    Private Sub frm_customers_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

        ' A Delta of 120 (one notch up) moves back. Any value not above zero, such as -120 for a
        ' notch down, moves forward.
        If e.Delta > 0 Then

            bnds_cust_listing.MovePrevious()

        Else

            bnds_cust_listing.MoveNext()

        End If

    End Sub

    Friend Overrides Sub lst_listing_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The base handler runs before the move. The form's own MouseWheel handler moves the same
        ' binding source.
        MyBase.lst_listing_MouseWheel(sender, e)

        If e.Delta > 0 Then

            bnds_cust_listing.MovePrevious()

        Else

            bnds_cust_listing.MoveNext()

        End If

    End Sub

#End Region

#Region "ONGLET  RAPPORT"

    '  -------------------------------------------------------------------------------------   Rapport

    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete


        ' The print dialog opens after each finished rendering. The viewer is then emptied, so
        ' every print must supply its report and data again through sub_rpt_cust.
        rpv.PrintDialog()

        If True Then

            rpv.LocalReport.DataSources.Clear()

            rpv.Reset()
            ' This ends the wait cursor that bt_print_Click sets before the report is built.
            Cursor.Current = Cursors.Default

        End If

    End Sub

#End Region

#Region "dtp_changed"


    Private Sub lbl_rdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_rdate.TextChanged

        If IsDate(lbl_rdate.Text) Then

            ' Setting Text raises this handler again. The second pass finds a short date and
            ' writes the same string back, so a value with a time part just loses the time.
            lbl_rdate.Text = CDate(lbl_rdate.Text).ToShortDateString()

        End If


    End Sub

#End Region

#Region "listing_SelectedValueChanged"
    Friend Overrides Sub lst_listing_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedValueChanged(sender, e)


        'procédure pour récupérer le code identifiant dans le listing
        If Not IsNothing(lst_listing.SelectedValue) Then

            ' SelectedValue is Nothing when the filtered list is empty, and ToString on it would
            ' throw, so h_lbl_id keeps its last id.
            h_lbl_id.Text = lst_listing.SelectedValue.ToString()

        End If

    End Sub

#End Region

#Region "listing_SelectedIndexChanged"
    Friend Overrides Sub lst_listing_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedIndexChanged(sender, e)


        'filtrage pour affichage
        If lst_listing.SelectedIndex >= 0 Then

            'filtrage
            sub_flt(h_lbl_id.Text)


            ' préselection sur le bon cadran concernant la direct  DEFAUT
            If h_lbl_direct.Text = "y" Then

                cbx_direct.Checked = True

            End If


            ' Only an explicit "n" clears the box. Any other value leaves it as the previous
            ' customer had it, unlike the load, which clears it for anything but "y".
            If h_lbl_direct.Text = "n" Then

                cbx_direct.Checked = False

            End If

            'préselection sur le cadran autorisation utilisation du log
            If h_lbl_logo.Text = "y" Then

                cbx_logo.Checked = True

            End If


            ' Same rule as cbx_direct: only "y" or "n" changes the box.
            If h_lbl_logo.Text = "n" Then

                cbx_logo.Checked = False

            End If
            
        End If


        ' The subtitle is copied even when no row is selected, so it shows whatever txt_1 holds.
        lbl_subtitle.Text = txt_1.Text

    End Sub

#End Region

#Region "groupbox_changed"
    ''' <summary>
    ''' Click fires even when the button is already checked, so clicking it again reapplies the
    ''' filter and refreshes the counter and details.
    ''' </summary>
    Private Sub rb_regular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_regular.Click

        'changement de filtre sur le listing
        If rb_regular.Checked Then
            'sélection des clients réguliers
            bnds_cust_listing.Filter = "[cust_reg] = 'y'"

            'récupération du nombre d'elements de la liste pour les afficher dans l'étiquette lbl_counter
            lbl_counter.Text = lst_listing.Items.Count.ToString()

            'on teste les résultats du filtre pour la présence de données
            If lst_listing.Items.Count = 0 Then

                'filtrage invalide pour effacer les données
                sub_flt("0")

            Else

                'sinon affichage normal
                sub_flt(h_lbl_id.Text)

            End If

        End If


    End Sub

    ''' <summary>
    ''' Same as rb_regular_Click, with 'n' selecting occasional customers.
    ''' </summary>
    Private Sub rb_occas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_occas.Click


        'changement de filtre sur le listing
        If rb_occas.Checked Then

            'sélection des clients occasionnels
            bnds_cust_listing.Filter = "[cust_reg] = 'n'"

            'récupération du nombre d'elements de la liste pour les afficher dans l'étiquette lbl_counter
            lbl_counter.Text = lst_listing.Items.Count.ToString()

            'on teste les résultats du filtre pour la présence de données
            If lst_listing.Items.Count = 0 Then

                'filtrage invalide pour effacer les données
                sub_flt("0")

            Else

                'sinon affichage normal
                sub_flt(h_lbl_id.Text)

            End If

        End If


    End Sub
#End Region

#Region "web_launch"

    Private Sub lbl_link_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_link_web.Click


        'test de connexion internet

        Dim chk As Boolean = wb.f_check_connexion()


        'si pas de connexion on avertit l'utiliseteur
        If chk = False Then

            ' No browser is launched without a connection; the user only gets the message.
            msg.sub_msg_001(gstr_appli)
        Else

            Try 'affichage de la page web dans le navigateur par défaut si connexion ok
                Dim url As String = lbl_link_web.Text
                ' The label text is passed as it stands to the default handler (fnc.sub_shell_open). An empty text
                ' throws (xdg-open only fails), and the catch below shows the message.
                fnc.sub_shell_open(url)

            Catch ex As Exception

                'affichage d'une erreur si la connexion echoue entre le logiciel et le serveur
                MsgBox(ex.Message.ToString)

            End Try

        End If


    End Sub

#End Region

#Region "actions contols"

#Region "left_enabled"
    ''' <summary>
    ''' The base click runs first, then the customer listing moves back one row.
    ''' </summary>
    Friend Overrides Sub pct_left_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_left_Click(sender, e)

        bnds_cust_listing.MovePrevious()

    End Sub
#End Region

#Region "right_enabled"
    ''' <summary>
    ''' The base click runs first, then the customer listing moves forward one row.
    ''' </summary>
    Friend Overrides Sub pct_right_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_right_Click(sender, e)

        bnds_cust_listing.MoveNext()

    End Sub
#End Region
#Region "addr_left_enabled"
    Private Sub pct_addr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_left.Click

        ' The position label is recomputed after the move, so it matches the row now shown.
        bnds_addr.MovePrevious()

        'reference
        lbl_addr_nb.Text = fnc.f_position(bnds_addr)

    End Sub
#End Region

#Region "addr_right_enabled"
    Private Sub pct_addr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_right.Click

        bnds_addr.MoveNext()

        'reference
        lbl_addr_nb.Text = fnc.f_position(bnds_addr)

    End Sub
#End Region

#Region "faddr_left_enabled"
    Private Sub pct_faddr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_faddr_left.Click

        ' Same pattern as addresses, for billing addresses.
        bnds_faddr.MovePrevious()

        'reference
        lbl_faddr_nb.Text = fnc.f_position(bnds_faddr)

    End Sub
#End Region

#Region "faddr_right_enabled"
    Private Sub pct_faddr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_faddr_right.Click

        bnds_faddr.MoveNext()

        'reference
        lbl_faddr_nb.Text = fnc.f_position(bnds_faddr)

    End Sub
#End Region

#Region "legal_left_enabled"
    Private Sub pct_legal_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_legal_left.Click


        ' Same pattern, for legal details.
        bnds_leg.MovePrevious()

        'reference
        lbl_legal_nb.Text = fnc.f_position(bnds_leg)

    End Sub   'césure

#End Region

#Region "legal_right_enabled"
    Private Sub pct_legal_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_legal_right.Click

        bnds_leg.MoveNext()

        'reference
        lbl_legal_nb.Text = fnc.f_position(bnds_leg)

    End Sub   'césure

#End Region

#Region "bank_left_enabled"
    Private Sub pct_bank_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_bank_left.Click


        ' Same pattern, for bank details.
        bnds_bnk.MovePrevious()



        'reference
        lbl_bank_nb.Text = fnc.f_position(bnds_bnk)

    End Sub   'césure

#End Region

#Region "bank_right_enabled"
    Private Sub pct_bank_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_bank_right.Click

        bnds_bnk.MoveNext()

        'reference
        lbl_bank_nb.Text = fnc.f_position(bnds_bnk)

    End Sub   'césure

#End Region

#End Region

#Region "bt_rapport"
    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)

        Cursor.Current = Cursors.WaitCursor

        'on vérifie la présence du fichier RDLC
        If f_check_rdlc("rpt_cust.rdlc") = "no" Then

            'arret de la procedure
            Exit Sub
        Else

            ' The form cursor stays on wait only while sub_rpt_cust builds the report.
            ' Cursor.Current is reset after printing in rpv_RenderingComplete.
            Me.Cursor = Cursors.WaitCursor
            'Affichage du rapport
            sub_rpt_cust(rpv, h_lbl_id_addr.Text, h_lbl_id_bnk.Text, h_lbl_id_leg.Text, txt_1.Text)
            Me.Cursor = Cursors.Default

        End If

    End Sub

#End Region

End Class
