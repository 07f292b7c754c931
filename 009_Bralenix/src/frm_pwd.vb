' Password prompt: the load handler puts the stored password, or "0000" when none is saved, into a
' hidden label and sets the attempts label. Each OK click uses up one of three attempts and
' compares the f_pwd_hash result with that label. A match closes the form, first running
' sub_db_clear when gstr_pass_1 asks for it. A miss clears the box, and on the last try starts the
' blinking timer. Running out ends the application.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient

Public Class frm_pwd
    ''' <summary>
    ''' Tries left, counted down before each check: a wrong entry leaves 2, then 1, then 0, which
    ''' exits.
    ''' </summary>
    Dim int_c As Integer = 3
    Dim str_txt As String = ""


    Private Sub frm_pwd_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Resets the request flag so a database clear is never carried into a later opening of
        ' this form.
        gstr_pass_1 = ""
    End Sub
    Private Sub frm_pwd_Load(sender As Object, e As EventArgs) Handles Me.Load

        'show app title
        If My.Settings.st_appli <> "" Then
            lbl_application.Text = My.Settings.st_appli
        Else
            lbl_application.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        lbl_pwd.Text = lng.str_pwd

        If My.Settings.st_pwd = "" Or My.Settings.st_pwd = String.Empty Then
            h_lbl_pwd.Text = "0000"
        Else
            h_lbl_pwd.Text = My.Settings.st_pwd
        End If

        'language zone
        sub_txt_pwd()
        ' Keeps the language text set by sub_txt_pwd, so each update rebuilds the label as base
        ' text plus count instead of appending to it.
        str_txt = lbl_rest.Text
        lbl_rest.Text = str_txt & ": " & int_c.ToString
        lbl_rest.ForeColor = Color.White


        'set the max size of the form
        Me.MaximumSize = New Size(600, 700)

    End Sub
    Private Sub frm_pwd_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Opacity = 100
    End Sub


    Private Sub bt_ok_Click(sender As Object, e As EventArgs) Handles bt_ok.Click

        int_c -= 1
        With Me
            Select Case f_pwd_hash(.txt_pwd.Text, .h_lbl_pwd.Text)

                ' The hidden label holds the stored password, "0000" when none is set: its salted hash
                ' (f_pwd_hash), or, 8 characters or fewer, one kept in clear (the default, or one saved
                ' by an earlier version), which the typed text is compared with as it is.
                Case .h_lbl_pwd.Text

                    'db_clear function
                    If gstr_pass_1 = "db_clear" Then
                        Left = -20000   'to hide the form
                        sub_db_clear(My.Settings.BralenixDBConnectionString)
                    End If


                    Me.Close()

                Case Else

                    ' Both the 2 and 1 branches show the same message, and only 1 adds the warning
                    ' blink.
                    Select Case int_c
                        Case Is > 1
                            msg.sub_msg_030(gstr_appli)
                            .txt_pwd.Clear()
                            .txt_pwd.Select()
                            .lbl_rest.Text = str_txt & ": " & int_c.ToString

                        Case 1
                            msg.sub_msg_030(gstr_appli)
                            .txt_pwd.Clear()
                            .txt_pwd.Select()
                            Timer1.Enabled = True
                            .lbl_rest.Text = str_txt & ": " & int_c.ToString

                        Case 0
                            MsgBox("BYE - BYE !", , gstr_appli)

                            My.Settings.st_counter = My.Settings.st_counter
                            My.Settings.Save()
                            Application.Exit()
                    End Select
            End Select
        End With

    End Sub


    Dim i As Integer
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Counts ticks in a ten-tick cycle: tick 5 turns the label large and red, tick 10 restores
        ' it and restarts the count.
        i = i + 1
        If i = 5 Then
            lbl_rest.Font = New Font("Arial", 10, FontStyle.Bold)
            lbl_rest.ForeColor = Color.Red
        ElseIf i = 10 Then
            lbl_rest.Font = New Font("Arial", 7, FontStyle.Bold)
            lbl_rest.ForeColor = Color.White
            i = 0
        End If

    End Sub


End Class
