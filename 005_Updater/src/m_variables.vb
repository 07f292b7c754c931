' Holds the updater's shared state: the language code, install folder and download address set at
' startup, plus the UI strings that sub_lng_init fills for the chosen language. The form text
' routines read these strings later, so sub_lng_init must run first. Option Compare Text makes the
' Select Case comparison ignore case.
Option Compare Text

Module m_variables
    ' strings
    Public gstr_lng As String = ""
    Public gstr_path As String = ""
    ''' <summary>
    ''' Base address ending in a slash, since downloadFile appends "update.zip" directly to it.
    ''' </summary>
    Public gstr_link As String = "http://updates.example/downloads/updt/"

    ' label 1 for open screen
    Public gstr_lbl_1 As String = ""
    ' label 2 for open screen
    Public gstr_lbl_2 As String = ""
    ' label 3 during update
    Public gstr_lbl_3 As String = ""
    ' label 4 for button cancel
    Public gstr_bt_cancel As String = ""
    ' label 4 if updt succes
    Public gstr_updt_succes As String = ""


    ''' <summary>
    ''' Picks the string set for a language code. For example, a_lng = "de" matches Case "DE"
    ''' because of Option Compare Text and calls sub_de, while an unknown or empty code such as "IT"
    ''' falls through to English.
    ''' </summary>
    Sub sub_lng_init(ByVal a_lng As String)
        ' initialise all the text and the language
        Select Case a_lng
            Case "FR"
                ' subroutine FR
                sub_fr()
            Case "CS"
                ' subroutine CS
                sub_cs()
            Case "EN"
                ' subroutine EN
                sub_en()
            Case "SK"
                ' subroutine SK
                sub_sk()
            Case "DE"
                ' subroutine DE
                sub_de()
            Case Else
                ' write in english
                sub_en()
        End Select
    End Sub

    ''' <summary>
    ''' Each language routine assigns the same five strings, so whichever one runs, every label and
    ''' button text is replaced.
    ''' </summary>
    Sub sub_fr()
        gstr_lbl_1 = "Bienvenue dans le logiciel qui va mettre à jour votre application Bralenix." & vbLf & vbLf & "Pendant la mise à jour, votre application sera fermée, puis rouverte à la fin." & vbLf & "Merci de patienter."
        gstr_lbl_2 = "Voulez-vous mettre à jour votre application Bralenix ?"
        gstr_lbl_3 = "Mise à jour en cours d'exécution... Veuillez patienter."

        gstr_bt_cancel = "Annuler"

        gstr_updt_succes = "Votre application vient d'être mise à jour avec succès !"
    End Sub

    Sub sub_cs()
        gstr_lbl_1 = "Vítejte v softwaru, který bude aktualizovat vaši aplikaci Bralenix." & vbLf & vbLf & "Během aktualizace se Bralenix zavře a po ukončení opět spustí." & vbLf & "Děkujeme za trpělivost."
        gstr_lbl_2 = "Chcete aktualizovat vaši aplikaci Bralenix?"
        gstr_lbl_3 = "Probíhá aktualizace... Čekejte prosím."

        gstr_bt_cancel = "Storno"

        gstr_updt_succes = "Vaše aplikace byla úspěšně aktualizována."
    End Sub

    Sub sub_en()
        ' Lines inside a label text are separated with vbLf, and a double vbLf leaves a blank line
        ' between paragraphs.
        gstr_lbl_1 = "Welcome to the update of your application Bralenix." & vbLf & vbLf & "During the update, Bralenix will be closed and then restarted." & vbLf & "Thank your for your patience."
        gstr_lbl_2 = "Do you like to update your application?"
        gstr_lbl_3 = "Updating... Please wait."

        gstr_bt_cancel = "Cancel"

        gstr_updt_succes = "Your application has been updated with success!"
    End Sub

    Sub sub_sk()
        gstr_lbl_1 = "Vitajte v softvéri, ktorý bude aktualizovať vašu aplikáciu Bralenix." & vbLf & vbLf & "Počas aktualizácie sa Bralenix zatvorí a po ukončení opäť spustí." & vbLf & "Ďakujeme vám za trpezlivosť."
        gstr_lbl_2 = "Chcete aktualizovať vašu aplikáciu Bralenix?"
        gstr_lbl_3 = "Prebieha aktualizácia... Čakajte, prosím."

        gstr_bt_cancel = "Storno"

        gstr_updt_succes = "Vaša aplikácia bola úspešne aktualizovaná."
    End Sub

    Sub sub_de()
        gstr_lbl_1 = "Willkommen im Programm, der Ihre Applikation Bralenix akutalisieren wird." & vbLf & vbLf & "Während der Aktualisierung wird Bralenix schliessen und nachher wieder starten." & vbLf & "Danke für Ihre Geduld."
        gstr_lbl_2 = "Wollen Sie Ihre Applikation Bralenix aktualisieren?"
        gstr_lbl_3 = "Die Aktualisierung verläuft… Bitte warten."

        gstr_bt_cancel = "Canceln"

        gstr_updt_succes = "Ihre Applikation wurde mit Erfolg aktualisiert."
    End Sub

End Module
