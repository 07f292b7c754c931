<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_utils_ca
    Inherits Bralenix.frm_01_mod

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_utils_ca))
        Me.bt_appli = New System.Windows.Forms.Button()
        Me.bt_db = New System.Windows.Forms.Button()
        Me.bt_vat = New System.Windows.Forms.Button()
        Me.bt_perso_mail = New System.Windows.Forms.Button()
        Me.bt_term = New System.Windows.Forms.Button()
        Me.bt_cat = New System.Windows.Forms.Button()
        Me.bt_lng = New System.Windows.Forms.Button()
        Me.bt_cur = New System.Windows.Forms.Button()
        Me.bt_vat_rate = New System.Windows.Forms.Button()
        Me.bt_perso_bank = New System.Windows.Forms.Button()
        Me.bt_perso = New System.Windows.Forms.Button()
        Me.lbl_main_2 = New System.Windows.Forms.Label()
        Me.lbl_main_3 = New System.Windows.Forms.Label()
        Me.bt_vat_except = New System.Windows.Forms.Button()
        Me.bt_perso_presentation = New System.Windows.Forms.Button()
        Me.bt_config = New System.Windows.Forms.Button()
        Me.bt_appli_leg = New System.Windows.Forms.Button()
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_1
        '
        Me.txt_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txt_1.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_1.Location = New System.Drawing.Point(44, 49)
        Me.txt_1.Size = New System.Drawing.Size(350, 25)
        '
        'tbc_1
        '
        Me.tbc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.tbc_1.ItemSize = New System.Drawing.Size(166, 25)
        Me.tbc_1.Location = New System.Drawing.Point(30, 105)
        Me.tbc_1.MinimumSize = New System.Drawing.Size(700, 300)
        Me.tbc_1.Size = New System.Drawing.Size(874, 487)
        Me.tbc_1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'tbp_02
        '
        Me.tbp_02.Location = New System.Drawing.Point(4, 29)
        Me.tbp_02.Size = New System.Drawing.Size(866, 454)
        '
        'tbp_03
        '
        Me.tbp_03.Location = New System.Drawing.Point(4, 29)
        Me.tbp_03.Size = New System.Drawing.Size(866, 454)
        '
        'tbp_04
        '
        Me.tbp_04.Location = New System.Drawing.Point(4, 29)
        Me.tbp_04.Size = New System.Drawing.Size(866, 454)
        '
        'tbp_05
        '
        Me.tbp_05.Location = New System.Drawing.Point(4, 29)
        Me.tbp_05.Size = New System.Drawing.Size(866, 454)
        '
        'pnl_a
        '
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(1093, 0)
        '
        'lst_selection
        '
        Me.lst_selection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lst_selection.Location = New System.Drawing.Point(30, 48)
        Me.lst_selection.Size = New System.Drawing.Size(180, 21)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_subtitle.Location = New System.Drawing.Point(546, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(526, 21)
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.Location = New System.Drawing.Point(546, 20)
        Me.lbl_title.Size = New System.Drawing.Size(526, 25)
        '
        'pnl_b
        '
        Me.pnl_b.Location = New System.Drawing.Point(0, 612)
        Me.pnl_b.Size = New System.Drawing.Size(1093, 0)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.Location = New System.Drawing.Point(30, 7)
        Me.lbl_type.Size = New System.Drawing.Size(71, 20)
        '
        'pnl_c
        '
        Me.pnl_c.Location = New System.Drawing.Point(904, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(0, 375)
        Me.pnl_c.Size = New System.Drawing.Size(189, 462)
        '
        'bt_close
        '
        Me.bt_close.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_close.FlatAppearance.BorderSize = 0
        Me.bt_close.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_close.Location = New System.Drawing.Point(94, 462)
        Me.bt_close.Size = New System.Drawing.Size(0, 0)
        Me.bt_close.Text = "&Fermer"
        '
        'bt_view
        '
        Me.bt_view.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_view.FlatAppearance.BorderSize = 0
        Me.bt_view.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_view.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_view.Location = New System.Drawing.Point(94, 199)
        Me.bt_view.Size = New System.Drawing.Size(0, 0)
        Me.bt_view.Text = "&Apperçu"
        '
        'bt_print
        '
        Me.bt_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_print.FlatAppearance.BorderSize = 0
        Me.bt_print.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_print.Location = New System.Drawing.Point(94, 185)
        Me.bt_print.Size = New System.Drawing.Size(0, 0)
        Me.bt_print.Text = "Im&primer"
        '
        'bt_option
        '
        Me.bt_option.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_option.FlatAppearance.BorderSize = 0
        Me.bt_option.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_option.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_option.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_option.Location = New System.Drawing.Point(94, 0)
        Me.bt_option.Size = New System.Drawing.Size(0, 0)
        Me.bt_option.Text = "Option"
        '
        'tbp_01
        '
        Me.tbp_01.Controls.Add(Me.lbl_main)
        Me.tbp_01.Controls.Add(Me.gbx_list)
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(866, 454)
        '
        'txt_2
        '
        Me.txt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txt_2.Location = New System.Drawing.Point(44, 79)
        Me.txt_2.Size = New System.Drawing.Size(350, 14)
        '
        'gbx_list
        '
        Me.gbx_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.gbx_list.Location = New System.Drawing.Point(44, 3)
        Me.gbx_list.Size = New System.Drawing.Size(600, 40)
        '
        'rb_list_6
        '
        Me.rb_list_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_6.Location = New System.Drawing.Point(500, 16)
        '
        'rb_list_5
        '
        Me.rb_list_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_5.Location = New System.Drawing.Point(400, 16)
        '
        'rb_list_4
        '
        Me.rb_list_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_4.Location = New System.Drawing.Point(300, 16)
        '
        'rb_list_3
        '
        Me.rb_list_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_3.Location = New System.Drawing.Point(200, 16)
        '
        'rb_list_2
        '
        Me.rb_list_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_2.Location = New System.Drawing.Point(100, 16)
        '
        'rb_list_1
        '
        Me.rb_list_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_1.Location = New System.Drawing.Point(8, 16)
        '
        'lbl_main
        '
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.lbl_main.Location = New System.Drawing.Point(44, 50)
        Me.lbl_main.Size = New System.Drawing.Size(787, 0)
        Me.lbl_main.Text = ""
        '
        'lbl_counter
        '
        Me.lbl_counter.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.lbl_counter.Location = New System.Drawing.Point(752, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(35, 0)
        '
        'bt_appli
        '
        Me.bt_appli.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_appli.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_appli.Location = New System.Drawing.Point(1105, 270)
        Me.bt_appli.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_appli.Name = "bt_appli"
        Me.bt_appli.Size = New System.Drawing.Size(67, 27)
        Me.bt_appli.TabIndex = 16
        Me.bt_appli.Text = "bt_appli"
        Me.bt_appli.UseVisualStyleBackColor = True
        '
        'bt_db
        '
        Me.bt_db.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_db.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_db.Location = New System.Drawing.Point(1105, 6)
        Me.bt_db.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_db.Name = "bt_db"
        Me.bt_db.Size = New System.Drawing.Size(67, 27)
        Me.bt_db.TabIndex = 7
        Me.bt_db.Text = "bt_db"
        Me.bt_db.UseVisualStyleBackColor = True
        '
        'bt_vat
        '
        Me.bt_vat.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_vat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_vat.Location = New System.Drawing.Point(1105, 42)
        Me.bt_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_vat.Name = "bt_vat"
        Me.bt_vat.Size = New System.Drawing.Size(67, 27)
        Me.bt_vat.TabIndex = 9
        Me.bt_vat.Text = "bt_vat"
        Me.bt_vat.UseVisualStyleBackColor = True
        '
        'bt_perso_mail
        '
        Me.bt_perso_mail.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_perso_mail.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_perso_mail.Location = New System.Drawing.Point(1114, 378)
        Me.bt_perso_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_perso_mail.Name = "bt_perso_mail"
        Me.bt_perso_mail.Size = New System.Drawing.Size(67, 27)
        Me.bt_perso_mail.TabIndex = 22
        Me.bt_perso_mail.Text = "bt_perso_mail"
        Me.bt_perso_mail.UseVisualStyleBackColor = True
        '
        'bt_term
        '
        Me.bt_term.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_term.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_term.Location = New System.Drawing.Point(1105, 164)
        Me.bt_term.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_term.Name = "bt_term"
        Me.bt_term.Size = New System.Drawing.Size(67, 27)
        Me.bt_term.TabIndex = 12
        Me.bt_term.Text = "bt_term"
        Me.bt_term.UseVisualStyleBackColor = True
        '
        'bt_cat
        '
        Me.bt_cat.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cat.Location = New System.Drawing.Point(1105, 123)
        Me.bt_cat.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cat.Name = "bt_cat"
        Me.bt_cat.Size = New System.Drawing.Size(67, 27)
        Me.bt_cat.TabIndex = 11
        Me.bt_cat.Text = "bt_cat"
        Me.bt_cat.UseVisualStyleBackColor = True
        '
        'bt_lng
        '
        Me.bt_lng.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_lng.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_lng.Location = New System.Drawing.Point(1105, 88)
        Me.bt_lng.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_lng.Name = "bt_lng"
        Me.bt_lng.Size = New System.Drawing.Size(67, 27)
        Me.bt_lng.TabIndex = 10
        Me.bt_lng.Text = "bt_lng"
        Me.bt_lng.UseVisualStyleBackColor = True
        '
        'bt_cur
        '
        Me.bt_cur.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cur.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cur.Location = New System.Drawing.Point(1105, 202)
        Me.bt_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cur.Name = "bt_cur"
        Me.bt_cur.Size = New System.Drawing.Size(67, 27)
        Me.bt_cur.TabIndex = 13
        Me.bt_cur.Text = "bt_cur"
        Me.bt_cur.UseVisualStyleBackColor = True
        '
        'bt_vat_rate
        '
        Me.bt_vat_rate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_vat_rate.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_vat_rate.Location = New System.Drawing.Point(1172, 123)
        Me.bt_vat_rate.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_vat_rate.Name = "bt_vat_rate"
        Me.bt_vat_rate.Size = New System.Drawing.Size(67, 27)
        Me.bt_vat_rate.TabIndex = 14
        Me.bt_vat_rate.Text = "bt_vat_rate"
        Me.bt_vat_rate.UseVisualStyleBackColor = True
        '
        'bt_perso_bank
        '
        Me.bt_perso_bank.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_perso_bank.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_perso_bank.Location = New System.Drawing.Point(1105, 342)
        Me.bt_perso_bank.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_perso_bank.Name = "bt_perso_bank"
        Me.bt_perso_bank.Size = New System.Drawing.Size(67, 27)
        Me.bt_perso_bank.TabIndex = 21
        Me.bt_perso_bank.Text = "bt_perso_bank"
        Me.bt_perso_bank.UseVisualStyleBackColor = True
        '
        'bt_perso
        '
        Me.bt_perso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_perso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_perso.Location = New System.Drawing.Point(1105, 307)
        Me.bt_perso.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_perso.Name = "bt_perso"
        Me.bt_perso.Size = New System.Drawing.Size(67, 27)
        Me.bt_perso.TabIndex = 19
        Me.bt_perso.Text = "bt_perso"
        Me.bt_perso.UseVisualStyleBackColor = True
        '
        'lbl_main_2
        '
        Me.lbl_main_2.Location = New System.Drawing.Point(1147, 69)
        Me.lbl_main_2.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main_2.Name = "lbl_main_2"
        Me.lbl_main_2.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main_2.TabIndex = 42
        Me.lbl_main_2.Text = "lbl_main_2"
        Me.lbl_main_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_main_3
        '
        Me.lbl_main_3.Location = New System.Drawing.Point(1138, 244)
        Me.lbl_main_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main_3.Name = "lbl_main_3"
        Me.lbl_main_3.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main_3.TabIndex = 43
        Me.lbl_main_3.Text = "lbl_main_3"
        Me.lbl_main_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt_vat_except
        '
        Me.bt_vat_except.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_vat_except.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_vat_except.Location = New System.Drawing.Point(1172, 88)
        Me.bt_vat_except.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_vat_except.Name = "bt_vat_except"
        Me.bt_vat_except.Size = New System.Drawing.Size(67, 27)
        Me.bt_vat_except.TabIndex = 15
        Me.bt_vat_except.Text = "bt_vat_except"
        Me.bt_vat_except.UseVisualStyleBackColor = True
        '
        'bt_perso_presentation
        '
        Me.bt_perso_presentation.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_perso_presentation.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_perso_presentation.Location = New System.Drawing.Point(1114, 418)
        Me.bt_perso_presentation.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_perso_presentation.Name = "bt_perso_presentation"
        Me.bt_perso_presentation.Size = New System.Drawing.Size(67, 27)
        Me.bt_perso_presentation.TabIndex = 18
        Me.bt_perso_presentation.Text = "bt_perso_presentation"
        Me.bt_perso_presentation.UseVisualStyleBackColor = True
        '
        'bt_config
        '
        Me.bt_config.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_config.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_config.Location = New System.Drawing.Point(1172, 270)
        Me.bt_config.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_config.Name = "bt_config"
        Me.bt_config.Size = New System.Drawing.Size(67, 27)
        Me.bt_config.TabIndex = 17
        Me.bt_config.Text = "bt_config"
        Me.bt_config.UseVisualStyleBackColor = True
        '
        'bt_appli_leg
        '
        Me.bt_appli_leg.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_appli_leg.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_appli_leg.Location = New System.Drawing.Point(1172, 342)
        Me.bt_appli_leg.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_appli_leg.Name = "bt_appli_leg"
        Me.bt_appli_leg.Size = New System.Drawing.Size(67, 27)
        Me.bt_appli_leg.TabIndex = 20
        Me.bt_appli_leg.Text = "bt_appli_leg"
        Me.bt_appli_leg.UseVisualStyleBackColor = True
        '
        'frm_utils_ca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1242, 663)
        Me.Controls.Add(Me.bt_appli_leg)
        Me.Controls.Add(Me.bt_config)
        Me.Controls.Add(Me.bt_perso_presentation)
        Me.Controls.Add(Me.bt_vat_except)
        Me.Controls.Add(Me.lbl_main_3)
        Me.Controls.Add(Me.lbl_main_2)
        Me.Controls.Add(Me.bt_perso_bank)
        Me.Controls.Add(Me.bt_perso)
        Me.Controls.Add(Me.bt_cur)
        Me.Controls.Add(Me.bt_vat_rate)
        Me.Controls.Add(Me.bt_term)
        Me.Controls.Add(Me.bt_cat)
        Me.Controls.Add(Me.bt_lng)
        Me.Controls.Add(Me.bt_vat)
        Me.Controls.Add(Me.bt_perso_mail)
        Me.Controls.Add(Me.bt_db)
        Me.Controls.Add(Me.bt_appli)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_utils_ca"
        Me.Opacity = 0R
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.bt_appli, 0)
        Me.Controls.SetChildIndex(Me.bt_db, 0)
        Me.Controls.SetChildIndex(Me.bt_perso_mail, 0)
        Me.Controls.SetChildIndex(Me.bt_vat, 0)
        Me.Controls.SetChildIndex(Me.bt_lng, 0)
        Me.Controls.SetChildIndex(Me.bt_cat, 0)
        Me.Controls.SetChildIndex(Me.bt_term, 0)
        Me.Controls.SetChildIndex(Me.bt_vat_rate, 0)
        Me.Controls.SetChildIndex(Me.bt_cur, 0)
        Me.Controls.SetChildIndex(Me.bt_perso, 0)
        Me.Controls.SetChildIndex(Me.bt_perso_bank, 0)
        Me.Controls.SetChildIndex(Me.lbl_main_2, 0)
        Me.Controls.SetChildIndex(Me.lbl_main_3, 0)
        Me.Controls.SetChildIndex(Me.bt_vat_except, 0)
        Me.Controls.SetChildIndex(Me.bt_perso_presentation, 0)
        Me.Controls.SetChildIndex(Me.bt_config, 0)
        Me.Controls.SetChildIndex(Me.bt_appli_leg, 0)
        Me.tbc_1.ResumeLayout(False)
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_c.ResumeLayout(False)
        Me.tbp_01.ResumeLayout(False)
        Me.tbp_01.PerformLayout()
        Me.gbx_list.ResumeLayout(False)
        Me.gbx_list.PerformLayout()
        Me.lbl_main.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_appli As System.Windows.Forms.Button
    Friend WithEvents bt_db As System.Windows.Forms.Button
    Friend WithEvents bt_vat As System.Windows.Forms.Button
    Friend WithEvents bt_perso_mail As System.Windows.Forms.Button
    Friend WithEvents bt_term As System.Windows.Forms.Button
    Friend WithEvents bt_cat As System.Windows.Forms.Button
    Friend WithEvents bt_lng As System.Windows.Forms.Button
    Friend WithEvents bt_cur As System.Windows.Forms.Button
    Friend WithEvents bt_vat_rate As System.Windows.Forms.Button
    Friend WithEvents bt_perso_bank As System.Windows.Forms.Button
    Friend WithEvents bt_perso As System.Windows.Forms.Button
    Friend WithEvents lbl_main_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_main_3 As System.Windows.Forms.Label
    Friend WithEvents bt_vat_except As System.Windows.Forms.Button
    Friend WithEvents bt_perso_presentation As System.Windows.Forms.Button
    Friend WithEvents bt_config As System.Windows.Forms.Button
    Friend WithEvents bt_appli_leg As System.Windows.Forms.Button
End Class
