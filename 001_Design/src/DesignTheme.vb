' Holds one visual theme for a Windows Forms program in public fields: layout sizes, cached Font
' objects and a palette of Color values, plus routines that copy those values onto panels,
' buttons, DataGridView grids and a chart. State is filled first. sub_fonts_init builds the font
' fields from one family name, sub_clr_init builds the palette from six caller-chosen colors, and
' sub_dsgn_init records the screen working area and fixed pixel sizes. The styling routines only
' read that state, so calling them before the two init routines hands Nothing fonts and
' Color.Empty colors to the target controls. The grid routines also receive the column objects.
' They size each column as a fraction of a given width and fill its header caption through the
' shared lng instance in the requested language.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Windows.Forms.DataVisualization.Charting
''' <summary>
''' The class is plain mutable state with no constructor logic beyond its field initializers. Every
''' field is public, so any caller can change one value on its own. Values that sub_clr_init derives
''' from other fields do not follow such a change until sub_clr_init runs again.
''' </summary>
Public Class DesignTheme
    ''' <summary>
    ''' One instance serves every routine here. Each routine that reads caption text calls
    ''' lng.sub_txt_init with its own language argument before reading any str_ member, so the
    ''' language of the most recent such call is the one lng is left in.
    ''' </summary>
    Public lng As New Localization.LocalizedText
    Public int_mdi_w As Integer
    Public int_mdi_h As Integer
    ''' <summary>
    ''' Filled by sub_dsgn_init from the primary screen's working area, which excludes areas such as
    ''' the taskbar. The values reflect the screen at the moment of that call and are not refreshed
    ''' until it is called again.
    ''' </summary>
    Public int_screen_w As Integer
    Public int_screen_h As Integer
    ''' <summary>
    ''' Fixed pixel sizes set only by sub_dsgn_init: 80 and 35 for the two panel heights, 96 by 25
    ''' for buttons, 600 by 800 for the configuration maximums and 17 for the main label height.
    ''' They read 0 until that call.
    ''' </summary>
    Public int_pnl_a_h As Integer
    Public int_pnl_b_h As Integer
    Public int_bt_w As Integer
    Public int_bt_h As Integer
    Public int_cfg_max_w As Integer
    Public int_cfg_max_h As Integer
    Public int_lbl_main_h As Integer
    ''' <summary>
    ''' Family name used by the New Font calls in sub_fonts_init and also by the button routines,
    ''' which build their own 7- or 8-point fonts each time they run. It holds Nothing until
    ''' sub_fonts_init assigns it.
    ''' </summary>
    Public str_font_type As String
    ''' <summary>
    ''' Initialized together with the instance, unlike str_font_type, which waits for
    ''' sub_fonts_init.
    ''' </summary>
    Public str_font_type_df As String = "Arial"
    ''' <summary>
    ''' Cached fonts filled by sub_fonts_init. The grid routines assign the same instances to many
    ''' columns and headers, so one Font object ends up shared by every control styled with it.
    ''' </summary>
    Public fnt_lbl_title As Drawing.Font
    Public fnt_lbl_subtitle As Drawing.Font
    Public fnt_lbl_type As Drawing.Font
    Public fnt_bt_cmd_txt As Drawing.Font
    Public fnt_bt_info_txt As Drawing.Font
    Public fnt_bt_validate As Drawing.Font
    Public fnt_txt_1 As Drawing.Font
    Public fnt_txt_2 As Drawing.Font
    ''' <summary>
    ''' The numbered fonts carry point size and style in their names. For example, fnt_txt_8_reg is
    ''' the 8-point regular font that sub_dsgn_pnl puts on text boxes, and fnt_txt_7_bold is the
    ''' 7-point bold font used for chart value labels.
    ''' </summary>
    Public fnt_txt_6_reg As Drawing.Font
    Public fnt_txt_6_bold As Drawing.Font
    Public fnt_txt_6_ital As Drawing.Font
    Public fnt_txt_7_reg As Drawing.Font
    Public fnt_txt_7_bold As Drawing.Font
    Public fnt_txt_7_ital As Drawing.Font
    Public fnt_txt_8_reg As Drawing.Font
    Public fnt_txt_8_bold As Drawing.Font
    Public fnt_txt_8_ital As Drawing.Font
    Public fnt_txt_9_reg As Drawing.Font
    Public fnt_txt_9_bold As Drawing.Font
    Public fnt_txt_10_reg As Drawing.Font
    Public fnt_txt_10_bold As Drawing.Font
    Public fnt_lbl As Drawing.Font
    ''' <summary>
    ''' 8-point regular font that sub_dsgn_pnl gives to each Label directly inside a styled panel,
    ''' in both the frm and adm cases.
    ''' </summary>
    Public PanelLabelFont As Drawing.Font
    Public fnt_lbl_main As Drawing.Font
    Public fnt_lbl_id As Drawing.Font
    Public fnt_lbl_link As Drawing.Font
    Public fnt_lbl_nb As Drawing.Font
    Public fnt_lbl_counter As Drawing.Font
    Public fnt_lst_listing As Drawing.Font
    Public fnt_lst_year As Drawing.Font
    Public fnt_tbc As Drawing.Font
    Public fnt_lst_selection As Drawing.Font
    ''' <summary>
    ''' The bold, italic and regular grid fonts are all 7 points and go on column cell styles.
    ''' fnt_dgv_regular also serves as the column header font in every grid routine here.
    ''' </summary>
    Public fnt_dgv_bold As Drawing.Font
    Public fnt_dgv_italic As Drawing.Font
    Public fnt_dgv_regular As Drawing.Font
    Public fnt_dgv_header As Drawing.Font
    Public fnt_rb_lst As Drawing.Font
    ''' <summary>
    ''' Palette fields set by sub_clr_init. Color is a value type, so a field filled from another
    ''' field (clr_pnl_b from clr_pnl_a, for instance) holds a snapshot. Changing the source
    ''' afterwards leaves the copy as it was.
    ''' </summary>
    Public clr_fond As Drawing.Color
    ''' <summary>
    ''' Fields ending in _df receive fixed colors from sub_clr_init whatever its arguments are. For
    ''' example, clr_fond_df is white and clr_bt_cmd_bg_df is light gray.
    ''' </summary>
    Public clr_fond_df As Drawing.Color
    Public clr_pnl_a As Drawing.Color
    Public DefaultPanelAColor As Drawing.Color
    Public clr_pnl_b As Drawing.Color
    Public clr_pnl_c As Drawing.Color
    Public clr_title As Drawing.Color
    Public clr_subtitle As Drawing.Color
    Public clr_type As Drawing.Color
    ''' <summary>
    ''' Central background color. Grids, the chart, text boxes in the frm panel style and the first
    ''' grid row color all take it, and the grids also use it as their selection back color. It is
    ''' therefore the main value that changes the overall look.
    ''' </summary>
    Public clr_tbp As Drawing.Color
    Public DefaultTablePanelColor As Drawing.Color
    Public TabControlColor As Drawing.Color
    Public clr_bt_cmd_fr As Drawing.Color
    Public clr_bt_cmd_fr_df As Drawing.Color
    Public clr_bt_cmd_bg As Drawing.Color
    Public clr_bt_cmd_bg_df As Drawing.Color
    Public clr_bt_ms_over As Drawing.Color
    Public clr_txt_1_fr As Drawing.Color
    Public clr_txt_1_fr_df As Drawing.Color
    Public clr_txt_1_bg As Drawing.Color
    Public clr_txt_2_fr As Drawing.Color
    Public clr_txt_2_bg As Drawing.Color
    Public clr_txt_fr As Drawing.Color
    Public clr_txt_bg As Drawing.Color
    Public clr_txt_totalht As Drawing.Color
    Public clr_txt_vat As Drawing.Color
    Public clr_txt_totalttc As Drawing.Color
    Public clr_txt_sum As Drawing.Color
    Public clr_txt_costs As Drawing.Color
    Public clr_txt_margin As Drawing.Color
    Public clr_txt_total As Drawing.Color
    Public clr_txt_ref As Drawing.Color
    Public clr_lbl As Drawing.Color
    Public clr_lbl_bg As Drawing.Color
    ''' <summary>
    ''' Fore color that sub_dsgn_pnl gives to labels inside panels. It is SlateGray after
    ''' sub_clr_init.
    ''' </summary>
    Public PanelLabelColor As Drawing.Color
    ''' <summary>
    ''' Read by sub_dsgn_bt_vld for the button background and by sub_dsgn_chart for the X axis label
    ''' text. Changing it after sub_clr_init restyles both on their next call.
    ''' </summary>
    Public clr_lbl_main_bg As Drawing.Color
    Public clr_lbl_main_fr As Drawing.Color
    Public clr_lbl_id As Drawing.Color
    Public clr_lbl_counter As Drawing.Color
    Public clr_lbl_link As Drawing.Color
    Public clr_lbl_nb As Drawing.Color
    Public clr_rb_pnl As Drawing.Color
    Public clr_rb_lst As Drawing.Color
    Public clr_gbx_fr As Drawing.Color
    Public clr_gbx_bg As Drawing.Color
    Public clr_lst_select As Drawing.Color
    Public ListColor As Drawing.Color
    Public clr_year_bg As Drawing.Color
    Public clr_year_fr As Drawing.Color
    Public clr_lst_selection_bg As Drawing.Color
    Public clr_lst_selection_fr As Drawing.Color
    Public clr_mail As Drawing.Color
    ''' <summary>
    ''' Header colors. clr_dgv_header_fr also serves as the cell fore color of the first column in
    ''' the statistics grids, and as the second column's fore color in sub_dsgn_dgv_sts_3.
    ''' </summary>
    Public clr_dgv_header_bg As Drawing.Color
    Public clr_dgv_header_fr As Drawing.Color
    ''' <summary>
    ''' Color names stored as strings next to their matching Color fields (SlateGray, Black, Maroon,
    ''' SlateGray, DarkGreen). sub_clr_init sets each pair together, so a palette change has to
    ''' update both halves of a pair to keep them equal.
    ''' </summary>
    Public str_clr_dgv_header_fr As String
    ''' <summary>
    ''' After sub_clr_init, row 1 equals clr_tbp, which is also the selection back color in every
    ''' grid routine. A selected odd row therefore shows no change of background, only the selection
    ''' text color.
    ''' </summary>
    Public clr_dgv_row_1 As Drawing.Color
    Public clr_dgv_row_2 As Drawing.Color
    Public clr_select_tbl As Drawing.Color
    Public clr_dgv_txt As Drawing.Color
    Public str_clr_dgv_txt As String
    Public clr_dgv_bold As Drawing.Color
    Public clr_dgv_number As Drawing.Color
    Public clr_dgv_name As Drawing.Color
    Public clr_dgv_sum As Drawing.Color
    Public clr_dgv_cost As Drawing.Color
    Public clr_dgv_margin As Drawing.Color
    Public str_clr_dgv_sum As String
    Public str_clr_dgv_cost As String
    Public str_clr_dgv_margin As String
    ''' <summary>
    ''' Read by sub_dsgn_chart. The three series colors go to Series(0), Series(1) and Series(2) in
    ''' the order sum, costs, margin.
    ''' </summary>
    Public clr_sts_label_bg As Drawing.Color
    Public clr_sts_label_fr As Drawing.Color
    Public clr_sts_series_sum As Drawing.Color
    Public clr_sts_series_costs As Drawing.Color
    Public clr_sts_series_margin As Drawing.Color
    ''' <summary>
    ''' Help colors. clr_hlp_tbl is copied from HelpBackColor inside sub_clr_init, so HelpBackColor
    ''' must be assigned first there.
    ''' </summary>
    Public HelpBackColor As Drawing.Color
    Public clr_hlp_title As Drawing.Color
    Public clr_hlp_panel As Drawing.Color
    Public clr_hlp_tbl As Drawing.Color
    Public HelpLabelColor As Drawing.Color
    Public clr_hlp_txt As Drawing.Color
    Public clr_hlp_info As Drawing.Color
    ''' <summary>
    ''' Text box colors that sub_dsgn_pnl uses in its adm case in place of clr_txt_fr and
    ''' clr_txt_bg. Admin fields thus stay black on white whatever clr_tbp is.
    ''' </summary>
    Public clr_adm_txt_bg As Drawing.Color
    Public clr_adm_txt_fr As Drawing.Color
    Public clr_activated As Drawing.Color
    Public clr_notactivated As Drawing.Color

    ''' <summary>
    ''' Reads the working area of the primary screen and stores fixed pixel sizes. It touches no
    ''' font or color, so it can run before or after sub_fonts_init and sub_clr_init.
    ''' </summary>
    Public Sub sub_dsgn_init()
        int_screen_h = My.Computer.Screen.WorkingArea.Height
        int_screen_w = My.Computer.Screen.WorkingArea.Width

        ' Constant pixel values that do not scale with the screen size read just above.
        int_pnl_a_h = 80
        int_pnl_b_h = 35
        int_bt_w = 96
        int_bt_h = 25
        int_cfg_max_w = 600
        int_cfg_max_h = 800
        int_lbl_main_h = 17
    End Sub
    ''' <summary>
    ''' Restyles TextBox and Label controls that are direct children of a_pnl. Panel.Controls holds
    ''' only direct children, so controls nested inside an inner container keep their current look.
    ''' a_type chooses the text box palette: frm uses clr_txt_fr on clr_txt_bg, and adm uses
    ''' clr_adm_txt_fr on clr_adm_txt_bg. Any other string matches no Case and the call changes
    ''' nothing. Both fonts and colors come from the init routines, which therefore must have run
    ''' before this call.
    ''' </summary>
    Public Sub sub_dsgn_pnl(ByVal a_pnl As Panel, ByVal a_type As String)
        Select Case a_type
            Case "frm"
                ' Each control is tested against both types, but a control is either a TextBox or
                ' a Label, so at most one block applies. Buttons, grids and other controls keep
                ' their own styles.
                For Each ctl As Control In a_pnl.Controls
                    If TypeOf ctl Is TextBox Then
                        ctl.Font = fnt_txt_8_reg
                        ctl.ForeColor = clr_txt_fr
                        ctl.BackColor = clr_txt_bg
                    End If
                    If TypeOf ctl Is Label Then
                        ' Labels get the same font and color in both cases; only the text box
                        ' colors differ between frm and adm.
                        ctl.Font = PanelLabelFont
                        ctl.ForeColor = PanelLabelColor
                    End If
                Next
            Case "adm"
                For Each ctl As Control In a_pnl.Controls
                    If TypeOf ctl Is TextBox Then
                        ' Same 8-point font as the frm case; only the fore and back colors change.
                        ctl.Font = fnt_txt_8_reg
                        ctl.ForeColor = clr_adm_txt_fr
                        ctl.BackColor = clr_adm_txt_bg
                    End If
                    If TypeOf ctl Is Label Then
                        ctl.Font = PanelLabelFont
                        ctl.ForeColor = PanelLabelColor
                    End If
                Next

        End Select
    End Sub
    ''' <summary>
    ''' Styles a small 75 by 22 flat button with white text on SlateGray and a DarkBlue hover. All
    ''' colors are fixed rather than taken from the palette, so sub_clr_init does not affect it. The
    ''' font is built on each call from str_font_type at 8 points, so sub_fonts_init must have run
    ''' first. The button object is changed in place, and the ByRef reference itself is never
    ''' replaced.
    ''' </summary>
    Public Sub sub_dsgn_bt_info(ByRef a_bt As Button)
        a_bt.Width = 75
        a_bt.Height = 22
        a_bt.Padding = New Padding(0)
        a_bt.TextAlign = ContentAlignment.TopCenter
        a_bt.UseVisualStyleBackColor = True
        ' Flat style is what makes the FlatAppearance hover color set below visible when the
        ' pointer is over the button.
        a_bt.FlatStyle = FlatStyle.Flat
        a_bt.FlatAppearance.BorderColor = Color.DarkSlateGray
        a_bt.FlatAppearance.BorderSize = 0
        a_bt.FlatAppearance.MouseOverBackColor = Color.DarkBlue
        a_bt.BackColor = Color.SlateGray
        a_bt.ForeColor = Color.White
        ' A new Font is created per call instead of using a cached field, so each styled button
        ' holds its own Font object.
        a_bt.Font = New Font(str_font_type, 8, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Styles a 95 by 25 command button in the palette's command colors from sub_clr_init, with its
    ''' text at the top center. Without sub_clr_init, BackColor and ForeColor are set to Color.Empty
    ''' and the button falls back to inherited colors. The 8-point font is created from
    ''' str_font_type at call time.
    ''' </summary>
    Public Sub sub_dsgn_bt_cmd(ByRef a_bt As Button)
        a_bt.Width = 95
        a_bt.Height = 25
        a_bt.Padding = New Padding(0)
        a_bt.TextAlign = ContentAlignment.TopCenter
        a_bt.UseVisualStyleBackColor = True
        ' AutoSizeMode takes effect only when AutoSize is true. This routine leaves AutoSize as
        ' the caller set it, so the fixed width and height above hold unless the caller turns
        ' AutoSize on.
        a_bt.AutoSizeMode = AutoSizeMode.GrowAndShrink
        ' With Standard style, the FlatAppearance values below are stored on the button but are
        ' drawn only if FlatStyle is later switched to Flat.
        a_bt.FlatStyle = FlatStyle.Standard
        a_bt.FlatAppearance.BorderColor = Color.DarkSlateGray
        a_bt.FlatAppearance.BorderSize = 0
        a_bt.FlatAppearance.MouseOverBackColor = Color.DarkBlue
        a_bt.BackColor = clr_bt_cmd_bg
        a_bt.ForeColor = clr_bt_cmd_fr
        a_bt.Font = New Font(str_font_type, 8, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Same size and palette colors as sub_dsgn_bt_cmd, but the button is flat and its text is
    ''' centered vertically. The hover color is clr_bt_ms_over (DarkOrange after sub_clr_init)
    ''' instead of a fixed DarkBlue.
    ''' </summary>
    Public Sub sub_dsgn_bt_c(ByRef a_bt As Button)
        a_bt.Width = 95
        a_bt.Height = 25
        a_bt.Padding = New Padding(0)
        a_bt.TextAlign = ContentAlignment.MiddleCenter
        a_bt.UseVisualStyleBackColor = True
        a_bt.AutoSizeMode = AutoSizeMode.GrowAndShrink
        a_bt.FlatStyle = FlatStyle.Flat
        a_bt.FlatAppearance.BorderColor = Color.DarkSlateGray
        a_bt.FlatAppearance.BorderSize = 0
        ' Because FlatStyle is Flat, this palette hover color is the one actually shown when the
        ' pointer is over the button.
        a_bt.FlatAppearance.MouseOverBackColor = clr_bt_ms_over
        a_bt.BackColor = clr_bt_cmd_bg
        a_bt.ForeColor = clr_bt_cmd_fr
        a_bt.Font = New Font(str_font_type, 8, FontStyle.Regular)
    End Sub
    ''' <summary>
    ''' Styles a smaller 65 by 18 button in the main label colors (white on SlateGray after
    ''' sub_clr_init) with a 7-point font. It then matches labels drawn with clr_lbl_main_bg and
    ''' clr_lbl_main_fr, and changing either field restyles it on its next call.
    ''' </summary>
    Public Sub sub_dsgn_bt_vld(ByRef a_bt As Button)
        a_bt.Width = 65
        a_bt.Height = 18
        a_bt.Padding = New Padding(0)
        a_bt.TextAlign = ContentAlignment.MiddleCenter
        a_bt.UseVisualStyleBackColor = True
        a_bt.FlatStyle = FlatStyle.Standard
        a_bt.FlatAppearance.BorderColor = Color.White
        a_bt.FlatAppearance.BorderSize = 0
        a_bt.BackColor = clr_lbl_main_bg
        a_bt.ForeColor = clr_lbl_main_fr
        a_bt.Font = New Font(str_font_type, 7, FontStyle.Regular)
    End Sub
    ''' <summary>
    ''' Turns a_bt into a 14-pixel square icon button that shows the delete image from the project
    ''' resources, and attaches a tooltip to it on a_tooltip. lng.sub_txt_init runs first so that
    ''' lng.str_delete is read in the language a_lng. Because lng is shared, the call also leaves
    ''' lng in that language for later readers.
    ''' </summary>
    Public Sub sub_dsgn_bt_dlt(ByRef a_bt As Button, ByRef a_tooltip As ToolTip, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_bt
            ' A transparent back color lets the parent show around the stretched image.
            .BackColor = Color.Transparent
            .BackgroundImage = My.Resources.delete
            .BackgroundImageLayout = ImageLayout.Stretch
            .FlatStyle = FlatStyle.Flat
            .FlatAppearance.BorderSize = 0
            .FlatAppearance.MouseOverBackColor = Color.LightBlue
            ' AutoSize is off so that the fixed 14-pixel size is not grown to fit text or image.
            .AutoSize = False
            ' The button is not reached with the Tab key, so keyboard focus moves past these small
            ' icon buttons.
            .TabStop = False
            .Margin = New Padding(0, 0, 0, 0)
            .Padding = New Padding(0, 0, 0, 0)
            .Width = 14
            ' Reads the width assigned just before, so the button is always square; changing the
            ' width keeps the shape.
            .Height = .Width
            ' The text is cleared so that only the background image is drawn.
            .Text = ""
            a_tooltip.SetToolTip(a_bt, lng.str_delete)
        End With

    End Sub
    ''' <summary>
    ''' Styles a six-column detail grid: text columns 1 to 3 and right-aligned numeric columns 4 to
    ''' 6, each sized as a fraction of a_width and captioned through lng in a_lng. The fractions
    ''' 0.2, 0.25, 0.25 and three times 0.1 add to exactly 1, so a_width 700 gives 140, 175, 175,
    ''' 70, 70 and 70 pixels. Each product is a Double converted to the Integer Width by rounding to
    ''' nearest with halves to even. For example, 0.25 times 850 is 212.5 and becomes 212.
    ''' </summary>
    Public Sub sub_dsgn_dgv_dtl(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByRef a_col_6 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            ' The header font and every column font are the same shared 7-point regular instance
            ' from sub_fonts_init. If that routine has not run, the style fonts are set to
            ' Nothing.
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_6.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            ' Copies the BackgroundColor assigned just before, so this line must stay after it. A
            ' selected cell then shows the grid background color behind clr_txt_fr text rather
            ' than a separate highlight.
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            ' Rows alternate between clr_dgv_row_1 and clr_dgv_row_2. After sub_clr_init, the
            ' first equals clr_tbp.
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr
            .BorderStyle = BorderStyle.None
            ' This grid draws horizontal lines only between rows, while the selection variant
            ' below draws full sunken cell borders.
            .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
            .ColumnHeadersVisible = True
            ' With AutoGenerateColumns off, binding a data source adds no columns. Only the
            ' columns passed in show data, each through its own DataPropertyName.
            .AutoGenerateColumns = False
            a_col_1.Width = a_width * 0.2
            a_col_2.Width = a_width * 0.25
            a_col_3.Width = a_width * 0.25
            a_col_4.Width = a_width * 0.1
            a_col_5.Width = a_width * 0.1
            a_col_6.Width = a_width * 0.1
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' A right padding of 20 pixels keeps the last column's figures away from the grid
            ' edge.
            a_col_6.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
            ' In these custom numeric formats the space is a literal, not the culture's group
            ' separator, so there is exactly one space before the last three integer digits. For
            ' example, 12345 shows as 12 345 and 1234567 as 1234 567. The period stands for the
            ' current culture's decimal separator. Column 4 has one more decimal placeholder than
            ' columns 5 and 6.
            a_col_4.DefaultCellStyle.Format = "# ##0.##0"
            a_col_5.DefaultCellStyle.Format = "# ##0.#0"
            a_col_6.DefaultCellStyle.Format = "# ##0.#0"
            ' NullValue is displayed as is, without the Format, when a cell holds null or DBNull,
            ' so empty amounts read 0.
            a_col_4.DefaultCellStyle.NullValue = "0"
            a_col_5.DefaultCellStyle.NullValue = "0"
            a_col_6.DefaultCellStyle.NullValue = "0"

            ' Captions are read from lng after the sub_txt_init call at the top of the routine, so
            ' they appear in the language a_lng.
            a_col_1.HeaderText = lng.str_service
            a_col_2.HeaderText = lng.str_sl_long
            a_col_3.HeaderText = lng.str_tl_long
            a_col_4.HeaderText = lng.str_price
            a_col_5.HeaderText = lng.str_quantity
            a_col_6.HeaderText = lng.str_sum


        End With
    End Sub
    ''' <summary>
    ''' Same detail grid as sub_dsgn_dgv_dtl with an extra leading a_col_sel column that takes 4
    ''' percent of a_width. The three text columns shrink to 22 percent each, so the seven fractions
    ''' still add to exactly 1. For example, a_width 1000 gives 40, 220, 220, 220, 100, 100 and 100
    ''' pixels. Cell borders are full sunken rather than horizontal lines. Number formats, null
    ''' display and captions match the plain version.
    ''' </summary>
    Public Sub sub_dsgn_dgv_dtl_sel(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_sel As DataGridViewColumn, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByRef a_col_6 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_6.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_sel.Width = a_width * 0.04
            a_col_1.Width = a_width * 0.22
            a_col_2.Width = a_width * 0.22
            a_col_3.Width = a_width * 0.22
            a_col_4.Width = a_width * 0.1
            a_col_5.Width = a_width * 0.1
            a_col_6.Width = a_width * 0.1
            ' The selection column is left aligned with 5 pixels of left padding and gets an empty
            ' caption below. Its font stays whatever the grid default is, since only columns 1 to
            ' 6 receive fnt_dgv_regular.
            a_col_sel.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_sel.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
            a_col_4.DefaultCellStyle.Format = "# ##0.##0"
            a_col_5.DefaultCellStyle.Format = "# ##0.#0"
            a_col_6.DefaultCellStyle.Format = "# ##0.#0"
            a_col_4.DefaultCellStyle.NullValue = "0"
            a_col_5.DefaultCellStyle.NullValue = "0"
            a_col_6.DefaultCellStyle.NullValue = "0"

            a_col_sel.HeaderText = ""
            a_col_1.HeaderText = lng.str_service
            a_col_2.HeaderText = lng.str_sl_long
            a_col_3.HeaderText = lng.str_tl_long
            a_col_4.HeaderText = lng.str_price
            a_col_5.HeaderText = lng.str_quantity
            a_col_6.HeaderText = lng.str_sum

        End With
    End Sub
    ''' <summary>
    ''' Styles a five-column address grid in the regular grid font, with every header and cell left
    ''' aligned and column 2 left with an empty caption. The widths 0.25, 0.25, 0.1, 0.2 and 0.198
    ''' of a_width add to 0.998. For example, a_width 500 gives 125, 125, 50, 100 and 99 pixels.
    ''' Borders are full sunken and captions come from lng in a_lng.
    ''' </summary>
    Public Sub sub_dsgn_dgv_addr(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_1.Width = a_width * 0.25
            a_col_2.Width = a_width * 0.25
            a_col_3.Width = a_width * 0.1
            a_col_4.Width = a_width * 0.2
            a_col_5.Width = a_width * 0.198

            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            a_col_1.HeaderText = lng.str_address
            a_col_2.HeaderText = ""
            a_col_3.HeaderText = lng.str_pcode
            a_col_4.HeaderText = lng.str_city
            a_col_5.HeaderText = lng.str_country
        End With
    End Sub
    ''' <summary>
    ''' Address grid with a leading a_col_sel column of 4 percent of a_width. The other five columns
    ''' keep the same fractions as sub_dsgn_dgv_addr rather than shrinking, so a_width 500 gives 20,
    ''' 125, 125, 50, 100 and 99 pixels. Headers, captions and alignment match that routine, plus
    ''' the selection column's 5-pixel left padding and empty caption.
    ''' </summary>
    Public Sub sub_dsgn_dgv_addr_sel(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_sel As DataGridViewColumn, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_sel.Width = a_width * 0.04
            a_col_1.Width = a_width * 0.25
            a_col_2.Width = a_width * 0.25
            a_col_3.Width = a_width * 0.1
            a_col_4.Width = a_width * 0.2
            a_col_5.Width = a_width * 0.198
            a_col_sel.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_sel.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            a_col_sel.HeaderText = ""
            a_col_1.HeaderText = lng.str_address
            a_col_2.HeaderText = ""
            a_col_3.HeaderText = lng.str_pcode
            a_col_4.HeaderText = lng.str_city
            a_col_5.HeaderText = lng.str_country
        End With
    End Sub
    ''' <summary>
    ''' Styles a two-column grid with a bold column 1 in clr_dgv_bold and an italic column 2, each
    ''' taking half of a_width (300 and 300 for a_width 600). a_type picks the mode. Exactly "add"
    ''' gives sunken cell borders, visible headers and a column 1 caption chosen by a_case. Any
    ''' other value gives horizontal lines, hidden headers and blank captions. Under "add", an
    ''' a_case other than phone, fax, mobil or mail leaves column 1's caption as it was before the
    ''' call, while column 2 still gets lng.str_note.
    ''' </summary>
    Public Sub sub_dsgn_dgv_pfme(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByVal a_type As String, ByVal a_case As String, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_2.DefaultCellStyle.Font = fnt_dgv_italic
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            ' Selection text uses clr_dgv_bold here, the same as column 1's fore color, where most
            ' other grids in this class use clr_txt_fr.
            .DefaultCellStyle.SelectionForeColor = clr_dgv_bold
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            a_col_1.DefaultCellStyle.ForeColor = clr_dgv_bold

            .BorderStyle = BorderStyle.None
            If a_type = "add" Then
                .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
                .ColumnHeadersVisible = True
            Else
                .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
                .ColumnHeadersVisible = False
            End If
            .AutoGenerateColumns = False
            a_col_1.Width = a_width * 0.5
            a_col_2.Width = a_width * 0.5

            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            ' Column 1's header and cells both get 5 pixels of left padding, so the caption and
            ' values start at the same offset.
            a_col_1.HeaderCell.Style.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Same test as the border choice above, so headers are only captioned in the mode
            ' where they are visible.
            If a_type = "add" Then
                Select Case a_case
                    Case "phone"
                        a_col_1.HeaderText = lng.str_phone
                    Case "fax"
                        a_col_1.HeaderText = lng.str_fax
                    Case "mobil"
                        a_col_1.HeaderText = lng.str_mobile
                    Case "mail"
                        a_col_1.HeaderText = lng.str_mail
                End Select
                a_col_2.HeaderText = lng.str_note
            Else
                a_col_1.HeaderText = ""
                a_col_2.HeaderText = ""
            End If

        End With
    End Sub
    ''' <summary>
    ''' Selection variant of sub_dsgn_dgv_pfme that always shows headers and sunken borders. Here
    ''' a_type carries the entry kind (phone, fax, mobil or mail), the role a_case plays in
    ''' sub_dsgn_dgv_pfme, so callers pass the kind in a different argument position. Widths are 10,
    ''' 45 and 45 percent of a_width, for example 60, 270 and 270 pixels for a_width 600. An
    ''' unmatched kind leaves column 1's caption unchanged.
    ''' </summary>
    Public Sub sub_dsgn_dgv_pfme_sel(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByVal a_type As String, ByRef a_col_sel As DataGridViewColumn, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_2.DefaultCellStyle.Font = fnt_dgv_italic
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            a_col_1.DefaultCellStyle.ForeColor = clr_dgv_bold
            a_col_1.DefaultCellStyle.ForeColor = clr_txt_fr
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            ' The selection column here is 10 percent wide, wider than the 4 percent used by the
            ' other selection grids.
            a_col_sel.Width = a_width * 0.1
            a_col_1.Width = a_width * 0.45
            a_col_2.Width = a_width * 0.45

            a_col_sel.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_sel.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            a_col_sel.HeaderText = ""
            Select Case a_type
                Case "phone"
                    a_col_1.HeaderText = lng.str_phone
                Case "fax"
                    a_col_1.HeaderText = lng.str_fax
                Case "mobil"
                    a_col_1.HeaderText = lng.str_mobile
                Case "mail"
                    a_col_1.HeaderText = lng.str_mail
            End Select
            a_col_2.HeaderText = lng.str_note

        End With
    End Sub
    ''' <summary>
    ''' Styles a seven-column contact grid. Columns 1 and 2 are bold in clr_dgv_bold, columns 3 and
    ''' 7 italic, and columns 4 to 6 regular. a_type "add" chooses full sunken borders and any other
    ''' value horizontal lines only; headers stay visible in both cases. Widths of 0.12, 0.13, 0.1,
    ''' 0.15, 0.15, 0.2 and 0.148 of a_width add to 0.998. For example, a_width 1000 gives 120, 130,
    ''' 100, 150, 150, 200 and 148 pixels.
    ''' </summary>
    Public Sub sub_dsgn_dgv_cont(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByVal a_type As String, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByRef a_col_6 As DataGridViewColumn, ByRef a_col_7 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_2.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_3.DefaultCellStyle.Font = fnt_dgv_italic
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_6.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_7.DefaultCellStyle.Font = fnt_dgv_italic
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            ' Selected text takes clr_dgv_bold. Only columns 1 and 2 receive an explicit fore
            ' color in this routine.
            .DefaultCellStyle.SelectionForeColor = clr_dgv_bold
            a_col_1.DefaultCellStyle.ForeColor = clr_dgv_bold
            a_col_2.DefaultCellStyle.ForeColor = clr_dgv_bold
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .BorderStyle = BorderStyle.None
            If a_type = "add" Then
                .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            Else
                .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
            End If
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_1.Width = a_width * 0.12
            a_col_2.Width = a_width * 0.13
            a_col_3.Width = a_width * 0.1
            a_col_4.Width = a_width * 0.15
            a_col_5.Width = a_width * 0.15
            a_col_6.Width = a_width * 0.2
            a_col_7.Width = a_width * 0.148

            ' Alignment is set for columns 1 to 5 only; columns 6 and 7 keep whatever alignment
            ' they already had.
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            a_col_1.HeaderText = lng.str_last_name
            a_col_2.HeaderText = lng.str_first_name
            a_col_3.HeaderText = lng.str_function
            a_col_4.HeaderText = lng.str_phone
            a_col_5.HeaderText = lng.str_mobile
            a_col_6.HeaderText = lng.str_mail
            a_col_7.HeaderText = lng.str_notes
        End With
    End Sub
    ''' <summary>
    ''' Contact grid with a leading 4-percent selection column and sunken borders in every case.
    ''' Column 7 narrows to 0.144 of a_width while the other six keep the fractions of
    ''' sub_dsgn_dgv_cont, so a_width 1000 gives 40, 120, 130, 100, 150, 150, 200 and 144 pixels.
    ''' Unlike the plain version, selection text and default text use clr_txt_fr.
    ''' </summary>
    Public Sub sub_dsgn_dgv_cont_sel(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_sel As DataGridViewColumn, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByRef a_col_6 As DataGridViewColumn, ByRef a_col_7 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_2.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_3.DefaultCellStyle.Font = fnt_dgv_italic
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_6.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_7.DefaultCellStyle.Font = fnt_dgv_italic
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            a_col_1.DefaultCellStyle.ForeColor = clr_dgv_bold
            a_col_2.DefaultCellStyle.ForeColor = clr_dgv_bold
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr

            .BorderStyle = BorderStyle.None

            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_sel.Width = a_width * 0.04
            a_col_1.Width = a_width * 0.12
            a_col_2.Width = a_width * 0.13
            a_col_3.Width = a_width * 0.1
            a_col_4.Width = a_width * 0.15
            a_col_5.Width = a_width * 0.15
            a_col_6.Width = a_width * 0.2
            a_col_7.Width = a_width * 0.144

            a_col_sel.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_sel.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            a_col_sel.HeaderText = ""
            a_col_1.HeaderText = lng.str_last_name
            a_col_2.HeaderText = lng.str_first_name
            a_col_3.HeaderText = lng.str_function
            a_col_4.HeaderText = lng.str_phone
            a_col_5.HeaderText = lng.str_mobile
            a_col_6.HeaderText = lng.str_mail
            a_col_7.HeaderText = lng.str_notes
        End With
    End Sub
    ''' <summary>
    ''' Styles a five-column bank grid with every column left aligned in the regular font and
    ''' captions from lng in a_lng. Widths of 0.25, 0.15, 0.25, 0.1 and 0.25 of a_width total
    ''' exactly 1. For example, a_width 800 gives 200, 120, 200, 80 and 200 pixels.
    ''' </summary>
    Public Sub sub_dsgn_dgv_bank(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr

            .BorderStyle = BorderStyle.None

            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_1.Width = a_width * 0.25
            a_col_2.Width = a_width * 0.15
            a_col_3.Width = a_width * 0.25
            a_col_4.Width = a_width * 0.1
            a_col_5.Width = a_width * 0.25

            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            a_col_1.HeaderText = lng.str_bank_name
            a_col_2.HeaderText = lng.str_account
            a_col_3.HeaderText = lng.str_iban
            a_col_4.HeaderText = lng.str_bic
            a_col_5.HeaderText = lng.str_note

        End With
    End Sub
    ''' <summary>
    ''' Bank grid with a 4-percent selection column. The note column drops from 0.25 to 0.21 so the
    ''' six fractions still total 1. For example, a_width 800 gives 32, 200, 120, 200, 80 and 168
    ''' pixels.
    ''' </summary>
    Public Sub sub_dsgn_dgv_bank_sel(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_sel As DataGridViewColumn, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr

            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_sel.Width = a_width * 0.04
            a_col_1.Width = a_width * 0.25
            a_col_2.Width = a_width * 0.15
            a_col_3.Width = a_width * 0.25
            a_col_4.Width = a_width * 0.1
            a_col_5.Width = a_width * 0.21
            a_col_sel.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_sel.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            a_col_sel.HeaderText = ""
            a_col_1.HeaderText = lng.str_bank_name
            a_col_2.HeaderText = lng.str_account
            a_col_3.HeaderText = lng.str_iban
            a_col_4.HeaderText = lng.str_bic
            a_col_5.HeaderText = lng.str_note

        End With
    End Sub
    ''' <summary>
    ''' Styles a four-column grid captioned with lng.str_siret, str_vat_nb, str_urssaf and str_note.
    ''' Every column is left aligned in the regular font. Widths of 0.2, 0.2, 0.25 and 0.35 of
    ''' a_width total 1. For example, a_width 600 gives 120, 120, 150 and 210 pixels.
    ''' </summary>
    Public Sub sub_dsgn_dgv_leg(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr

            .BorderStyle = BorderStyle.None

            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_1.Width = a_width * 0.2
            a_col_2.Width = a_width * 0.2
            a_col_3.Width = a_width * 0.25
            a_col_4.Width = a_width * 0.35
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.HeaderText = lng.str_siret
            a_col_2.HeaderText = lng.str_vat_nb
            a_col_3.HeaderText = lng.str_urssaf
            a_col_4.HeaderText = lng.str_note
        End With
    End Sub
    ''' <summary>
    ''' With a 4-percent selection column, the last column shrinks from 0.35 to 0.31 of a_width,
    ''' keeping the total at 1. For example, a_width 600 gives 24, 120, 120, 150 and 186 pixels.
    ''' </summary>
    Public Sub sub_dsgn_dgv_leg_sel(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_sel As DataGridViewColumn, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr

            .BorderStyle = BorderStyle.None

            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_sel.Width = a_width * 0.04
            a_col_1.Width = a_width * 0.2
            a_col_2.Width = a_width * 0.2
            a_col_3.Width = a_width * 0.25
            a_col_4.Width = a_width * 0.31
            a_col_sel.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_sel.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            a_col_sel.HeaderText = ""
            a_col_1.HeaderText = lng.str_siret
            a_col_2.HeaderText = lng.str_vat_nb
            a_col_3.HeaderText = lng.str_urssaf
            a_col_4.HeaderText = lng.str_note

        End With
    End Sub
    ''' <summary>
    ''' Applies only grid-wide settings: header font, palette colors, horizontal borders and
    ''' AutoGenerateColumns off. It takes no columns, width or language, so column sizes, formats
    ''' and captions stay with the caller, and lng is not touched.
    ''' </summary>
    Public Sub sub_dsgn_dgv_lst(ByRef a_dgv As DataGridView)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
        End With
    End Sub

    ''' <summary>
    ''' Styles a chart that must already hold at least one chart area, one legend and three series,
    ''' because it indexes ChartAreas(0), Legends(0) and Series(0) to Series(2) directly. Axis
    ''' lines, grids, tick marks, Y axis labels and the legend are turned off, so values are read
    ''' from labels drawn on each point. Series 0 to 2 take the sum, costs and margin colors in that
    ''' order.
    ''' </summary>
    Public Sub sub_dsgn_chart(ByRef a_chart As DataVisualization.Charting.Chart)
        With a_chart
            .BackColor = clr_tbp
            ' The chart area and legend copy the chart back color assigned just before, so this
            ' order must hold.
            .ChartAreas(0).BackColor = .BackColor
            .Legends(0).BackColor = .BackColor

            ' A LineWidth of 0 hides both axis lines, leaving only the X axis labels visible along
            ' the bottom.
            .ChartAreas(0).AxisX.LineWidth = 0
            .ChartAreas(0).AxisY.LineWidth = 0

            .ChartAreas(0).AxisX.MajorGrid.Enabled = False
            .ChartAreas(0).AxisX.MinorGrid.Enabled = False
            .ChartAreas(0).AxisY.MajorGrid.Enabled = False
            .ChartAreas(0).AxisY.MinorGrid.Enabled = False

            .ChartAreas(0).AxisX.MajorTickMark.Enabled = False
            .ChartAreas(0).AxisX.MinorTickMark.Enabled = False
            .ChartAreas(0).AxisY.MajorTickMark.Enabled = False
            .ChartAreas(0).AxisY.MinorTickMark.Enabled = False

            ' A margin on the X axis keeps the first and last points away from the chart area
            ' edges.
            .ChartAreas(0).AxisX.IsMarginVisible = True
            .ChartAreas(0).AxisX.LabelStyle.Font = fnt_lbl
            .ChartAreas(0).AxisX.LabelStyle.ForeColor = clr_lbl_main_bg
            .ChartAreas(0).AxisY.LabelStyle.Enabled = False

            .Series(0).Color = clr_sts_series_sum
            .Series(1).Color = clr_sts_series_costs
            .Series(2).Color = clr_sts_series_margin


            .Legends(0).Enabled = False
            .Series(0).IsValueShownAsLabel = True
            .Series(0).LabelForeColor = clr_sts_label_fr
            .Series(0).LabelBackColor = clr_sts_label_bg
            .Series(0).Font = fnt_txt_7_bold
            ' In this value label format the spaces are literals, so 1234567 shows as 1 234 567.
            ' With no decimal placeholders, fractions are rounded away, so 1234.6 shows as 1 235.
            .Series(0).LabelFormat = "# ### ##0"

            .Series(1).IsValueShownAsLabel = True
            ' Series 1 and 2 copy their label colors, font and format from Series 0. Series 0 must
            ' therefore be configured first, and a change made to it after these lines does not
            ' reach the other two.
            .Series(1).LabelForeColor = .Series(0).LabelForeColor
            .Series(1).LabelBackColor = .Series(0).LabelBackColor
            .Series(1).Font = .Series(0).Font
            .Series(1).LabelFormat = .Series(0).LabelFormat

            .Series(2).IsValueShownAsLabel = True
            .Series(2).LabelForeColor = .Series(0).LabelForeColor
            .Series(2).LabelBackColor = .Series(0).LabelBackColor
            .Series(2).Font = .Series(0).Font
            .Series(2).LabelFormat = .Series(0).LabelFormat
        End With
    End Sub

    ''' <summary>
    ''' Styles a seven-column cost grid: four text columns (supplier, service and the two long
    ''' forms) followed by right-aligned price, quantity and sum. Widths of 0.2, 0.15, 0.17, 0.17,
    ''' 0.1, 0.1 and 0.11 total 1. For example, a_width 1000 gives 200, 150, 170, 170, 100, 100 and
    ''' 110 pixels. Number formats and the zero shown for empty cells follow sub_dsgn_dgv_dtl, moved
    ''' to columns 5 to 7.
    ''' </summary>
    Public Sub sub_dsgn_dgv_cst(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByRef a_col_6 As DataGridViewColumn, ByRef a_col_7 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_6.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_7.DefaultCellStyle.Font = fnt_dgv_regular

            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr

            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_1.Width = a_width * 0.2
            a_col_2.Width = a_width * 0.15
            a_col_3.Width = a_width * 0.17
            a_col_4.Width = a_width * 0.17
            a_col_5.Width = a_width * 0.1
            a_col_6.Width = a_width * 0.1
            a_col_7.Width = a_width * 0.11


            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_7.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            ' The column 7 header and its cells get different right paddings, 10 and 15 pixels.
            a_col_7.HeaderCell.Style.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_7.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_7.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
            ' Same literal-space formats as the detail grid: 12345 shows with one space as 12 345,
            ' and price keeps one more decimal placeholder than quantity and sum.
            a_col_5.DefaultCellStyle.Format = "# ##0.##0"
            a_col_6.DefaultCellStyle.Format = "# ##0.#0"
            a_col_7.DefaultCellStyle.Format = "# ##0.#0"
            a_col_5.DefaultCellStyle.NullValue = "0"
            a_col_6.DefaultCellStyle.NullValue = "0"
            a_col_7.DefaultCellStyle.NullValue = "0"


            a_col_1.HeaderText = lng.str_supp
            a_col_2.HeaderText = lng.str_service
            a_col_3.HeaderText = lng.str_sl_long
            a_col_4.HeaderText = lng.str_tl_long
            a_col_5.HeaderText = lng.str_price
            a_col_6.HeaderText = lng.str_quantity
            a_col_7.HeaderText = lng.str_sum


        End With
    End Sub
    ''' <summary>
    ''' With a 4-percent selection column, column 1 narrows to 0.17 and columns 2 to 4 to 0.16 each,
    ''' so the eight fractions still total 1. For example, a_width 1000 gives 40, 170, 160, 160,
    ''' 160, 100, 100 and 110 pixels. Borders are full sunken instead of horizontal lines; formats
    ''' and captions match sub_dsgn_dgv_cst.
    ''' </summary>
    Public Sub sub_dsgn_dgv_cst_sel(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_sel As DataGridViewColumn, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByRef a_col_6 As DataGridViewColumn, ByRef a_col_7 As DataGridViewColumn, ByVal a_lng As String)
        lng.sub_txt_init(a_lng)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_2.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_3.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_4.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_6.DefaultCellStyle.Font = fnt_dgv_regular
            a_col_7.DefaultCellStyle.Font = fnt_dgv_regular

            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            .DefaultCellStyle.ForeColor = clr_txt_fr

            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_sel.Width = a_width * 0.04
            a_col_1.Width = a_width * 0.17
            a_col_2.Width = a_width * 0.16
            a_col_3.Width = a_width * 0.16
            a_col_4.Width = a_width * 0.16
            a_col_5.Width = a_width * 0.1
            a_col_6.Width = a_width * 0.1
            a_col_7.Width = a_width * 0.11

            a_col_sel.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_sel.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_7.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_7.HeaderCell.Style.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_7.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_7.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
            a_col_5.DefaultCellStyle.Format = "# ##0.##0"
            a_col_6.DefaultCellStyle.Format = "# ##0.#0"
            a_col_7.DefaultCellStyle.Format = "# ##0.#0"
            a_col_5.DefaultCellStyle.NullValue = "0"
            a_col_6.DefaultCellStyle.NullValue = "0"
            a_col_7.DefaultCellStyle.NullValue = "0"


            a_col_sel.HeaderText = ""
            a_col_1.HeaderText = lng.str_supp
            a_col_2.HeaderText = lng.str_service
            a_col_3.HeaderText = lng.str_sl_long
            a_col_4.HeaderText = lng.str_tl_long
            a_col_5.HeaderText = lng.str_price
            a_col_6.HeaderText = lng.str_quantity
            a_col_7.HeaderText = lng.str_sum


        End With
    End Sub
    ''' <summary>
    ''' Styles a six-column statistics grid without any language text. Only columns 3 to 6 receive
    ''' captions, the symbols +, -, &lt;&gt; and %, and the captions of columns 1 and 2 stay as the
    ''' caller set them. Column 1 is bold in the header gray and column 2 bold in black. Columns 3
    ''' to 5 are bold in the sum, cost and margin colors, and column 6 is regular weight in the
    ''' margin color.
    ''' </summary>
    Public Sub sub_dsgn_dgv_sts_6(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn, ByRef a_col_6 As DataGridViewColumn)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_2.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_3.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_4.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_5.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_6.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            a_col_1.DefaultCellStyle.ForeColor = clr_dgv_header_fr
            a_col_2.DefaultCellStyle.ForeColor = clr_dgv_txt
            a_col_3.DefaultCellStyle.ForeColor = clr_dgv_sum
            a_col_4.DefaultCellStyle.ForeColor = clr_dgv_cost
            a_col_5.DefaultCellStyle.ForeColor = clr_dgv_margin
            a_col_6.DefaultCellStyle.ForeColor = clr_dgv_margin
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            ' Column 1's header is left aligned and the others are centered. Only column 6's cells
            ' are right aligned below, so columns 1 to 5 keep their existing cell alignment.
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            a_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Widths of 0.1, 0.1 and four times 0.2 total 1. For example, a_width 500 gives 50,
            ' 50, 100, 100, 100 and 100 pixels.
            a_col_1.Width = a_width * 0.1
            a_col_2.Width = a_width * 0.1
            a_col_3.Width = a_width * 0.2
            a_col_4.Width = a_width * 0.2
            a_col_5.Width = a_width * 0.2
            a_col_6.Width = a_width * 0.2
            a_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_6.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 12, 0)
            ' "00" and "000" pad integers with leading zeros, so 5 shows as 05 in column 1 and 7
            ' as 007 in column 2.
            a_col_1.DefaultCellStyle.Format = "00"
            a_col_2.DefaultCellStyle.Format = "000"
            a_col_3.DefaultCellStyle.Format = "# ##0.#0"
            a_col_4.DefaultCellStyle.Format = "# ##0.#0"
            a_col_5.DefaultCellStyle.Format = "# ##0.#0"
            ' p1 is the standard percent format with one decimal. The value is multiplied by 100,
            ' so 0.256 shows as 25.6 with the current culture's percent sign placement.
            a_col_6.DefaultCellStyle.Format = "p1"
            a_col_3.HeaderText = "+"
            a_col_4.HeaderText = "-"
            a_col_5.HeaderText = "<>"
            a_col_6.HeaderText = "%"
        End With
    End Sub
    ''' <summary>
    ''' Styles a two-column statistics grid. Column 1 is a bold label in the header gray taking 60
    ''' percent of a_width. Column 2 is a bold, right-aligned amount in the sum color taking 40
    ''' percent, for example 180 and 120 pixels for a_width 300. Only column 2's caption is set, to
    ''' empty, and lng is not used.
    ''' </summary>
    Public Sub sub_dsgn_dgv_sts_2(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_2.DefaultCellStyle.Font = fnt_dgv_bold
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            a_col_1.DefaultCellStyle.ForeColor = clr_dgv_header_fr
            a_col_2.DefaultCellStyle.ForeColor = clr_dgv_sum
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_1.Width = a_width * 0.6
            a_col_2.Width = a_width * 0.4
            a_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_2.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
            ' With the literal space, an amount of 2500 shows as 2 500, and the period stands for
            ' the culture's decimal separator.
            a_col_2.DefaultCellStyle.Format = "# ##0.#0"
            a_col_2.HeaderText = ""
        End With
    End Sub
    ''' <summary>
    ''' Three-column variant: two bold, left-aligned label columns in the header gray at 35 percent
    ''' each and a right-aligned amount in the sum color at 30 percent. For example, a_width 400
    ''' gives 140, 140 and 120 pixels. The captions of columns 2 and 3 are cleared while column 1
    ''' keeps its own.
    ''' </summary>
    Public Sub sub_dsgn_dgv_sts_3(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_2.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_3.DefaultCellStyle.Font = fnt_dgv_bold
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            a_col_1.DefaultCellStyle.ForeColor = clr_dgv_header_fr
            a_col_2.DefaultCellStyle.ForeColor = clr_dgv_header_fr
            a_col_3.DefaultCellStyle.ForeColor = clr_dgv_sum
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_1.Width = a_width * 0.35
            a_col_2.Width = a_width * 0.35
            a_col_3.Width = a_width * 0.3
            a_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_3.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
            a_col_3.DefaultCellStyle.Format = "# ##0.#0"
            a_col_2.HeaderText = ""
            a_col_3.HeaderText = ""
        End With
    End Sub
    ''' <summary>
    ''' Same layout as sub_dsgn_dgv_sts_6 without the two zero-padded number columns. Column 1 is a
    ''' bold label in black at 30 percent, columns 2 to 4 hold amounts at 17 percent each, and
    ''' column 5 a percentage at 19 percent. For example, a_width 1000 gives 300, 170, 170, 170 and
    ''' 190 pixels. Captions +, -, &lt;&gt; and % go on columns 2 to 5.
    ''' </summary>
    Public Sub sub_dsgn_dgv_sts_5(ByRef a_dgv As DataGridView, ByVal a_width As Integer, ByRef a_col_1 As DataGridViewColumn, ByRef a_col_2 As DataGridViewColumn, ByRef a_col_3 As DataGridViewColumn, ByRef a_col_4 As DataGridViewColumn, ByRef a_col_5 As DataGridViewColumn)
        With a_dgv
            .ColumnHeadersDefaultCellStyle.Font = fnt_dgv_regular
            a_col_1.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_2.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_3.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_4.DefaultCellStyle.Font = fnt_dgv_bold
            a_col_5.DefaultCellStyle.Font = fnt_dgv_regular
            .BackgroundColor = clr_tbp
            .ColumnHeadersDefaultCellStyle.ForeColor = clr_dgv_header_fr
            .ColumnHeadersDefaultCellStyle.BackColor = clr_dgv_header_bg
            .DefaultCellStyle.SelectionBackColor = .BackgroundColor
            .DefaultCellStyle.SelectionForeColor = clr_txt_fr
            .RowsDefaultCellStyle.BackColor = clr_dgv_row_1
            .AlternatingRowsDefaultCellStyle.BackColor = clr_dgv_row_2
            a_col_1.DefaultCellStyle.ForeColor = clr_dgv_txt
            a_col_2.DefaultCellStyle.ForeColor = clr_dgv_sum
            a_col_3.DefaultCellStyle.ForeColor = clr_dgv_cost
            a_col_4.DefaultCellStyle.ForeColor = clr_dgv_margin
            a_col_5.DefaultCellStyle.ForeColor = clr_dgv_margin
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
            .ColumnHeadersVisible = True
            .AutoGenerateColumns = False
            a_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            a_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            a_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            a_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            a_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            a_col_1.Width = a_width * 0.3
            a_col_2.Width = a_width * 0.17
            a_col_3.Width = a_width * 0.17
            a_col_4.Width = a_width * 0.17
            a_col_5.Width = a_width * 0.19
            a_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            a_col_5.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 12, 0)
            a_col_2.DefaultCellStyle.Format = "# ##0.#0"
            a_col_3.DefaultCellStyle.Format = "# ##0.#0"
            a_col_4.DefaultCellStyle.Format = "# ##0.#0"
            ' p1 shows the stored ratio times 100 with one decimal, so 0.1 reads as 10.0 with the
            ' culture's percent sign.
            a_col_5.DefaultCellStyle.Format = "p1"
            a_col_2.HeaderText = "+"
            a_col_3.HeaderText = "-"
            a_col_4.HeaderText = "<>"
            a_col_5.HeaderText = "%"
        End With
    End Sub

    ''' <summary>
    ''' Stores a_font as the family name and builds the font fields from it at fixed point sizes and
    ''' styles. Each call creates new Font objects and replaces the field references. Controls
    ''' styled earlier keep the fonts they were given, so after a family change the styling routines
    ''' must run again to apply it. The button routines read str_font_type at their own call time
    ''' and pick up the new family on their next call.
    ''' </summary>
    Public Sub sub_fonts_init(ByVal a_font As String)
        str_font_type = a_font
        fnt_lbl_title = New Font(str_font_type, 14, FontStyle.Bold)
        fnt_lbl_subtitle = New Font(str_font_type, 12, FontStyle.Bold)
        fnt_lbl_type = New Font(str_font_type, 12, FontStyle.Bold)
        fnt_bt_validate = New Font(str_font_type, 8, FontStyle.Regular)
        ' fnt_txt_1 is the largest size here at 16 points bold; the title font is 14 and subtitles
        ' 12.
        fnt_txt_1 = New Font(str_font_type, 16, FontStyle.Bold)
        fnt_txt_2 = New Font(str_font_type, 9, FontStyle.Bold)
        fnt_txt_6_reg = New Font(str_font_type, 6, FontStyle.Regular)
        fnt_txt_6_bold = New Font(str_font_type, 6, FontStyle.Bold)
        fnt_txt_6_ital = New Font(str_font_type, 6, FontStyle.Italic)
        fnt_txt_7_reg = New Font(str_font_type, 7, FontStyle.Regular)
        fnt_txt_7_bold = New Font(str_font_type, 7, FontStyle.Bold)
        fnt_txt_7_ital = New Font(str_font_type, 7, FontStyle.Italic)
        fnt_txt_8_reg = New Font(str_font_type, 8, FontStyle.Regular)
        fnt_txt_8_bold = New Font(str_font_type, 8, FontStyle.Bold)
        fnt_txt_8_ital = New Font(str_font_type, 8, FontStyle.Italic)
        fnt_txt_9_reg = New Font(str_font_type, 9, FontStyle.Regular)
        fnt_txt_9_bold = New Font(str_font_type, 9, FontStyle.Bold)
        fnt_txt_10_reg = New Font(str_font_type, 10, FontStyle.Regular)
        fnt_txt_10_bold = New Font(str_font_type, 10, FontStyle.Bold)
        fnt_lbl = New Font(str_font_type, 8, FontStyle.Bold)
        PanelLabelFont = New Font(str_font_type, 8, FontStyle.Regular)
        fnt_lbl_main = New Font(str_font_type, 8, FontStyle.Regular)
        fnt_lbl_id = New Font(str_font_type, 7, FontStyle.Regular)
        fnt_lbl_link = New Font(str_font_type, 8, FontStyle.Regular)
        fnt_lbl_nb = New Font(str_font_type, 7, FontStyle.Regular)
        fnt_lbl_counter = New Font(str_font_type, 7, FontStyle.Regular)
        fnt_lst_listing = New Font(str_font_type, 9, FontStyle.Bold)
        fnt_lst_year = New Font(str_font_type, 10, FontStyle.Bold)
        fnt_tbc = New Font(str_font_type, 8, FontStyle.Regular)
        fnt_lst_selection = New Font(str_font_type, 8, FontStyle.Bold)
        ' Grid fonts are 7 points, one point below the 8-point fonts used for most labels and text
        ' boxes.
        fnt_dgv_bold = New Font(str_font_type, 7, FontStyle.Bold)
        fnt_dgv_italic = New Font(str_font_type, 7, FontStyle.Italic)
        fnt_dgv_regular = New Font(str_font_type, 7, FontStyle.Regular)
        fnt_dgv_header = New Font(str_font_type, 8, FontStyle.Regular)
        fnt_rb_lst = New Font(str_font_type, 8, FontStyle.Regular)
    End Sub
    ''' <summary>
    ''' Builds the palette from six arguments: a_clr_fond, a_clr_pnl, a_clr_tbp, a_clr_txt_1_fr,
    ''' a_clr_bt_fr and a_clr_bt_bg. Every other field assigned here receives either a fixed named
    ''' color or a copy of a field set earlier in this same call. Order therefore matters: moving a
    ''' copying line above its source would copy the previous value, or Color.Empty on the first
    ''' call. Styling routines read these fields, so this must run before them.
    ''' </summary>
    Public Sub sub_clr_init(ByVal a_clr_fond As System.Drawing.Color, ByVal a_clr_pnl As System.Drawing.Color, ByVal a_clr_tbp As System.Drawing.Color, ByVal a_clr_txt_1_fr As System.Drawing.Color, ByVal a_clr_bt_fr As System.Drawing.Color, ByVal a_clr_bt_bg As System.Drawing.Color)
        clr_fond = a_clr_fond
        clr_fond_df = Color.White
        clr_pnl_a = a_clr_pnl
        DefaultPanelAColor = Color.DarkBlue
        ' The second panel color follows the first, and clr_pnl_c follows clr_fond; both are
        ' snapshots taken at this point.
        clr_pnl_b = clr_pnl_a
        clr_pnl_c = clr_fond
        clr_title = Color.White
        clr_subtitle = clr_title
        clr_type = Color.White
        clr_tbp = a_clr_tbp
        DefaultTablePanelColor = Color.WhiteSmoke
        ' Color.Empty means no color chosen, so a control given it falls back to its inherited or
        ' default color.
        TabControlColor = Color.Empty
        clr_bt_cmd_fr = a_clr_bt_fr
        clr_bt_cmd_fr_df = Color.Black
        clr_bt_cmd_bg = a_clr_bt_bg
        clr_bt_cmd_bg_df = Color.LightGray
        clr_bt_ms_over = Color.DarkOrange
        clr_txt_1_fr = a_clr_txt_1_fr
        clr_txt_1_fr_df = Color.DarkBlue
        ' clr_tbp feeds the text box backgrounds here, clr_txt_2_bg through clr_txt_1_bg, and the
        ' first grid row color further down.
        clr_txt_1_bg = clr_tbp
        clr_txt_2_fr = clr_txt_1_fr
        clr_txt_2_bg = clr_txt_1_bg
        clr_txt_fr = Color.Black
        clr_txt_bg = clr_tbp
        clr_txt_totalht = Color.Black
        clr_txt_vat = Color.Black
        clr_txt_totalttc = Color.DarkBlue
        clr_txt_costs = Color.SlateGray
        clr_txt_margin = Color.DarkGreen
        clr_txt_total = Color.SlateGray
        clr_txt_ref = Color.DarkGray
        clr_lbl = Color.Black
        clr_lbl_bg = Color.Transparent
        PanelLabelColor = Color.SlateGray
        clr_lbl_main_bg = Color.SlateGray
        clr_lbl_main_fr = Color.White
        clr_lbl_id = Color.DarkGray
        clr_lbl_counter = Color.DarkBlue
        clr_lbl_link = Color.Black
        clr_lbl_nb = Color.Blue
        clr_rb_pnl = Color.LightGray
        clr_rb_lst = Color.Gray
        clr_gbx_fr = Color.Gray
        clr_gbx_bg = Color.Empty
        clr_lst_select = Color.SlateGray
        ListColor = clr_fond
        clr_year_bg = Color.LightGray
        clr_year_fr = Color.Black
        clr_lst_selection_bg = Color.SlateGray
        clr_lst_selection_fr = Color.White
        clr_mail = Color.DarkSlateGray
        clr_dgv_header_bg = Color.LightGray
        clr_dgv_header_fr = Color.SlateGray
        ' This name string is kept equal to the Color set on the line above. The other str_clr_
        ' fields below follow the same pairing.
        str_clr_dgv_header_fr = "SlateGray"
        clr_dgv_row_1 = clr_tbp
        clr_dgv_row_2 = Color.LightGray
        clr_select_tbl = Color.Orange
        clr_dgv_txt = Color.Black
        str_clr_dgv_txt = "Black"
        clr_dgv_bold = Color.SlateGray
        clr_dgv_number = Color.DarkBlue
        clr_dgv_name = Color.SlateGray
        clr_dgv_sum = Color.Maroon
        clr_dgv_cost = Color.SlateGray
        clr_dgv_margin = Color.DarkGreen
        ' These three strings name the colors just assigned to clr_dgv_sum, clr_dgv_cost and
        ' clr_dgv_margin.
        str_clr_dgv_sum = "Maroon"
        str_clr_dgv_cost = "SlateGray"
        str_clr_dgv_margin = "DarkGreen"
        clr_sts_label_bg = Color.DarkOrange
        clr_sts_label_fr = Color.White
        ' The sum and costs series match the grid column colors, while the margin series uses
        ' Green where the grid margin columns use DarkGreen.
        clr_sts_series_sum = Color.Maroon
        clr_sts_series_costs = Color.SlateGray
        clr_sts_series_margin = Color.Green
        HelpBackColor = Color.White
        clr_hlp_title = Color.White
        clr_hlp_panel = Color.LightSlateGray
        ' Copies HelpBackColor set just above, so this line must stay after that assignment.
        clr_hlp_tbl = HelpBackColor
        HelpLabelColor = Color.LightSlateGray
        clr_hlp_txt = Color.Black
        clr_hlp_info = Color.Black
        clr_adm_txt_bg = Color.White
        clr_adm_txt_fr = Color.Black
        clr_activated = Color.DarkBlue
        clr_notactivated = Color.Gray
    End Sub

End Class
