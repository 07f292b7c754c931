' Adds event handlers for the statistics form's order, customer and language grids. After an order
' or customer grid finishes binding, each row's percentage cell is filled with margin divided by
' total, or "n/a". Click and Paint handlers keep every grid free of a visible selection. Column
' header clicks copy the clicked grid's sort direction into the DataTable default views and the
' binding sources held by m_bnd, so grids that share data end up in the same row order. The two
' monthly order grids also scroll together on the mouse wheel, and their CellFormatting handlers
' hide zero values.
Partial Class frm_stats
    Inherits Bralenix.frm_01_frm

    ''' <summary>
    ''' Runs each time dgv_ord_m_1 finishes binding, so the percentage is recomputed after every
    ''' reload or re-sort that rebinds. Each row with a positive total gets margin divided by total,
    ''' as a fraction. For example, margin 25 and total 200 give 0.125. A negative result, which
    ''' comes from a negative margin, becomes "n/a". A total of zero or below also becomes "n/a", so
    ''' division by zero is never reached.
    ''' </summary>
    Private Sub dgv_ord_m_1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_ord_m_1.DataBindingComplete
        ' The row count check skips the loop when the grid is empty.
        If dgv_ord_m_1.Rows.Count > 0 Then
            Dim r As DataGridViewRow
            For Each r In dgv_ord_m_1.Rows
                ' Cell values are Objects compared with a number, which relies on late binding.
                ' The total is converted to a number at run time before the comparison.
                If r.Cells("dgv_ord_m_1_total").Value > 0 Then
                    r.Cells("dgv_ord_m_1_prct").Value = r.Cells("dgv_ord_m_1_margin").Value / r.Cells("dgv_ord_m_1_total").Value
                    ' Only the sign of the result is checked here, so a row with positive margin
                    ' and total keeps its numeric fraction.
                    If r.Cells("dgv_ord_m_1_prct").Value < 0 Then
                        r.Cells("dgv_ord_m_1_prct").Value = "n/a"
                    End If
                Else
                    ' A total of zero or below never reaches the division above.
                    r.Cells("dgv_ord_m_1_prct").Value = "n/a"
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Applies the same margin-over-total rule as the dgv_ord_m_1 handler, using dgv_ord_q's own
    ''' total, margin and prct columns.
    ''' </summary>
    Private Sub dgv_ord_q_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_ord_q.DataBindingComplete
        If dgv_ord_q.Rows.Count > 0 Then
            Dim r As DataGridViewRow
            For Each r In dgv_ord_q.Rows
                If r.Cells("dgv_ord_q_total").Value > 0 Then
                    r.Cells("dgv_ord_q_prct").Value = r.Cells("dgv_ord_q_margin").Value / r.Cells("dgv_ord_q_total").Value
                    If r.Cells("dgv_ord_q_prct").Value < 0 Then
                        r.Cells("dgv_ord_q_prct").Value = "n/a"
                    End If
                Else
                    r.Cells("dgv_ord_q_prct").Value = "n/a"
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Applies the same margin-over-total rule to dgv_ord_q_1, using that grid's own column names.
    ''' </summary>
    Private Sub dgv_ord_q_1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_ord_q_1.DataBindingComplete
        If dgv_ord_q_1.Rows.Count > 0 Then
            Dim r As DataGridViewRow
            For Each r In dgv_ord_q_1.Rows
                If r.Cells("dgv_ord_q_1_total").Value > 0 Then
                    r.Cells("dgv_ord_q_1_prct").Value = r.Cells("dgv_ord_q_1_margin").Value / r.Cells("dgv_ord_q_1_total").Value
                    If r.Cells("dgv_ord_q_1_prct").Value < 0 Then
                        r.Cells("dgv_ord_q_1_prct").Value = "n/a"
                    End If
                Else
                    r.Cells("dgv_ord_q_1_prct").Value = "n/a"
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Applies the same margin-over-total rule to dgv_ord_glb, using that grid's own column names.
    ''' </summary>
    Private Sub dgv_ord_glb_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_ord_glb.DataBindingComplete
        If dgv_ord_glb.Rows.Count > 0 Then
            Dim r As DataGridViewRow
            For Each r In dgv_ord_glb.Rows
                If r.Cells("dgv_ord_glb_total").Value > 0 Then
                    r.Cells("dgv_ord_glb_prct").Value = r.Cells("dgv_ord_glb_margin").Value / r.Cells("dgv_ord_glb_total").Value
                    If r.Cells("dgv_ord_glb_prct").Value < 0 Then
                        r.Cells("dgv_ord_glb_prct").Value = "n/a"
                    End If
                Else
                    r.Cells("dgv_ord_glb_prct").Value = "n/a"
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' Applies the same margin-over-total rule to dgv_cust. Unlike the other handlers, the
    ''' zero-total branch first makes the percentage cell editable before writing "n/a" into it.
    ''' </summary>
    Private Sub dgv_cust_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_cust.DataBindingComplete
        If dgv_cust.Rows.Count > 0 Then
            Dim r As DataGridViewRow
            For Each r In dgv_cust.Rows
                If r.Cells("dgv_cust_total").Value > 0 Then
                    r.Cells("dgv_cust_prct").Value = r.Cells("dgv_cust_margin").Value / r.Cells("dgv_cust_total").Value
                    If r.Cells("dgv_cust_prct").Value < 0 Then
                        r.Cells("dgv_cust_prct").Value = "n/a"
                    End If
                Else
                    ' Clears ReadOnly on this one cell only, and only in the branch where the
                    ' total is zero or below.
                    r.Cells("dgv_cust_prct").ReadOnly = False
                    r.Cells("dgv_cust_prct").Value = "n/a"
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rule to dgv_cust_1, whose column names carry a trailing _1 suffix instead
    ''' of the grid-name prefix.
    ''' </summary>
    Private Sub dgv_cust_1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_cust_1.DataBindingComplete
        If dgv_cust_1.Rows.Count > 0 Then
            Dim r As DataGridViewRow
            For Each r In dgv_cust_1.Rows
                If r.Cells("dgv_cust_total_1").Value > 0 Then
                    r.Cells("dgv_cust_prct_1").Value = r.Cells("dgv_cust_margin_1").Value / r.Cells("dgv_cust_total_1").Value
                    If r.Cells("dgv_cust_prct_1").Value < 0 Then
                        r.Cells("dgv_cust_prct_1").Value = "n/a"
                    End If
                Else
                    r.Cells("dgv_cust_prct_1").Value = "n/a"
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rule to dgv_cust_glb, whose column names carry a trailing _glb suffix.
    ''' </summary>
    Private Sub dgv_cust_glb_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_cust_glb.DataBindingComplete
        If dgv_cust_glb.Rows.Count > 0 Then
            Dim r As DataGridViewRow
            For Each r In dgv_cust_glb.Rows
                If r.Cells("dgv_cust_total_glb").Value > 0 Then
                    r.Cells("dgv_cust_prct_glb").Value = r.Cells("dgv_cust_margin_glb").Value / r.Cells("dgv_cust_total_glb").Value
                    If r.Cells("dgv_cust_prct_glb").Value < 0 Then
                        r.Cells("dgv_cust_prct_glb").Value = "n/a"
                    End If
                Else
                    r.Cells("dgv_cust_prct_glb").Value = "n/a"
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Clears the selection on click, so a clicked row is not left highlighted.
    ''' </summary>
    Private Sub dgv_ord_adv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_ord_adv.Click
        dgv_ord_adv.ClearSelection()
    End Sub
    ''' <summary>
    ''' Clears the selection on every repaint as well. This also removes the default selection the
    ''' grid gets after binding.
    ''' </summary>
    Private Sub dgv_ord_adv_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_ord_adv.Paint
        dgv_ord_adv.ClearSelection()
    End Sub

    Private Sub dgv_ord_adv_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_ord_adv_1.Click
        dgv_ord_adv_1.ClearSelection()
    End Sub
    Private Sub dgv_ord_adv_1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_ord_adv_1.Paint
        dgv_ord_adv_1.ClearSelection()
    End Sub

    Private Sub dgv_ord_m_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_ord_m.Click
        dgv_ord_m.ClearSelection()
    End Sub
    Private Sub dgv_ord_m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_ord_m.Paint
        dgv_ord_m.ClearSelection()
    End Sub
    ''' <summary>
    ''' Scrolls dgv_ord_m and dgv_ord_m_1 together, taking the step from the user's system wheel
    ''' setting. With top row 10 and 3 lines per notch, one notch up moves both grids to row 7, and
    ''' one notch down moves both to row 13. Only a delta of exactly 120 or -120 moves anything. Any
    ''' other delta leaves both grids where they are, because the event has already been marked
    ''' handled.
    ''' </summary>
    Private Sub dgv_ord_m_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_ord_m.MouseWheel
        ' Both grids are positioned from this grid's current top row, not from each grid's own
        ' position.
        Dim currentFirstIndex As Integer = dgv_ord_m.FirstDisplayedScrollingRowIndex
        Dim hme As HandledMouseEventArgs = TryCast(e, HandledMouseEventArgs)
        ' Marking the event handled stops the grid's own wheel scrolling. Otherwise the grid would
        ' move a second time and fall out of step with its partner.
        If hme IsNot Nothing Then hme.Handled = True
        Dim scrollLines As Integer = SystemInformation.MouseWheelScrollLines
        Select Case e.Delta
            Case 120
                ' Math.Max keeps the index from going below zero when the grid is already near the
                ' top.
                dgv_ord_m.FirstDisplayedScrollingRowIndex = Math.Max(0, currentFirstIndex - scrollLines)
                ' The partner grid is also capped at its own last row, because its row count may
                ' differ from this grid's.
                dgv_ord_m_1.FirstDisplayedScrollingRowIndex = Math.Min(dgv_ord_m_1.Rows.Count - 1, Math.Max(0, currentFirstIndex - scrollLines))
            Case -120
                ' Scrolling down is capped at the last row index, so the target never runs past
                ' the end of the grid.
                dgv_ord_m.FirstDisplayedScrollingRowIndex = Math.Min(dgv_ord_m.Rows.Count - 1, currentFirstIndex + scrollLines)
                dgv_ord_m_1.FirstDisplayedScrollingRowIndex = Math.Min(dgv_ord_m_1.Rows.Count - 1, currentFirstIndex + scrollLines)
        End Select
    End Sub
    ''' <summary>
    ''' Mirror of the dgv_ord_m wheel handler, taking the current top row from dgv_ord_m_1 instead.
    ''' </summary>
    Private Sub dgv_ord_m_1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_ord_m_1.MouseWheel
        Dim currentFirstIndex As Integer = dgv_ord_m_1.FirstDisplayedScrollingRowIndex
        Dim hme As HandledMouseEventArgs = TryCast(e, HandledMouseEventArgs)
        If hme IsNot Nothing Then hme.Handled = True
        Dim scrollLines As Integer = SystemInformation.MouseWheelScrollLines
        Select Case e.Delta
            Case 120
                ' The upward target for dgv_ord_m is clamped at both ends, because it is computed
                ' from the other grid's position.
                dgv_ord_m.FirstDisplayedScrollingRowIndex = Math.Min(dgv_ord_m.Rows.Count - 1, Math.Max(0, currentFirstIndex - scrollLines))
                dgv_ord_m_1.FirstDisplayedScrollingRowIndex = Math.Max(0, currentFirstIndex - scrollLines)
            Case -120
                dgv_ord_m.FirstDisplayedScrollingRowIndex = Math.Min(dgv_ord_m.Rows.Count - 1, currentFirstIndex + scrollLines)
                dgv_ord_m_1.FirstDisplayedScrollingRowIndex = Math.Min(dgv_ord_m_1.Rows.Count - 1, currentFirstIndex + scrollLines)
        End Select
    End Sub
    ''' <summary>
    ''' Called by the grid for each cell as it is drawn. A zero in column 1 is shown as a centred
    ''' "0". Zeros in columns 2 to 4 are drawn in the background colour, so they are invisible. The
    ''' loop below then walks every row on every call and blanks column 5 wherever column 1 is zero.
    ''' </summary>
    Private Sub dgv_ord_m_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_ord_m.CellFormatting
        'format 0, percent and margin columns
        If e.ColumnIndex = 1 AndAlso e.Value = 0 Then
            ' Format with "0" turns the numeric zero into the text "0". Assigning e.Value changes
            ' only what is displayed, not the bound data.
            e.Value = Format(e.Value, "0")
            e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End If
        If e.ColumnIndex = 2 AndAlso e.Value = 0 Then
            ' Setting the text colour to the cell's background colour hides the zero while leaving
            ' the value in place.
            e.CellStyle.ForeColor = e.CellStyle.BackColor
        End If
        If e.ColumnIndex = 3 AndAlso e.Value = 0 Then
            e.CellStyle.ForeColor = e.CellStyle.BackColor
        End If
        If e.ColumnIndex = 4 AndAlso e.Value = 0 Then
            e.CellStyle.ForeColor = e.CellStyle.BackColor
        End If
        'find values greater than zero and show the information otherwise hide them
        Dim r As DataGridViewRow
        For Each r In dgv_ord_m.Rows
            ' The cell's text is compared with the number 0 through late binding. A value of 0
            ' therefore matches, and the row's column 5 is emptied.
            If r.Cells(1).Value.ToString = 0 Then
                r.Cells(5).Value = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Applies the same zero-hiding rules as the dgv_ord_m handler, to dgv_ord_m_1's columns 1 to
    ''' 5.
    ''' </summary>
    Private Sub dgv_ord_m_1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_ord_m_1.CellFormatting
        Dim numbers As New DataGridViewCellStyle
        'format 0 and margin columns
        If e.ColumnIndex = 1 AndAlso e.Value = 0 Then
            e.Value = Format(e.Value, "0")
            e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End If
        If e.ColumnIndex = 2 AndAlso e.Value = 0 Then
            e.CellStyle.ForeColor = e.CellStyle.BackColor
        End If
        If e.ColumnIndex = 3 AndAlso e.Value = 0 Then
            e.CellStyle.ForeColor = e.CellStyle.BackColor
        End If
        If e.ColumnIndex = 4 AndAlso e.Value = 0 Then
            e.CellStyle.ForeColor = e.CellStyle.BackColor
        End If
        'find values greater than zero and show the information otherwise hide them
        Dim r As DataGridViewRow
        ' This loop scans dgv_ord_m_1's own rows, so the two grids blank column 5 independently.
        For Each r In dgv_ord_m_1.Rows
            If r.Cells(1).Value.ToString = 0 Then
                r.Cells(5).Value = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds a sort string from the clicked column's DataPropertyName and the grid's current
    ''' SortOrder. For example, a column bound to "amount" that is descending gives "amount DESC".
    ''' The same string goes to the monthly table's default view and to both monthly binding
    ''' sources, so both monthly grids sort identically. When SortOrder is None, nothing changes.
    ''' </summary>
    Private Sub dgv_ord_m_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_ord_m.ColumnHeaderMouseClick
        ' DataPropertyName is the bound field name, which the Sort expressions require. The
        ' column's own Name would not work here.
        Dim columnName As String = dgv_ord_m.Columns(e.ColumnIndex).DataPropertyName
        If dgv_ord_m.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_ord_m.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_ord_m_sts.Sort = columnName & " DESC"
            m_bnd.bnds_ord_m_1_sts.Sort = columnName & " DESC"
        ElseIf dgv_ord_m.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_ord_m.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_ord_m_sts.Sort = columnName & " ASC"
            m_bnd.bnds_ord_m_1_sts.Sort = columnName & " ASC"
        End If
    End Sub

    Private Sub dgv_ord_m_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_ord_m_1.Click
        dgv_ord_m_1.ClearSelection()
    End Sub
    Private Sub dgv_ord_m_1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_ord_m_1.Paint
        dgv_ord_m_1.ClearSelection()
    End Sub
    ''' <summary>
    ''' Mirror of the dgv_ord_m header handler, with identical targets, so a header click on either
    ''' monthly grid reorders both.
    ''' </summary>
    Private Sub dgv_ord_m_1_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_ord_m_1.ColumnHeaderMouseClick
        Dim columnName As String = dgv_ord_m_1.Columns(e.ColumnIndex).DataPropertyName
        If dgv_ord_m_1.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_ord_m.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_ord_m_sts.Sort = columnName & " DESC"
            m_bnd.bnds_ord_m_1_sts.Sort = columnName & " DESC"
        ElseIf dgv_ord_m_1.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_ord_m.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_ord_m_sts.Sort = columnName & " ASC"
            m_bnd.bnds_ord_m_1_sts.Sort = columnName & " ASC"
        End If
    End Sub

    ''' <summary>
    ''' Clears the selection on click, so a clicked row is not left highlighted.
    ''' </summary>
    Private Sub dgv_ord_q_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_ord_q.Click
        dgv_ord_q.ClearSelection()
    End Sub
    Private Sub dgv_ord_q_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_ord_q.Paint
        dgv_ord_q.ClearSelection()
    End Sub
    ''' <summary>
    ''' Same as the monthly header handler, but it targets the quarterly table view and the two
    ''' quarterly binding sources shared with dgv_ord_q_1.
    ''' </summary>
    Private Sub dgv_ord_q_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_ord_q.ColumnHeaderMouseClick
        Dim columnName As String = dgv_ord_q.Columns(e.ColumnIndex).DataPropertyName
        If dgv_ord_q.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_ord_q.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_ord_q_sts.Sort = columnName & " DESC"
            m_bnd.bnds_ord_q_1_sts.Sort = columnName & " DESC"
        ElseIf dgv_ord_q.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_ord_q.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_ord_q_sts.Sort = columnName & " ASC"
            m_bnd.bnds_ord_q_1_sts.Sort = columnName & " ASC"
        End If
    End Sub

    ''' <summary>
    ''' Clears the selection on click, so a clicked row is not left highlighted.
    ''' </summary>
    Private Sub dgv_ord_q_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_ord_q_1.Click
        dgv_ord_q_1.ClearSelection()
    End Sub
    Private Sub dgv_ord_q_1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_ord_q_1.Paint
        dgv_ord_q_1.ClearSelection()
    End Sub
    ''' <summary>
    ''' Mirror of the dgv_ord_q header handler, so a header click on either quarterly grid reorders
    ''' both.
    ''' </summary>
    Private Sub dgv_ord_q_1_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_ord_q_1.ColumnHeaderMouseClick
        Dim columnName As String = dgv_ord_q_1.Columns(e.ColumnIndex).DataPropertyName
        If dgv_ord_q_1.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_ord_q.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_ord_q_sts.Sort = columnName & " DESC"
            m_bnd.bnds_ord_q_1_sts.Sort = columnName & " DESC"
        ElseIf dgv_ord_q_1.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_ord_q.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_ord_q_sts.Sort = columnName & " ASC"
            m_bnd.bnds_ord_q_1_sts.Sort = columnName & " ASC"
        End If
    End Sub

    ''' <summary>
    ''' Clears the selection on click, so a clicked row is not left highlighted.
    ''' </summary>
    Private Sub dgv_ord_glb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_ord_glb.Click
        dgv_ord_glb.ClearSelection()
    End Sub
    Private Sub dgv_ord_glb_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_ord_glb.Paint
        dgv_ord_glb.ClearSelection()
    End Sub
    ''' <summary>
    ''' The global order grid has a single table view and a single binding source to keep in step,
    ''' so only those two are set.
    ''' </summary>
    Private Sub dgv_ord_glb_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_ord_glb.ColumnHeaderMouseClick
        Dim columnName As String = dgv_ord_glb.Columns(e.ColumnIndex).DataPropertyName
        If dgv_ord_glb.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_ord_glb.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_sts_ord_glb.Sort = columnName & " DESC"
        ElseIf dgv_ord_glb.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_ord_glb.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_sts_ord_glb.Sort = columnName & " ASC"
        End If
    End Sub


    ''' <summary>
    ''' Clears the selection on click, so a clicked row is not left highlighted.
    ''' </summary>
    Private Sub dgv_cust_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_cust.Click
        dgv_cust.ClearSelection()
    End Sub
    Private Sub dgv_cust_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_cust.Paint
        dgv_cust.ClearSelection()
    End Sub
    ''' <summary>
    ''' One click here reorders all three customer grids. It sorts both customer table views and all
    ''' three customer binding sources. The clicked column's DataPropertyName must exist in both
    ''' tables, because DataView.Sort rejects unknown column names.
    ''' </summary>
    Private Sub dgv_cust_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_cust.ColumnHeaderMouseClick
        Dim columnName As String = dgv_cust.Columns(e.ColumnIndex).DataPropertyName
        If dgv_cust.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_cust.DefaultView.Sort = columnName & " DESC"
            m_bnd.ds_stats.tbl_sts_cust_glb.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_cust_sts.Sort = columnName & " DESC"
            m_bnd.bnds_cust_sts_1.Sort = columnName & " DESC"
            m_bnd.bnds_sts_cust_glb.Sort = columnName & " DESC"
        ElseIf dgv_cust.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_cust.DefaultView.Sort = columnName & " ASC"
            m_bnd.ds_stats.tbl_sts_cust_glb.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_cust_sts.Sort = columnName & " ASC"
            m_bnd.bnds_cust_sts_1.Sort = columnName & " ASC"
            m_bnd.bnds_sts_cust_glb.Sort = columnName & " ASC"
        End If
    End Sub

    ''' <summary>
    ''' Clears the selection on click, so a clicked row is not left highlighted.
    ''' </summary>
    Private Sub dgv_cust_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_cust_1.Click
        dgv_cust_1.ClearSelection()
    End Sub
    Private Sub dgv_cust_1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_cust_1.Paint
        dgv_cust_1.ClearSelection()
    End Sub
    ''' <summary>
    ''' Identical targets to the dgv_cust header handler, so any of the three customer grids can
    ''' drive the shared order.
    ''' </summary>
    Private Sub dgv_cust_1_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_cust_1.ColumnHeaderMouseClick
        Dim columnName As String = dgv_cust_1.Columns(e.ColumnIndex).DataPropertyName
        If dgv_cust_1.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_cust.DefaultView.Sort = columnName & " DESC"
            m_bnd.ds_stats.tbl_sts_cust_glb.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_cust_sts.Sort = columnName & " DESC"
            m_bnd.bnds_cust_sts_1.Sort = columnName & " DESC"
            m_bnd.bnds_sts_cust_glb.Sort = columnName & " DESC"
        ElseIf dgv_cust_1.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_cust.DefaultView.Sort = columnName & " ASC"
            m_bnd.ds_stats.tbl_sts_cust_glb.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_cust_sts.Sort = columnName & " ASC"
            m_bnd.bnds_cust_sts_1.Sort = columnName & " ASC"
            m_bnd.bnds_sts_cust_glb.Sort = columnName & " ASC"
        End If
    End Sub

    ''' <summary>
    ''' Clears the selection on click, so a clicked row is not left highlighted.
    ''' </summary>
    Private Sub dgv_cust_glb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_cust_glb.Click
        dgv_cust_glb.ClearSelection()
    End Sub
    Private Sub dgv_cust_glb_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_cust_glb.Paint
        dgv_cust_glb.ClearSelection()
    End Sub
    ''' <summary>
    ''' Identical targets to the dgv_cust header handler, starting from dgv_cust_glb's sort
    ''' direction.
    ''' </summary>
    Private Sub dgv_cust_glb_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_cust_glb.ColumnHeaderMouseClick
        Dim columnName As String = dgv_cust_glb.Columns(e.ColumnIndex).DataPropertyName
        If dgv_cust_glb.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_cust.DefaultView.Sort = columnName & " DESC"
            m_bnd.ds_stats.tbl_sts_cust_glb.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_cust_sts.Sort = columnName & " DESC"
            m_bnd.bnds_cust_sts_1.Sort = columnName & " DESC"
            m_bnd.bnds_sts_cust_glb.Sort = columnName & " DESC"
        ElseIf dgv_cust_glb.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_cust.DefaultView.Sort = columnName & " ASC"
            m_bnd.ds_stats.tbl_sts_cust_glb.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_cust_sts.Sort = columnName & " ASC"
            m_bnd.bnds_cust_sts_1.Sort = columnName & " ASC"
            m_bnd.bnds_sts_cust_glb.Sort = columnName & " ASC"
        End If
    End Sub

    ''' <summary>
    ''' The method name says lng_s, but the Handles clause decides which grid it serves, and that
    ''' grid is dgv_lng.
    ''' </summary>
    Private Sub dgv_lng_s_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_lng.Click
        dgv_lng.ClearSelection()
    End Sub
    Private Sub dgv_lng_s_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_lng.Paint
        dgv_lng.ClearSelection()
    End Sub
    ''' <summary>
    ''' Applies one sort string to both language table views and all four language binding sources,
    ''' so every language grid follows the clicked order. The column must exist in both tables.
    ''' </summary>
    Private Sub dgv_lng_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_lng.ColumnHeaderMouseClick
        Dim columnName As String = dgv_lng.Columns(e.ColumnIndex).DataPropertyName
        If dgv_lng.SortOrder = SortOrder.Descending Then
            m_bnd.ds_stats.tbl_sts_lng_s.DefaultView.Sort = columnName & " DESC"
            m_bnd.ds_stats.tbl_sts_lng_t.DefaultView.Sort = columnName & " DESC"
            m_bnd.bnds_lng_s_sts.Sort = columnName & " DESC"
            m_bnd.bnds_lng_s_sts_1.Sort = columnName & " DESC"
            m_bnd.bnds_lng_t_sts.Sort = columnName & " DESC"
            m_bnd.bnds_lng_t_sts_1.Sort = columnName & " DESC"
        ElseIf dgv_lng.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_stats.tbl_sts_lng_s.DefaultView.Sort = columnName & " ASC"
            m_bnd.ds_stats.tbl_sts_lng_t.DefaultView.Sort = columnName & " ASC"
            m_bnd.bnds_lng_s_sts.Sort = columnName & " ASC"
            m_bnd.bnds_lng_s_sts_1.Sort = columnName & " ASC"
            m_bnd.bnds_lng_t_sts.Sort = columnName & " ASC"
            m_bnd.bnds_lng_t_sts_1.Sort = columnName & " ASC"
        End If
    End Sub

    ''' <summary>
    ''' Handles dgv_lng_1 despite the lng_s name. It clears the selection on click, like the other
    ''' grids.
    ''' </summary>
    Private Sub dgv_lng_s_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_lng_1.Click
        dgv_lng_1.ClearSelection()
    End Sub
    ''' <summary>
    ''' Clears the selection on every repaint of dgv_lng_1, so no row stays highlighted.
    ''' </summary>
    Private Sub dgv_lng_s_1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_lng_1.Paint
        dgv_lng_1.ClearSelection()
    End Sub
End Class
