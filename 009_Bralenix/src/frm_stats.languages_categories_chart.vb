' Holds the statistics form's grid, filter and chart logic. Language and category grids clear
' their selection on every click and repaint, and a header click copies the chosen column and
' direction onto the DataTable default views and binding sources shared by the related grids, so
' each pair stays in the same order. sub_flt drives a refresh: it reads the chosen year, derives
' the previous year, refills the adapters, sets year filters on the binding sources and rebinds
' the charts, calling sub_chart_year for the yearly pie. sub_adv_values must run before sub_adv,
' which divides the stored totals by the months elapsed.
Partial Public Class frm_stats
    Inherits frm_01_frm


    ''' <summary>
    ''' Applies the clicked column to both language tables and all four language binding sources, so
    ''' the grids built on them share one order. A column with DataPropertyName "nb" sorted
    ''' descending gives the sort string "nb DESC".
    ''' </summary>
    Private Sub dgv_lng_1_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_lng_1.ColumnHeaderMouseClick
        Dim str_clm As String
        str_clm = dgv_lng_1.Columns(e.ColumnIndex).DataPropertyName
        ' Only Descending and Ascending are handled; when the grid reports SortOrder.None, every
        ' existing sort is left as it was.
        If dgv_lng_1.SortOrder = SortOrder.Descending Then
            ds_stats.tbl_sts_lng_s.DefaultView.Sort = str_clm + " DESC"
            ds_stats.tbl_sts_lng_t.DefaultView.Sort = str_clm + " DESC"
            bnds_lng_s_sts.Sort = str_clm + " DESC"
            bnds_lng_s_sts_1.Sort = str_clm + " DESC"
            bnds_lng_t_sts.Sort = str_clm + " DESC"
            bnds_lng_t_sts_1.Sort = str_clm + " DESC"
        ElseIf dgv_lng_1.SortOrder = SortOrder.Ascending Then
            ds_stats.tbl_sts_lng_s.DefaultView.Sort = str_clm + " ASC"
            ds_stats.tbl_sts_lng_t.DefaultView.Sort = str_clm + " ASC"
            bnds_lng_s_sts.Sort = str_clm + " ASC"
            bnds_lng_s_sts_1.Sort = str_clm + " ASC"
            bnds_lng_t_sts.Sort = str_clm + " ASC"
            bnds_lng_t_sts_1.Sort = str_clm + " ASC"
        End If
    End Sub

    ''' <summary>
    ''' Clearing the selection on both Click and Paint keeps a highlighted row from staying visible
    ''' in this read-only view; the same pair is used for every grid below.
    ''' </summary>
    Private Sub dgv_lng_s_glb_Click(sender As Object, e As System.EventArgs) Handles dgv_lng_glb.Click
        dgv_lng_glb.ClearSelection()
    End Sub

    Private Sub dgv_lng_s_glb_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_lng_glb.Paint
        dgv_lng_glb.ClearSelection()
    End Sub
    ''' <summary>
    ''' Does the same as the dgv_lng_1 handler, so sorting from either grid reorders both language
    ''' tables and all four language binding sources.
    ''' </summary>
    Private Sub dgv_lng_glb_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_lng_glb.ColumnHeaderMouseClick
        Dim str_clm As String
        str_clm = dgv_lng_glb.Columns(e.ColumnIndex).DataPropertyName
        If dgv_lng_glb.SortOrder = SortOrder.Descending Then
            ds_stats.tbl_sts_lng_s.DefaultView.Sort = str_clm + " DESC"
            ds_stats.tbl_sts_lng_t.DefaultView.Sort = str_clm + " DESC"
            bnds_lng_s_sts.Sort = str_clm + " DESC"
            bnds_lng_s_sts_1.Sort = str_clm + " DESC"
            bnds_lng_t_sts.Sort = str_clm + " DESC"
            bnds_lng_t_sts_1.Sort = str_clm + " DESC"
        ElseIf dgv_lng_glb.SortOrder = SortOrder.Ascending Then
            ds_stats.tbl_sts_lng_s.DefaultView.Sort = str_clm + " ASC"
            ds_stats.tbl_sts_lng_t.DefaultView.Sort = str_clm + " ASC"
            bnds_lng_s_sts.Sort = str_clm + " ASC"
            bnds_lng_s_sts_1.Sort = str_clm + " ASC"
            bnds_lng_t_sts.Sort = str_clm + " ASC"
            bnds_lng_t_sts_1.Sort = str_clm + " ASC"
        End If
    End Sub

    Private Sub dgv_lng_cmb_Click(sender As Object, e As System.EventArgs) Handles dgv_lng_cmb.Click
        dgv_lng_cmb.ClearSelection()
    End Sub

    Private Sub dgv_lng_cmb_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_lng_cmb.Paint
        dgv_lng_cmb.ClearSelection()
    End Sub
    ''' <summary>
    ''' Combined-language sort: one table view and three binding sources are updated together, so
    ''' dgv_lng_cmb, dgv_lng_cmb_1 and dgv_lng_cmb_glb all show the same order whichever header is
    ''' clicked.
    ''' </summary>
    Private Sub dgv_lng_cmb_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_lng_cmb.ColumnHeaderMouseClick
        Dim str_clm As String
        str_clm = dgv_lng_cmb.Columns(e.ColumnIndex).DataPropertyName
        If dgv_lng_cmb.SortOrder = SortOrder.Descending Then
            ds_stats.tbl_sts_lng_cmb.DefaultView.Sort = str_clm + " DESC"
            bnds_lng_cmb_sts.Sort = str_clm + " DESC"
            bnds_lng_cmb_sts_1.Sort = str_clm + " DESC"
            bnds_lng_cmb_glb_sts.Sort = str_clm + " DESC"
        ElseIf dgv_lng_cmb.SortOrder = SortOrder.Ascending Then
            ds_stats.tbl_sts_lng_cmb.DefaultView.Sort = str_clm + " ASC"
            bnds_lng_cmb_sts.Sort = str_clm + " ASC"
            bnds_lng_cmb_sts_1.Sort = str_clm + " ASC"
            bnds_lng_cmb_glb_sts.Sort = str_clm + " ASC"
        End If
    End Sub

    Private Sub dgv_lng_cmb_1_Click(sender As Object, e As System.EventArgs) Handles dgv_lng_cmb_1.Click
        dgv_lng_cmb_1.ClearSelection()
    End Sub

    Private Sub dgv_lng_cmb_1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_lng_cmb_1.Paint
        dgv_lng_cmb_1.ClearSelection()
    End Sub
    Private Sub dgv_lng_cmb_1_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_lng_cmb_1.ColumnHeaderMouseClick
        Dim str_clm As String
        str_clm = dgv_lng_cmb_1.Columns(e.ColumnIndex).DataPropertyName
        If dgv_lng_cmb_1.SortOrder = SortOrder.Descending Then
            ds_stats.tbl_sts_lng_cmb.DefaultView.Sort = str_clm + " DESC"
            bnds_lng_cmb_sts.Sort = str_clm + " DESC"
            bnds_lng_cmb_sts_1.Sort = str_clm + " DESC"
            bnds_lng_cmb_glb_sts.Sort = str_clm + " DESC"
        ElseIf dgv_lng_cmb_1.SortOrder = SortOrder.Ascending Then
            ds_stats.tbl_sts_lng_cmb.DefaultView.Sort = str_clm + " ASC"
            bnds_lng_cmb_sts.Sort = str_clm + " ASC"
            bnds_lng_cmb_sts_1.Sort = str_clm + " ASC"
            bnds_lng_cmb_glb_sts.Sort = str_clm + " ASC"
        End If
    End Sub
    Private Sub dgv_lng_cmb_glb_Click(sender As Object, e As System.EventArgs) Handles dgv_lng_cmb_glb.Click
        dgv_lng_cmb_glb.ClearSelection()
    End Sub

    Private Sub dgv_lng_cmb_glb_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_lng_cmb_glb.Paint
        dgv_lng_cmb_glb.ClearSelection()
    End Sub
    Private Sub dgv_lng_cmb_glb_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_lng_cmb_glb.ColumnHeaderMouseClick
        Dim str_clm As String
        str_clm = dgv_lng_cmb_glb.Columns(e.ColumnIndex).DataPropertyName
        If dgv_lng_cmb_glb.SortOrder = SortOrder.Descending Then
            ds_stats.tbl_sts_lng_cmb.DefaultView.Sort = str_clm + " DESC"
            bnds_lng_cmb_sts.Sort = str_clm + " DESC"
            bnds_lng_cmb_sts_1.Sort = str_clm + " DESC"
            bnds_lng_cmb_glb_sts.Sort = str_clm + " DESC"
        ElseIf dgv_lng_cmb_glb.SortOrder = SortOrder.Ascending Then
            ds_stats.tbl_sts_lng_cmb.DefaultView.Sort = str_clm + " ASC"
            bnds_lng_cmb_sts.Sort = str_clm + " ASC"
            bnds_lng_cmb_sts_1.Sort = str_clm + " ASC"
            bnds_lng_cmb_glb_sts.Sort = str_clm + " ASC"
        End If
    End Sub

    Private Sub dgv_cat_Click(sender As Object, e As System.EventArgs) Handles dgv_cat.Click
        dgv_cat.ClearSelection()
    End Sub

    Private Sub dgv_cat_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_cat.Paint
        dgv_cat.ClearSelection()
    End Sub
    ''' <summary>
    ''' Category sort covers the table view and both yearly binding sources; dgv_cat_1 below repeats
    ''' it, so either grid reorders both.
    ''' </summary>
    Private Sub dgv_cat_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_cat.ColumnHeaderMouseClick
        Dim str_clm As String
        str_clm = dgv_cat.Columns(e.ColumnIndex).DataPropertyName
        If dgv_cat.SortOrder = SortOrder.Descending Then
            ds_stats.tbl_sts_cat.DefaultView.Sort = str_clm + " DESC"
            bnds_cat_sts.Sort = str_clm + " DESC"
            bnds_cat_sts_1.Sort = str_clm + " DESC"
        ElseIf dgv_cat.SortOrder = SortOrder.Ascending Then
            ds_stats.tbl_sts_cat.DefaultView.Sort = str_clm + " ASC"
            bnds_cat_sts.Sort = str_clm + " ASC"
            bnds_cat_sts_1.Sort = str_clm + " ASC"
        End If
    End Sub

    Private Sub dgv_cat_1_Click(sender As Object, e As System.EventArgs) Handles dgv_cat_1.Click
        dgv_cat_1.ClearSelection()
    End Sub

    Private Sub dgv_cat_1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_cat_1.Paint
        dgv_cat_1.ClearSelection()
    End Sub

    Private Sub dgv_cat_1_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_cat_1.ColumnHeaderMouseClick
        Dim str_clm As String
        str_clm = dgv_cat_1.Columns(e.ColumnIndex).DataPropertyName
        If dgv_cat_1.SortOrder = SortOrder.Descending Then
            ds_stats.tbl_sts_cat.DefaultView.Sort = str_clm + " DESC"
            bnds_cat_sts.Sort = str_clm + " DESC"
            bnds_cat_sts_1.Sort = str_clm + " DESC"
        ElseIf dgv_cat_1.SortOrder = SortOrder.Ascending Then
            ds_stats.tbl_sts_cat.DefaultView.Sort = str_clm + " ASC"
            bnds_cat_sts.Sort = str_clm + " ASC"
            bnds_cat_sts_1.Sort = str_clm + " ASC"
        End If
    End Sub

    Private Sub dgv_cat_glb_Click(sender As Object, e As System.EventArgs) Handles dgv_cat_glb.Click
        dgv_cat_glb.ClearSelection()
    End Sub

    Private Sub dgv_cat_glb_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_cat_glb.Paint
        dgv_cat_glb.ClearSelection()
    End Sub
    ''' <summary>
    ''' The global category grid sorts only its own table's default view and touches no binding
    ''' source, so its order stays independent of the yearly category grids.
    ''' </summary>
    Private Sub dgv_cat_glb_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_cat_glb.ColumnHeaderMouseClick
        Dim str_clm As String
        str_clm = dgv_cat_glb.Columns(e.ColumnIndex).DataPropertyName
        If dgv_cat_glb.SortOrder = SortOrder.Descending Then
            ds_stats.tbl_sts_cat_glb.DefaultView.Sort = str_clm + " DESC"
        ElseIf dgv_cat_glb.SortOrder = SortOrder.Ascending Then
            ds_stats.tbl_sts_cat_glb.DefaultView.Sort = str_clm + " ASC"
        End If
    End Sub

