Namespace My

    Partial Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            'install: Upgrade copies the previous version's saved settings over the current ones, so only once per version
            If My.Settings.st_upgrade Then My.Settings.Upgrade() : My.Settings.st_upgrade = False
            ' Mono writes a setting never assigned in this run as an empty value on Save (a host fault):
            ' each setting is assigned to itself once, before any Save, so its default survives.
            For Each p As System.Configuration.SettingsProperty In My.Settings.Properties : My.Settings(p.Name) = My.Settings(p.Name) : Next
            gstr_appli = My.Settings.st_appli
            gstr_font = My.Settings.st_font
            gstr_path_appl = My.Application.Info.DirectoryPath
            If IO.File.Exists(gstr_path_appl & "\FirstStart.txt") Then
                'first start
                'write Language inicial in settings
                My.Settings.st_lng = lng.f_lng_start
                My.Settings.st_counter = 0
                My.Settings.st_rgst_lcnc = ""
                My.Settings.st_rgst_cust = ""
                My.Settings.st_rgst_payed = 0
                My.Settings.st_appli_status = "notregistered"
                My.Settings.Save()
                'save settings
                gstr_rgst = "no"
                'check connection
                gstr_lng = My.Settings.st_lng
                Dim vposs As Boolean = wb.f_check_connexion
                If vposs.ToString = "True" Then
                    wb.sub_appli_inst(1)
                End If
                ' Removing the marker file is what limits this block to the first start; the reset
                ' settings were already saved above.
                IO.File.Delete(gstr_path_appl & "\FirstStart.txt")
                'file is deleted to make this code to be run only once
            Else
                gstr_lng = My.Settings.st_lng
            End If
            ' Set on every start, overriding any saved value; SaveMySettingsOnExit then writes it
            ' back on exit.
            My.Settings.st_print = 20
            'paper size configuration
            Dim vnbr As String = ""
            ' languages
            vnbr = fnc.f_culture_info(gstr_lng)
            Select Case vnbr
                Case "ok"
                ' Any result other than "ok" is passed on as the message text.
                Case Else
                    msg.sub_msg_000("jrmfnc / f_culture_info", vnbr, gstr_appli)
            End Select
            ' ets publicity
            gstr_pub_img = wb.f_pub_img()
            gstr_pub_text = wb.f_pub_txt()
            gstr_pub_link = wb.f_pub_link()
            ' With no image name, the path stays empty instead of being just the folder.
            If gstr_pub_img = "" Then
                gstr_pub_img_path = ""
            Else
                gstr_pub_img_path = wb.str_pub_img_path & gstr_pub_img
            End If
        End Sub

    End Class
End Namespace
