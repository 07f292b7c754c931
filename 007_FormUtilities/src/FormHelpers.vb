Imports Invoicing.Messages
Imports System.Globalization
Imports System.Threading
Imports System.Management

Public Class FormHelpers
    Friend msg As New MessageCatalog

    ''' <summary>
    ''' Clears labels and text boxes on the form and inside its panels. On tab pages it also clears
    ''' the tab titles and buttons. Inside panels on tab pages only text boxes are cleared, and
    ''' controls nested deeper keep their text.
    ''' </summary>
    Public Sub sub_start_frm(ByRef a_frm As Form)
        For Each ctrl As Control In a_frm.Controls
            If TypeOf (ctrl) Is Label Or TypeOf (ctrl) Is TextBox Then
                ctrl.Text = ""
            End If
            If TypeOf (ctrl) Is Panel Then
                For Each ctrl_b As Control In ctrl.Controls
                    If TypeOf (ctrl_b) Is Label Or TypeOf (ctrl_b) Is TextBox Then
                        ctrl_b.Text = ""
                    End If

                Next
            End If
            If TypeOf (ctrl) Is TabControl Then
                For Each tab As TabPage In ctrl.Controls
                    tab.Text = ""
                    For Each ctrl_c As Control In tab.Controls
                        If TypeOf (ctrl_c) Is Label Or TypeOf (ctrl_c) Is TextBox Or TypeOf (ctrl_c) Is Button Then
                            ctrl_c.Text = ""
                        End If
                        If TypeOf (ctrl_c) Is Panel Then
                            For Each ctrl_d As Control In ctrl_c.Controls
                                If TypeOf (ctrl_d) Is TextBox Then
                                    ctrl_d.Text = ""
                                End If
                            Next
                        End If
                    Next
                Next
            End If
        Next
    End Sub

    Public Sub sub_send_mail(ByVal a_address As String, ByVal a_subject As String, ByVal a_lng As String, ByVal a_appli As String)

        'Initialisation des fichiers textes
        msg.sub_msg_init(a_lng)

        ' A missing "@" shows message 051 and stops before the mail client is started.
        If Not a_address.Contains("@") Then
            msg.sub_msg_051(a_appli)
            Exit Sub
        End If


        Try
            'ouvre le client mail par défaut pour l'envoi d'un mail
            ' Mono (a host fault) opens no link by shell execute: the desktop's opener starts the host's mail program.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then Process.Start("xdg-open", Chr(34) & "mailto:" & a_address & "?subject=" & a_subject & Chr(34)) : Exit Sub
            Process.Start("mailto:" & a_address & "?subject=" & a_subject)
        Catch ex As Exception
            msg.sub_msg_050(a_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Attaches the menu to text boxes at the same depths as sub_start_frm; combo boxes get it only
    ''' inside top-level panels.
    ''' </summary>
    Public Sub sub_start_contextmenu(ByRef a_frm As Form, ByVal a_cntm As ContextMenuStrip)
        For Each ctrl As Control In a_frm.Controls
            If TypeOf (ctrl) Is TextBox Then
                ctrl.ContextMenuStrip = a_cntm
            End If
            If TypeOf (ctrl) Is Panel Then
                For Each ctrl_b As Control In ctrl.Controls
                    If TypeOf (ctrl_b) Is TextBox Then
                        ctrl_b.ContextMenuStrip = a_cntm
                    End If
                    If TypeOf (ctrl_b) Is ComboBox Then
                        ctrl_b.ContextMenuStrip = a_cntm
                    End If

                Next
            End If
            If TypeOf (ctrl) Is TabControl Then
                For Each tab As TabPage In ctrl.Controls
                    For Each ctrl_c As Control In tab.Controls
                        If TypeOf (ctrl_c) Is TextBox Then
                            ctrl_c.ContextMenuStrip = a_cntm
                        End If
                        If TypeOf (ctrl_c) Is Panel Then
                            For Each ctrl_d As Control In ctrl_c.Controls
                                If TypeOf (ctrl_d) Is TextBox Then
                                    ctrl_d.ContextMenuStrip = a_cntm
                                End If
                            Next
                        End If
                    Next
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any state other than the listed ones shows the same items as "open", "cancel" and
    ''' "validate".
    ''' </summary>
    Public Sub sub_cntm_cfg(ByVal a_arg As String, ByVal a_cntm_add As ToolStripMenuItem, ByVal a_cntm_modify As ToolStripMenuItem, ByVal a_cntm_delete As ToolStripMenuItem, ByVal a_cntm_cancel As ToolStripMenuItem, ByVal a_cntm_validate As ToolStripMenuItem, ByVal a_cntm_close As ToolStripMenuItem)

        Select Case a_arg
            Case "open"
                a_cntm_add.Visible = False
                a_cntm_modify.Visible = True
                a_cntm_delete.Visible = False
                a_cntm_cancel.Visible = False
                a_cntm_validate.Visible = False
                a_cntm_close.Visible = True
            Case "add"
                a_cntm_add.Visible = True
                a_cntm_modify.Visible = False
                a_cntm_delete.Visible = False
                a_cntm_cancel.Visible = True
                a_cntm_validate.Visible = True
                a_cntm_close.Visible = False
            Case "delete"
                a_cntm_add.Visible = False
                a_cntm_modify.Visible = False
                a_cntm_delete.Visible = True
                a_cntm_cancel.Visible = True
                a_cntm_validate.Visible = True
                a_cntm_close.Visible = False
            Case "modify"
                a_cntm_add.Visible = True
                a_cntm_modify.Visible = False
                a_cntm_delete.Visible = True
                a_cntm_cancel.Visible = True
                a_cntm_validate.Visible = True
                a_cntm_close.Visible = False
            Case "cancel"
                a_cntm_add.Visible = False
                a_cntm_modify.Visible = True
                a_cntm_delete.Visible = False
                a_cntm_cancel.Visible = False
                a_cntm_validate.Visible = False
                a_cntm_close.Visible = True
            Case "validate"
                a_cntm_add.Visible = False
                a_cntm_modify.Visible = True
                a_cntm_delete.Visible = False
                a_cntm_cancel.Visible = False
                a_cntm_validate.Visible = False
                a_cntm_close.Visible = True
            Case "norow"
                a_cntm_add.Visible = True
                a_cntm_modify.Visible = False
                a_cntm_delete.Visible = False
                a_cntm_cancel.Visible = False
                a_cntm_validate.Visible = False
                a_cntm_close.Visible = True
            Case Else
                a_cntm_add.Visible = False
                a_cntm_modify.Visible = True
                a_cntm_delete.Visible = False
                a_cntm_cancel.Visible = False
                a_cntm_validate.Visible = False
                a_cntm_close.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Builds the key as the last 4 characters of the BIOS serial, a dash, the first 2 characters
    ''' of the BIOS version, then "LS". For example, serial "AB12345" with version "XY-1" gives
    ''' "2345-XYLS". With several BIOS entries the last one wins, and with none the result is empty.
    ''' A serial under 4 characters or a version under 2 characters throws, so "error" is returned.
    ''' </summary>
    Public Function f_rgst(ByVal a_appli As String)
        Dim sn_result As String = ""
        Dim searcher As New ManagementObjectSearcher(New SelectQuery("Win32_bios"))
        Dim mo As New ManagementObject()

        Try
            For Each mo In searcher.Get()
                sn_result = _
                    mo("serialnumber").ToString.Substring(mo("serialnumber").ToString.Length - 4) & "-" & _
                    mo("version").ToString.Substring(0, 2) & "LS"
            Next
            Return sn_result
        Catch ex As Exception
            MsgBox("Error: " & Err.Description, MsgBoxStyle.Critical, a_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Returns the stored image path, "exit" when the dialog is cancelled, or "error" after showing
    ''' the message. An existing image with the same name is overwritten.
    ''' </summary>
    Public Function f_copy_img(ByVal a_appli As String, ByVal a_path_appli As String, ByVal a_path_img As String, ByVal a_name As String)

        ' -- Vérification de l'existence du répertoire des images --'
        If Not IO.Directory.Exists(a_path_img) Then
            IO.Directory.CreateDirectory(a_path_img)
        End If

        'Dialog file open rapport file
        Dim dlg_open As New OpenFileDialog
        dlg_open.Title = a_appli
        dlg_open.InitialDirectory = a_path_img
        dlg_open.Filter = "Images|*.gif; *.jpeg; *.jpg; *.bmp; *.png"
        dlg_open.Multiselect = False
        dlg_open.CheckPathExists = True
        ' Only Cancel stops here; every other dialog result goes on to the copy.
        If dlg_open.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            Return "exit"
        End If

        Try
            Dim name_file As String
            Dim path_file_source As String
            Dim path_file_target As String
            Dim ext As String
            name_file = dlg_open.SafeFileName
            ext = IO.Path.GetExtension(name_file)
            ' The stored name keeps the picked extension but takes a_name as its base: picking
            ' "photo.JPG" with a_name "P12" gives "P12.JPG".
            name_file = a_name & ext

            path_file_source = dlg_open.FileName
            path_file_target = a_path_img & "\" & name_file

            ' File.Copy throws when a file is copied onto itself, so picking the already stored
            ' image returns at once. The comparison is an exact string match.
            If path_file_source = path_file_target Then
                Return path_file_target
            End If

            IO.File.Copy(path_file_source, path_file_target, True)
            Return path_file_target

        Catch ex As Exception
            MsgBox("Error: " & Err.Description, MsgBoxStyle.Critical, a_appli)
            Return "error"
        End Try
    End Function
    ''' <summary>
    ''' The URL is passed as the argument to the browser found in the registry. Any failure
    ''' ends in the error box.
    ''' </summary>
    Public Sub sub_open_web(ByVal a_url As String, ByVal a_appli As String)

        Try
            If a_url.Contains("file:///") And a_url.Contains("?") Then
                Dim dft As String
                dft = f_dft_browser()
                Process.Start(dft, a_url)
            Else
                Dim dft As String
                dft = f_dft_browser()
                Process.Start(dft, a_url)
            End If
        Catch ex As Exception
            MsgBox("Error: " & Err.Description, MsgBoxStyle.Critical, a_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a web address or a document as the shell does. Mono (a host fault) opens none by shell execute: the
    ''' desktop's opener starts the host's browser or reader (a path with /), a web address written from "www." on
    ''' handed to it as a web page, as Windows' shell opens it (else "file does not exist").
    ''' </summary>
    Public Sub sub_shell_open(ByVal a_target As String)
        If Type.GetType("Mono.Runtime") Is Nothing Then Process.Start(a_target) : Exit Sub
        If a_target.StartsWith("www.", StringComparison.OrdinalIgnoreCase) Then a_target = "http://" & a_target
        Process.Start("xdg-open", Chr(34) & a_target.Replace("\", "/") & Chr(34))
    End Sub

    ''' <summary>
    ''' Takes the program path from the command of the default HTTP handler, lowercased and with
    ''' quotes removed. Any arguments after ".exe" are cut off, so `"c:\apps\browser.exe" -- "%1"`
    ''' becomes `c:\apps\browser.exe`. If the key is absent, the desktop's opener xdg-open stands for
    ''' the browser.
    ''' </summary>
    Public Function f_dft_browser() As String
        Dim bp As String = String.Empty
        Dim bk As Microsoft.Win32.RegistryKey = Nothing

        Try
            bk = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("HTTP\shell\open\command", False)
            ' Mono on Linux (a host fault) has no such key: the desktop's opener starts the host's browser.
            If bk Is Nothing Then Return "xdg-open"
            bp = bk.GetValue(Nothing).ToString.ToLower.Replace("""", "")
            If Not bp.EndsWith("exe") Then
                bp = bp.Substring(0, bp.LastIndexOf(".exe") + 4)
            End If
        Finally
            If bk IsNot Nothing Then bk.Close()
        End Try
        Return bp
    End Function

    ''' <summary>
    ''' Sets both culture and UI culture of the current thread only, so other threads keep theirs.
    ''' An unknown code sets only the formatting culture to invariant and leaves the UI culture as
    ''' it was.
    ''' </summary>
    Public Function f_culture_info(ByVal a_lng As String)

        Try
            Select Case a_lng
                Case "FR"
                    Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
                    Thread.CurrentThread.CurrentUICulture = New CultureInfo("fr-FR")
                Case "CS"
                    Thread.CurrentThread.CurrentCulture = New CultureInfo("cs-CZ")
                    Thread.CurrentThread.CurrentUICulture = New CultureInfo("cs-CZ")
                Case "EN"
                    Thread.CurrentThread.CurrentCulture = New CultureInfo("en-GB")
                    Thread.CurrentThread.CurrentUICulture = New CultureInfo("en-GB")
                Case "SK"
                    Thread.CurrentThread.CurrentCulture = New CultureInfo("sk-SK")
                    Thread.CurrentThread.CurrentUICulture = New CultureInfo("sk-SK")
                Case "DE"
                    Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                    Thread.CurrentThread.CurrentUICulture = New CultureInfo("de-DE")
                Case Else
                    Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
            End Select
            Return "ok"
        Catch ex As Exception
            Return Err.Description
        End Try
    End Function
    ''' <summary>
    ''' Parses with the current culture and rewrites the text as a short date, keeping only the date
    ''' part; in fr-FR "5/3/2024" becomes "05/03/2024". Unparsable text becomes an empty string,
    ''' both in the return value and in the ByRef argument.
    ''' </summary>
    Public Function f_date_fill(ByRef a_date As String)
        Try
            a_date = DateValue(a_date)
            Dim valid As Date = CDate(a_date)
            a_date = valid.ToShortDateString

            Return a_date

        Catch ex As Exception
            a_date = ""
            Return a_date
        End Try

    End Function

    ''' <summary>
    ''' Blank text counts as valid. Invalid text is cleared and the box takes focus, so callers stop
    ''' on "exit".
    ''' </summary>
    Public Function f_date_check(ByRef a_txtbox As TextBox)
        ' Cette fonction permet de vérifier que les dates sont remplies correctement
        ' Format date : jj/mm/aaaa

        Try
            If Trim(a_txtbox.Text) <> String.Empty Then
                a_txtbox.Text = f_date_fill(a_txtbox.Text)
                If a_txtbox.Text = "" Then
                    a_txtbox.Focus()
                    ' Mono (a host fault): left by a click, the box clicked takes the mouse only once the caller's message is closed, whose button up it never gets: the next click went to it
                    Dim ctl As Control = a_txtbox.FindForm().ActiveControl
                    If ctl IsNot Nothing AndAlso TypeOf ctl.Parent Is ComboBox Then ctl = ctl.Parent ' an editable list's text box hands its button down on to the list, which takes the mouse last
                    If Control.MouseButtons <> MouseButtons.None AndAlso ctl IsNot Nothing Then AddHandler ctl.MouseDown, AddressOf sub_capture_off
                    Return "exit"
                Else
                    Return "ok"
                End If
            End If
            Return "ok"
        Catch ex As Exception
            Return Err.Description
        End Try
    End Function
    ''' <summary>The mouse taken by a control at a button down whose button up went to a message is given back, once.</summary>
    Private Sub sub_capture_off(ByVal sender As Object, ByVal e As MouseEventArgs)
        RemoveHandler CType(sender, Control).MouseDown, AddressOf sub_capture_off
        CType(sender, Control).Capture = False
    End Sub
    ''' <summary>
    ''' Whatever .sdf file the user picks is copied over a_target\BralenixDB.sdf, replacing the current
    ''' database. The a_target folder is not created here, so a missing folder returns the error
    ''' text.
    ''' </summary>
    Public Function f_db_restore(ByVal a_appli As String, ByVal a_path_appli As String, ByVal a_source As String, ByVal a_target As String)
        ' Cette fonction permet de restaurer la base de données

        If Not IO.Directory.Exists(a_source) Then
            a_source = a_path_appli
        End If

        'Dialog file open rapport file
        Dim dlg_open As New OpenFileDialog
        dlg_open.Title = a_appli
        dlg_open.InitialDirectory = a_source
        dlg_open.Filter = "Database |*.sdf"
        dlg_open.Multiselect = False
        dlg_open.CheckPathExists = True
        If dlg_open.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            Return "exit"
        End If

        Try

            Dim name_file As String
            Dim path_file_source As String
            Dim path_file_target As String
            name_file = dlg_open.SafeFileName
            ' The picked file name is discarded so that the restored copy always carries the name
            ' the program opens.
            name_file = "BralenixDB.sdf"
            path_file_source = dlg_open.FileName
            path_file_target = a_target & "\" & name_file

            IO.File.Copy(path_file_source, path_file_target, True)
            Return "ok"

        Catch ex As Exception
            Return Err.Description
        End Try
    End Function

    ''' <summary>
    ''' Copies a_source\BralenixDB.sdf to StockDB-yy-MM-dd.sdf in the folder the user picks. A save on
    ''' 7 March 2024 gives StockDB-24-03-07.sdf, and a second save on the same day overwrites it.
    ''' Returns "exit" on Cancel, "ok" on success, or the error text.
    ''' </summary>
    Public Function f_db_save(ByVal a_appli As String, ByVal a_path_appl As String, ByVal a_source As String, ByVal a_target As String)
        ' Cette fonction permet de sauvegarder la base de données

        Dim path_v As String = a_target

        ' -- Vérification de l'existence du répertoire de sauvegarde --'
        If Not IO.Directory.Exists(a_target) Then
            path_v = a_path_appl
        End If

        'Dialog folder browser
        Dim dlg_fbr As New FolderBrowserDialog
        dlg_fbr.SelectedPath = path_v
        ' A dialog result other than OK or Cancel keeps the starting folder.
        Select Case dlg_fbr.ShowDialog()
            Case DialogResult.OK
                path_v = dlg_fbr.SelectedPath
            Case DialogResult.Cancel
                Return "exit"

        End Select

        Try

            ' -- Vérification de l'existence du répertoire --'
            If Not IO.Directory.Exists(path_v) Then
                IO.Directory.CreateDirectory(path_v)
            End If
            Dim year_v As String
            Dim month_v As String
            Dim day_v As String
            Dim path_src_v As String
            Dim path_tgt_v As String

            ' Recuperation de l'année, du mois et du jour --'
            year_v = Date.Now.ToString("yy")
            month_v = Date.Now.Month.ToString("00")
            day_v = Date.Now.ToString("dd")

            ' Création du path souce et du path target --'
            path_src_v = a_source & "\BralenixDB.sdf"
            path_tgt_v = path_v & "\StockDB-" & year_v & "-" & month_v & "-" & day_v & ".sdf"

            ' ---- Copie du fichier ----- '
            IO.File.Copy(path_src_v, path_tgt_v, True)
            Return "ok"

        Catch ex As Exception
            Return Err.Description
        End Try
    End Function
    ''' <summary>
    ''' Returns the count as a string, or the integer 0 on failure. The count includes the new-row
    ''' placeholder while AllowUserToAddRows is on.
    ''' </summary>
    Public Function f_dgv_rows_nb(ByVal a_dgv As DataGridView)
        ''' Cette fonction retourne le nombre de lignes du DataGridView '''
        Try
            Return a_dgv.Rows.Count.ToString
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Public Function f_dgv_distinct_rows_nb(ByRef a_dt As DataTable, ByVal a_col As String)
        ' Cette fonction retourne le nombre de lignes différentes de la DataTable
        Try
            Dim dt_tmp As DataTable
            ' ToTable(True, ...) counts distinct values as seen through the DefaultView, so any
            ' row filter on it applies.
            dt_tmp = a_dt.DefaultView.ToTable(True, a_col)
            Return dt_tmp.Rows.Count
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' a_count is the row index; an index out of range throws to the caller. BeginEdit(True)
    ''' selects the cell's whole text.
    ''' </summary>
    Public Sub sub_dgv_focus(ByRef a_dgv As DataGridView, ByVal a_col As String, Optional ByVal a_count As Integer = 0)
        ' Cette procédure sélectionne une ligne du DataGridView'''
        a_dgv.ClearSelection()
        a_dgv.CurrentCell = a_dgv.Item(a_col, a_count)
        a_dgv.BeginEdit(True)
    End Sub
    ''' <summary>
    ''' Multiplies two columns of the current row into a_col_sum, for example 3 × 2.5 = 7.5. It only
    ''' acts while the current cell is in one of the two factor columns. CurrentCell is read outside
    ''' the Try, so a grid without a current cell throws to the caller.
    ''' </summary>
    Public Function f_dgv_sum_row(ByRef a_dgv As DataGridView, ByVal a_col_1 As Integer, ByVal a_col_2 As Integer, ByVal a_col_sum As Integer)
        ''' Cette procédure calcule le produit de 2 colonnes selectionnées '''

        Dim sum_v As Double = 0
        Dim row_v As Integer = a_dgv.CurrentCell.RowIndex

        Try

            With a_dgv

                If .CurrentCell.ColumnIndex = a_col_1 Or .CurrentCell.ColumnIndex = a_col_2 Then
                    ' A DBNull factor is written back into the grid as 0, so the row keeps a value
                    ' after the product is computed.
                    If IsDBNull(.Rows(row_v).Cells(a_col_1).Value) Then
                        .Rows(row_v).Cells(a_col_1).Value = 0
                    End If
                    If IsDBNull(.Rows(row_v).Cells(a_col_2).Value) Then
                        .Rows(row_v).Cells(a_col_2).Value = 0
                    End If
                    sum_v = CDbl(.Rows(row_v).Cells(a_col_1).Value) * CDbl(.Rows(row_v).Cells(a_col_2).Value)
                    .Rows(row_v).Cells(a_col_sum).Value = sum_v

                End If
            End With
            Return "ok"
        Catch ex As Exception
            Return Err.Description
        End Try
    End Function
    ''' <summary>
    ''' Mono (a host fault): a grid's combo cell holds the name picked from its list, not the item's
    ''' value. This returns the value (the id) of the item named in the cell or, given a_id, the name
    ''' of the item with that id; Nothing where the list has no such item.
    ''' </summary>
    Public Function f_dgv_cbx(ByVal a_cell As DataGridViewComboBoxCell, Optional ByVal a_id As Object = Nothing) As Object
        For Each itm As Object In a_cell.Items
            If a_id Is Nothing AndAlso itm(a_cell.DisplayMember) & "" = a_cell.Value & "" Then Return itm(a_cell.ValueMember)
            If a_id IsNot Nothing AndAlso itm(a_cell.ValueMember) & "" = a_id & "" Then Return itm(a_cell.DisplayMember)
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the column total formatted as N2 in the current culture, for example 1234.5 becomes
    ''' "1,234.50" in en-GB. A DBNull cell makes CDbl throw, so the error text is returned instead.
    ''' </summary>
    Public Function f_dgv_sum_column(ByRef a_dgv As DataGridView, ByVal a_col_sum As Integer)
        ''' Cette procédure calcule le total du montant des marchandises '''
        Dim sum_v As Double = 0
        Try
            For Each dgr As DataGridViewRow In a_dgv.Rows

                sum_v = sum_v + CDbl(dgr.Cells(a_col_sum).Value)

            Next
            Return (sum_v.ToString("N2"))

        Catch ex As Exception
            Return Err.Description
        End Try
    End Function
    ''' <summary>
    ''' False locks the grid against editing, adding and deleting; True allows all three.
    ''' </summary>
    Public Sub sub_dgv_allow(ByRef a_dgv As DataGridView, ByVal a_type As Boolean)
        ''' Cette procédure vérouille ou modifie le DataGridView '''

        Select Case a_type
            Case False
                a_dgv.ReadOnly = True
                a_dgv.AllowUserToAddRows = False
                a_dgv.AllowUserToDeleteRows = False
            Case True
                a_dgv.ReadOnly = False
                a_dgv.AllowUserToAddRows = True
                a_dgv.AllowUserToDeleteRows = True
        End Select
    End Sub

    ''' <summary>
    ''' Colours a cell only when its value equals the one in the row above. The colour follows the
    ''' parity of that row above: an even index gives a_clr_2, an odd one gives a_clr_1. If rows 0,
    ''' 1 and 2 hold the same value, row 1 gets a_clr_2 and row 2 gets a_clr_1. Row 0, and rows that
    ''' differ from the row above, keep their colour.
    ''' </summary>
    Public Sub sub_cell_clr(ByRef a_dgv As DataGridView, ByVal a_col_name As String, ByVal a_clr_1 As System.Drawing.Color, ByVal a_clr_2 As System.Drawing.Color)
        ''' Cette procedure modifie la couleur du texte d'une cellule en fonction du mois de la date '''
        Dim index_v As Integer
        For Each row As DataGridViewRow In a_dgv.Rows

            If a_dgv.Rows.IndexOf(row) > 0 Then

                index_v = a_dgv.Rows.IndexOf(row)
                index_v = index_v - 1
                If row.Cells(a_col_name).Value = a_dgv.Rows(index_v).Cells(a_col_name).Value Then

                    If index_v Mod 2 = 0 Then
                        row.Cells(a_col_name).Style.ForeColor = a_clr_2
                    Else
                        row.Cells(a_col_name).Style.ForeColor = a_clr_1
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' In "add" only Enabled changes for modify and delete, so they keep the visibility of the
    ''' previous state.
    ''' </summary>
    Public Sub sub_bt_tbl(ByRef a_arg As String, ByRef a_bt_add As Button, ByRef a_bt_modify As Button, ByRef a_bt_delete As Button, ByRef a_bt_close As Button, ByRef a_bt_cancel As Button, ByRef a_bt_validate As Button)
        Select Case a_arg
            Case "open"
                a_bt_add.Visible = False
                a_bt_modify.Visible = True
                a_bt_delete.Visible = False
                a_bt_add.Enabled = True
                a_bt_modify.Enabled = True
                a_bt_delete.Enabled = True
                a_bt_cancel.Visible = False
                a_bt_validate.Visible = False
                a_bt_close.Visible = True
            Case "add"
                a_bt_add.Visible = True
                a_bt_add.Enabled = True
                a_bt_modify.Enabled = False
                a_bt_delete.Enabled = False
                a_bt_cancel.Visible = True
                a_bt_validate.Visible = True
                a_bt_close.Visible = False
            Case "delete"
                a_bt_add.Visible = True
                a_bt_modify.Visible = True
                a_bt_delete.Visible = True
                a_bt_add.Enabled = False
                a_bt_modify.Enabled = False
                a_bt_delete.Enabled = True
                a_bt_cancel.Visible = True
                a_bt_validate.Visible = True
                a_bt_close.Visible = False
            Case "modify"
                a_bt_add.Visible = True
                a_bt_modify.Visible = True
                a_bt_delete.Visible = True
                a_bt_add.Enabled = True
                a_bt_modify.Enabled = False
                a_bt_delete.Enabled = True
                a_bt_cancel.Visible = True
                a_bt_validate.Visible = True
                a_bt_close.Visible = False

            Case "cancel", "validate"
                a_bt_add.Visible = False
                a_bt_modify.Visible = True
                a_bt_delete.Visible = False
                a_bt_add.Enabled = True
                a_bt_modify.Enabled = True
                a_bt_delete.Enabled = True
                a_bt_cancel.Visible = False
                a_bt_validate.Visible = False
                a_bt_close.Visible = True

            Case "norow"
                a_bt_add.Visible = True
                a_bt_modify.Visible = False
                a_bt_delete.Visible = False
                a_bt_add.Enabled = True
                a_bt_modify.Enabled = True
                a_bt_delete.Enabled = True
                a_bt_cancel.Visible = False
                a_bt_validate.Visible = False
                a_bt_close.Visible = True
            Case Else
                a_bt_add.Visible = False
                a_bt_modify.Visible = True
                a_bt_delete.Visible = False
                a_bt_add.Enabled = True
                a_bt_modify.Enabled = True
                a_bt_delete.Enabled = True
                a_bt_cancel.Visible = False
                a_bt_validate.Visible = False
                a_bt_close.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Delete only marks rows that came from the data source; they leave the table on AcceptChanges
    ''' or an adapter update. Errors come back as text, and "ok" is returned otherwise.
    ''' </summary>
    Public Function f_del_rows(ByVal a_tbl As DataTable, ByVal a_row As String, ByVal a_id As Integer)
        Try
            For Each dr As DataRow In a_tbl.Select()
                If dr(a_row) = a_id Then
                    dr.Delete()
                End If
            Next
            Return "ok"
        Catch ex As Exception
            Return Err.Description
        End Try
    End Function
    ''' <summary>
    ''' Shows a 1-based position over the count: position 0 of 12 rows gives "1/12", and an empty
    ''' source with position -1 gives "0/0".
    ''' </summary>
    Public Function f_position(ByRef a_bnds As BindingSource)
        Dim posi As Integer = 0
        Dim result As String = "0"
        posi = a_bnds.Position + 1
        result = posi.ToString & "/" & a_bnds.Count.ToString

        Return result
    End Function

End Class
