' Lays out the supplier form (frm_suppliers) in code. It hides the header panel, the report viewer
' and the year list, drops tabs 06 to 10, and disables bt_cmd_6. It then reparents and places the
' controls on tabs tbp_01 to tbp_05. Most positions are derived from controls placed earlier:
' lbl_addr's Left, Top, Width and Height set the headings on every tab, and lbl_mail sets the
' right-hand column. Reordering the blocks can therefore read positions that are not yet set.
' Sizes come from tbc_1 and tbp_01 at call time, so the layout is only as right as the form size
' when the routine runs. The dsgn helpers set up the grid columns using the language in gstr_lng.
Partial Module m_design
    '
    '-- 4.3.3.- SUBROUTINE ET FUNCTION : MODULE DE DESIGN -------------------------------------
    '
    '-- 4.3.3.7.- SUBROUTINE ET FUNCTION POUR LE MODULE SUPPLIERS -------------------------------------
    '
    Friend Sub sub_dsgn_suppliers()
        ' Only used to carry the width of dgv_contacts into sub_dsgn_dgv_cont, after that grid has
        ' been sized.
        Dim int_y As Integer
        ' Holds the width handed to the grid helpers: first lbl_phone.Width for the phone, fax and
        ' mobil grids, then lbl_mail.Width for the mail grid.
        Dim int_x As Integer
        ' Every statement below changes the default instance frm_suppliers once. Nothing here
        ' re-runs when the tab control is resized later, so sizes are fixed from the dimensions at
        ' call time.
        With frm_suppliers
            '-- Cache objects --------------------------------------------------------------------------------
            .h_pnl.Visible = False      'aucune donnée dans le header
            .rpv.Visible = False        'aucun rapport affiché
            .lst_year.Visible = False   'aucune année affichée
            ' Removing a page only takes it out of tbc_1.TabPages, leaving tbp_01 to tbp_05
            ' visible. The page objects still exist.
            .tbc_1.TabPages.Remove(.tbp_06) 'supprime l'onglet pour garder le schema général
            .tbc_1.TabPages.Remove(.tbp_07) 'supprime l'onglet pour garder le schema général
            .tbc_1.TabPages.Remove(.tbp_08) 'supprime l'onglet pour garder le schema général
            .tbc_1.TabPages.Remove(.tbp_09) 'supprime l'onglet pour garder le schema général
            .tbc_1.TabPages.Remove(.tbp_10) 'supprime l'onglet pour garder le schema général
            .bt_cmd_6.Enabled = False   'on ne peut pas supprimer un fournisseur
            '-- Constantes : ---------------------------------------------------------------------------------
            '   dsgn.int_lbl_main_h : hauteur des lbl_main
            '------------------------------------------------------------------------------------------------

            '-- tbp_01 Division Left - Up : --------------------------------------------------------------
            'id : INT32
            'rdate : date
            'direct : logical
            'status : char
            'note : char
            'addr : char
            'addr_part2 : char
            'city : char
            'pcode : char
            'conuntry : char
            'phone : char
            'mobil : char
            'fax : char
            'mail : char
            'web : char
            '--------------------------------------------------------------------------------------------------
            'MOVE   Identifiant fournisseur
            .txt_1.ReadOnly = True          'txt_1 en read only
            ' txt_2 is moved into tbp_01 and stacked 30 px under txt_1 with the same width, so
            ' txt_1 must already sit where it should.
            .txt_2.ReadOnly = True          'txt_2 en read only
            .txt_2.Parent = .tbp_01         'On le place dans le tbp_01
            .txt_2.Location = New Point(.txt_1.Left, .txt_1.Top + 30)
            .txt_2.Width = .txt_1.Width

            '-- tbp_01 Division Right - Up : -----------------------------------------------------
            'MOVE   identifiant fournisseur
            .lbl_id.Parent = .tbp_01
            ' The right-hand block is anchored to the right edge of tbc_1. lbl_id starts 165 px
            ' from that edge and is 150 wide, leaving a 15 px margin. For example, tbc_1.Width 900
            ' puts it at x 735. Every right-hand item below reuses lbl_id.Left.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150
            'MOVE   date d'enregistrement du fournisseur
            .lbl_rdate.Parent = .tbp_01
            ' Each item in this block sits 15 px below the previous one.
            .lbl_rdate.Location = New Point(.lbl_id.Left, .lbl_id.Top + 15)
            .lbl_rdate.Width = .lbl_id.Width
            'MOVE,CFG   Externe ou direct
            .cbx_direct.Parent = .tbp_01
            ' Left is lbl_id.Left + 150 - 24 with width 24, so the checkbox's right edge lines up
            ' with the right edge of lbl_id. Its caption follows 5 px lower and is 130 px wide.
            .cbx_direct.Location = New Point(.lbl_id.Left + .lbl_id.Width - 24, .lbl_rdate.Top + 15)
            .cbx_direct.Width = 24
            'MOVE   libellé checkbox
            .lbl_cbx_direct.Parent = .tbp_01
            .lbl_cbx_direct.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 5)
            .lbl_cbx_direct.Width = .lbl_id.Width - 20
            'MOVE,CFG   status du fournisseur
            .lbl_status.Parent = .tbp_01
            ' The status label skips 25 px rather than 15, making room for the checkbox's height.
            .lbl_status.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 25)
            .lbl_status.Width = .lbl_id.Width
            'MOVE   status du fournisseur
            .lbl_txt_status.Parent = .tbp_01
            .lbl_txt_status.Location = New Point(.lbl_id.Left, .lbl_status.Top + 15)
            .lbl_txt_status.Width = .lbl_id.Width

            '-- tbp_01 adress part 1 : ---------------------------------------------------------------
            'addr
            .lbl_addr.Parent = .tbp_01
            ' The top is a quarter of tbc_1.Height, converted to Integer: a height of 600 gives y
            ' 150. lbl_addr is the reference for the headings on tabs 02 to 05, which copy its
            ' Left/Top and usually its Width/Height. Moving it shifts all five tabs.
            .lbl_addr.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.25)
            .lbl_addr.Width = 300
            .lbl_addr.Height = dsgn.int_lbl_main_h
            'addr web
            .lbl_web.Parent = .tbp_01
            ' The web heading sits at three quarters of tbc_1.Height, for example 450 for a height
            ' of 600.
            .lbl_web.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.75)
            .lbl_web.Width = .lbl_addr.Width
            .lbl_web.Height = .lbl_addr.Height
            'addr :
            .pnl_addr.Parent = .tbp_01      'Onglet associé à ce Panel
            ' The panel is indented 50 px from the heading and starts 25 px below it. With
            ' lbl_addr at 300 px, the panel is 250 wide. The 120 px height holds the four text-box
            ' rows set below.
            .pnl_addr.Location = New Point(.lbl_addr.Left + 50, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 50
            .pnl_addr.Height = 120
            'premiere ligne de l'adresse
            .txt_addr_1.Location = New Point(0, 0)
            .txt_addr_1.Width = .pnl_addr.Width
            'seconde ligne de l'adresse
            .txt_addr_2.Location = New Point(0, 25)
            .txt_addr_2.Width = .pnl_addr.Width
            'code postal
            .txt_pcode.Location = New Point(0, 50)
            ' The postal code is 50 px wide, and the city starts at 55, leaving a 5 px gap.
            .txt_pcode.Width = 50
            'ville
            .txt_city.Location = New Point(55, .txt_pcode.Top)
            ' The width is the panel width minus 55, so the city ends flush with the panel's right
            ' edge: 195 px for a 250 px panel.
            .txt_city.Width = .pnl_addr.Width - 55
            'pays
            .txt_country.Location = New Point(55, 75)
            .txt_country.Width = .txt_city.Width
            '--- link web : ---------------------------------------------------------------------------------
            'link web vers le site web du fournisseur
            .lbl_link_web.Parent = .tbp_01
            .lbl_link_web.Location = New Point(.lbl_web.Left, .lbl_web.Top + 25)
            .lbl_link_web.Width = .lbl_web.Width
            '-- pictures addr : ---------------------------------------------------------------------------
            'Image Left
            .pct_addr_left.Parent = .tbp_01
            ' Both 10x10 pictures sit in the 50 px indent to the left of pnl_addr: left at +0,
            ' right at +15. Together they span 25 px.
            .pct_addr_left.Location = New Point(.lbl_addr.Left, .pnl_addr.Top)
            .pct_addr_left.Size = New Size(10, 10)
            'Image Right
            .pct_addr_right.Parent = .tbp_01
            .pct_addr_right.Location = New Point(.pct_addr_left.Left + .pct_addr_left.Width + 5, .pct_addr_left.Top)
            .pct_addr_right.Size = .pct_addr_left.Size
            'note
            .lbl_addr_nb.Parent = .tbp_01
            ' The note label sits just under the two pictures. Its width of 10 + 10 + 5 = 25 px
            ' matches the span of the pair.
            .lbl_addr_nb.Location = New Point(.pct_addr_left.Left, .pct_addr_left.Top + .pct_addr_left.Height)
            .lbl_addr_nb.Width = .pct_addr_left.Width + .pct_addr_right.Width + 5
            .lbl_addr_nb.Height = 25

            '-- tbp_02 Division left - up : ----------------------------------------------------------
            'phone
            .lbl_phone.Parent = .tbp_02
            ' Each tab page has its own coordinates, so copying lbl_addr's Left/Top puts the phone
            ' heading at the same on-screen spot as the address heading on tbp_01.
            .lbl_phone.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_phone.Width = .lbl_addr.Width
            .lbl_phone.Height = .lbl_addr.Height
            'mobil
            .lbl_mobil.Parent = .tbp_02
            ' The three left headings are spread at 25 %, 50 % and 75 % of tbc_1.Height. For a
            ' height of 600 that is y 150, 300 and 450.
            .lbl_mobil.Location = New Point(.lbl_phone.Left, .tbc_1.Height * 0.5)
            .lbl_mobil.Width = .lbl_addr.Width
            .lbl_mobil.Height = .lbl_addr.Height
            'fax
            .lbl_fax.Parent = .tbp_02
            .lbl_fax.Location = New Point(.lbl_phone.Left, .tbc_1.Height * 0.75)
            .lbl_fax.Width = .lbl_addr.Width
            .lbl_fax.Height = .lbl_addr.Height

            '-- tbp_02 Division Right - Up : ---------------------------------------------------------
            'mail
            .lbl_mail.Parent = .tbp_02
            ' The mail column starts at half of tbc_1.Width and is 50 px wider than the left
            ' column: 350 px when lbl_addr is 300.
            .lbl_mail.Location = New Point(.tbc_1.Width * 0.5, .lbl_addr.Top)
            .lbl_mail.Width = .lbl_addr.Width + 50
            .lbl_mail.Height = .lbl_addr.Height
            '------------------------------------------------------------------------------------------
            '-- tbp_02 Division Left Down : -----------------------------------------------------------
            'dgv_phone
            .dgv_phone.Parent = .tbp_02
            .dgv_phone.Location = New Point(.lbl_phone.Left, .lbl_phone.Top + .lbl_phone.Height)
            .dgv_phone.Width = .lbl_phone.Width
            ' Each grid fills the space from the bottom of its heading down to 5 px above the next
            ' heading. With tbc_1.Height 600 and heading height h, the phone grid starts at 150 +
            ' h and is 145 - h tall. The space shrinks as tbc_1 gets shorter.
            .dgv_phone.Height = .lbl_mobil.Top - .dgv_phone.Top - 5
            'dgv_mobil
            .dgv_mobil.Parent = .tbp_02
            .dgv_mobil.Location = New Point(.dgv_phone.Left, .lbl_mobil.Top + .lbl_mobil.Height)
            .dgv_mobil.Width = .lbl_mobil.Width
            .dgv_mobil.Height = .lbl_fax.Top - .dgv_mobil.Top - 5
            'dgv_fax
            .dgv_fax.Parent = .tbp_02
            .dgv_fax.Location = New Point(.dgv_phone.Left, .lbl_fax.Top + .lbl_fax.Height)
            .dgv_fax.Width = .lbl_fax.Width
            ' The fax grid has no heading below it, so it takes 15 % of tbp_01.Height instead of a
            ' gap.
            .dgv_fax.Height = .tbp_01.Height * 0.15

            '-- tbp_02 Division Right Down : ---------------------------------------------------------
            'dgv_mail
            .dgv_mail.Parent = .tbp_02
            .dgv_mail.Location = New Point(.lbl_mail.Left, .lbl_mail.Top + .lbl_mail.Height)
            .dgv_mail.Width = .lbl_mail.Width
            ' The mail grid has no following heading either and is set to half of tbp_01.Height.
            .dgv_mail.Height = .tbp_01.Height * 0.5

            ' sub_dsgn_dgv_pfme gets the grid, this width, the "normal" style, a kind key, the
            ' grid's two columns and gstr_lng. The three left grids share the phone heading's
            ' width.
            int_x = .lbl_phone.Width 'jrmdsgn.dsgn largeur standard des DGV
            'DGV phone
            dsgn.sub_dsgn_dgv_pfme(.dgv_phone, int_x, "normal", "phone", .dgv_phone_col_1, .dgv_phone_col_2, gstr_lng)
            'dgv fax
            dsgn.sub_dsgn_dgv_pfme(.dgv_fax, int_x, "normal", "fax", .dgv_fax_col_1, .dgv_fax_col_2, gstr_lng)
            'DGV mobil
            dsgn.sub_dsgn_dgv_pfme(.dgv_mobil, int_x, "normal", "mobil", .dgv_mobil_col_1, .dgv_mobil_col_2, gstr_lng)
            ' int_x is reassigned because the mail grid is wider than the left-hand grids.
            int_x = .lbl_mail.Width 'jrmdsgn.dsgn largeur standard du DGV
            'dgv mail
            dsgn.sub_dsgn_dgv_pfme(.dgv_mail, int_x, "normal", "mail", .dgv_mail_col_1, .dgv_mail_col_2, gstr_lng)
            '-------------------------------------------------------------------------------------------------------------------

            '-- tbp_03 Division LEFT -----------------------------------------------------------------
            '------------------------------------------------------------------------------------------
            'contacs
            .lbl_contacts.Parent = .tbp_03
            .lbl_contacts.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            ' The width runs from the left edge of lbl_phone to the right edge of lbl_mail, so the
            ' contacts heading spans both tbp_02 columns. For example, tbc_1.Width 900, Left L and
            ' mail width 350 give 450 - L + 350.
            .lbl_contacts.Width = .lbl_mail.Left - .lbl_phone.Left + .lbl_mail.Width
            .lbl_contacts.Height = .lbl_addr.Height
            'note
            .lbl_note.Parent = .tbp_03
            ' The note heading takes the fax heading's Top, 75 % of tbc_1.Height, and the contacts
            ' grid fills the space above it.
            .lbl_note.Location = New Point(.lbl_contacts.Left, .lbl_fax.Top)
            .lbl_note.Width = .lbl_contacts.Width
            .lbl_note.Height = .lbl_contacts.Height
            'dgv
            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            .dgv_contacts.Height = .lbl_note.Top - .dgv_contacts.Top - 5
            int_y = .dgv_contacts.Width
            ' sub_dsgn_dgv_cont receives the grid, its width, the "normal" style, its seven
            ' columns and gstr_lng.
            dsgn.sub_dsgn_dgv_cont(.dgv_contacts, int_y, "normal", .dgv_contacts_col_1, .dgv_contacts_col_2, _
                              .dgv_contacts_col_3, .dgv_contacts_col_4, .dgv_contacts_col_5, _
                              .dgv_contacts_col_6, .dgv_contacts_col_7, gstr_lng)
            'note contact
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 25)
            .txt_note.Width = .lbl_note.Width
            ' The note box's height is 13 % of tbp_01.Height.
            .txt_note.Height = .tbp_01.Height * 0.13

            '-- tbp_04 Division LEFT -----------------------------------------------------------------
            '------------------------------------------------------------------------------------------
            'legal
            .lbl_legal.Parent = .tbp_04
            .lbl_legal.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_legal.Width = .lbl_addr.Width
            .lbl_legal.Height = .lbl_addr.Height
            'bank
            .lbl_bank.Parent = .tbp_04
            ' The bank heading copies lbl_mail's position, so the bank column on tbp_04 lines up
            ' with the mail column on tbp_02.
            .lbl_bank.Location = New Point(.lbl_mail.Left, .lbl_mail.Top)
            .lbl_bank.Width = .lbl_addr.Width
            .lbl_bank.Height = .lbl_addr.Height

            'dans le onlget legal :
            .pnl_legal.Parent = .tbp_04      'Onglet associé à ce Panel
            .pnl_legal.Location = New Point(.lbl_legal.Left + 50, .lbl_legal.Top + 25)
            .pnl_legal.Width = .lbl_legal.Width - 50
            ' The height is 180: rows at 0, 25 and 50, then the note row at 120, leaving room for
            ' a taller note box.
            .pnl_legal.Height = 180
            'siret
            .lbl_siret.Location = New Point(0, 0)
            ' Captions take a quarter of the panel and text boxes start 10 px after them. For a
            ' 250 px panel, the caption is 62 (62.5 converted to Integer), the text box starts at
            ' 72 and is 178 wide.
            .lbl_siret.Width = .pnl_legal.Width * 0.25
            .lbl_vat.Location = New Point(0, 25)
            .lbl_vat.Width = .lbl_siret.Width
            .lbl_urssaf.Location = New Point(0, 50)
            .lbl_urssaf.Width = .lbl_siret.Width
            .lbl_legal_note.Location = New Point(0, 120)
            .lbl_legal_note.Width = .lbl_siret.Width

            .txt_siret.Location = New Point(.lbl_siret.Width + 10, .lbl_siret.Top)
            ' The width is the panel width minus the text box's Left, so each text box ends at the
            ' panel's right edge whatever caption width was chosen.
            .txt_siret.Width = .pnl_legal.Width - .txt_siret.Left
            .txt_vat.Location = New Point(.txt_siret.Left, .lbl_vat.Top)
            .txt_vat.Width = .txt_siret.Width
            .txt_urssaf.Location = New Point(.txt_siret.Left, .lbl_urssaf.Top)
            .txt_urssaf.Width = .txt_siret.Width
            .txt_legal_note.Location = New Point(.txt_siret.Left, .lbl_legal_note.Top)
            .txt_legal_note.Width = .txt_siret.Width
            'Image Left
            .pct_legal_left.Parent = .tbp_04
            ' The legal pictures and note follow the same 10x10 pair and 25 px label pattern as
            ' the address block, anchored on lbl_legal and pnl_legal.
            .pct_legal_left.Location = New Point(.lbl_legal.Left, .pnl_legal.Top)
            .pct_legal_left.Size = New Size(10, 10)
            'Image Right
            .pct_legal_right.Parent = .tbp_04
            .pct_legal_right.Location = New Point(.pct_legal_left.Left + .pct_legal_left.Width + 5, .pct_legal_left.Top)
            .pct_legal_right.Size = .pct_legal_left.Size
            'note
            .lbl_legal_nb.Parent = .tbp_04
            .lbl_legal_nb.Location = New Point(.pct_legal_left.Left, .pct_legal_left.Top + .pct_legal_left.Height)
            .lbl_legal_nb.Width = .pct_legal_left.Width + .pct_legal_right.Width + 5
            .lbl_legal_nb.Height = 25

            '-- bank :  -------------------------------------------------------------------
            'dans le onglet bank :
            .pnl_bank.Parent = .tbp_04      'Onglet associé à ce Panel
            .pnl_bank.Location = New Point(.lbl_bank.Left + 50, .lbl_bank.Top + 25)
            .pnl_bank.Width = .lbl_bank.Width - 50
            ' This copies pnl_legal's height, so the legal panel must be sized first.
            .pnl_bank.Height = .pnl_legal.Height
            'banque
            .lbl_bank_bank.Location = New Point(0, 0)
            ' The bank captions use 20 % instead of the legal block's 25 %. For a 250 px panel,
            ' the caption is 50, the text box starts at 60 and is 250 × 0.8 - 10 = 190 wide,
            ' ending at 250.
            .lbl_bank_bank.Width = .pnl_bank.Width * 0.2
            .lbl_bank_acount.Location = New Point(0, 25)
            .lbl_bank_acount.Width = .lbl_bank_bank.Width
            .lbl_bank_iban.Location = New Point(0, 50)
            .lbl_bank_iban.Width = .lbl_bank_bank.Width
            .lbl_bank_bic.Location = New Point(0, 75)
            .lbl_bank_bic.Width = .lbl_bank_bank.Width
            .lbl_bank_note.Location = New Point(0, 120)
            .lbl_bank_note.Width = .lbl_bank_bank.Width

            .txt_bank_bank.Location = New Point(.lbl_bank_bank.Width + 10, .lbl_bank_bank.Top)
            .txt_bank_bank.Width = .pnl_bank.Width * 0.8 - 10
            .txt_bank_acount.Location = New Point(.txt_bank_bank.Left, .lbl_bank_acount.Top)
            .txt_bank_acount.Width = .txt_bank_bank.Width
            .txt_bank_iban.Location = New Point(.txt_bank_bank.Left, .lbl_bank_iban.Top)
            .txt_bank_iban.Width = .txt_bank_bank.Width
            .txt_bank_bic.Location = New Point(.txt_bank_bank.Left, .lbl_bank_bic.Top)
            .txt_bank_bic.Width = .txt_bank_bank.Width
            .txt_bank_note.Location = New Point(.txt_bank_bank.Left, .lbl_bank_note.Top)
            .txt_bank_note.Width = .txt_bank_bank.Width
            'Image Left
            .pct_bank_left.Parent = .tbp_04
            .pct_bank_left.Location = New Point(.lbl_bank.Left, .pnl_bank.Top)
            .pct_bank_left.Size = New Size(10, 10)
            'Image Right
            .pct_bank_right.Parent = .tbp_04
            .pct_bank_right.Location = New Point(.pct_bank_left.Left + .pct_bank_left.Width + 5, .pct_bank_left.Top)
            .pct_bank_right.Size = .pct_bank_left.Size
            'note
            .lbl_bank_nb.Parent = .tbp_04
            .lbl_bank_nb.Location = New Point(.pct_bank_left.Left, .pct_bank_left.Top + .pct_bank_left.Height)
            .lbl_bank_nb.Width = .pct_bank_left.Width + .pct_bank_right.Width + 5
            ' This copies lbl_legal_nb's height, so the legal note must be set before this line.
            .lbl_bank_nb.Height = .lbl_legal_nb.Height

            '-- tbp_05 zone principale contenant les différents services proposés par le fournisseur ---
            '------------------------------------------------------------------------------------------
            'services :
            .lbl_services.Parent = .tbp_05
            .lbl_services.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            ' Page width comes from tbp_01, and twice the left margin is subtracted, giving equal
            ' margins on both sides.
            .lbl_services.Width = .tbp_01.Width - (2 * .lbl_services.Left)
            .lbl_services.Height = .lbl_addr.Height

            'dgv_services :
            .dgv_services.Parent = .tbp_05
            .dgv_services.Location = New Point(.lbl_services.Left, .lbl_services.Top + .lbl_services.Height)
            .dgv_services.Width = .lbl_services.Width
            ' This reuses the height of dgv_contacts, so the contacts grid must be sized before
            ' this line.
            .dgv_services.Height = .dgv_contacts.Height

            'dimensionnement des colonnes : ---------------------------------------------------------
            .dgv_services_col_1.Width = .dgv_services.Width * 0.13
            .dgv_services_col_2.Width = .dgv_services.Width * 0.13
            .dgv_services_col_3.Width = .dgv_services.Width * 0.07
            .dgv_services_col_4.Width = .dgv_services.Width * 0.07
            .dgv_services_col_5.Width = .dgv_services.Width * 0.07
            .dgv_services_col_6.Width = .dgv_services.Width * 0.07
            .dgv_services_col_7.Width = .dgv_services.Width * 0.07
            .dgv_services_col_8.Width = .dgv_services.Width * 0.07
            .dgv_services_col_9.Width = .dgv_services.Width * 0.05
            .dgv_services_col_10.Width = .dgv_services.Width * 0.05
            .dgv_services_col_11.Width = .dgv_services.Width * 0.05
            .dgv_services_col_12.Width = .dgv_services.Width * 0.05
            .dgv_services_col_13.Width = .dgv_services.Width * 0.118

            'Mise à plat du contrôle : DataGridView - Supprime les slignes verticales et horizontales
            dsgn.sub_dsgn_dgv_lst(.dgv_services)

            'format des colonnes numériques
            .dgv_services_col_3.DefaultCellStyle.Format = "# ##0.##0"
            .dgv_services_col_3.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_4.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_4.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_5.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_5.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_6.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_6.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_7.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_7.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_8.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_8.DefaultCellStyle.NullValue = "0"
            '---------------------------------------------------------------------------------------------------

        End With
    End Sub
    '
End Module
