<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_01_mdi
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_01_mdi))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.AppMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_tables = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_cat = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_lng = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_terms = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_cur = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_vat = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_vat_except = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_lists = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_est = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_ord = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_prch = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_inv = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_cust = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_supp = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_spr_1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AppMenu_dlvr = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_dlvr_ord = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_dlvr_prch = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_settl = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_settl_inv = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_settl_prch = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_spr_2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AppMenu_print = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_preview = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppMenu_spr_3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AppMenu_exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.DBMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DBMenu_save = New System.Windows.Forms.ToolStripMenuItem()
        Me.DBMenu_restore = New System.Windows.Forms.ToolStripMenuItem()
        Me.DBMenu_spr_1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DBMenu_clear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu_ca = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu_spr_1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolsMenu_eml = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu_spr_2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolsMenu_updt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu_spr_3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolsMenu_lcnc = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu_help = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu_spr_1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HlpMenu_web = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu_about = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.menu_bt_print = New System.Windows.Forms.ToolStripButton()
        Me.menu_bt_preview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menu_bt_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppMenu, Me.DBMenu, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(632, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'AppMenu
        '
        Me.AppMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppMenu_tables, Me.AppMenu_lists, Me.AppMenu_spr_1, Me.AppMenu_dlvr, Me.AppMenu_settl, Me.AppMenu_spr_2, Me.AppMenu_print, Me.AppMenu_preview, Me.AppMenu_spr_3, Me.AppMenu_exit})
        Me.AppMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.AppMenu.Name = "AppMenu"
        Me.AppMenu.ShowShortcutKeys = False
        Me.AppMenu.Size = New System.Drawing.Size(72, 20)
        Me.AppMenu.Text = "Application"
        '
        'AppMenu_tables
        '
        Me.AppMenu_tables.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppMenu_cat, Me.AppMenu_lng, Me.AppMenu_terms, Me.AppMenu_cur, Me.AppMenu_vat, Me.AppMenu_vat_except})
        Me.AppMenu_tables.Image = My.Resources.Resources.tables
        Me.AppMenu_tables.ImageTransparentColor = System.Drawing.Color.Black
        Me.AppMenu_tables.Name = "AppMenu_tables"
        Me.AppMenu_tables.ShowShortcutKeys = False
        Me.AppMenu_tables.Size = New System.Drawing.Size(131, 22)
        Me.AppMenu_tables.Text = "Tables"
        '
        'AppMenu_cat
        '
        Me.AppMenu_cat.Name = "AppMenu_cat"
        Me.AppMenu_cat.Size = New System.Drawing.Size(150, 22)
        Me.AppMenu_cat.Text = "Categories"
        '
        'AppMenu_lng
        '
        Me.AppMenu_lng.Name = "AppMenu_lng"
        Me.AppMenu_lng.Size = New System.Drawing.Size(150, 22)
        Me.AppMenu_lng.Text = "Languages"
        '
        'AppMenu_terms
        '
        Me.AppMenu_terms.Name = "AppMenu_terms"
        Me.AppMenu_terms.Size = New System.Drawing.Size(150, 22)
        Me.AppMenu_terms.Text = "Terms"
        '
        'AppMenu_cur
        '
        Me.AppMenu_cur.Name = "AppMenu_cur"
        Me.AppMenu_cur.Size = New System.Drawing.Size(150, 22)
        Me.AppMenu_cur.Text = "Currencies"
        '
        'AppMenu_vat
        '
        Me.AppMenu_vat.Name = "AppMenu_vat"
        Me.AppMenu_vat.Size = New System.Drawing.Size(150, 22)
        Me.AppMenu_vat.Text = "VAT rate"
        '
        'AppMenu_vat_except
        '
        Me.AppMenu_vat_except.Name = "AppMenu_vat_except"
        Me.AppMenu_vat_except.Size = New System.Drawing.Size(150, 22)
        Me.AppMenu_vat_except.Text = "VAT exceptions"
        '
        'AppMenu_lists
        '
        Me.AppMenu_lists.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppMenu_est, Me.AppMenu_ord, Me.AppMenu_prch, Me.AppMenu_inv, Me.AppMenu_cust, Me.AppMenu_supp})
        Me.AppMenu_lists.Image = My.Resources.Resources.listes
        Me.AppMenu_lists.ImageTransparentColor = System.Drawing.Color.Black
        Me.AppMenu_lists.Name = "AppMenu_lists"
        Me.AppMenu_lists.ShowShortcutKeys = False
        Me.AppMenu_lists.Size = New System.Drawing.Size(131, 22)
        Me.AppMenu_lists.Text = "Lists"
        '
        'AppMenu_est
        '
        Me.AppMenu_est.Name = "AppMenu_est"
        Me.AppMenu_est.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_est.Text = "Estimates"
        '
        'AppMenu_ord
        '
        Me.AppMenu_ord.Name = "AppMenu_ord"
        Me.AppMenu_ord.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_ord.Text = "Orders"
        '
        'AppMenu_prch
        '
        Me.AppMenu_prch.Name = "AppMenu_prch"
        Me.AppMenu_prch.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_prch.Text = "Purchases"
        '
        'AppMenu_inv
        '
        Me.AppMenu_inv.Name = "AppMenu_inv"
        Me.AppMenu_inv.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_inv.Text = "Invoices"
        '
        'AppMenu_cust
        '
        Me.AppMenu_cust.Name = "AppMenu_cust"
        Me.AppMenu_cust.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_cust.Text = "Customers"
        '
        'AppMenu_supp
        '
        Me.AppMenu_supp.Name = "AppMenu_supp"
        Me.AppMenu_supp.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_supp.Text = "Suppliers"
        '
        'AppMenu_spr_1
        '
        Me.AppMenu_spr_1.Name = "AppMenu_spr_1"
        Me.AppMenu_spr_1.Size = New System.Drawing.Size(128, 6)
        '
        'AppMenu_dlvr
        '
        Me.AppMenu_dlvr.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppMenu_dlvr_ord, Me.AppMenu_dlvr_prch})
        Me.AppMenu_dlvr.Name = "AppMenu_dlvr"
        Me.AppMenu_dlvr.Size = New System.Drawing.Size(131, 22)
        Me.AppMenu_dlvr.Text = "Delivery"
        '
        'AppMenu_dlvr_ord
        '
        Me.AppMenu_dlvr_ord.Name = "AppMenu_dlvr_ord"
        Me.AppMenu_dlvr_ord.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_dlvr_ord.Text = "Orders"
        '
        'AppMenu_dlvr_prch
        '
        Me.AppMenu_dlvr_prch.Name = "AppMenu_dlvr_prch"
        Me.AppMenu_dlvr_prch.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_dlvr_prch.Text = "Purchases"
        '
        'AppMenu_settl
        '
        Me.AppMenu_settl.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppMenu_settl_inv, Me.AppMenu_settl_prch})
        Me.AppMenu_settl.Name = "AppMenu_settl"
        Me.AppMenu_settl.Size = New System.Drawing.Size(131, 22)
        Me.AppMenu_settl.Text = "Settlement"
        '
        'AppMenu_settl_inv
        '
        Me.AppMenu_settl_inv.Name = "AppMenu_settl_inv"
        Me.AppMenu_settl_inv.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_settl_inv.Text = "Invoices"
        '
        'AppMenu_settl_prch
        '
        Me.AppMenu_settl_prch.Name = "AppMenu_settl_prch"
        Me.AppMenu_settl_prch.Size = New System.Drawing.Size(126, 22)
        Me.AppMenu_settl_prch.Text = "Purchases"
        '
        'AppMenu_spr_2
        '
        Me.AppMenu_spr_2.Name = "AppMenu_spr_2"
        Me.AppMenu_spr_2.Size = New System.Drawing.Size(128, 6)
        '
        'AppMenu_print
        '
        Me.AppMenu_print.Image = CType(resources.GetObject("AppMenu_print.Image"), System.Drawing.Image)
        Me.AppMenu_print.ImageTransparentColor = System.Drawing.Color.Black
        Me.AppMenu_print.Name = "AppMenu_print"
        Me.AppMenu_print.ShortcutKeyDisplayString = ""
        Me.AppMenu_print.ShowShortcutKeys = False
        Me.AppMenu_print.Size = New System.Drawing.Size(152, 22)
        Me.AppMenu_print.Text = "Print"
        '
        'AppMenu_preview
        '
        Me.AppMenu_preview.Image = CType(resources.GetObject("AppMenu_preview.Image"), System.Drawing.Image)
        Me.AppMenu_preview.ImageTransparentColor = System.Drawing.Color.Black
        Me.AppMenu_preview.Name = "AppMenu_preview"
        Me.AppMenu_preview.ShowShortcutKeys = False
        Me.AppMenu_preview.Size = New System.Drawing.Size(131, 22)
        Me.AppMenu_preview.Text = "Print Pre&view"
        '
        'AppMenu_spr_3
        '
        Me.AppMenu_spr_3.Name = "AppMenu_spr_3"
        Me.AppMenu_spr_3.Size = New System.Drawing.Size(128, 6)
        '
        'AppMenu_exit
        '
        Me.AppMenu_exit.Image = My.Resources.Resources.shutdown_img
        Me.AppMenu_exit.Name = "AppMenu_exit"
        Me.AppMenu_exit.ShortcutKeyDisplayString = "Alt + X"
        Me.AppMenu_exit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.AppMenu_exit.Size = New System.Drawing.Size(131, 22)
        Me.AppMenu_exit.Text = "Exit"
        '
        'DBMenu
        '
        Me.DBMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DBMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DBMenu_save, Me.DBMenu_restore, Me.DBMenu_spr_1, Me.DBMenu_clear})
        Me.DBMenu.Name = "DBMenu"
        Me.DBMenu.ShowShortcutKeys = False
        Me.DBMenu.Size = New System.Drawing.Size(66, 20)
        Me.DBMenu.Text = "DataBase"
        '
        'DBMenu_save
        '
        Me.DBMenu_save.Image = My.Resources.Resources.db_save
        Me.DBMenu_save.Name = "DBMenu_save"
        Me.DBMenu_save.ShowShortcutKeys = False
        Me.DBMenu_save.Size = New System.Drawing.Size(110, 22)
        Me.DBMenu_save.Text = "Backup"
        '
        'DBMenu_restore
        '
        Me.DBMenu_restore.Image = My.Resources.Resources.db_restore
        Me.DBMenu_restore.Name = "DBMenu_restore"
        Me.DBMenu_restore.ShowShortcutKeys = False
        Me.DBMenu_restore.Size = New System.Drawing.Size(110, 22)
        Me.DBMenu_restore.Text = "Restore"
        '
        'DBMenu_spr_1
        '
        Me.DBMenu_spr_1.Name = "DBMenu_spr_1"
        Me.DBMenu_spr_1.Size = New System.Drawing.Size(107, 6)
        '
        'DBMenu_clear
        '
        Me.DBMenu_clear.Image = My.Resources.Resources.db_delete
        Me.DBMenu_clear.Name = "DBMenu_clear"
        Me.DBMenu_clear.ShowShortcutKeys = False
        Me.DBMenu_clear.Size = New System.Drawing.Size(110, 22)
        Me.DBMenu_clear.Text = "Clear out"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolsMenu_ca, Me.ToolsMenu_spr_1, Me.ToolsMenu_eml, Me.ToolsMenu_spr_2, Me.ToolsMenu_updt, Me.ToolsMenu_spr_3, Me.ToolsMenu_lcnc})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.ShowShortcutKeys = False
        Me.ToolsMenu.Size = New System.Drawing.Size(44, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'ToolsMenu_ca
        '
        Me.ToolsMenu_ca.Image = My.Resources.Resources.tools
        Me.ToolsMenu_ca.Name = "ToolsMenu_ca"
        Me.ToolsMenu_ca.Size = New System.Drawing.Size(177, 22)
        Me.ToolsMenu_ca.Text = "Administration Center"
        '
        'ToolsMenu_spr_1
        '
        Me.ToolsMenu_spr_1.Name = "ToolsMenu_spr_1"
        Me.ToolsMenu_spr_1.Size = New System.Drawing.Size(174, 6)
        '
        'ToolsMenu_eml
        '
        Me.ToolsMenu_eml.Image = My.Resources.Resources.e_mail
        Me.ToolsMenu_eml.Name = "ToolsMenu_eml"
        Me.ToolsMenu_eml.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ToolsMenu_eml.Size = New System.Drawing.Size(177, 22)
        Me.ToolsMenu_eml.Text = "Send mail"
        '
        'ToolsMenu_spr_2
        '
        Me.ToolsMenu_spr_2.Name = "ToolsMenu_spr_2"
        Me.ToolsMenu_spr_2.Size = New System.Drawing.Size(174, 6)
        '
        'ToolsMenu_updt
        '
        Me.ToolsMenu_updt.Image = My.Resources.Resources.bralenix
        Me.ToolsMenu_updt.Name = "ToolsMenu_updt"
        Me.ToolsMenu_updt.ShowShortcutKeys = False
        Me.ToolsMenu_updt.Size = New System.Drawing.Size(177, 22)
        Me.ToolsMenu_updt.Text = "Update"
        '
        'ToolsMenu_spr_3
        '
        Me.ToolsMenu_spr_3.Name = "ToolsMenu_spr_3"
        Me.ToolsMenu_spr_3.Size = New System.Drawing.Size(174, 6)
        '
        'ToolsMenu_lcnc
        '
        Me.ToolsMenu_lcnc.Image = My.Resources.Resources.bralenix
        Me.ToolsMenu_lcnc.Name = "ToolsMenu_lcnc"
        Me.ToolsMenu_lcnc.Size = New System.Drawing.Size(177, 22)
        Me.ToolsMenu_lcnc.Text = "Licence Management"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMenu_help, Me.HelpMenu_spr_1, Me.HlpMenu_web, Me.HelpMenu_about})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.ShortcutKeyDisplayString = "F1"
        Me.HelpMenu.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpMenu.Size = New System.Drawing.Size(25, 20)
        Me.HelpMenu.Text = "?"
        '
        'HelpMenu_help
        '
        Me.HelpMenu_help.Image = CType(resources.GetObject("HelpMenu_help.Image"), System.Drawing.Image)
        Me.HelpMenu_help.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpMenu_help.Name = "HelpMenu_help"
        Me.HelpMenu_help.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpMenu_help.Size = New System.Drawing.Size(149, 22)
        Me.HelpMenu_help.Text = "Help"
        '
        'HelpMenu_spr_1
        '
        Me.HelpMenu_spr_1.Name = "HelpMenu_spr_1"
        Me.HelpMenu_spr_1.Size = New System.Drawing.Size(146, 6)
        '
        'HlpMenu_web
        '
        Me.HlpMenu_web.Image = My.Resources.Resources.bralenix
        Me.HlpMenu_web.Name = "HlpMenu_web"
        Me.HlpMenu_web.Size = New System.Drawing.Size(149, 22)
        Me.HlpMenu_web.Text = "BrataFen website"
        '
        'HelpMenu_about
        '
        Me.HelpMenu_about.Image = My.Resources.Resources.bralenix
        Me.HelpMenu_about.Name = "HelpMenu_about"
        Me.HelpMenu_about.Size = New System.Drawing.Size(149, 22)
        Me.HelpMenu_about.Text = "About Bralenix..."
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_bt_print, Me.menu_bt_preview, Me.ToolStripSeparator2, Me.menu_bt_help})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(632, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'menu_bt_print
        '
        Me.menu_bt_print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menu_bt_print.Image = CType(resources.GetObject("menu_bt_print.Image"), System.Drawing.Image)
        Me.menu_bt_print.ImageTransparentColor = System.Drawing.Color.Black
        Me.menu_bt_print.Name = "menu_bt_print"
        Me.menu_bt_print.Size = New System.Drawing.Size(23, 22)
        Me.menu_bt_print.Text = "Print"
        '
        'menu_bt_preview
        '
        Me.menu_bt_preview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menu_bt_preview.Image = CType(resources.GetObject("menu_bt_preview.Image"), System.Drawing.Image)
        Me.menu_bt_preview.ImageTransparentColor = System.Drawing.Color.Black
        Me.menu_bt_preview.Name = "menu_bt_preview"
        Me.menu_bt_preview.Size = New System.Drawing.Size(23, 22)
        Me.menu_bt_preview.Text = "Print Preview"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'menu_bt_help
        '
        Me.menu_bt_help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menu_bt_help.Image = CType(resources.GetObject("menu_bt_help.Image"), System.Drawing.Image)
        Me.menu_bt_help.ImageTransparentColor = System.Drawing.Color.Black
        Me.menu_bt_help.Name = "menu_bt_help"
        Me.menu_bt_help.Size = New System.Drawing.Size(23, 22)
        Me.menu_bt_help.Text = "Help"
        '
        'frm_01_mdi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "frm_01_mdi"
        Me.Opacity = 0.0R
        Me.Text = "frm_01_mdi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpMenu_help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu_spr_1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpMenu_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents AppMenu_preview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_spr_3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AppMenu_tables As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_lists As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_spr_1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents DBMenu_save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DBMenu_restore As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents AppMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents DBMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents menu_bt_help As System.Windows.Forms.ToolStripButton
    Public WithEvents menu_bt_preview As System.Windows.Forms.ToolStripButton
    Public WithEvents menu_bt_print As System.Windows.Forms.ToolStripButton
    Public WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Public WithEvents ToolsMenu_ca As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DBMenu_clear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DBMenu_spr_1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AppMenu_cat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_lng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_est As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_ord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_prch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_inv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_cust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_supp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_terms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_cur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_vat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_vat_except As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_dlvr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_dlvr_prch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_dlvr_ord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_settl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_settl_prch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_settl_inv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppMenu_spr_2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolsMenu_lcnc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu_spr_1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolsMenu_eml As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu_spr_2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HlpMenu_web As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu_updt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu_spr_3 As System.Windows.Forms.ToolStripSeparator
End Class
