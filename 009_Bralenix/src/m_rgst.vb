''' <summary>
''' Works out the application's registration state, stores it in My.Settings.st_appli_status and
''' sets the shared flag gstr_rgst, which only the registered case sets to "yes". The offline
''' routine compares the saved cust, lcnc and payed settings with an lcnc computed by fnc.f_rgst.
''' The online routine asks wb about the user, lcnc and payment, and refreshes the saved payed flag
''' before choosing a case. Both routines save the settings and show any caught exception in a
''' message box that names the routine.
''' </summary>
Module m_rgst

#Region "check routines"

    Friend Sub sub_rgst_chk_nocnx()

        Dim str_chk As String

        ' module d'enregistrement des variables
        Dim str_rgst_cust As String = My.Settings.st_rgst_cust   ' saved user
        Dim str_rgst_lcnc As String = My.Settings.st_rgst_lcnc   ' saved lcnc
        Dim str_rgst_payed As String = My.Settings.st_rgst_payed ' saved payed

        ' module de calcul des variables
        Dim str_clcl_lcnc As String = fnc.f_rgst(gstr_appli)   ' calculated lcnc
        ' str_clcl_payed n'est calculé que si cnx

        Try

            str_chk = ""

            Dim str_case As String

            ' These tests run one after another with no Else, so a later match overrides an
            ' earlier one. Payed is compared as a number. For example, with cust set, saved lcnc
            ' equal to the calculated one and payed 1, only the B test holds, giving "registered".
            ' With payed 0 instead, C holds and gives "notpayed".
            If str_rgst_cust = String.Empty And str_rgst_lcnc <> str_clcl_lcnc And str_rgst_payed = 0 Then str_chk = "A" ' A la première installation
            If str_rgst_cust <> String.Empty And str_rgst_lcnc = str_clcl_lcnc And str_rgst_payed = 1 Then str_chk = "B" ' installation avec un pc payé
            If str_rgst_cust <> String.Empty And str_rgst_lcnc = str_clcl_lcnc And str_rgst_payed = 0 Then str_chk = "C"
            ' D accepts payed 0 or 1, so it depends only on an empty cust and a matching lcnc. E
            ' likewise depends only on a non-empty cust and a mismatched lcnc.
            If str_rgst_cust = String.Empty And str_rgst_lcnc = str_clcl_lcnc And (str_rgst_payed = 1 Or str_rgst_payed = 0) Then str_chk = "D"
            If str_rgst_cust <> String.Empty And str_rgst_lcnc <> str_clcl_lcnc And (str_rgst_payed = 1 Or str_rgst_payed = 0) Then str_chk = "E"

            str_case = str_chk
            Select Case str_case

                Case "A"

                    My.Settings.st_appli_status = "notregistered"
                    gstr_rgst = "no"

                Case "B"

                    My.Settings.st_appli_status = "registered"
                    gstr_rgst = "yes"

                Case "C"

                    My.Settings.st_appli_status = "notpayed"
                    gstr_rgst = "no"

                Case "D"

                    My.Settings.st_appli_status = "notactivated"
                    gstr_rgst = "no"

                Case "E"

                    My.Settings.st_appli_status = "nolcnc"
                    gstr_rgst = "no"

                ' This is reached when no test matched, for example an empty cust with a
                ' mismatched lcnc and payed 1, or a payed value other than 0 or 1.
                Case Else

                    My.Settings.st_appli_status = "notregistered"
                    gstr_rgst = "no"

            End Select

            ' Saving persists the status for later runs. If an earlier step raises an exception,
            ' this line is skipped.
            My.Settings.Save()

        Catch ex As Exception

            MsgBox("m_rgst - sub_rgst_chk_nocnx : " & ex.Message.ToString)

        End Try

    End Sub

    Friend Sub sub_rgst_chk_cnx()

        Dim int_chk_user As Integer
        Dim int_chk_lcnc As Integer
        Dim int_chk_payed As Integer

        Dim str_rgst_cust As String = My.Settings.st_rgst_cust   ' saved user
        Dim str_clcl_lcnc As String = fnc.f_rgst(gstr_appli)   ' calculated lcnc
        ' These three wb calls, and the payed update below, run before the Try, so their
        ' exceptions are not caught by this routine's handler.
        int_chk_user = wb.f_check_user(str_rgst_cust)
        int_chk_lcnc = wb.f_check_lcnc(str_clcl_lcnc)
        int_chk_payed = wb.f_check_payed(str_rgst_cust)

        ' Any positive payment result stores 1 and anything below 1 stores 0. The offline check
        ' later compares this stored value.
        If int_chk_payed > 0 Then My.Settings.st_rgst_payed = 1
        If int_chk_payed < 1 Then My.Settings.st_rgst_payed = 0

        Try

            If Not IsNumeric(int_chk_user) Then int_chk_user = 0
            If Not IsNumeric(int_chk_lcnc) Then int_chk_lcnc = 0
            If Not IsNumeric(int_chk_payed) Then int_chk_payed = 0

            ' 1 = user exist
            ' 2 = lcnc exist
            ' 4 = payed exist

            Dim str_chk As String = ""

            ' As in the offline check, later matches override earlier ones. Any result above 0
            ' counts as present. The remaining mix (no user, no lcnc, payed above 0) falls to Case
            ' Else.
            If int_chk_user < 1 And int_chk_lcnc < 1 And int_chk_payed < 1 Then str_chk = "A"
            If int_chk_user > 0 And int_chk_lcnc > 0 And int_chk_payed > 0 Then str_chk = "B"
            If int_chk_user > 0 And int_chk_lcnc > 0 And int_chk_payed < 1 Then str_chk = "C"
            If int_chk_user < 1 And int_chk_lcnc > 0 And (int_chk_payed > 0 Or int_chk_payed < 1) Then str_chk = "D"
            If int_chk_user > 0 And int_chk_lcnc < 1 And (int_chk_payed > 0 Or int_chk_payed < 1) Then str_chk = "E"

            Dim str_case As String
            str_case = str_chk
            Select Case str_case

                Case "A"

                    My.Settings.st_appli_status = "notregistered"
                    gstr_rgst = "no"

                Case "B"

                    ' The calculated lcnc is stored only when none is saved yet. This gives the
                    ' offline check a value to compare against later.
                    If My.Settings.st_rgst_lcnc = "" Then My.Settings.st_rgst_lcnc = str_clcl_lcnc
                    My.Settings.st_print = 20
                    My.Settings.st_appli_status = "registered"
                    gstr_rgst = "yes"

                Case "C"

                    My.Settings.st_appli_status = "notpayed"
                    gstr_rgst = "no"

                Case "D"

                    My.Settings.st_appli_status = "notactivated"
                    gstr_rgst = "no"

                Case "E"

                    My.Settings.st_appli_status = "nolcnc"
                    gstr_rgst = "no"

                Case Else

                    My.Settings.st_appli_status = "notregistered"
                    gstr_rgst = "no"

            End Select

            My.Settings.Save()

        Catch ex As Exception

            MsgBox("m_rgst - sub_rgst_chk_cnx : " & ex.Message.ToString)

        End Try

    End Sub

#End Region

End Module