#Region "Form"
    ''' <summary>
    ''' Order of setup: the context menu and shared form settings come first, then the texts for
    ''' this screen, then the data bindings.
    ''' </summary>
    Private Sub sub_start()

        fnc.sub_start_contextmenu(Me, cntm_frm)

        fnc.sub_start_frm(Me)

        m_lng.sub_txt_stats()
        m_bnd.sub_bnd_stats()

    End Sub

    ''' <summary>
    ''' Refreshes every statistic for the year picked in lst_year; the current-year views and the
    ''' previous-year "_1" views are filled side by side.
    ''' </summary>
    Private Sub sub_flt()

        ' With an empty year list there is nothing to filter on, so no adapter runs and no filter
        ' changes.
        If lst_year.Items.Count < 1 Then
            Exit Sub
        End If


        Try

            str_year = lst_year.Text
            ' The previous year is the chosen year minus one, so a selection of N gives N-1. A
            ' non-numeric selection makes CInt throw, and the Catch below shows the message and
            ' skips every later step.
            If str_year <> "" Then
                str_year_1 = CInt(str_year) - 1

            Else
                ' With no year selected, "0" stands in for the previous year so the filters and
                ' labels below still get a value.
                str_year_1 = "0"

            End If
            lbl_ord_year.Text = str_year
            lbl_ord_year_1.Text = str_year_1

            ' Each adapter receives the year as its parameter, so these tables hold only the
            ' chosen year's rows (the "_1" versions hold the previous year).
            adpt_sts_ord_adv.Fill(ds_stats.tbl_sts_ord_adv, str_year)
            adpt_sts_ord_adv_1.Fill(ds_stats.tbl_sts_ord_adv_1, str_year_1)

            adpt_sts_ord_m.Fill(ds_stats.tbl_sts_ord_m, str_year)
            adpt_sts_ord_m_1.Fill(ds_stats.tbl_sts_ord_m_1, str_year_1)
            ' The monthly data is filled a second time into the separate tables dt_sts_m and
            ' dt_sts_m_1.
            adpt_sts_ord_m.Fill(dt_sts_m, str_year)
            adpt_sts_ord_m_1.Fill(dt_sts_m_1, str_year_1)

            ' The quarterly table is filled with no year, and its two binding sources pick out the
            ' two years by filtering on rst_year rather than on ord_year.
            adpt_sts_ord_q.Fill(ds_stats.tbl_sts_ord_q)
            ' The filter compares the year as a quoted string, so the column value must match the
            ' text exactly.
            bnds_ord_q_sts.Filter = "[rst_year] = '" & str_year & "'"
            bnds_ord_q_1_sts.Filter = "[rst_year]= '" & str_year_1 & "'"

            ' Rebinding after the fills makes the monthly chart pick up the new rows.
            chart_m.DataBind()

            ' The filter must be set before sub_chart_year, because that method reads the binding
            ' source's Current row to build the pie.
            bnds_grph_ord_year.Filter = "[ord_year] = '" & str_year & "'"
            chart_year.DataBind()
            sub_chart_year()


            ' An empty filter shows every row, so the global chart never depends on the chosen
            ' year.
            bnds_grph_ord_glb.Filter = ""
            chart_glb.DataBind()

            lbl_cust.Text = str_year
            lbl_cust_1.Text = str_year_1
            bnds_cust_sts.Filter = "[ord_year] = '" & str_year & "'"
            bnds_cust_sts_1.Filter = "[ord_year] = '" & str_year_1 & "'"


            lbl_lng.Text = str_year
            lbl_lng_1.Text = str_year_1

            ' Language and category binding sources get the same year pair, so the "_1" grids
            ' always show the year before the main grids.
            bnds_lng_s_sts.Filter = "[ord_year] = '" & str_year & "'"
            bnds_lng_s_sts_1.Filter = "[ord_year] = '" & str_year_1 & "'"
            bnds_lng_t_sts.Filter = "[ord_year] = '" & str_year & "'"
            bnds_lng_t_sts_1.Filter = "[ord_year] = '" & str_year_1 & "'"

            bnds_lng_cmb_sts.Filter = "[ord_year] = '" & str_year & "'"
            bnds_lng_cmb_sts_1.Filter = "[ord_year] = '" & str_year_1 & "'"

            lbl_cat.Text = str_year
            lbl_cat_1.Text = str_year_1

            bnds_cat_sts.Filter = "[ord_year] = '" & str_year & "'"
            bnds_cat_sts_1.Filter = "[ord_year] = '" & str_year_1 & "'"

        Catch ex As Exception
            ' Any exception, including a failed year conversion or fill, is reported once with
            ' this method's name, and the remaining refresh steps are skipped.
            msg.sub_msg_000("frm_stats / sub_flt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first row of the hidden dgv_ord_adv_h grid into dc_nb, dc_total, dc_cost and
    ''' dc_mrg; sub_adv reads these fields, so this must run first. With no rows the fields keep
    ''' their earlier values.
    ''' </summary>
    Private Sub sub_adv_values()
        If dgv_ord_adv_h.Rows.Count > 0 Then
            dc_nb = dgv_ord_adv_h.Rows(0).Cells("dgv_ord_adv_nb_h").Value
            dc_total = dgv_ord_adv_h.Rows(0).Cells("dgv_ord_adv_total_h").Value
            dc_cost = dgv_ord_adv_h.Rows(0).Cells("dgv_ord_adv_costs_h").Value
            dc_mrg = dgv_ord_adv_h.Rows(0).Cells("dgv_ord_adv_margin_h").Value
        End If

    End Sub
    ''' <summary>
    ''' Shows monthly averages: each yearly total is divided by the number of months counted so far.
    ''' </summary>
    Private Sub sub_adv()

        ' Both grids share one data source, so the averaged values below are written into the same
        ' row set that dgv_ord_adv_h displays.
        dgv_ord_adv.DataSource = dgv_ord_adv_h.DataSource

        Dim int_mtv As Integer
        int_mtv = 0

        ' For the current year, only months up to now count: if the current month is 4 and dc_nb
        ' is 120, the average is 120 / 4 = 30. The Month value goes through ToString and is
        ' converted back to Integer on assignment.
        If str_year = Year(Today).ToString Then
            int_mtv = Month(Today).ToString
        Else
            ' A past year is divided by all 12 months.
            int_mtv = 12
        End If

        ' N1 shows the averaged counts with one decimal, since a division usually leaves a
        ' fraction.
        dgv_ord_adv_nb.DefaultCellStyle.Format = "N1"
        dgv_ord_adv_1_nb.DefaultCellStyle.Format = "N1"

        If dgv_ord_adv.Rows.Count > 0 Then
            dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_nb").Value = (dc_nb) / int_mtv
            dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_total").Value = (dc_total) / int_mtv
            dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_costs").Value = (dc_cost) / int_mtv
            dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_margin").Value = (dc_mrg) / int_mtv


            ' The margin rate is margin / total, so margin 25 on total 100 gives 0.25. A total of
            ' zero or less would make the ratio meaningless, so "n/a" is shown instead.
            If dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_total").Value > 0 Then
                dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_prct").Value = dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_margin").Value / dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_total").Value
                ' A negative rate is replaced by "n/a" rather than shown.
                If dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_prct").Value < 0 Then
                    dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_prct").Value = "n/a"
                End If
            Else
                dgv_ord_adv.Rows(0).Cells("dgv_ord_adv_prct").Value = "n/a"
            End If

        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the yearly pie from the row the binding source currently points at. If the year
    ''' filter leaves no rows, Current is Nothing, the indexing throws, and the Catch reports it.
    ''' </summary>
    Private Sub sub_chart_year()
        Dim ss_1 As System.Windows.Forms.DataVisualization.Charting.Series

        Try

            With chart_year

                ' Removing old series first keeps repeated refreshes from stacking pies; the
                ' series added below is therefore always Series(0).
                .Series.Clear()

                ' Assumes the chart already has a title at index 0; the title text ends with the
                ' selected year.
                .Titles(0).Text = lng.str_margin + " / " + lng.str_costs + " " + lst_year.Text
                .Titles(0).Alignment = ContentAlignment.TopCenter
                .Titles(0).ForeColor = dsgn.clr_lbl_main_bg
                .Titles(0).Font = dsgn.fnt_txt_8_bold
                .DataSource = bnds_grph_ord_year

            End With

            ' Costs is added before margin, so Points(0) is costs and Points(1) is margin; the
            ' colour lines below depend on that order.
            ss_1 = chart_year.Series.Add("Series1")
            With ss_1
                .ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
                .Points.AddXY(lng.str_costs, CType(bnds_grph_ord_year.Current, DataRowView)("rst_costs"))
                .Points.AddXY(lng.str_margin, CType(bnds_grph_ord_year.Current, DataRowView)("rst_margin"))
                .Points(0).Color = dsgn.clr_sts_series_costs
                .Points(1).Color = dsgn.clr_sts_series_margin
                ' Puts a space between each group of three digits in the value labels.
                .LabelFormat = "# ### ##0"

            End With

            With chart_year
                ' These label settings act on Series(0), which is the series just added because
                ' the collection was cleared first.
                .Series(0).IsValueShownAsLabel = True
                .Series(0).LabelForeColor = dsgn.clr_sts_label_fr
                .Series(0).LabelBackColor = dsgn.clr_sts_label_bg
                .Series(0).Font = dsgn.fnt_txt_7_bold
            End With

        Catch ex As Exception
            ' Errors are reported with this method's name and leave the chart as far as it was
            ' built.
            msg.sub_msg_000("frm_stats / sub_chart_year", Err.Description, gstr_appli)

        End Try

    End Sub
#End Region

End Class
