Imports System.IO
Imports System.Net

Public Class frm_start_open

    ''' <summary>
    ''' Registration checker whose f_chk_rgst result drives the status branch in the Shown handler.
    ''' </summary>
    Friend rgst As New jrmrgst.rgst


    ''' <summary>
    ''' Runs after the Close call that ends the Shown handler, so the main form appears only once
    ''' every startup stage has finished.
    ''' </summary>
    Private Sub frm_start_open_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frm_01_mdi.WindowState = FormWindowState.Minimized
        Call frm_01_mdi.Show()
    End Sub

    Private Sub frm_start_open_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub frm_start_open_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Controls stay hidden until Shown, so the form is not seen half-filled during Load.
        For Each myctl As Control In Me.Controls
            myctl.Visible = False
        Next

        ' Falls back to the assembly name without its extension when the assembly title is empty.
        If My.Application.Info.Title <> "" Then
            lbl_application.Text = My.Application.Info.Title
        Else
            lbl_application.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        lbl_version.Text = "Version " + Application.ProductVersion.ToString
        lbl_copyright.Text = My.Application.Info.Copyright



        pbar.BackColor = Me.BackColor
        pbar.ForeColor = Color.LightSteelBlue

    End Sub

    Private Sub frm_start_open_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Me.Opacity = 1

        For Each myctl As Control In Me.Controls
            myctl.Visible = True
        Next

        ' Progress steps add up to exactly 100 (5, +15, +20, +10, +10, +10, +10, +10, +10). With
        ' the default Maximum of 100, any extra step would throw ArgumentOutOfRangeException.
        lbl_progress.Text = "Verifying licence..."
        pbar.Value = 5
        ' 21 passes of 20 ms give a pause of about 0.4 s, and DoEvents lets the label and bar
        ' repaint because this handler blocks the UI thread.
        For i As Integer = 0 To 20
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next

        dsgn.sub_fonts_init(gstr_font)

        dsgn.sub_clr_init(My.Settings.st_clr_fond, My.Settings.st_clr_pnl, My.Settings.st_clr_tbp, _
        My.Settings.st_clr_txt_1, My.Settings.st_clr_bt_fr, My.Settings.st_clr_bt_bg)

        dsgn.sub_dsgn_init()

        lng.sub_txt_init(gstr_lng)

        msg.sub_msg_init(gstr_lng)

        pbar.Value = pbar.Value + 15

        ' An empty name and an unset name both fall back to "Bralenix", which then feeds
        ' fnc.f_rgst and the registration check below.
        If gstr_appli = "" Or gstr_appli Is Nothing Then gstr_appli = "Bralenix"

        gstr_year = Year(Now)

        ' The result code sets the status text, the paid flag and gstr_rgst. Any code other than A
        ' to E or 0 is handled as not registered and leaves the paid flag unchanged.
        Dim key As Object = rgst.f_chk_rgst(My.Settings.st_rgst_cust, My.Settings.st_rgst_lcnc, My.Settings.st_rgst_payed, CStr(fnc.f_rgst(gstr_appli)))

        If key = "A" Then
            My.Settings.st_appli_status = "notregistered"
            My.Settings.st_rgst_payed = "0"
            gstr_rgst = "no"
        ElseIf key = "B" Then
            My.Settings.st_appli_status = "registered"
            My.Settings.st_rgst_payed = "1"
            gstr_rgst = "yes"
        ElseIf key = "C" Then
            My.Settings.st_appli_status = "notpayed"
            My.Settings.st_rgst_payed = "0"
            gstr_rgst = "no"
        ElseIf key = "D" Then
            ' For D and E the paid flag comes from wb.f_check_payed: a result above 0 sets 1, and
            ' a result below 1 sets 0.
            If wb.f_check_payed(My.Settings.st_rgst_cust) > 0 Then My.Settings.st_rgst_payed = 1
            If wb.f_check_payed(My.Settings.st_rgst_cust) < 1 Then My.Settings.st_rgst_payed = 0
            My.Settings.st_appli_status = "notactivated"
            gstr_rgst = "no"
        ElseIf key = "E" Then
            If wb.f_check_payed(My.Settings.st_rgst_cust) > 0 Then My.Settings.st_rgst_payed = 1
            If wb.f_check_payed(My.Settings.st_rgst_cust) < 1 Then My.Settings.st_rgst_payed = 0
            My.Settings.st_appli_status = "nolcnc"
            gstr_rgst = "no"
        ElseIf key = "0" Then
            My.Settings.st_appli_status = "free application"
            gstr_rgst = "yes"
        Else
            My.Settings.st_appli_status = "notregistered"
            gstr_rgst = "no"
        End If

        Dim mystr_appli As String = fnc.f_rgst(gstr_appli)
        ' The use report is sent only when wb.f_check_connexion returns True.
        If wb.f_check_connexion = True Then wb.sub_appli_use(mystr_appli)

        ' Saves the registration status chosen above before the slower loading steps.
        My.Settings.Save()

        lbl_progress.Text = "Loading data ..."
        For i As Integer = 0 To 20
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next
        pbar.Value = pbar.Value + 20
        ' Opens the bindings that fill m_bnd.ds, and the currency check below relies on tbl_cur
        ' being filled.
        m_bnd.sub_bnds_open()
        pbar.Value = pbar.Value + 10

        ' An empty currency table gets one row with id 1 and the currency from settings. Update
        ' writes that row to the data source and Fill reloads the table.
        If m_bnd.ds.tbl_cur.Rows.Count = 0 Then
            Dim myrow As DataRow
            Dim myTable As New DataTable
            myTable = m_bnd.ds.tbl_cur
            myrow = myTable.NewRow
            myrow("id_cur") = 1
            myrow("cur") = My.Settings.st_currency
            myTable.Rows.Add(myrow)
            m_bnd.adpt_cur.Update(m_bnd.ds.tbl_cur)
            m_bnd.adpt_cur.Fill(m_bnd.ds.tbl_cur)
        End If

        '==========================================================================================================================

        lbl_progress.Text = "Checking folders ..."

        For i As Integer = 0 To 20
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next
        pbar.Value = pbar.Value + 10

        ' An empty setting means the database path is the application path.
        If My.Settings.st_db_path = "" Then
            gstr_db_path = gstr_path_appl
        Else
            gstr_db_path = My.Settings.st_db_path
        End If


        ' Each subfolder is made beside the executable only if it is missing, so repeated starts
        ' leave existing content in place.
        If Not IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Backup") Then IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Backup")
        If Not IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Rpts") Then IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Rpts")
        If Not IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Hlp") Then IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Hlp")
        If Not IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Img") Then IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Img")

        gstr_path_rpts = My.Application.Info.DirectoryPath & "\Rpts"
        gstr_path_hlp = My.Application.Info.DirectoryPath & "\Hlp"
        gstr_path_img = My.Application.Info.DirectoryPath & "\Img"


        For i As Integer = 0 To 20
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next
        pbar.Value = pbar.Value + 10

        Dim folder As IO.DirectoryInfo
        folder = New IO.DirectoryInfo(gstr_path_img)
        ' The wildcard matches a logo or signature file with any extension.
        Dim fichierlogo() As IO.FileInfo = folder.GetFiles("logo.*")
        Dim fichiersignature() As IO.FileInfo = folder.GetFiles("signature.*")

        ' With no logo file present, the logo setting is forced to "No" and its path is cleared.
        ' With a file present, the stored path is used only when the setting is "Yes". The
        ' signature block below follows the same rule.
        If fichierlogo.Length = 0 Then
            gstr_path_logo = ""

            My.Settings.st_logo = "No"
            My.Settings.st_path_logo = gstr_path_logo

        ElseIf My.Settings.st_logo = "Yes" Then
            gstr_path_logo = My.Settings.st_path_logo
        Else
            gstr_path_logo = ""
        End If

        If fichiersignature.Length = 0 Then
            gstr_path_sgn = ""

            My.Settings.st_sign = "No"
            My.Settings.st_path_sgn = gstr_path_sgn

        ElseIf My.Settings.st_sign = "Yes" Then
            gstr_path_sgn = My.Settings.st_path_sgn
        Else
            gstr_path_sgn = ""
        End If

        '==========================================================================================================================
        pbar.Value = pbar.Value + 10
        lbl_progress.Text = "Preparing displays ..."

        For i As Integer = 0 To 20
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next

        pbar.Value = pbar.Value + 10

        pbar.Value = pbar.Value + 10

        Dim str_fil_vrs As String = gstr_path_appl & "\vrs.txt"

        ' Only the first line of vrs.txt is read as the local version, and a fixed literal is used
        ' when the file is missing.
        If File.Exists(str_fil_vrs) Then
            Dim lei As String
            Using sr As StreamReader = New StreamReader(str_fil_vrs)
                lei = sr.ReadLine()
            End Using
            gstr_version = lei
        Else
            gstr_version = "01/01/2021"
        End If

        '==============================================================================================================
        If wb.f_check_connexion = True Then
            Try


                Dim version_web As String = ""
                Dim url As String = wb.str_link_updt & "/vrs_web.txt"

                Using retour As New WebClient
                    Using mefich As New StreamReader(retour.OpenRead(url))
                        version_web = mefich.ReadLine
                        gstr_version_web = version_web
                    End Using
                End Using
            Catch ex As Exception
                gstr_version_web = gstr_version
            End Try

        Else
            gstr_version_web = gstr_version

        End If

        Me.Close()
    End Sub


    Private Sub frm_start_open_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim pance = Pens.LightBlue
        ' Subtracting one from the width and height keeps the right and bottom edges of the
        ' one-pixel border inside the client area.
        Dim recta As Rectangle = New Rectangle(0, 0, Me.ClientRectangle.Width - 1, Me.ClientRectangle.Height - 1)
        e.Graphics.DrawRectangle(pance, recta)
    End Sub

End Class
