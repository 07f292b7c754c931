<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ut_perso
    Inherits Bralenix.frm_01_cfg

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ut_perso))
        Me.txt_denom = New System.Windows.Forms.TextBox
        Me.lbl_denom = New System.Windows.Forms.Label
        Me.txt_name = New System.Windows.Forms.TextBox
        Me.lbl_name = New System.Windows.Forms.Label
        Me.txt_address = New System.Windows.Forms.TextBox
        Me.lbl_address = New System.Windows.Forms.Label
        Me.txt_place = New System.Windows.Forms.TextBox
        Me.lbl_place = New System.Windows.Forms.Label
        Me.txt_phone = New System.Windows.Forms.TextBox
        Me.lbl_phone = New System.Windows.Forms.Label
        Me.txt_mobile = New System.Windows.Forms.TextBox
        Me.lbl_mobile = New System.Windows.Forms.Label
        Me.txt_mail = New System.Windows.Forms.TextBox
        Me.lbl_mail = New System.Windows.Forms.Label
        Me.txt_mail_contact = New System.Windows.Forms.TextBox
        Me.lbl_mail_contact = New System.Windows.Forms.Label
        Me.txt_mail_supply = New System.Windows.Forms.TextBox
        Me.lbl_mail_supply = New System.Windows.Forms.Label
        Me.txt_mail_invoicing = New System.Windows.Forms.TextBox
        Me.lbl_mail_invoicing = New System.Windows.Forms.Label
        Me.txt_web = New System.Windows.Forms.TextBox
        Me.lbl_web = New System.Windows.Forms.Label
        Me.txt_teaser = New System.Windows.Forms.TextBox
        Me.lbl_teaser = New System.Windows.Forms.Label
        Me.txt_info_ag = New System.Windows.Forms.TextBox
        Me.lbl_info_ag = New System.Windows.Forms.Label
        Me.h_pnl = New System.Windows.Forms.Panel
        Me.h_lbl_id = New System.Windows.Forms.Label
        Me.lbl_nb = New System.Windows.Forms.Label
        Me.pct_right = New System.Windows.Forms.PictureBox
        Me.pct_left = New System.Windows.Forms.PictureBox
        Me.lbl_profil = New System.Windows.Forms.Label
        Me.txt_profil = New System.Windows.Forms.TextBox
        Me.bt_duplicate = New System.Windows.Forms.Button
        Me.pnl_b.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.h_pnl.SuspendLayout()
        CType(Me.pct_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_b
        '
        Me.pnl_b.Location = New System.Drawing.Point(0, 515)
        Me.pnl_b.Size = New System.Drawing.Size(500, 0)
        '
        'lbl_type
        '
        Me.lbl_type.Location = New System.Drawing.Point(20, 7)
        Me.lbl_type.Size = New System.Drawing.Size(69, 13)
        Me.lbl_type.Text = "Configuration"
        '
        'pnl_a
        '
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(500, 0)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Location = New System.Drawing.Point(250, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(230, 20)
        Me.lbl_subtitle.Text = ""
        '
        'lbl_title
        '
        Me.lbl_title.Location = New System.Drawing.Point(250, 20)
        Me.lbl_title.Size = New System.Drawing.Size(230, 25)
        '
        'pnl_c
        '
        Me.pnl_c.Location = New System.Drawing.Point(345, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(0, 375)
        Me.pnl_c.Size = New System.Drawing.Size(155, 375)
        Me.pnl_c.TabIndex = 0
        '
        'lbl_counter
        '
        Me.lbl_counter.Location = New System.Drawing.Point(0, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(325, 0)
        '
        'lbl_main
        '
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Location = New System.Drawing.Point(20, 120)
        Me.lbl_main.Size = New System.Drawing.Size(325, 0)
        Me.lbl_main.Text = ""
        '
        'lbl_info
        '
        Me.lbl_info.Location = New System.Drawing.Point(20, 5)
        Me.lbl_info.Size = New System.Drawing.Size(200, 17)
        '
        'pct_help
        '
        Me.pct_help.Image = My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(462, 5)
        '
        'txt_denom
        '
        Me.txt_denom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_denom.Location = New System.Drawing.Point(597, 38)
        Me.txt_denom.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_denom.Name = "txt_denom"
        Me.txt_denom.ReadOnly = True
        Me.txt_denom.Size = New System.Drawing.Size(101, 13)
        Me.txt_denom.TabIndex = 8
        Me.txt_denom.Text = "txt_denom"
        '
        'lbl_denom
        '
        Me.lbl_denom.Location = New System.Drawing.Point(529, 38)
        Me.lbl_denom.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_denom.Name = "lbl_denom"
        Me.lbl_denom.Size = New System.Drawing.Size(46, 18)
        Me.lbl_denom.TabIndex = 59
        Me.lbl_denom.Text = "lbl_denom"
        '
        'txt_name
        '
        Me.txt_name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_name.Location = New System.Drawing.Point(597, 57)
        Me.txt_name.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.ReadOnly = True
        Me.txt_name.Size = New System.Drawing.Size(101, 13)
        Me.txt_name.TabIndex = 9
        Me.txt_name.Text = "txt_name"
        '
        'lbl_name
        '
        Me.lbl_name.Location = New System.Drawing.Point(529, 57)
        Me.lbl_name.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(46, 18)
        Me.lbl_name.TabIndex = 62
        Me.lbl_name.Text = "lbl_name"
        '
        'txt_address
        '
        Me.txt_address.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_address.Location = New System.Drawing.Point(597, 84)
        Me.txt_address.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_address.Name = "txt_address"
        Me.txt_address.ReadOnly = True
        Me.txt_address.Size = New System.Drawing.Size(101, 13)
        Me.txt_address.TabIndex = 10
        Me.txt_address.Text = "txt_address"
        '
        'lbl_address
        '
        Me.lbl_address.Location = New System.Drawing.Point(529, 84)
        Me.lbl_address.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_address.Name = "lbl_address"
        Me.lbl_address.Size = New System.Drawing.Size(46, 18)
        Me.lbl_address.TabIndex = 64
        Me.lbl_address.Text = "lbl_address"
        '
        'txt_place
        '
        Me.txt_place.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_place.Location = New System.Drawing.Point(597, 106)
        Me.txt_place.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_place.Name = "txt_place"
        Me.txt_place.ReadOnly = True
        Me.txt_place.Size = New System.Drawing.Size(101, 13)
        Me.txt_place.TabIndex = 11
        Me.txt_place.Text = "txt_place"
        '
        'lbl_place
        '
        Me.lbl_place.Location = New System.Drawing.Point(529, 106)
        Me.lbl_place.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_place.Name = "lbl_place"
        Me.lbl_place.Size = New System.Drawing.Size(46, 18)
        Me.lbl_place.TabIndex = 66
        Me.lbl_place.Text = "lbl_place"
        '
        'txt_phone
        '
        Me.txt_phone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_phone.Location = New System.Drawing.Point(597, 130)
        Me.txt_phone.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_phone.Name = "txt_phone"
        Me.txt_phone.ReadOnly = True
        Me.txt_phone.Size = New System.Drawing.Size(101, 13)
        Me.txt_phone.TabIndex = 12
        Me.txt_phone.Text = "txt_phone"
        '
        'lbl_phone
        '
        Me.lbl_phone.Location = New System.Drawing.Point(529, 130)
        Me.lbl_phone.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_phone.Name = "lbl_phone"
        Me.lbl_phone.Size = New System.Drawing.Size(46, 18)
        Me.lbl_phone.TabIndex = 68
        Me.lbl_phone.Text = "lbl_phone"
        '
        'txt_mobile
        '
        Me.txt_mobile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_mobile.Location = New System.Drawing.Point(597, 159)
        Me.txt_mobile.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_mobile.Name = "txt_mobile"
        Me.txt_mobile.ReadOnly = True
        Me.txt_mobile.Size = New System.Drawing.Size(101, 13)
        Me.txt_mobile.TabIndex = 13
        Me.txt_mobile.Text = "txt_mobile"
        '
        'lbl_mobile
        '
        Me.lbl_mobile.Location = New System.Drawing.Point(529, 159)
        Me.lbl_mobile.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mobile.Name = "lbl_mobile"
        Me.lbl_mobile.Size = New System.Drawing.Size(46, 18)
        Me.lbl_mobile.TabIndex = 70
        Me.lbl_mobile.Text = "lbl_mobile"
        '
        'txt_mail
        '
        Me.txt_mail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_mail.Location = New System.Drawing.Point(597, 177)
        Me.txt_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_mail.Name = "txt_mail"
        Me.txt_mail.ReadOnly = True
        Me.txt_mail.Size = New System.Drawing.Size(101, 13)
        Me.txt_mail.TabIndex = 14
        Me.txt_mail.Text = "txt_mail"
        '
        'lbl_mail
        '
        Me.lbl_mail.Location = New System.Drawing.Point(529, 177)
        Me.lbl_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mail.Name = "lbl_mail"
        Me.lbl_mail.Size = New System.Drawing.Size(46, 18)
        Me.lbl_mail.TabIndex = 72
        Me.lbl_mail.Text = "lbl_mail"
        '
        'txt_mail_contact
        '
        Me.txt_mail_contact.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_mail_contact.Location = New System.Drawing.Point(597, 195)
        Me.txt_mail_contact.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_mail_contact.Name = "txt_mail_contact"
        Me.txt_mail_contact.ReadOnly = True
        Me.txt_mail_contact.Size = New System.Drawing.Size(101, 13)
        Me.txt_mail_contact.TabIndex = 15
        Me.txt_mail_contact.Text = "txt_mail_contact"
        '
        'lbl_mail_contact
        '
        Me.lbl_mail_contact.Location = New System.Drawing.Point(529, 195)
        Me.lbl_mail_contact.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mail_contact.Name = "lbl_mail_contact"
        Me.lbl_mail_contact.Size = New System.Drawing.Size(46, 18)
        Me.lbl_mail_contact.TabIndex = 74
        Me.lbl_mail_contact.Text = "lbl_mail_contact"
        '
        'txt_mail_supply
        '
        Me.txt_mail_supply.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_mail_supply.Location = New System.Drawing.Point(597, 224)
        Me.txt_mail_supply.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_mail_supply.Name = "txt_mail_supply"
        Me.txt_mail_supply.ReadOnly = True
        Me.txt_mail_supply.Size = New System.Drawing.Size(101, 13)
        Me.txt_mail_supply.TabIndex = 16
        Me.txt_mail_supply.Text = "txt_mail_supply"
        '
        'lbl_mail_supply
        '
        Me.lbl_mail_supply.Location = New System.Drawing.Point(529, 224)
        Me.lbl_mail_supply.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mail_supply.Name = "lbl_mail_supply"
        Me.lbl_mail_supply.Size = New System.Drawing.Size(46, 18)
        Me.lbl_mail_supply.TabIndex = 76
        Me.lbl_mail_supply.Text = "lbl_mail_supply"
        '
        'txt_mail_invoicing
        '
        Me.txt_mail_invoicing.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_mail_invoicing.Location = New System.Drawing.Point(597, 242)
        Me.txt_mail_invoicing.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_mail_invoicing.Name = "txt_mail_invoicing"
        Me.txt_mail_invoicing.ReadOnly = True
        Me.txt_mail_invoicing.Size = New System.Drawing.Size(101, 13)
        Me.txt_mail_invoicing.TabIndex = 17
        Me.txt_mail_invoicing.Text = "txt_mail_invoicing"
        '
        'lbl_mail_invoicing
        '
        Me.lbl_mail_invoicing.Location = New System.Drawing.Point(529, 242)
        Me.lbl_mail_invoicing.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mail_invoicing.Name = "lbl_mail_invoicing"
        Me.lbl_mail_invoicing.Size = New System.Drawing.Size(46, 18)
        Me.lbl_mail_invoicing.TabIndex = 78
        Me.lbl_mail_invoicing.Text = "lbl_mail_invoicing"
        '
        'txt_web
        '
        Me.txt_web.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_web.Location = New System.Drawing.Point(597, 260)
        Me.txt_web.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_web.Name = "txt_web"
        Me.txt_web.ReadOnly = True
        Me.txt_web.Size = New System.Drawing.Size(101, 13)
        Me.txt_web.TabIndex = 18
        Me.txt_web.Text = "txt_web"
        '
        'lbl_web
        '
        Me.lbl_web.Location = New System.Drawing.Point(529, 260)
        Me.lbl_web.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_web.Name = "lbl_web"
        Me.lbl_web.Size = New System.Drawing.Size(46, 18)
        Me.lbl_web.TabIndex = 80
        Me.lbl_web.Text = "lbl_web"
        '
        'txt_teaser
        '
        Me.txt_teaser.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_teaser.Location = New System.Drawing.Point(597, 278)
        Me.txt_teaser.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_teaser.Name = "txt_teaser"
        Me.txt_teaser.ReadOnly = True
        Me.txt_teaser.Size = New System.Drawing.Size(101, 13)
        Me.txt_teaser.TabIndex = 19
        Me.txt_teaser.Text = "txt_teaser"
        '
        'lbl_teaser
        '
        Me.lbl_teaser.Location = New System.Drawing.Point(529, 278)
        Me.lbl_teaser.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_teaser.Name = "lbl_teaser"
        Me.lbl_teaser.Size = New System.Drawing.Size(46, 18)
        Me.lbl_teaser.TabIndex = 82
        Me.lbl_teaser.Text = "lbl_teaser"
        '
        'txt_info_ag
        '
        Me.txt_info_ag.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_info_ag.Location = New System.Drawing.Point(597, 296)
        Me.txt_info_ag.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_info_ag.Name = "txt_info_ag"
        Me.txt_info_ag.ReadOnly = True
        Me.txt_info_ag.Size = New System.Drawing.Size(101, 13)
        Me.txt_info_ag.TabIndex = 20
        Me.txt_info_ag.Text = "txt_info_ag"
        '
        'lbl_info_ag
        '
        Me.lbl_info_ag.Location = New System.Drawing.Point(529, 296)
        Me.lbl_info_ag.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_info_ag.Name = "lbl_info_ag"
        Me.lbl_info_ag.Size = New System.Drawing.Size(46, 18)
        Me.lbl_info_ag.TabIndex = 84
        Me.lbl_info_ag.Text = "lbl_info_ag"
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(242, 19)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(81, 56)
        Me.h_pnl.TabIndex = 95
        '
        'h_lbl_id
        '
        Me.h_lbl_id.Location = New System.Drawing.Point(8, 8)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 0
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'lbl_nb
        '
        Me.lbl_nb.Location = New System.Drawing.Point(440, 58)
        Me.lbl_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_nb.Name = "lbl_nb"
        Me.lbl_nb.Size = New System.Drawing.Size(40, 13)
        Me.lbl_nb.TabIndex = 98
        Me.lbl_nb.Text = "lbl_nb"
        Me.lbl_nb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pct_right
        '
        Me.pct_right.Image = CType(resources.GetObject("pct_right.Image"), System.Drawing.Image)
        Me.pct_right.Location = New System.Drawing.Point(466, 38)
        Me.pct_right.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_right.Name = "pct_right"
        Me.pct_right.Size = New System.Drawing.Size(10, 10)
        Me.pct_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_right.TabIndex = 97
        Me.pct_right.TabStop = False
        '
        'pct_left
        '
        Me.pct_left.Image = CType(resources.GetObject("pct_left.Image"), System.Drawing.Image)
        Me.pct_left.Location = New System.Drawing.Point(443, 38)
        Me.pct_left.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_left.Name = "pct_left"
        Me.pct_left.Size = New System.Drawing.Size(10, 10)
        Me.pct_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_left.TabIndex = 96
        Me.pct_left.TabStop = False
        '
        'lbl_profil
        '
        Me.lbl_profil.Location = New System.Drawing.Point(529, 19)
        Me.lbl_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_profil.Name = "lbl_profil"
        Me.lbl_profil.Size = New System.Drawing.Size(46, 18)
        Me.lbl_profil.TabIndex = 100
        Me.lbl_profil.Text = "lbl_profil"
        '
        'txt_profil
        '
        Me.txt_profil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_profil.Location = New System.Drawing.Point(597, 19)
        Me.txt_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_profil.Name = "txt_profil"
        Me.txt_profil.ReadOnly = True
        Me.txt_profil.Size = New System.Drawing.Size(101, 13)
        Me.txt_profil.TabIndex = 7
        Me.txt_profil.Text = "txt_profil"
        '
        'bt_duplicate
        '
        Me.bt_duplicate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_duplicate.Location = New System.Drawing.Point(696, 42)
        Me.bt_duplicate.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_duplicate.Name = "bt_duplicate"
        Me.bt_duplicate.Size = New System.Drawing.Size(75, 23)
        Me.bt_duplicate.TabIndex = 101
        Me.bt_duplicate.TabStop = False
        Me.bt_duplicate.Text = "bt_duplicate"
        Me.bt_duplicate.UseVisualStyleBackColor = True
        '
        'frm_ut_perso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(694, 571)
        Me.Controls.Add(Me.bt_duplicate)
        Me.Controls.Add(Me.txt_profil)
        Me.Controls.Add(Me.lbl_profil)
        Me.Controls.Add(Me.lbl_nb)
        Me.Controls.Add(Me.pct_right)
        Me.Controls.Add(Me.pct_left)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.txt_info_ag)
        Me.Controls.Add(Me.lbl_info_ag)
        Me.Controls.Add(Me.txt_teaser)
        Me.Controls.Add(Me.lbl_teaser)
        Me.Controls.Add(Me.txt_web)
        Me.Controls.Add(Me.lbl_web)
        Me.Controls.Add(Me.txt_mail_invoicing)
        Me.Controls.Add(Me.lbl_mail_invoicing)
        Me.Controls.Add(Me.txt_mail_supply)
        Me.Controls.Add(Me.lbl_mail_supply)
        Me.Controls.Add(Me.txt_mail_contact)
        Me.Controls.Add(Me.lbl_mail_contact)
        Me.Controls.Add(Me.txt_mail)
        Me.Controls.Add(Me.lbl_mail)
        Me.Controls.Add(Me.txt_mobile)
        Me.Controls.Add(Me.lbl_mobile)
        Me.Controls.Add(Me.txt_phone)
        Me.Controls.Add(Me.lbl_phone)
        Me.Controls.Add(Me.txt_place)
        Me.Controls.Add(Me.lbl_place)
        Me.Controls.Add(Me.txt_address)
        Me.Controls.Add(Me.lbl_address)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.lbl_name)
        Me.Controls.Add(Me.txt_denom)
        Me.Controls.Add(Me.lbl_denom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(700, 1200)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_ut_perso"
        Me.Opacity = 0
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.pct_help, 0)
        Me.Controls.SetChildIndex(Me.lbl_denom, 0)
        Me.Controls.SetChildIndex(Me.txt_denom, 0)
        Me.Controls.SetChildIndex(Me.lbl_name, 0)
        Me.Controls.SetChildIndex(Me.txt_name, 0)
        Me.Controls.SetChildIndex(Me.lbl_address, 0)
        Me.Controls.SetChildIndex(Me.txt_address, 0)
        Me.Controls.SetChildIndex(Me.lbl_place, 0)
        Me.Controls.SetChildIndex(Me.txt_place, 0)
        Me.Controls.SetChildIndex(Me.lbl_phone, 0)
        Me.Controls.SetChildIndex(Me.txt_phone, 0)
        Me.Controls.SetChildIndex(Me.lbl_mobile, 0)
        Me.Controls.SetChildIndex(Me.txt_mobile, 0)
        Me.Controls.SetChildIndex(Me.lbl_mail, 0)
        Me.Controls.SetChildIndex(Me.txt_mail, 0)
        Me.Controls.SetChildIndex(Me.lbl_mail_contact, 0)
        Me.Controls.SetChildIndex(Me.txt_mail_contact, 0)
        Me.Controls.SetChildIndex(Me.lbl_mail_supply, 0)
        Me.Controls.SetChildIndex(Me.txt_mail_supply, 0)
        Me.Controls.SetChildIndex(Me.lbl_mail_invoicing, 0)
        Me.Controls.SetChildIndex(Me.txt_mail_invoicing, 0)
        Me.Controls.SetChildIndex(Me.lbl_web, 0)
        Me.Controls.SetChildIndex(Me.txt_web, 0)
        Me.Controls.SetChildIndex(Me.lbl_teaser, 0)
        Me.Controls.SetChildIndex(Me.txt_teaser, 0)
        Me.Controls.SetChildIndex(Me.lbl_info_ag, 0)
        Me.Controls.SetChildIndex(Me.txt_info_ag, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.Controls.SetChildIndex(Me.pct_left, 0)
        Me.Controls.SetChildIndex(Me.pct_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_nb, 0)
        Me.Controls.SetChildIndex(Me.lbl_profil, 0)
        Me.Controls.SetChildIndex(Me.txt_profil, 0)
        Me.Controls.SetChildIndex(Me.bt_duplicate, 0)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.h_pnl.ResumeLayout(False)
        CType(Me.pct_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_denom As System.Windows.Forms.TextBox
    Friend WithEvents lbl_denom As System.Windows.Forms.Label
    Friend WithEvents txt_name As System.Windows.Forms.TextBox
    Friend WithEvents lbl_name As System.Windows.Forms.Label
    Friend WithEvents txt_address As System.Windows.Forms.TextBox
    Friend WithEvents lbl_address As System.Windows.Forms.Label
    Friend WithEvents txt_place As System.Windows.Forms.TextBox
    Friend WithEvents lbl_place As System.Windows.Forms.Label
    Friend WithEvents txt_phone As System.Windows.Forms.TextBox
    Friend WithEvents lbl_phone As System.Windows.Forms.Label
    Friend WithEvents txt_mobile As System.Windows.Forms.TextBox
    Friend WithEvents lbl_mobile As System.Windows.Forms.Label
    Friend WithEvents txt_mail As System.Windows.Forms.TextBox
    Friend WithEvents lbl_mail As System.Windows.Forms.Label
    Friend WithEvents txt_mail_contact As System.Windows.Forms.TextBox
    Friend WithEvents lbl_mail_contact As System.Windows.Forms.Label
    Friend WithEvents txt_mail_supply As System.Windows.Forms.TextBox
    Friend WithEvents lbl_mail_supply As System.Windows.Forms.Label
    Friend WithEvents txt_mail_invoicing As System.Windows.Forms.TextBox
    Friend WithEvents lbl_mail_invoicing As System.Windows.Forms.Label
    Friend WithEvents txt_web As System.Windows.Forms.TextBox
    Friend WithEvents lbl_web As System.Windows.Forms.Label
    Friend WithEvents txt_teaser As System.Windows.Forms.TextBox
    Friend WithEvents lbl_teaser As System.Windows.Forms.Label
    Friend WithEvents txt_info_ag As System.Windows.Forms.TextBox
    Friend WithEvents lbl_info_ag As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Public WithEvents lbl_nb As System.Windows.Forms.Label
    Public WithEvents pct_right As System.Windows.Forms.PictureBox
    Public WithEvents pct_left As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_profil As System.Windows.Forms.Label
    Friend WithEvents txt_profil As System.Windows.Forms.TextBox
    Friend WithEvents bt_duplicate As System.Windows.Forms.Button
End Class
