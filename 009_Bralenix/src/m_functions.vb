''' <summary>
''' Opens screens and dialogs inside the MDI frame frm_01_mdi. It rebuilds the tables that pair each
''' customer's or supplier's phone, fax, mobile and mail rows, empties the database down to a few
''' seeded rows, and copies the database file to backup folders. Every routine works on shared
''' state: the frame, the form dataset ds, the list dataset ds_list with its adapters, the path
''' strings gstr_db_path and gstr_path_appl, and My.Settings. Most routines catch their errors and
''' report them through msg.sub_msg_000 under their own name; sub_open_modal and the first file copy
''' of sub_db_clear do not. sub_exit ties the backups together: it picks the copies from the
''' settings, saves the settings and ends the application.
''' </summary>
Module m_functions
#Region "Sub"

    ''' <summary>
    ''' Makes a_form the one child of the frame. The form is parented and titled first, then the
    ''' previous active child is closed, and only then is the new form shown, so at the close
    ''' ActiveMdiChild is still the old screen.
    ''' </summary>
    Friend Sub sub_open_frm(ByVal a_form As Form)

        Try
            Dim lfrm_open As New Form
            lfrm_open = a_form
            ' Setting MdiParent before Show is what makes the form open inside the frame rather
            ' than as a window of its own.
            lfrm_open.MdiParent = frm_01_mdi
            ' ParentForm is now the frame, so the frame caption is reset to the application name
            ' on every screen change.
            lfrm_open.ParentForm.Text = gstr_appli
            ' With an empty child caption, a maximized child adds no text of its own to the frame
            ' caption.
            lfrm_open.Text = ""
            ' Closes the active child, if there is one.
            If frm_01_mdi.ActiveMdiChild IsNot Nothing Then frm_01_mdi.ActiveMdiChild.Close()
            ' Mono (a host fault): a minimized MDI child is parked off screen and stays there once its Shown
            ' maximizes it, so it opens in its normal state here.
            If Type.GetType("Mono.Runtime") Is Nothing Then lfrm_open.WindowState = FormWindowState.Minimized
            lfrm_open.Show()

        Catch ex As Exception
            ' Failures of parenting, closing or showing all land here, and the start screen is
            ' then opened in place of the failed form through a recursive call.
            msg.sub_msg_000("m_functions / sub_open_frm",
                            Err.Description,
                            gstr_appli)
            If a_form.Name <> "frm_start" Then sub_open_frm(frm_start) ' the start screen failing is not reopened again and again
        End Try

    End Sub

    ''' <summary>
    ''' Shows a_form modally and disposes it. For a list or a card it then reselects the record the
    ''' screen behind had, and last it closes stray children. The caller's instance is disposed on
    ''' return, so each call needs a fresh form.
    ''' </summary>
    Friend Sub sub_open_modal(ByVal a_form As Form)

        Dim lform_modal As New Form
        ' A list or a card filters binding sources the record screens share (lines, costs, addresses, the orders listing):
        ' the screen behind is put back on its record once the last of them is closed.
        Dim lfrm_screen As frm_01_frm = TryCast(frm_01_mdi.ActiveMdiChild, frm_01_frm)
        ' Stays empty unless the test below fills it, and an empty id fails the IsNumeric check
        ' after the dialog, which skips the restore.
        Dim lstr_id As String = ""
        ' Like matches the form name as a pattern, so a name starting with lst_ or ending in _cst
        ' qualifies. Find searches the whole control tree; with no h_lbl_id, ?. yields Nothing and
        ' the restore is skipped the same way.
        If lfrm_screen IsNot Nothing AndAlso (a_form.Name Like "lst_*" OrElse a_form.Name Like "*_cst") Then lstr_id = lfrm_screen.Controls.Find("h_lbl_id", True).FirstOrDefault()?.Text
        lform_modal = a_form
        lform_modal.Opacity = 0
        lform_modal.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        lform_modal.Dispose()
        ' The restore runs only when three things hold: the id is a number, the same screen is
        ' still the active child (no sub_open_frm replaced it during the dialog), and no other
        ' modal form is open. Example: a card opened from the screen opens a list. When the list
        ' closes, the card is still modal and nothing happens; when the card closes, the screen is
        ' restored once.
        If IsNumeric(lstr_id) AndAlso frm_01_mdi.ActiveMdiChild Is lfrm_screen AndAlso Not Application.OpenForms.Cast(Of Form).Any(Function(f) f.Modal) Then
            ' The handlers get Nothing as sender and arguments, so they must not use them. The
            ' year filter runs first so the listing holds its rows again before the old id is
            ' selected in it.
            lfrm_screen.lst_year_SelectedValueChanged(Nothing, Nothing)
            lfrm_screen.lst_listing.SelectedValue = CInt(lstr_id)
            ' The selection handler is called explicitly after the value is set, whether or not
            ' setting the value already raised it.
            lfrm_screen.lst_listing_SelectedIndexChanged(Nothing, Nothing)
        End If
        ' Mono (a host fault): it ignores the Close of a screen while a dialog is shown (sub_open_frm of the language switch, of
        ' the clearing of the database), and the screen stays open behind the one opened; it is closed once the dialog is gone.
        For Each lfrm_child As Form In frm_01_mdi.MdiChildren
            ' MdiChildren returns an array, so closing children inside the loop does not disturb
            ' it. With no active child nothing is closed, and the active child itself is always
            ' kept.
            If frm_01_mdi.ActiveMdiChild IsNot Nothing AndAlso lfrm_child IsNot frm_01_mdi.ActiveMdiChild Then lfrm_child.Close()
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds ds_list.tbl_pmfe_cust or tbl_pmfe_supp from the phone, fax, mobile and mail tables
    ''' of ds, chosen by a_type; any other value does nothing. Each case first empties the table in
    ''' the database, then builds it again in memory, saves it and reloads the list tables. If the
    ''' clearing fails, the routine returns without rebuilding.
    ''' </summary>
    Friend Sub sub_pmfe(ByVal a_type As String)

        Select Case a_type

            Case "cust"

                Try

                    ' Delete only marks the rows. The Update below sends the deletions to the
                    ' database and then drops them from memory, so the lookups further down see
                    ' only rows built in this run.
                    For Each lrow As DataRow In ds_list.tbl_pmfe_cust.Rows
                        lrow.Delete()
                    Next

                    adpt_pmfe_cust.Update(ds_list.tbl_pmfe_cust)

                Catch ex As Exception
                    msg.sub_msg_000("m_functions / sub_db_pmfe - clear table",
                                    Err.Description,
                                    gstr_appli)
                    Return
                End Try

                Try

                    ' Every phone row of a customer opens its own row. A 0 in id_fax,
                    ' id_mobil or id_mail marks a free slot, and the loops below search for
                    ' exactly that 0.
                    For Each lrow_p As ds_frm.tbl_phoneRow In ds.tbl_phone.Rows
                        ' Rows with id_cust 0 belong to no customer and are skipped; the supplier
                        ' case reads the same tables by id_supp. Each phone gets a row of its own,
                        ' with the other three slots free.
                        If lrow_p.id_cust > 0 Then
                            Dim lrow_n As ds_lst.tbl_pmfe_custRow = ds_list.tbl_pmfe_cust.Newtbl_pmfe_custRow
                            lrow_n.id_cust = lrow_p.id_cust
                            lrow_n.id_phone = lrow_p.id_phone
                            lrow_n.id_fax = 0
                            lrow_n.id_mobil = 0
                            lrow_n.id_mail = 0
                            ds_list.tbl_pmfe_cust.Rows.Add(lrow_n)
                        End If
                    Next

                    For Each lrow_f As ds_frm.tbl_faxRow In ds.tbl_fax.Rows
                        If lrow_f.id_cust > 0 Then
                            ' Looks for a row of this customer whose fax slot is still free. The
                            ' first such row takes the fax, and only when none is left is a row
                            ' holding just the fax added. So each customer ends with as many rows
                            ' as the largest of its four counts. Example: customer 7 has 2 phones,
                            ' 1 fax and 3 mails. The phones make rows A and B, the fax fills A,
                            ' two mails fill A and B, and the third mail adds row C with only a
                            ' mail id.
                            Dim larr_item As ds_lst.tbl_pmfe_custRow() = ds_list.tbl_pmfe_cust.Select("id_cust = " & lrow_f.id_cust & " And id_fax = 0", "id_cust")
                            If larr_item.Length > 0 Then
                                larr_item(0).id_fax = lrow_f.id_fax
                            Else
                                Dim lrow_n As ds_lst.tbl_pmfe_custRow = ds_list.tbl_pmfe_cust.Newtbl_pmfe_custRow
                                lrow_n.id_cust = lrow_f.id_cust
                                lrow_n.id_phone = 0
                                lrow_n.id_fax = lrow_f.id_fax
                                lrow_n.id_mobil = 0
                                lrow_n.id_mail = 0
                                ds_list.tbl_pmfe_cust.Rows.Add(lrow_n)
                            End If
                        End If
                    Next

                    For Each lrow_m As ds_frm.tbl_mobilRow In ds.tbl_mobil.Rows
                        If lrow_m.id_cust > 0 Then
                            ' Mobile ids fill free id_mobil slots the same way, across rows
                            ' already made for phones and faxes.
                            Dim larr_item As ds_lst.tbl_pmfe_custRow() = ds_list.tbl_pmfe_cust.Select("id_cust = " & lrow_m.id_cust & " And id_mobil = 0", "id_cust")
                            If larr_item.Length > 0 Then
                                larr_item(0).id_mobil = lrow_m.id_mobil
                            Else
                                Dim lrow_n As ds_lst.tbl_pmfe_custRow = ds_list.tbl_pmfe_cust.Newtbl_pmfe_custRow
                                lrow_n.id_cust = lrow_m.id_cust
                                lrow_n.id_phone = 0
                                lrow_n.id_fax = 0
                                lrow_n.id_mobil = lrow_m.id_mobil
                                lrow_n.id_mail = 0
                                ds_list.tbl_pmfe_cust.Rows.Add(lrow_n)
                            End If
                        End If
                    Next

                    For Each lrow_m As ds_frm.tbl_mailRow In ds.tbl_mail.Rows
                        If lrow_m.id_cust > 0 Then
                            ' Mail ids fill the last free slots, so a row first made for a fax or
                            ' a mobile can also take a mail.
                            Dim larr_item As ds_lst.tbl_pmfe_custRow() = ds_list.tbl_pmfe_cust.Select("id_cust = " & lrow_m.id_cust & " And id_mail = 0", "id_cust")
                            If larr_item.Length > 0 Then
                                larr_item(0).id_mail = lrow_m.id_mail
                            Else
                                Dim lrow_n As ds_lst.tbl_pmfe_custRow = ds_list.tbl_pmfe_cust.Newtbl_pmfe_custRow
                                lrow_n.id_cust = lrow_m.id_cust
                                lrow_n.id_phone = 0
                                lrow_n.id_fax = 0
                                lrow_n.id_mobil = 0
                                lrow_n.id_mail = lrow_m.id_mail
                                ds_list.tbl_pmfe_cust.Rows.Add(lrow_n)
                            End If
                        End If
                    Next

                    ' Update inserts all the built rows, and Fill then reloads the table from the
                    ' database. The customer list is filled after that, so it is read only once
                    ' the new rows are saved.
                    adpt_pmfe_cust.Update(ds_list.tbl_pmfe_cust)
                    adpt_pmfe_cust.Fill(ds_list.tbl_pmfe_cust)
                    adpt_cust_lst.Fill(ds_list.tbl_cust_lst)

                Catch ex As Exception
                    msg.sub_msg_000("m_functions / sub_db_pmfe - populate pmfe cust",
                                    Err.Description,
                                    gstr_appli)
                    ' A failure while building or saving returns with the table already emptied in
                    ' the database by the first step.
                    Return
                End Try

            ' Same steps as the customer case, keyed on id_supp and filling tbl_pmfe_supp and
            ' tbl_supp_lst.
            Case "supp"

                Try

                    For Each lrow As DataRow In ds_list.tbl_pmfe_supp.Rows
                        lrow.Delete()
                    Next

                    adpt_pmfe_supp.Update(ds_list.tbl_pmfe_supp)

                Catch ex As Exception
                    msg.sub_msg_000("m_functions / sub_db_pmfe - clear table",
                                    Err.Description,
                                    gstr_appli)
                    Return
                End Try

                Try

                    For Each lrow_p As ds_frm.tbl_phoneRow In ds.tbl_phone.Rows
                        ' Only rows with a supplier id are used, and each supplier phone opens its
                        ' own row, as for customers.
                        If lrow_p.id_supp > 0 Then
                            Dim lrow_n As ds_lst.tbl_pmfe_suppRow = ds_list.tbl_pmfe_supp.Newtbl_pmfe_suppRow
                            lrow_n.id_supp = lrow_p.id_supp
                            lrow_n.id_phone = lrow_p.id_phone
                            lrow_n.id_fax = 0
                            lrow_n.id_mobil = 0
                            lrow_n.id_mail = 0
                            ds_list.tbl_pmfe_supp.Rows.Add(lrow_n)
                        End If
                    Next

                    For Each lrow_f As ds_frm.tbl_faxRow In ds.tbl_fax.Rows
                        If lrow_f.id_supp > 0 Then
                            Dim larr_item As ds_lst.tbl_pmfe_suppRow() = ds_list.tbl_pmfe_supp.Select("id_supp = " & lrow_f.id_supp & " And id_fax = 0", "id_supp")
                            If larr_item.Length > 0 Then
                                larr_item(0).id_fax = lrow_f.id_fax
                            Else
                                Dim lrow_n As ds_lst.tbl_pmfe_suppRow = ds_list.tbl_pmfe_supp.Newtbl_pmfe_suppRow
                                lrow_n.id_supp = lrow_f.id_supp
                                lrow_n.id_phone = 0
                                lrow_n.id_fax = lrow_f.id_fax
                                lrow_n.id_mobil = 0
                                lrow_n.id_mail = 0
                                ds_list.tbl_pmfe_supp.Rows.Add(lrow_n)
                            End If
                        End If
                    Next

                    For Each lrow_m As ds_frm.tbl_mobilRow In ds.tbl_mobil.Rows
                        If lrow_m.id_supp > 0 Then
                            Dim larr_item As ds_lst.tbl_pmfe_suppRow() = ds_list.tbl_pmfe_supp.Select("id_supp = " & lrow_m.id_supp & " And id_mobil = 0", "id_supp")
                            If larr_item.Length > 0 Then
                                larr_item(0).id_mobil = lrow_m.id_mobil
                            Else
                                Dim lrow_n As ds_lst.tbl_pmfe_suppRow = ds_list.tbl_pmfe_supp.Newtbl_pmfe_suppRow
                                lrow_n.id_supp = lrow_m.id_supp
                                lrow_n.id_phone = 0
                                lrow_n.id_fax = 0
                                lrow_n.id_mobil = lrow_m.id_mobil
                                lrow_n.id_mail = 0
                                ds_list.tbl_pmfe_supp.Rows.Add(lrow_n)
                            End If
                        End If
                    Next

                    For Each lrow_m As ds_frm.tbl_mailRow In ds.tbl_mail.Rows
                        If lrow_m.id_supp > 0 Then
                            Dim larr_item As ds_lst.tbl_pmfe_suppRow() = ds_list.tbl_pmfe_supp.Select("id_supp = " & lrow_m.id_supp & " And id_mail = 0", "id_supp")
                            If larr_item.Length > 0 Then
                                larr_item(0).id_mail = lrow_m.id_mail
                            Else
                                Dim lrow_n As ds_lst.tbl_pmfe_suppRow = ds_list.tbl_pmfe_supp.Newtbl_pmfe_suppRow
                                lrow_n.id_supp = lrow_m.id_supp
                                lrow_n.id_phone = 0
                                lrow_n.id_fax = 0
                                lrow_n.id_mobil = 0
                                lrow_n.id_mail = lrow_m.id_mail
                                ds_list.tbl_pmfe_supp.Rows.Add(lrow_n)
                            End If
                        End If
                    Next

                    adpt_pmfe_supp.Update(ds_list.tbl_pmfe_supp)
                    adpt_pmfe_supp.Fill(ds_list.tbl_pmfe_supp)
                    adpt_supp_lst.Fill(ds_list.tbl_supp_lst)

                Catch ex As Exception
                    msg.sub_msg_000("m_functions / sub_db_pmfe - populate pmfe supp",
                                    Err.Description,
                                    gstr_appli)
                    Return
                End Try


        End Select


    End Sub

    ''' <summary>
    ''' Empties every table listed below and seeds one default row in four of them, over the
    ''' connection string a_connect. The file copy comes first, the in-memory dataset is cleared
    ''' next, and the start screen is opened only after the database work.
    ''' </summary>
    Sub sub_db_clear(ByVal a_connect As String)

        Dim lpath_ori As String = gstr_db_path & "\BralenixDB.sdf"
        ' The same backup file name the save routines use in the application folder.
        Dim lpath_dest As String = gstr_path_appl & "\BralenixDB-Backup.sdf"
        ' Overwrites any earlier backup in the application folder. The copy is outside the Try
        ' blocks, so if it fails the exception goes to the caller before anything is deleted.
        IO.File.Copy(lpath_ori, lpath_dest, True)

        ' Clears every table of the shared form dataset in memory; the database rows are removed
        ' only by the commands below.
        ds.Clear()

        Dim cmd_sql As New SqlServerCe.SqlCeCommand
        Dim conn_sql As New SqlServerCe.SqlCeConnection(a_connect)
        cmd_sql.Connection = conn_sql

        Try
            conn_sql.Open()
        Catch ex As Exception
            msg.sub_msg_000("m_functions / sub_db_clear - connexion",
                               Err.Description,
                               gstr_appli)
            ' conn_sql was created with New, so this test holds and a failed open always ends the
            ' routine here.
            If conn_sql IsNot Nothing Then
                conn_sql.Close()
                Return
            End If
        End Try

        Try
            Dim lstr_cmd As String
            ' One command object is reused, its text replaced before each DELETE. The statements
            ' run one by one without a transaction, so a failure stops at that table with the
            ' tables before it already empty, while the copy made at the start still holds the
            ' data.
            lstr_cmd = "DELETE FROM tbl_acc"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_addr"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_appli_leg"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_bnk"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_cat"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_cont"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_cur"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_cust"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_dtl"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_dtl_cst"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_est"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_faddr"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_fax"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_inv"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_leg"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_lng"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_mail"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_mobil"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_ord"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_phone"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_pmfe_cust"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_pmfe_supp"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_prch"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_prs"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_srv"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_supp"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_terms"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_vat"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "DELETE FROM tbl_vat_except"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()

            ' After the deletes, four tables get a single starting row: a category and a language
            ' named in five language columns, the currency EUR and a VAT rate of 0.
            lstr_cmd = "INSERT INTO tbl_cat (cat_en, cat_fr, cat_cs, cat_sk, cat_de) VALUES('TRANSLATION', 'TRADUCTION', 'PŘEKLAD', 'PREKLAD', 'ÜBERSETZUNG')"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "INSERT INTO tbl_cur (cur) VALUES('EUR')"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "INSERT INTO tbl_lng (lng_en, lng_fr, lng_cs, lng_sk, lng_de) VALUES('ENGLISH', 'ANGLAIS', 'ANGLIČTINA', 'ANGLIČTINA', 'ENGLISCH')"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()
            lstr_cmd = "INSERT INTO tbl_vat (vat) VALUES('0')"
            cmd_sql.CommandText = lstr_cmd
            cmd_sql.ExecuteNonQuery()

            ' The connection is closed and released before the message and the screen change.
            conn_sql.Close()
            conn_sql = Nothing

            msg.sub_msg_103(gstr_appli)

            ' The start screen is opened only when another screen is showing, so an open start
            ' screen is not replaced.
            If frm_01_mdi.ActiveMdiChild.Name <> "frm_start" Then
                sub_open_frm(frm_start)
            End If

            ' sub_bnds_open runs last, once the database holds only the seeded rows.
            sub_bnds_open()


        Catch ex As Exception
            msg.sub_msg_000("m_functions / sub_db_clear - delete",
                               Err.Description,
                               gstr_appli)
            ' After a failure in the delete block only the connection is closed; the message, the
            ' start screen and sub_bnds_open do not run.
            If conn_sql IsNot Nothing Then conn_sql.Close()
            conn_sql = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Copies the database file into the folder in My.Settings.st_db_auto, overwriting the backup
    ''' there. When that folder does not exist, a Backup folder under gstr_path_appl is created,
    ''' written into the setting and used instead. The setting changes in memory only until
    ''' My.Settings.Save runs.
    ''' </summary>
    Friend Sub sub_db_save_auto()

        Try

            Dim lstr_db_ori As String
            Dim lstr_db_dest As String

            If My.Settings.st_db_auto = String.Empty Or My.Settings.st_db_auto Is Nothing Then
                lstr_db_ori = gstr_db_path & "\BralenixDB.sdf"
                lstr_db_dest = gstr_path_appl & "\BralenixDB-Backup.sdf"
            End If

            ' DirectoryExists is False for an empty setting, so an unset folder also takes the
            ' Else branch.
            If My.Computer.FileSystem.DirectoryExists(My.Settings.st_db_auto) Then
                lstr_db_ori = gstr_db_path & "\BralenixDB.sdf"
                lstr_db_dest = My.Settings.st_db_auto & "\BralenixDB-Backup.sdf"
            Else
                ' CreateDirectory does nothing when the folder already exists.
                My.Computer.FileSystem.CreateDirectory(gstr_path_appl & "\Backup")
                Dim lstr_db_auto As String = gstr_path_appl & "\Backup"
                My.Settings.st_db_auto = lstr_db_auto
                lstr_db_ori = gstr_db_path & "\BralenixDB.sdf"
                lstr_db_dest = lstr_db_auto & "\BralenixDB-Backup.sdf"
            End If

            ' Errors are reported here, not raised, so a caller such as sub_exit goes on to its
            ' next step.
            IO.File.Copy(lstr_db_ori, lstr_db_dest, True)

        Catch ex As Exception
            msg.sub_msg_000("m_functions / sub_db_save_auto - pc",
                            Err.Description,
                            gstr_appli)
        End Try


    End Sub

    ''' <summary>
    ''' Copies the database file into the folder in My.Settings.st_db_cloud. When that folder does
    ''' not exist, it writes the application-folder backup instead and, unlike sub_db_save_auto,
    ''' leaves the setting unchanged.
    ''' </summary>
    Friend Sub sub_db_save_cloud()

        Try
            Dim lstr_db_ori As String
            Dim lstr_db_dest As String

            If My.Settings.st_db_cloud = String.Empty Or My.Settings.st_db_cloud Is Nothing Then
                lstr_db_ori = gstr_db_path & "\BralenixDB.sdf"
                lstr_db_dest = gstr_path_appl & "\BralenixDB-Backup.sdf"
            End If

            If My.Computer.FileSystem.DirectoryExists(My.Settings.st_db_cloud) Then
                lstr_db_ori = gstr_db_path & "\BralenixDB.sdf"
                lstr_db_dest = My.Settings.st_db_cloud & "\BralenixDB-Backup.sdf"
            Else
                lstr_db_ori = gstr_db_path & "\BralenixDB.sdf"
                lstr_db_dest = gstr_path_appl & "\BralenixDB-Backup.sdf"
            End If

            IO.File.Copy(lstr_db_ori, lstr_db_dest, True)

        Catch ex As Exception
            msg.sub_msg_000("m_functions / sub_db_save_cloud",
                            Err.Description,
                            gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the database file to the application-folder backup, the same file sub_db_clear writes
    ''' before it deletes, so only the latest copy is kept there.
    ''' </summary>
    Friend Sub sub_db_save_in_appli()

        Try
            Dim lstr_db_ori As String = gstr_db_path & "\BralenixDB.sdf"
            Dim lstr_db_dest As String = gstr_path_appl & "\BralenixDB-Backup.sdf"
            IO.File.Copy(lstr_db_ori, lstr_db_dest, True)

        Catch ex As Exception
            msg.sub_msg_000("m_functions / sub_db_save_appli - pc",
                            Err.Description,
                            gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the backups chosen by the settings, saves the settings, clears the dataset and ends the
    ''' application. Application.Exit is called on both the normal and the error path.
    ''' </summary>
    Friend Sub sub_exit()

        Try
            ' The PC backup needs both an existing folder and st_db_bkp_pc equal to "Yes";
            ' otherwise the application-folder copy is made, so some copy is taken on every exit.
            ' Because the folder is checked here, sub_db_save_auto never reaches its Backup-folder
            ' fallback from this call.
            If IO.Directory.Exists(My.Settings.st_db_auto) And My.Settings.st_db_bkp_pc = "Yes" Then
                sub_db_save_auto()
            Else
                sub_db_save_in_appli()
            End If
            ' The cloud copy is extra and is made only under the same two conditions for the cloud
            ' settings; there is no fallback copy here.
            If IO.Directory.Exists(My.Settings.st_db_cloud) And My.Settings.st_db_bkp_cloud = "Yes" Then
                sub_db_save_cloud()
            End If
            My.Settings.Save()
            ds.Clear()
            Application.Exit()
        Catch ex As Exception
            msg.sub_msg_000("m_functions / sub_exit",
                            Err.Description,
                            gstr_appli)
            ' Reached when saving the settings fails as well, so the application still ends.
            Application.Exit()
        End Try


    End Sub

#End Region

End Module
