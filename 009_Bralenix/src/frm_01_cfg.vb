Partial Public Class frm_01_cfg
    ' Set while a derived form's CellValidating commits the edit (see there), or a click's or a row's end moves the grid (dgv_list_MouseDown, dgv_list_CellEndEdit): no check then
    Friend bol_commit As Boolean
    ' Set when a derived form's CellValidating refuses a cell as the grid is left (f_refuse)
    Friend bol_refused As Boolean
    ' The record the grid added for its new row, until a key is typed into the grid (f_drv_untyped)
    Private row_untyped As DataRow
    ''' <summary>
    ''' Opacity is zeroed so the window stays invisible while it is sized and styled. Nothing in
    ''' this class raises it again, so a derived form must restore it, for example in Shown, or the
    ''' window never appears.
    ''' </summary>
    Friend Overridable Sub frm_01_cfg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load it completly before showing it
        Opacity = 0
        ContextMenuStrip = cntm_cfg

        'Handle context menu click
        AddHandler cntm_cfg_add.Click, AddressOf Me.bt_add_Click
        ' The menu items call the same overridable handlers as the buttons, so one override covers
        ' both. The sender is then a ToolStripMenuItem, not a Button.
        AddHandler cntm_cfg_modify.Click, AddressOf Me.bt_modify_Click
        AddHandler cntm_cfg_delete.Click, AddressOf Me.bt_delete_Click
        AddHandler cntm_cfg_cancel.Click, AddressOf Me.bt_cancel_Click
        AddHandler cntm_cfg_validate.Click, AddressOf Me.bt_validate_Click
        AddHandler cntm_cfg_close.Click, AddressOf Me.bt_close_Click

        ' Fonts and colours are applied before layout, and texts last. Nothing here reads a text
        ' before sub_txt_cfg sets it.
        sub_fonts_cfg()
        sub_clr_cfg()
        sub_dsgn_cfg()
        sub_txt_cfg()
        Text = m_varsys.gstr_appli


    End Sub

    Friend Overridable Sub frm_01_cfg_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

    End Sub

    ''' <summary>
    ''' This only sees keys pressed inside the grid or other controls because the designer sets
    ''' KeyPreview to True.
    ''' </summary>
    Private Sub frm_01_cfg_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Open help
        If e.KeyCode = System.Windows.Forms.Keys.F1 Then
            ' F1 opens help by clicking the help menu item of frm_01_mdi, so both keys act from
            ' any configuration window.
            frm_01_mdi.HelpMenu_help.PerformClick()
        End If

        If e.KeyCode = System.Windows.Forms.Keys.F5 Then
            m_functions.sub_open_modal(frm_mail)
        End If

    End Sub

    ''' <summary>
    ''' These empty handlers are hooks. The base Handles clause already routes the event to an
    ''' override, so an override that adds its own Handles runs twice per event.
    ''' </summary>
    Friend Overridable Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_add.Click
        ' Mono (a host fault): a row typed into the new row stays pending with no new row under it, so Add went back onto it and
        ' the next text replaced it. It is ended first (m_bnd.sub_dgv_end): the grid is rebuilt with a new row at its end. One left untyped is dropped (f_drop_untyped).
        ' Its own move onto the new row goes unchecked (bol_commit, until the grid has added that row's record: dgv_list_UserAddedRow): adding it, Mono moved over the
        ' last row first and checked it (in French, a row with no French: "Donnée obligatoire !" on each row the grid rebuilt moved over, then the end of the program).
        ' Windows checks the cell left only, as Add is clicked.
        bol_commit = True : BeginInvoke(New MethodInvoker(Sub() bol_commit = False))
        If Not f_drop_untyped() AndAlso dgv_list.DataSource IsNot Nothing AndAlso dgv_list.DataSource.Current IsNot Nothing AndAlso dgv_list.DataSource.Current.IsNew Then m_bnd.sub_dgv_end(dgv_list)
    End Sub
    Friend Overridable Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        ' Mono (a host fault): in add mode its grid would count the record an override cancels as its new row and crash, and
        ' check the rows its refill empties; the grid leaves the mode first, as on validate. An override restores the mode after.
        dgv_list.ReadOnly = True : dgv_list.AllowUserToAddRows = False
    End Sub
    Friend Overridable Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_delete.Click

    End Sub
    Friend Overridable Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_modify.Click

    End Sub
    Friend Overridable Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click
        ' Moving focus off the grid ends any open cell edit, which raises its validation events
        ' before an override saves. An override should call this base first.
        f_drop_untyped()
        dgv_list.AllowUserToAddRows = False ' Mono (a host fault): its grid counts the record typed last as its new row, and the blank-row removal skipped it; the new row goes first, as on validate
        bt_validate.Focus()
    End Sub


    ''' <summary>
    ''' Close does not dispose a form shown with ShowDialog, so Dispose releases it here. Nothing
    ''' may touch the controls after this call.
    ''' </summary>
    Friend Overridable Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        Me.Close()
        Me.Dispose()
    End Sub


    ' Mono (a host fault): the grid of a closed editor stays bound to the program's shared binding source and takes the row
    ' deletions of the next editor opened on it, whose own grid then misses them. It is unbound as the editor closes.
    Private Sub frm_01_cfg_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        dgv_list.DataSource = Nothing
    End Sub

    Friend Overridable Sub pct_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_help.Click

    End Sub

    Friend Overridable Sub dgv_list_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellClick

    End Sub
    Friend Overridable Sub dgv_list_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_list.CellFormatting

    End Sub
    Friend Overridable Sub dgv_list_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_list.EditingControlShowing

    End Sub
    Friend Overridable Sub dgv_list_DataBindingComplete(ByVal sender As System.Object, _
                                            ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_list.DataBindingComplete


    End Sub

    Friend Overridable Sub dgv_list_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellEnter

    End Sub
    Friend Overridable Sub dgv_list_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgv_list.CellBeginEdit

    End Sub
    Friend Overridable Sub dgv_list_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellEndEdit
        ' Mono (a host fault): a row typed into the new row, left by Return or Tab from its last cell shown, stayed pending with no new row below: the next
        ' row typed replaced it, and the text typed after Tab went nowhere. It is ended as in the line grids (m_bnd.sub_dgv_add_end), which goes onto the new
        ' row, if still the record typed (not on Add, whose move onto the new row ends the cell left, nor once saved or cancelled). That move goes unchecked (bol_commit):
        ' Mono checked the row's first cell again, left empty where a click went past it (dgv_list_MouseDown), a false "Mandatory data!" (Windows checks the cell left only).
        Dim drv As DataRowView = If(dgv_list.DataSource Is Nothing, Nothing, dgv_list.DataSource.Current)
        If drv Is Nothing OrElse Not drv.IsNew OrElse e.RowIndex <> dgv_list.DataSource.Position OrElse e.ColumnIndex <> dgv_list.Columns.Cast(Of DataGridViewColumn).Last(Function(c) c.Visible).Index Then Exit Sub
        BeginInvoke(New MethodInvoker(Sub() If dgv_list.DataSource?.Current IsNot Nothing AndAlso dgv_list.DataSource.Current.IsNew AndAlso dgv_list.DataSource.Current.Row Is drv.Row Then bol_commit = True : m_bnd.sub_dgv_add_end(dgv_list) : bol_commit = False))
    End Sub
    Friend Overridable Sub dgv_list_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgv_list.CellValidating
        ' Mono (a host fault): Add or Validate clicked on the record of the grid's new row, untyped (entered by Return or Tab), checked it: a false "Mandatory data!".
        ' Read only meanwhile (until Add's or Validate's mode), the editors' checks let it go; Add and Validate drop it (f_drop_untyped).
        If (ActiveControl Is bt_add OrElse ActiveControl Is bt_validate) AndAlso dgv_list.DataSource?.Current IsNot Nothing AndAlso dgv_list.DataSource.Current.IsNew AndAlso f_drv_untyped(dgv_list.DataSource.Current) Then dgv_list.ReadOnly = True
    End Sub
    Friend Overridable Sub dgv_list_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellValidated

    End Sub

    Friend Overridable Sub dgv_list_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellLeave

    End Sub
    Friend Overridable Sub dgv_list_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellValueChanged

    End Sub
    Friend Overridable Sub dgv_list_CellParsing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles dgv_list.CellParsing

    End Sub
    Friend Overridable Sub dgv_list_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_list.Paint

    End Sub
    Friend Overridable Sub dgv_list_CellValueNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValueEventArgs) Handles dgv_list.CellValueNeeded

    End Sub
    Friend Overridable Sub dgv_list_RowLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.RowLeave


    End Sub
    Friend Overridable Sub dgv_list_RowValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgv_list.RowValidating

    End Sub
    Friend Overridable Sub dgv_list_RowValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.RowValidated

    End Sub
    Friend Overridable Sub dgv_list_CancelRowEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QuestionEventArgs) Handles dgv_list.CancelRowEdit


    End Sub
    Friend Overridable Sub dgv_list_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_list.DefaultValuesNeeded

    End Sub
    ' Mono (a host fault): leaving the grid, a cell refused is saved with its new record all the same, checked again on each row
    ' the grid's rebuild moves over, and the button clicked takes the click. So a cell refused as the grid is left is let go and
    ' the grid's own Validating is refused: the cursor stays in the grid, as it does on Windows. The value for e.Cancel.
    ' Kept in the grid (Return, Tab), Mono ends the record of a cell refused all the same (its EndEdit's EndCurrentEdit): the record of the new row was stored
    ' blank and the grid rebuilt inside the check, which came again on each row it moved over, and the text typed next went into the first row. As on Windows,
    ' that record stays the one typed into (unless bol_keep is False: the caller drops it): its source shows no position to that end until the check is done (posted).
    Friend Function f_refuse(Optional ByVal bol_keep As Boolean = True) As Boolean
        bol_refused = Not (ActiveControl Is dgv_list OrElse dgv_list.Contains(ActiveControl))
        If bol_keep AndAlso Not bol_refused AndAlso dgv_list.DataSource.Current IsNot Nothing AndAlso dgv_list.DataSource.Current.IsNew Then
            Dim cm As CurrencyManager = dgv_list.DataSource.CurrencyManager, int_pos As Integer = cm.Position, fi_pos As Reflection.FieldInfo = GetType(CurrencyManager).GetField("listposition", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            fi_pos.SetValue(cm, -1) : BeginInvoke(New MethodInvoker(Sub() fi_pos.SetValue(cm, int_pos)))
        End If
        Return Not bol_refused
    End Function
    Private Sub dgv_list_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dgv_list.Validating
        e.Cancel = bol_refused : bol_refused = False
    End Sub
    ' A key typed into the grid (KeyPreview): the record of its new row is then kept, even at its columns' defaults (a VAT rate 0 typed).
    Private Sub frm_01_cfg_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If dgv_list.ContainsFocus AndAlso Not Char.IsControl(e.KeyChar) Then row_untyped = Nothing
    End Sub
    ' The record of the grid's new row with nothing typed into it: its columns at their defaults (a VAT rate's 0), no key typed since the grid added it.
    Private Function f_drv_untyped(ByVal drv As DataRowView) As Boolean
        Return drv.Row Is row_untyped AndAlso drv.Row.Table.Columns.Cast(Of DataColumn).All(Function(c) c.ColumnName.StartsWith("id_") OrElse drv(c.ColumnName).Equals(c.DefaultValue))
    End Function
    ' Mono (a host fault): the record of the grid's new row, entered by Return or Tab (or Add) and left untyped, was stored (a VAT rate 0) or ended as Add or
    ' Validate was clicked (the grid left ends it). It is dropped, as Windows adds none: cancelled while pending, the grid out of add mode first, as on Cancel. True once dropped.
    Private Function f_drop_untyped() As Boolean
        Dim drv As DataRowView = If(dgv_list.DataSource Is Nothing, Nothing, dgv_list.DataSource.Current)
        If drv Is Nothing OrElse Not f_drv_untyped(drv) Then Return False
        If drv.IsNew Then dgv_list.AllowUserToAddRows = False : m_bnd.sub_dgv_cancel(dgv_list) Else dgv_list.CurrentCell = Nothing : drv.Row.Delete() : dgv_list.DataSource.ResetBindings(False)
        Return True
    End Function
    ' Mono (a host fault): its grid raises no DefaultValuesNeeded; the row the user adds gets its defaults here.
    Private Sub dgv_list_UserAddedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_list.UserAddedRow
        dgv_list_DefaultValuesNeeded(sender, e)
        row_untyped = If(dgv_list.DataSource?.Current Is Nothing, Nothing, dgv_list.DataSource.Current.Row)
        bol_commit = False ' Add's move is done (bt_add_Click)
    End Sub
    ' Mono (a host fault): a row typed into the new row is ended before a click moves off it, one left blank dropped (m_bnd.sub_dgv_click_end);
    ' ended by Mono's own move, the grid was rebuilt inside it, which crashed in OnCellLeave. One left blank is dropped unchecked (read
    ' only meanwhile, as the editors' cell checks let it go): its "Mandatory data!" came back on each row the grid's rebuild moved over.
    ' One left untyped, with its columns' defaults (a VAT rate's 0), is dropped too, as Windows adds none: it was stored (a 0 typed is kept: f_drv_untyped).
    ' A click on the new row (an empty grid's) edits the cell clicked, not the first (m_bnd.sub_dgv_click_cell): its move, posted, goes unchecked (bol_commit
    ' set meanwhile, posted around it, as the helper posts it twice), as on Windows the click never makes the first cell current: the first's check refused the move ("Mandatory data!").
    Private Sub dgv_list_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_list.MouseDown
        If dgv_list.DataSource IsNot Nothing AndAlso dgv_list.DataSource.Current IsNot Nothing AndAlso dgv_list.DataSource.Current.IsNew Then
            Dim drv As DataRowView = dgv_list.DataSource.Current
            dgv_list.ReadOnly = m_bnd.f_drv_blank(drv)
            m_bnd.sub_dgv_click_end(dgv_list)
            If drv.Row.RowState = DataRowState.Added AndAlso f_drv_untyped(drv) Then dgv_list.CurrentCell = Nothing : drv.Row.Delete() : dgv_list.DataSource.ResetBindings(False)
            dgv_list.ReadOnly = False
        End If
        BeginInvoke(New MethodInvoker(Sub() bol_commit = True)) : m_bnd.sub_dgv_click_cell(dgv_list, e) : BeginInvoke(New MethodInvoker(Sub() BeginInvoke(New MethodInvoker(Sub() bol_commit = False))))
    End Sub
    Friend Overridable Sub dgv_list_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_list.DataError


    End Sub


    Friend Overridable Sub sub_txt_cfg()
        Text = m_varsys.gstr_appli


        lbl_subtitle.Text = ""

        lbl_type.Text = m_varsys.lng.str_type_cfg

        'buttons
        bt_add.Text = m_varsys.lng.str_bt_add
        bt_modify.Text = m_varsys.lng.str_bt_modify
        bt_delete.Text = m_varsys.lng.str_bt_delete
        bt_close.Text = m_varsys.lng.str_bt_close

        bt_cancel.Text = m_varsys.lng.str_bt_cancel
        bt_validate.Text = m_varsys.lng.str_bt_validate

        'context menu
        cntm_cfg_add.Text = m_varsys.lng.str_bt_add
        cntm_cfg_modify.Text = m_varsys.lng.str_bt_modify
        cntm_cfg_delete.Text = m_varsys.lng.str_bt_delete
        cntm_cfg_cancel.Text = m_varsys.lng.str_bt_cancel
        cntm_cfg_validate.Text = m_varsys.lng.str_bt_validate
        cntm_cfg_close.Text = m_varsys.lng.str_bt_close

    End Sub

    ''' <summary>
    ''' All sizes derive from the screen. On a 1920x1080 screen the form sits at (576, 32) and Case
    ''' Else gives 576 x 918.
    ''' </summary>
    Friend Overridable Sub sub_dsgn_cfg()
        'Panel size
        Dim int_bt_emptyheight As Integer


        'height of space between buttons
        int_bt_emptyheight = 100

        'Location
        Location = New Point(m_varsys.dsgn.int_screen_w * 0.3, _
                                  m_varsys.dsgn.int_screen_h * 0.03)

        ' The branch depends on the Name set by the derived form's designer. A renamed form
        ' silently falls into Case Else.
        Select Case Name
            Case "frm_tbl_acc"
                '60% of screen width and 85% of the screen height
                Width = m_varsys.dsgn.int_screen_w * 0.6
                Height = m_varsys.dsgn.int_screen_h * 0.85

            Case "frm_ut_pwd"
                Width = 400
                Height = 600 ' at 500 the foot of pnl_c (its least height, 375, below the grid's top) fell out of the window, and Validate and Close with it

            Case Else
                '30% of screen width and 85% of the screen height
                Width = m_varsys.dsgn.int_screen_w * 0.3
                Height = m_varsys.dsgn.int_screen_h * 0.85


        End Select

        ' These limits are set after Width and Height, so the form is clamped here. All layout
        ' below reads the clamped size.
        MinimumSize = New Size(400, 500)
        MaximumSize = New Size(m_varsys.dsgn.int_cfg_max_w, m_varsys.dsgn.int_cfg_max_h)

        'panel A
        pnl_a.Location = New Point(0, 0)
        pnl_a.Width = Width
        pnl_a.Height = m_varsys.dsgn.int_pnl_a_h

        'panel B
        pnl_b.Location = New Point(0, Me.Height - 85)
        pnl_b.Width = Width
        pnl_b.Height = m_varsys.dsgn.int_pnl_b_h

        lbl_type.Location = New Point(20, 5)
        lbl_type.Width = pnl_b.Width - 40
        lbl_type.Height = pnl_b.Height - 8

        'dgv
        dgv_list.Location = New Point(lbl_type.Left, 120)
        dgv_list.Width = Width * 0.7
        ' With Height 918 the grid is 918 - 120 - 100 = 698 px tall.
        dgv_list.Height = Me.Height - dgv_list.Top - int_bt_emptyheight

        'General design
        'Columns Header
        dgv_list.ColumnHeadersDefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_regular
        'rows
        dgv_list.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_regular
        dgv_list.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_regular
        dgv_list.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_regular
        dgv_list.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_regular
        dgv_list.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_regular
        'ColumnHeader color
        dgv_list.ColumnHeadersDefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_header_fr
        dgv_list.ColumnHeadersDefaultCellStyle.BackColor = m_varsys.dsgn.clr_dgv_header_bg
        'Selected cell color
        dgv_list.DefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
        dgv_list.DefaultCellStyle.SelectionForeColor = m_varsys.dsgn.clr_txt_fr

        'Default color
        dgv_list.RowsDefaultCellStyle.BackColor = m_varsys.dsgn.clr_dgv_row_1
        dgv_list.AlternatingRowsDefaultCellStyle.BackColor = m_varsys.dsgn.clr_dgv_row_2
        dgv_list.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_txt_fr

        'Selected default color
        dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl

        dgv_list.BorderStyle = BorderStyle.None
        dgv_list.CellBorderStyle = DataGridViewCellBorderStyle.SunkenHorizontal
        dgv_list.ColumnHeadersVisible = True
        ' The grid keeps only the five designer columns when data is bound. Bound data must map
        ' onto them.
        dgv_list.AutoGenerateColumns = False

        ' The form Name decides which columns show and how wide they are. Columns hidden here are
        ' never shown again in this class.
        Select Case Name
            Case "frm_tbl_lng", "frm_tbl_cat", "frm_tbl_terms", "frm_tbl_vat_except", "frm_tbl_leg"
                'diplay language in menus or invoicing tabs


                If m_varsys.gstr_lng = "EN" Then
                    dgv_list_col_1.Width = dgv_list_col_1.MinimumWidth ' Windows clamps 0 to it, Mono throws
                    dgv_list_col_2.Width = dgv_list.Width

                    dgv_list_col_1.Visible = False
                    dgv_list_col_3.Visible = False
                    dgv_list_col_4.Visible = False
                    dgv_list_col_id.Visible = False
                Else
                    dgv_list_col_1.Width = dgv_list.Width * 0.5
                    dgv_list_col_2.Width = dgv_list.Width * 0.5

                    dgv_list_col_3.Visible = False
                    dgv_list_col_4.Visible = False
                    dgv_list_col_id.Visible = False
                End If

            Case "frm_tbl_cur", "frm_tbl_vat_rate"


                'width
                dgv_list_col_1.Width = dgv_list.Width * 1

                dgv_list_col_2.Visible = False
                dgv_list_col_3.Visible = False
                dgv_list_col_4.Visible = False
                dgv_list_col_id.Visible = False


            ' The four widths add up to 100% of the grid. With a grid width of 403 they are about
            ' 80, 120, 141 and 60 px.
            Case "frm_tbl_acc"
                'width
                dgv_list_col_1.Width = dgv_list.Width * 0.2
                dgv_list_col_2.Width = dgv_list.Width * 0.3
                dgv_list_col_3.Width = dgv_list.Width * 0.35
                dgv_list_col_4.Width = dgv_list.Width * 0.15
                dgv_list_col_id.Visible = False ' as in the other editors: shown, Tab reached it (its SendKeys skip did not move under Mono), and the next Modify ended the program

            Case Else
                'width
                dgv_list_col_1.Width = dgv_list.Width * 0.2
                dgv_list_col_2.Width = dgv_list.Width * 0.3
                dgv_list_col_3.Width = dgv_list.Width * 0.35
                dgv_list_col_4.Width = dgv_list.Width * 0.15


        End Select

        'headers alignment
        dgv_list_col_1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgv_list_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgv_list_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgv_list_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

        'content alignment
        dgv_list_col_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgv_list_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgv_list_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgv_list_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        'Start headers
        dgv_list_col_1.HeaderText = ""
        dgv_list_col_2.HeaderText = ""
        dgv_list_col_3.HeaderText = ""
        dgv_list_col_4.HeaderText = ""

        'PnlC
        pnl_c.Location = New Point(dgv_list.Left + dgv_list.Width, dgv_list.Top + 10)
        pnl_c.Width = Width - dgv_list.Left - dgv_list.Width
        pnl_c.Height = Me.Height - pnl_c.Top - int_bt_emptyheight
        pnl_c.MinimumSize = New Size(m_varsys.dsgn.int_bt_w, 375)

        'Buttons Parents and location in Panel C BY OBJECT
        bt_add.Parent = pnl_c
        bt_modify.Parent = pnl_c
        bt_delete.Parent = pnl_c
        bt_close.Parent = pnl_c
        bt_validate.Parent = pnl_c
        bt_cancel.Parent = pnl_c

        'buttons size
        m_varsys.dsgn.sub_dsgn_bt_c(bt_add)
        ' Add is centred and starts at 40% of the panel height. Modify and delete follow with a 3%
        ' gap each.
        bt_add.Location = New Point((pnl_c.Width - bt_add.Width) * 0.5, pnl_c.Height * 0.4)

        m_varsys.dsgn.sub_dsgn_bt_c(bt_modify)
        bt_modify.Location = New Point(bt_add.Left, _
                                       bt_add.Top + bt_add.Height + pnl_c.Height * 0.03)
        '--3%

        m_varsys.dsgn.sub_dsgn_bt_c(bt_delete)
        bt_delete.Location = New Point(bt_add.Left, _
                                       bt_modify.Top + bt_modify.Height + pnl_c.Height * 0.03)

        m_varsys.dsgn.sub_dsgn_bt_c(bt_close)
        bt_close.Location = New Point(bt_add.Left, _
                                              pnl_c.Height - bt_close.Height)

        m_varsys.dsgn.sub_dsgn_bt_c(bt_validate)
        ' Validate takes the same spot as close, so when both are visible one covers the other.
        bt_validate.Location = New Point(bt_add.Left, _
                                         bt_close.Top)
        m_varsys.dsgn.sub_dsgn_bt_c(bt_cancel)
        ' Cancel sits 10% of the panel height above close.
        bt_cancel.Location = New Point(bt_add.Left, _
                                       pnl_c.Height - bt_close.Height - pnl_c.Height * 0.1)

        'PnlA object
        lbl_title.Width = pnl_a.Width * 0.5 - 20
        lbl_title.Height = 25
        lbl_title.Location = New Point(pnl_a.Width * 0.5, 20)

        lbl_subtitle.Width = lbl_title.Width
        lbl_subtitle.Height = 20
        lbl_subtitle.Location = New Point(lbl_title.Left, 48)

        'Main label
        lbl_main.Parent = Me
        ' The main label sits just above the grid and has the same width.
        lbl_main.Location = New Point(dgv_list.Left, dgv_list.Top - m_varsys.dsgn.int_lbl_main_h)
        lbl_main.Width = dgv_list.Width
        lbl_main.Height = m_varsys.dsgn.int_lbl_main_h

        'record counter
        lbl_counter.Parent = lbl_main
        lbl_counter.Width = lbl_main.Width
        lbl_counter.Location = New Point(0, 0)
        lbl_counter.Height = lbl_main.Height

        lbl_info.Location = New Point(lbl_main.Left, pnl_a.Height + 5)
        lbl_info.Width = dgv_list.Width

        ' The help icon sits 38 px from the outer right edge.
        pct_help.Location = New Point(Me.Width - 38, pnl_a.Height + 5)

        ' Title, subtitle and grid stay hidden after layout. A derived form must show the grid
        ' once it is filled.
        lbl_title.Visible = False
        lbl_subtitle.Visible = False
        dgv_list.Visible = False
    End Sub

    Friend Overridable Sub sub_fonts_cfg()
        'FONTS
        lbl_title.Font = m_varsys.dsgn.fnt_lbl_title
        lbl_subtitle.Font = m_varsys.dsgn.fnt_lbl_subtitle
        lbl_type.Font = m_varsys.dsgn.fnt_txt_7_reg
        lbl_main.Font = m_varsys.dsgn.fnt_lbl_main
        lbl_main.Text = ""
        lbl_counter.Font = m_varsys.dsgn.fnt_lbl_counter


        lbl_info.Font = m_varsys.dsgn.fnt_txt_7_ital


    End Sub
    Friend Overridable Sub sub_clr_cfg()
        'COLORS
        'background color
        BackColor = m_varsys.dsgn.clr_fond

        'panels
        pnl_a.BackColor = m_varsys.dsgn.clr_pnl_a
        pnl_b.BackColor = m_varsys.dsgn.clr_pnl_b
        pnl_c.BackColor = m_varsys.dsgn.clr_pnl_c

        lbl_title.ForeColor = m_varsys.dsgn.clr_title
        lbl_title.BackColor = m_varsys.dsgn.clr_lbl_bg
        lbl_subtitle.ForeColor = m_varsys.dsgn.clr_subtitle
        lbl_subtitle.BackColor = m_varsys.dsgn.clr_lbl_bg

        lbl_type.ForeColor = m_varsys.dsgn.clr_type
        lbl_type.BackColor = m_varsys.dsgn.clr_lbl_bg
        lbl_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        lbl_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg

        lbl_counter.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        lbl_counter.BackColor = m_varsys.dsgn.clr_lbl_main_bg

        lbl_info.ForeColor = m_varsys.dsgn.clr_lbl
        lbl_info.BackColor = m_varsys.dsgn.clr_lbl_bg

    End Sub


End Class
