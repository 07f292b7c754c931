' Lays out the statistics form in code rather than relying on its designer positions. It hides
' controls the form does not use here, removes tab pages 06 to 10, and widens the tab control into
' the space of the hidden listing. It then places labels, grids and charts on tabs 1 to 5 and
' passes each grid's columns and width to the shared dsgn helpers. Later tabs read positions and
' sizes from controls placed on earlier tabs, and tab 5 reuses a width worked out on tab 4. The
' blocks therefore have to run in this order.
Partial Module m_design

#Region "v1.1"

#Region "Stats"

    ''' <summary>
    ''' Each control's position comes from anchor values on lbl_ord_adv, lbl_ord_month, lbl_ord_q,
    ''' lbl_ord_glb and the page and tab control sizes, so changing one anchor moves every control
    ''' that depends on it.
    ''' </summary>
    Friend Sub sub_dsgn_stats()

#Region "Stats - Var"
        ' Column width given to all seven order grids on tab 1. They all share lbl_ord_adv's
        ' width, so one value fits every one of them.
        Dim var_size As Integer
        Dim var_size_1 As Integer
        Dim var_size_2 As Integer
        ' Width for the customer grids on tab 3. It comes from lbl_cust, which is 330 wide rather
        ' than 320.
        Dim var_size_3 As Integer
#End Region

#Region "Stats - Init"
        With frm_stats
            .rpv.Visible = False
            .dgv_ord_adv_h.Visible = False
            .lst_listing.Visible = False
            .lbl_counter.Visible = False
            .pct_left.Visible = False
            .pct_right.Visible = False
            ' TabControl.TabPages.Remove only detaches these pages. The form's fields still hold
            ' them, so they can be added back.
            .tbc_1.TabPages.Remove(.tbp_06)
            .tbc_1.TabPages.Remove(.tbp_07)
            .tbc_1.TabPages.Remove(.tbp_08)
            .tbc_1.TabPages.Remove(.tbp_09)
            .tbc_1.TabPages.Remove(.tbp_10)
            .txt_1.Visible = False
            .bt_liste.Visible = False
            .bt_option.Visible = False
            .bt_add.Visible = False
            .bt_modify.Visible = False
            .bt_delete.Visible = False
            .bt_cmd_7.Enabled = False


            ' The listing is hidden but keeps its size, so the tab control moves to its left edge
            ' and grows by its width plus 5. With listing Left 10 and Width 200 and a tab control
            ' 800 wide, tbc_1 gets Left 10 and Width 1005. Charts and tab 3 to 5 grids size from
            ' this widened value.
            .tbc_1.Location = New Point(.lst_listing.Left, .tbc_1.Top)
            .tbc_1.Width = .lst_listing.Width + .tbc_1.Width + 5
#End Region

#Region "Stats - Tab 1 - Design"
            ' Anchor for tabs 1 to 5: Left 70, Top 20, 320 wide and 16 high. Later columns, rows
            ' and grid widths are copied from these numbers.
            .lbl_ord_adv.Parent = .tbp_01
            .lbl_ord_adv.Location = New Point(70, 20)
            .lbl_ord_adv.Width = 320
            .lbl_ord_adv.Height = 16
            .lbl_ord_year.Parent = .tbp_01
            ' The year label fills the left margin: Left 10 and width 70 minus 20 = 50, which
            ' leaves a 10 px gap before lbl_ord_adv.
            .lbl_ord_year.Location = New Point(10, .lbl_ord_adv.Top)
            .lbl_ord_year.Width = .lbl_ord_adv.Left - 20
            .lbl_ord_year.Height = .lbl_ord_adv.Height
            .lbl_ord_month.Parent = .tbp_01
            ' The month row starts at 20% of the page height and the quarter row at 70%. On a 600
            ' px page these are 120 and 420.
            .lbl_ord_month.Location = New Point(.lbl_ord_adv.Left, CInt(.tbp_01.Height * 0.2))
            .lbl_ord_month.Width = .lbl_ord_adv.Width
            .lbl_ord_month.Height = .lbl_ord_adv.Height
            .lbl_ord_q.Parent = .tbp_01
            .lbl_ord_q.Location = New Point(.lbl_ord_adv.Left, CInt(.tbp_01.Height * 0.7))
            .lbl_ord_q.Width = .lbl_ord_adv.Width
            .lbl_ord_q.Height = .lbl_ord_adv.Height
            .lbl_ord_glb.Parent = .tbp_01
            ' The global column starts at 70% of the page width and the second column at 40%. On a
            ' 1000 px page these are 700 and 400.
            .lbl_ord_glb.Location = New Point(CInt(.tbp_01.Width * 0.7), .lbl_ord_adv.Top)
            .lbl_ord_glb.Width = .lbl_ord_adv.Width
            .lbl_ord_glb.Height = .lbl_ord_adv.Height
            .lbl_ord_1_adv.Parent = .tbp_01
            .lbl_ord_1_adv.Location = New Point(CInt(.tbp_01.Width * 0.4), .lbl_ord_adv.Top)
            .lbl_ord_1_adv.Width = .lbl_ord_adv.Width
            .lbl_ord_1_adv.Height = .lbl_ord_adv.Height
            .lbl_ord_year_1.Parent = .tbp_01
            ' Places the second year label just left of the second column. With a 400 Left it gets
            ' 400 - 50 - 10 = 340.
            .lbl_ord_year_1.Location = New Point(.lbl_ord_1_adv.Left - .lbl_ord_year.Width - 10, .lbl_ord_adv.Top)
            .lbl_ord_year_1.Width = .lbl_ord_year.Width
            .lbl_ord_year_1.Height = .lbl_ord_adv.Height
            .lbl_ord_1_m.Parent = .tbp_01
            .lbl_ord_1_m.Location = New Point(.lbl_ord_1_adv.Left, .lbl_ord_month.Top)
            .lbl_ord_1_m.Width = .lbl_ord_adv.Width
            .lbl_ord_1_m.Height = .lbl_ord_adv.Height
            .lbl_ord_1_q.Parent = .tbp_01
            .lbl_ord_1_q.Location = New Point(.lbl_ord_1_adv.Left, .lbl_ord_q.Top)
            .lbl_ord_1_q.Width = .lbl_ord_adv.Width
            .lbl_ord_1_q.Height = .lbl_ord_adv.Height

            .dgv_ord_adv.Parent = .tbp_01
            ' Each grid starts right under its label, at the label's Top plus its 16 px height.
            .dgv_ord_adv.Location = New Point(.lbl_ord_adv.Left, .lbl_ord_adv.Top + .lbl_ord_adv.Height)
            .dgv_ord_adv.Width = .lbl_ord_adv.Width
            .dgv_ord_adv.Height = 50
            .dgv_ord_m.Parent = .tbp_01
            .dgv_ord_m.Location = New Point(.lbl_ord_adv.Left, .lbl_ord_month.Top + .lbl_ord_month.Height)
            .dgv_ord_m.Width = .lbl_ord_adv.Width
            ' The month grid fills down to 10 px above the quarter label. With the month label at
            ' 120 the grid top is 136, and with the quarter label at 420 the height is 274.
            .dgv_ord_m.Height = .lbl_ord_q.Top - .dgv_ord_m.Top - 10
            .dgv_ord_q.Parent = .tbp_01
            .dgv_ord_q.Location = New Point(.lbl_ord_adv.Left, .lbl_ord_q.Top + .lbl_ord_q.Height)
            .dgv_ord_q.Width = .lbl_ord_adv.Width
            ' The quarter grid ends 15 px above the page bottom. Its height feeds dgv_ord_q_1 and
            ' the tab 4 dgv_lng_cmb grids.
            .dgv_ord_q.Height = .tbp_01.Height - .dgv_ord_q.Top - 15
            .dgv_ord_adv_1.Parent = .tbp_01
            .dgv_ord_adv_1.Location = New Point(.lbl_ord_1_adv.Left, .lbl_ord_1_adv.Top + .lbl_ord_1_adv.Height)
            .dgv_ord_adv_1.Width = .dgv_ord_adv.Width
            .dgv_ord_adv_1.Height = .dgv_ord_adv.Height
            .dgv_ord_m_1.Parent = .tbp_01
            .dgv_ord_m_1.Location = New Point(.lbl_ord_1_adv.Left, .lbl_ord_1_m.Top + .lbl_ord_1_m.Height)
            .dgv_ord_m_1.Width = .dgv_ord_m.Width
            .dgv_ord_m_1.Height = .dgv_ord_m.Height
            .dgv_ord_q_1.Parent = .tbp_01
            .dgv_ord_q_1.Location = New Point(.lbl_ord_1_adv.Left, .lbl_ord_1_q.Top + .lbl_ord_1_q.Height)
            .dgv_ord_q_1.Width = .dgv_ord_q.Width
            .dgv_ord_q_1.Height = .dgv_ord_q.Height
            .dgv_ord_glb.Parent = .tbp_01
            .dgv_ord_glb.Location = New Point(.lbl_ord_glb.Left, .lbl_ord_glb.Top + .lbl_ord_glb.Height)
            .dgv_ord_glb.Width = .lbl_ord_adv.Width
            ' The global grid runs from under its label to 20 px above the page bottom.
            .dgv_ord_glb.Height = .tbp_01.Height - .dgv_ord_glb.Top - 20

            ' The first column object differs between calls: month, quarter or year. The other
            ' five are passed in the same order each time.
            var_size = .dgv_ord_adv.Width
            dsgn.sub_dsgn_dgv_sts_6(.dgv_ord_adv, var_size, .dgv_ord_adv_m, .dgv_ord_adv_nb, .dgv_ord_adv_total, .dgv_ord_adv_costs, .dgv_ord_adv_margin, .dgv_ord_adv_prct)
            dsgn.sub_dsgn_dgv_sts_6(.dgv_ord_adv_1, var_size, .dgv_ord_adv_1_m, .dgv_ord_adv_1_nb, .dgv_ord_adv_1_total, .dgv_ord_adv_1_costs, .dgv_ord_adv_1_margin, .dgv_ord_adv_1_prct)
            dsgn.sub_dsgn_dgv_sts_6(.dgv_ord_m, var_size, .dgv_ord_m_m, .dgv_ord_m_nb, .dgv_ord_m_total, .dgv_ord_m_costs, .dgv_ord_m_margin, .dgv_ord_m_prct)
            dsgn.sub_dsgn_dgv_sts_6(.dgv_ord_m_1, var_size, .dgv_ord_m_1_m, .dgv_ord_m_1_nb, .dgv_ord_m_1_total, .dgv_ord_m_1_costs, .dgv_ord_m_1_margin, .dgv_ord_m_1_prct)
            dsgn.sub_dsgn_dgv_sts_6(.dgv_ord_q, var_size, .dgv_ord_q_q, .dgv_ord_q_nb, .dgv_ord_q_total, .dgv_ord_q_costs, .dgv_ord_q_margin, .dgv_ord_q_prct)
            dsgn.sub_dsgn_dgv_sts_6(.dgv_ord_q_1, var_size, .dgv_ord_q_1_q, .dgv_ord_q_1_nb, .dgv_ord_q_1_total, .dgv_ord_q_1_costs, .dgv_ord_q_1_margin, .dgv_ord_q_1_prct)
            dsgn.sub_dsgn_dgv_sts_6(.dgv_ord_glb, var_size, .dgv_ord_glb_y, .dgv_ord_glb_nb, .dgv_ord_glb_total, .dgv_ord_glb_costs, .dgv_ord_glb_margin, .dgv_ord_glb_prct)
#End Region

#Region "Stats - Tab 2 - Design"
            .chart_m.Parent = .tbp_02
            ' Chart sizes are fractions of the widened tab control, not of the page. With tbc_1 at
            ' 1005 by 700 the chart is 553 by 315.
            .chart_m.Width = CInt(.tbc_1.Width * 0.55)
            .chart_m.Height = CInt(.tbc_1.Height * 0.45)
            .chart_m.Location = New Point(.lbl_ord_adv.Left, .lbl_ord_adv.Top)
            dsgn.sub_dsgn_chart(.chart_m)
            ' Set after sub_dsgn_chart so these values replace the helper's axis settings. The
            ' range 0.5 to 12.5 with interval 1 gives twelve whole-number slots with half a unit
            ' of margin at each end. Format "00" shows 1 as 01.
            .chart_m.ChartAreas(0).AxisX.Minimum = 0.5
            .chart_m.ChartAreas(0).AxisX.Maximum = 12.5
            .chart_m.ChartAreas(0).AxisX.Interval = 1
            .chart_m.ChartAreas(0).AxisX.LabelStyle.Format = "00"

            .chart_year.Parent = .tbp_02
            .chart_year.Width = CInt(.tbc_1.Width * 0.3)
            .chart_year.Height = .chart_m.Height
            ' The year chart sits 50 px right of the month chart, top-aligned, and has the same
            ' height.
            .chart_year.Location = New Point(.chart_m.Left + .chart_m.Width + 50, .chart_m.Top)
            dsgn.sub_dsgn_chart(.chart_year)
            ' With Minimum and Maximum both 1, the axis covers only the single X value 1.
            .chart_year.ChartAreas(0).AxisX.Minimum = 1
            .chart_year.ChartAreas(0).AxisX.Maximum = 1

            .chart_glb.Parent = .tbp_02
            ' Subtracting the left margin twice gives equal space on both sides. With tbc_1 1005
            ' wide and Left 70 the width is 865.
            .chart_glb.Width = .tbc_1.Width - .chart_m.Left * 2
            .chart_glb.Height = CInt(.tbc_1.Height * 0.3)
            ' Sits 50 px below the month chart.
            .chart_glb.Location = New Point(.chart_m.Left, .chart_m.Top + .chart_m.Height + 50)
            dsgn.sub_dsgn_chart(.chart_glb)
            ' X axis capped at 24 with a tick at each unit. This is the only chart here that turns
            ' on its legend.
            .chart_glb.ChartAreas(0).AxisX.Maximum = 24
            .chart_glb.ChartAreas(0).AxisX.Interval = 1
            .chart_glb.Legends(0).Enabled = True
#End Region

#Region "Stats - Tab 3 - Design"
            ' The customer group box takes lbl_ord_adv's place and width. The radio buttons sit at
            ' 30% of its 40 px height (12). The second one sits at 55% of its width (176 for 320).
            .gbx_cust.Parent = .tbp_03
            .gbx_cust.Location = New Point(.lbl_ord_adv.Left, .lbl_ord_adv.Top)
            .gbx_cust.Width = .lbl_ord_adv.Width
            .gbx_cust.Height = 40
            .rb_cust_1.Left = 15
            .rb_cust_1.Top = CInt(.gbx_cust.Height * 0.3)
            .rb_cust_2.Left = CInt(.gbx_cust.Width * 0.55)
            .rb_cust_2.Top = .rb_cust_1.Top

            .lbl_cust.Parent = .tbp_03
            ' lbl_cust takes lbl_ord_month's position, so tab 3 headers line up with tab 1's month
            ' row.
            .lbl_cust.Location = New Point(.lbl_ord_month.Left, .lbl_ord_month.Top)
            .lbl_cust.Width = 330
            .lbl_cust.Height = .lbl_ord_adv.Height
            .lbl_cust_1.Parent = .tbp_03
            ' The middle column is placed at 37.8% of the tab control width, not the page width.
            ' For a 1005 wide control that is 380.
            .lbl_cust_1.Location = New Point(CInt(.tbc_1.Width * 0.378), .lbl_cust.Top)
            .lbl_cust_1.Width = .lbl_cust.Width
            .lbl_cust_1.Height = .lbl_cust.Height
            .lbl_cust_glb.Parent = .tbp_03
            .lbl_cust_glb.Location = New Point(.lbl_ord_glb.Left, .lbl_cust.Top)
            .lbl_cust_glb.Width = .lbl_cust.Width
            .lbl_cust_glb.Height = .lbl_cust.Height

            .dgv_cust.Parent = .tbp_03
            ' The customer grid reuses dgv_ord_m's top-left. It ends 50 px above the tab control's
            ' bottom edge, not the page's.
            .dgv_cust.Location = New Point(.dgv_ord_m.Left, .dgv_ord_m.Top)
            .dgv_cust.Width = .lbl_cust.Width
            .dgv_cust.Height = .tbc_1.Height - .dgv_cust.Top - 50
            .dgv_cust_1.Parent = .tbp_03
            .dgv_cust_1.Location = New Point(.lbl_cust_1.Left, .dgv_cust.Top)
            .dgv_cust_1.Width = .dgv_cust.Width
            .dgv_cust_1.Height = .dgv_cust.Height
            .dgv_cust_glb.Parent = .tbp_03
            .dgv_cust_glb.Location = New Point(.lbl_cust_glb.Left, .dgv_cust.Top)
            .dgv_cust_glb.Width = .dgv_cust.Width
            .dgv_cust_glb.Height = .dgv_cust.Height

            var_size_3 = .dgv_cust.Width
            dsgn.sub_dsgn_dgv_sts_5(.dgv_cust, var_size_3, .dgv_cust_name, .dgv_cust_total, .dgv_cust_costs, .dgv_cust_margin, .dgv_cust_prct)
            dsgn.sub_dsgn_dgv_sts_5(.dgv_cust_1, var_size_3, .dgv_cust_name_1, .dgv_cust_total_1, .dgv_cust_costs_1, .dgv_cust_margin_1, .dgv_cust_prct_1)
            dsgn.sub_dsgn_dgv_sts_5(.dgv_cust_glb, var_size_3, .dgv_cust_name_glb, .dgv_cust_total_glb, .dgv_cust_costs_glb, .dgv_cust_margin_glb, .dgv_cust_prct_glb)
#End Region

#Region "Stats - Tab 4 - Design"
            ' Tab 4's group box and radio buttons copy tab 3's exactly, so switching tabs keeps
            ' them in the same place.
            .gbx_lng.Parent = .tbp_04
            .gbx_lng.Location = New Point(.gbx_cust.Left, .gbx_cust.Top)
            .gbx_lng.Width = .gbx_cust.Width
            .gbx_lng.Height = .gbx_cust.Height
            .rb_lng_s.Location = New Point(.rb_cust_1.Left, .rb_cust_1.Top)
            .rb_lng_t.Location = New Point(.rb_cust_2.Left, .rb_cust_2.Top)

            .lbl_lng.Parent = .tbp_04
            .lbl_lng.Location = New Point(.lbl_cust.Left, .lbl_cust.Top)
            .lbl_lng.Width = .lbl_cust.Width
            .lbl_lng.Height = .lbl_cust.Height
            .lbl_lng_1.Parent = .tbp_04
            .lbl_lng_1.Location = New Point(.lbl_cust_1.Left, .lbl_cust_1.Top)
            .lbl_lng_1.Width = .lbl_lng.Width
            .lbl_lng_1.Height = .lbl_lng.Height
            .lbl_lng_glb.Parent = .tbp_04
            .lbl_lng_glb.Location = New Point(.lbl_cust_glb.Left, .lbl_cust_glb.Top)
            .lbl_lng_glb.Width = .lbl_lng.Width
            .lbl_lng_glb.Height = .lbl_lng.Height

            .lbl_lng_cmb.Parent = .tbp_04
            ' The second label row on tab 4 shares the quarter row's Top from tab 1.
            .lbl_lng_cmb.Location = New Point(.lbl_lng.Left, .lbl_ord_q.Top)
            .lbl_lng_cmb.Width = .lbl_lng.Width
            .lbl_lng_cmb.Height = .lbl_lng.Height
            .lbl_lng_cmb_1.Parent = .tbp_04
            .lbl_lng_cmb_1.Location = New Point(.lbl_lng_1.Left, .lbl_lng_cmb.Top)
            .lbl_lng_cmb_1.Width = .lbl_lng.Width
            .lbl_lng_cmb_1.Height = .lbl_lng.Height
            .lbl_lng_cmb_glb.Parent = .tbp_04
            .lbl_lng_cmb_glb.Location = New Point(.lbl_lng_glb.Left, .lbl_lng_cmb.Top)
            .lbl_lng_cmb_glb.Width = .lbl_lng.Width
            .lbl_lng_cmb_glb.Height = .lbl_lng.Height

            .dgv_lng.Parent = .tbp_04
            .dgv_lng.Location = New Point(.dgv_cust.Left, .dgv_cust.Top)
            .dgv_lng.Width = .dgv_cust.Width
            ' The grid starts 16 px below lbl_lng, at dgv_ord_m's Top. Subtracting 25 makes its
            ' bottom end 9 px above lbl_lng_cmb.
            .dgv_lng.Height = .lbl_lng_cmb.Top - .lbl_lng.Top - 25
            .dgv_lng_1.Parent = .tbp_04
            .dgv_lng_1.Location = New Point(.dgv_cust_1.Left, .dgv_cust_1.Top)
            .dgv_lng_1.Width = .dgv_lng.Width
            .dgv_lng_1.Height = .dgv_lng.Height
            .dgv_lng_glb.Parent = .tbp_04
            .dgv_lng_glb.Location = New Point(.dgv_cust_glb.Left, .dgv_cust_glb.Top)
            .dgv_lng_glb.Width = .dgv_lng.Width
            .dgv_lng_glb.Height = .dgv_lng.Height

            .dgv_lng_cmb.Parent = .tbp_04
            .dgv_lng_cmb.Location = New Point(.dgv_lng.Left, .lbl_lng_cmb.Top + .lbl_lng_cmb.Height)
            .dgv_lng_cmb.Width = .dgv_lng.Width
            ' The lower grids copy the tab 1 quarter grid's height.
            .dgv_lng_cmb.Height = .dgv_ord_q.Height
            .dgv_lng_cmb_1.Parent = .tbp_04
            .dgv_lng_cmb_1.Location = New Point(.dgv_lng_1.Left, .dgv_lng_cmb.Top)
            .dgv_lng_cmb_1.Width = .dgv_lng_cmb.Width
            .dgv_lng_cmb_1.Height = .dgv_lng_cmb.Height
            .dgv_lng_cmb_glb.Parent = .tbp_04
            .dgv_lng_cmb_glb.Location = New Point(.dgv_lng_glb.Left, .dgv_lng_cmb.Top)
            .dgv_lng_cmb_glb.Width = .dgv_lng_cmb.Width
            .dgv_lng_cmb_glb.Height = .dgv_lng_cmb.Height

            ' Both widths come from dgv_lng, which is 330 wide like dgv_cust. The two-column
            ' helper and the three-column helper each get one.
            var_size_1 = .dgv_lng.Width
            dsgn.sub_dsgn_dgv_sts_2(.dgv_lng, var_size_1, .dgv_lng_lng, .dgv_lng_total)
            dsgn.sub_dsgn_dgv_sts_2(.dgv_lng_1, var_size_1, .dgv_lng_lng_1, .dgv_lng_total_1)
            dsgn.sub_dsgn_dgv_sts_2(.dgv_lng_glb, var_size_1, .dgv_lng_lng_glb, .dgv_lng_total_glb)
            var_size_2 = .dgv_lng.Width
            dsgn.sub_dsgn_dgv_sts_3(.dgv_lng_cmb, var_size_2, .dgv_lng_cmb_lng_s, .dgv_lng_cmb_lng_t, .dgv_lng_cmb_total)
            dsgn.sub_dsgn_dgv_sts_3(.dgv_lng_cmb_1, var_size_2, .dgv_lng_cmb_1_lng_s, .dgv_lng_cmb_1_lng_t, .dgv_lng_cmb_1_total)
            dsgn.sub_dsgn_dgv_sts_3(.dgv_lng_cmb_glb, var_size_2, .dgv_lng_cmb_glb_lng_s, .dgv_lng_cmb_glb_lng_t, .dgv_lng_cmb_glb_total)
#End Region

#Region "Stats - Tab 5 - Design"
            .lbl_cat.Parent = .tbp_05
            .lbl_cat.Location = New Point(.lbl_cust.Left, .lbl_cust.Top)
            .lbl_cat.Width = .lbl_cust.Width
            .lbl_cat.Height = .lbl_cust.Height
            .lbl_cat_1.Parent = .tbp_05
            .lbl_cat_1.Location = New Point(.lbl_cust_1.Left, .lbl_cust_1.Top)
            .lbl_cat_1.Width = .lbl_cat.Width
            .lbl_cat_1.Height = .lbl_cat.Height
            .lbl_cat_glb.Parent = .tbp_05
            .lbl_cat_glb.Location = New Point(.lbl_cust_glb.Left, .lbl_cust_glb.Top)
            .lbl_cat_glb.Width = .lbl_cat.Width
            .lbl_cat_glb.Height = .lbl_cat.Height

            .dgv_cat.Parent = .tbp_05
            .dgv_cat.Location = New Point(.dgv_cust.Left, .dgv_cust.Top)
            .dgv_cat.Width = .dgv_cust.Width
            .dgv_cat.Height = .dgv_cust.Height
            .dgv_cat_1.Parent = .tbp_05
            .dgv_cat_1.Location = New Point(.dgv_cust_1.Left, .dgv_cust_1.Top)
            .dgv_cat_1.Width = .dgv_cat.Width
            .dgv_cat_1.Height = .dgv_cat.Height
            .dgv_cat_glb.Parent = .tbp_05
            .dgv_cat_glb.Location = New Point(.dgv_cust_glb.Left, .dgv_cust_glb.Top)
            .dgv_cat_glb.Width = .dgv_cat.Width
            .dgv_cat_glb.Height = .dgv_cat.Height

            ' Tab 5 has no width of its own and reuses var_size_1 from tab 4, so tab 4's block
            ' must run first. The values agree because dgv_cat copies dgv_cust's width, which
            ' dgv_lng also copies.
            dsgn.sub_dsgn_dgv_sts_2(.dgv_cat, var_size_1, .dgv_cat_cat, .dgv_cat_total)
            dsgn.sub_dsgn_dgv_sts_2(.dgv_cat_1, var_size_1, .dgv_cat_cat_1, .dgv_cat_total_1)
            dsgn.sub_dsgn_dgv_sts_2(.dgv_cat_glb, var_size_1, .dgv_cat_cat_glb, .dgv_cat_total_glb)
#End Region

        End With

    End Sub

#End Region

#End Region

End Module
