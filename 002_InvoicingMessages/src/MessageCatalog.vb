''' <summary>
''' Holds the invoicing application's user-facing texts in one set of string fields and shows them
''' in modal message boxes. sub_msg_init picks one of five language routines by a two-letter code,
''' and that routine overwrites the fields with its own texts; any other code loads English. The
''' numbered display routines then read those shared fields and join them with line feeds (Chr(10))
''' and with numbers or document lists from the caller. They pass the caller's a_appli as the box
''' caption to MsgBox or MessageBox.Show. Every field starts as an empty string, so sub_msg_init
''' must run before any display routine, or the boxes show only separators and arguments. The f_msg_
''' routines return the user's Yes/No answer as a boxed Integer.
''' </summary>
Public Class MessageCatalog

    '___________________________________________________________
    '
    ' words, sentences, paragraphs
    '___________________________________________________________
    Friend str_est As String = ""
    ''' <summary>
    ''' Orders label for the record-in-use lists of sub_msg_320, f_msg_321 and sub_msg_321. Each
    ''' language sets it, like str_est, to a dash, a word, a colon and a space, so the order numbers
    ''' the caller appends stay on the same line.
    ''' </summary>
    Friend str_ord As String = ""
    ''' <summary>
    ''' Purchases label. Besides the three list routines that read str_ord, f_msg_222 also reads it
    ''' and places it between the invoices and estimates lines.
    ''' </summary>
    Friend str_prch As String = ""
    ''' <summary>
    ''' Invoices label, read by the same four list routines as str_prch. It opens the list in
    ''' f_msg_222, while sub_msg_320 and both 321 routines put it last.
    ''' </summary>
    Friend str_inv As String = ""
    Friend str_cust As String = ""
    Friend str_supp As String = ""
    ''' <summary>
    ''' First line of the general error box in sub_msg_000, which adds the line feed after it
    ''' itself.
    ''' </summary>
    Friend str_error As String = ""
    ''' <summary>
    ''' Two sentences joined by Chr(10), which the message box shows as a line break; sub_msg_001
    ''' displays it unchanged.
    ''' </summary>
    Friend NoInternetConnection As String = ""
    ''' <summary>
    ''' The next six texts are the input-check messages of sub_msg_010 to sub_msg_015, each shown
    ''' with only an OK button, so nothing comes back to the caller.
    ''' </summary>
    Friend InvalidFormat As String = ""
    Friend MandatoryData As String = ""
    Friend NoRecordSelected As String = ""
    ''' <summary>
    ''' Ends with a colon and a space because sub_msg_013 appends the caller's count: a_nb "5"
    ''' yields "Minimum number of characters: 5" in English.
    ''' </summary>
    Friend MinimumCharactersLabel As String = ""
    Friend LastThreeCharsNumeric As String = ""
    Friend EnterNumericValue As String = ""
    ''' <summary>
    ''' Worded as a question because f_msg_016 shows it with Yes and No buttons and returns the
    ''' answer.
    ''' </summary>
    Friend NumberAlreadyExists As String = ""
    Friend ValueMustBePositive As String = ""
    ''' <summary>
    ''' The next two texts are shown by sub_msg_030 and sub_msg_031; neither routine returns
    ''' anything to the caller.
    ''' </summary>
    Friend IncorrectPassword As String = ""
    Friend EnterApplicationPassword As String = ""
    ''' <summary>
    ''' Every language names the Rpts folder and the rdlc file type literally inside this text;
    ''' sub_msg_040 fills nothing in.
    ''' </summary>
    Friend ReportFileNotFound As String = ""
    Friend NoMailApplication As String = ""
    ''' <summary>
    ''' The only field declared Public; all the others are Friend and so reachable only from code in
    ''' the same assembly.
    ''' </summary>
    Public InvalidEmailFormat As String = ""
    ''' <summary>
    ''' The three help-file texts feed sub_msg_060 to sub_msg_062, which all use the Information
    ''' icon.
    ''' </summary>
    Friend NoHelpFile As String = ""
    Friend HelpFileLanguageMissing As String = ""
    Friend HelpFileCannotOpen As String = ""
    Friend ApplicationAlreadyRegistered As String = ""
    Friend LicenseAlreadyRegistered As String = ""
    ''' <summary>
    ''' Question text for f_msg_072, which makes Yes the default button and adds two line feeds
    ''' after it.
    ''' </summary>
    Friend AlreadyRegisteredUserQuestion As String = ""
    ''' <summary>
    ''' Shown by sub_msg_073 through MessageBox.Show with an OK button, whereas the two texts before
    ''' it go through MsgBox.
    ''' </summary>
    Friend ApplicationRegisteredLicenseActivated As String = ""
    Friend BackupSucceeded As String = ""
    Friend RestoreSucceeded As String = ""
    Friend DatabaseCleared As String = ""
    ''' <summary>
    ''' Shown alone by sub_msg_104, and as the first paragraph of sub_msg_105, which appends
    ''' BackupLocationInfo after a blank line.
    ''' </summary>
    Friend NoFolderSelected As String = ""
    Friend BackupLocationInfo As String = ""
    ''' <summary>
    ''' The next eight fields are short building blocks rather than whole messages: the display
    ''' routines join them with the specific texts into headings, closing questions and lists.
    ''' </summary>
    Friend str_warning As String = ""
    ''' <summary>
    ''' Placed after str_attention with " - " between them, in f_msg_210 and f_msg_222.
    ''' </summary>
    Friend str_danger As String = ""
    ''' <summary>
    ''' Heading that opens f_msg_210, f_msg_220, f_msg_222, sub_msg_230, both 321 routines and
    ''' sub_msg_313, 314, 332 and 334. f_msg_220 follows it with a single line feed; the others
    ''' follow it with a blank line or with " - " and str_danger.
    ''' </summary>
    Friend str_attention As String = ""
    ''' <summary>
    ''' Read by f_msg_210, between the heading line and the closing question.
    ''' </summary>
    Friend str_action As String = ""
    ''' <summary>
    ''' Closing question of f_msg_210, f_msg_220, f_msg_321 and sub_msg_321, placed each time after
    ''' a blank line.
    ''' </summary>
    Friend str_continue As String = ""
    ''' <summary>
    ''' Lead line of the record-in-use lists; the document label lines follow it directly, one per
    ''' line.
    ''' </summary>
    Friend str_used As String = ""
    ''' <summary>
    ''' Closing instruction of sub_msg_320 and sub_msg_324, each time after a blank line.
    ''' </summary>
    Friend str_delete As String = ""
    ''' <summary>
    ''' Middle paragraph of f_msg_220, between str_attention and str_continue.
    ''' </summary>
    Friend str_english As String = ""
    ''' <summary>
    ''' sub_msg_221 shows it under str_warning; the field after it is the counterpart warning for
    ''' changes to all records.
    ''' </summary>
    Friend UpdateImpactNewRecordsWarning As String = ""
    ''' <summary>
    ''' Ends with its own question, which lets f_msg_222 put it last in a Yes/No box without adding
    ''' str_continue; sub_msg_222 shows it under str_warning.
    ''' </summary>
    Friend UpdateImpactAllRecordsWarning As String = ""
    ''' <summary>
    ''' Multi-paragraph text for sub_msg_230, which puts str_attention and a blank line above it.
    ''' </summary>
    Friend AppNotConfigured As String = ""
    ''' <summary>
    ''' Shown alone by sub_msg_300, and under ModificationImpossible by sub_msg_330.
    ''' </summary>
    Friend NoRecordsToDisplay As String = ""
    Friend NoFilesAvailable As String = ""
    Friend RecordAddedSuccessfully As String = ""
    ''' <summary>
    ''' Ends with a space so sub_msg_311 can append the new record's number, e.g. "A new record was
    ''' added successfully under No.: 42".
    ''' </summary>
    Friend RecordAddedUnderNumber As String = ""
    Friend AllPurchaseOrdersIssued As String = ""
    Friend CustomersDiffer As String = ""
    Friend AddressesDiffer As String = ""
    ''' <summary>
    ''' Common heading of the delete refusals sub_msg_320 and sub_msg_323 to sub_msg_327, each time
    ''' followed by a blank line.
    ''' </summary>
    Friend DeletingImpossible As String = ""
    Friend ItemUsedInIssuedPurchaseOrder As String = ""
    Friend RecordAlreadyPaid As String = ""
    Friend CurrencyIsDefault As String = ""
    ''' <summary>
    ''' Common heading of the edit refusals sub_msg_330, 331, 333 and 335, each time followed by a
    ''' blank line.
    ''' </summary>
    Friend ModificationImpossible As String = ""
    ''' <summary>
    ''' Ends with "No. " or its translation because sub_msg_331 appends the order number. The German
    ''' text breaks the line before "- Auftrag Nr. ", so there the number lands on a second line.
    ''' </summary>
    Friend EstimateConvertedToOrder As String = ""
    Friend RecordMarkedDelivered As String = ""
    ''' <summary>
    ''' Shared by sub_msg_323 and sub_msg_333, which differ only in their heading; both append the
    ''' invoice number after the trailing space.
    ''' </summary>
    Friend OrderAlreadyInvoiced As String = ""
    Friend RecordDeliveredOrPaid As String = ""
    ''' <summary>
    ''' Shared by sub_msg_327 and sub_msg_335, under the delete heading and the edit heading
    ''' respectively.
    ''' </summary>
    Friend ItemUsedInOtherRecords As String = ""
    Friend AtLeastOneDefaultRecord As String = ""
    Friend CannotMarkPaidWithoutDelivery As String = ""
    Friend CurrencyOriginalNewWarning As String = ""
    ''' <summary>
    ''' Carries its own heading and blank line inside the text, so sub_msg_339 shows it with nothing
    ''' added.
    ''' </summary>
    Friend PurchaseOrderExistsWarning As String = ""
    ''' <summary>
    ''' Shown by sub_msg_400; the blank line is built in with two Chr(10).
    ''' </summary>
    Friend LatestVersionMessage As String = ""


    '___________________________________________________________
    '
    ' messages assembly
    '___________________________________________________________
    Public Sub sub_msg_init(ByVal a_lng As String)
        ' Each supported code selects the routine that overwrites the message fields with that
        ' language. Every language routine assigns the same full set of fields, so calling
        ' sub_msg_init again with another code replaces the whole catalog. A field left out of one
        ' routine would keep the previously loaded language's text, or "" on the first load.
        Select Case a_lng
            Case "FR"
                sub_msg_fr()
            Case "CS"
                sub_msg_cs()
            Case "EN"
                sub_msg_en()
            Case "SK"
                sub_msg_sk()
            Case "DE"
                sub_msg_de()
            Case Else
                ' Any code other than the five listed lands here and loads English, so every call
                ' loads one complete language.
                sub_msg_en()
        End Select
    End Sub
    '___________________________________________________________
    '
    ' french language (FR)
    '___________________________________________________________
    Friend Sub sub_msg_fr()
        ' document types
        str_est = "- devis : "
        ' Like str_est above, the label ends in a colon and a space. The French labels also put a
        ' space before the colon, so "- commandes : " followed by "C-8" reads "- commandes : C-8".
        str_ord = "- commandes : "
        str_prch = "- bdc : "
        str_inv = "- factures : "
        str_cust = ""
        str_supp = ""
        ' No trailing space: sub_msg_000 puts a line feed, not text, directly after this word.
        str_error = "Erreur :"
        ' 001
        NoInternetConnection = "Connexion à Internet non disponible." & Chr(10) & "Connectez-vous ou vérifiez votre connexion."
        ' 010
        InvalidFormat = "Format non valide !"
        MandatoryData = "Donnée obligatoire !"
        NoRecordSelected = "Aucun enregistrement n'est sélectionné !"
        MinimumCharactersLabel = "Nombre minimal de signes : "
        LastThreeCharsNumeric = "Les 3 derniers signes doivent être numériques."
        EnterNumericValue = "Entrez une valeur numérique."
        ' The question ends the text because f_msg_016 adds only the buttons; Button2 there makes
        ' No the preselected answer.
        NumberAlreadyExists = "Ce numéro existe déjà - Voulez-vous avoir deux pareils numéros ?"
        ValueMustBePositive = "La valeur doit être supérieur à 0."
        ' 030
        IncorrectPassword = "Mot de passe incorrect !"
        EnterApplicationPassword = "Veuillez entrer le mot de passe de votre application."
        ' 040
        ReportFileNotFound = "Fichier rdlc introuvable dans le dossier Rpts." & Chr(10) & _
            "Le rapport ne peut être généré."
        ' 050
        NoMailApplication = "Aucune application pour envoyer le courriel n'a été trouvée."
        InvalidEmailFormat = "Format de l'adresse e-mail incorrect."
        ' 060
        NoHelpFile = "Aucun fichier d'aide n'est disponible."
        ' The line feed is part of the assigned string, while & _ only continues the statement
        ' onto the next source line and adds no text.
        HelpFileLanguageMissing = "Aucun fichier d'aide n'est disponible dans la langue actuelle." & Chr(10) & _
            "Le fichier d'aide en anglais sera affiché par défaut."
        HelpFileCannotOpen = "Ouverture du fichier d'aide impossible." & Chr(10) & _
            "La consultation de l'aide nécessite une visionneuse de fichiers PDF (comme Acrobat Reader)."
        ' 070
        ApplicationAlreadyRegistered = "L'application déjà enregistrée."
        LicenseAlreadyRegistered = "La licence est déjà enregistrée pour cet ordinateur."
        AlreadyRegisteredUserQuestion = "Êtes-vous déjà l'utilisateur enregistré ?"
        ApplicationRegisteredLicenseActivated = "L'application déjà enregistrée et la licence activée."
        ' 100
        BackupSucceeded = "La base de données a été sauvegardée avec succès."
        RestoreSucceeded = "La base de données a été restaurée avec succès."
        DatabaseCleared = "La base de données ne contient plus aucun enregistrement."
        NoFolderSelected = "Aucun répertoire n'est défini."
        ' sub_msg_105 places this sentence after NoFolderSelected and a blank line.
        BackupLocationInfo = "La sauvedarde sera effectuée dans le répertoire de l'application."
        str_warning = "AVERTISSEMENT !"
        str_danger = "DANGER !"
        str_attention = "ATTENTION !"
        ' f_msg_210 puts this line between the "ATTENTION ! - DANGER !" heading and the closing
        ' question.
        str_action = "Action irreversible !"
        str_continue = "Voulez-vous continuer ?"
        str_used = "Cet enregistrement est déjà utilisé :"
        str_delete = "Il faut d'abord supprimer cet/ces enregistrement(s)."
        str_english = "L'absence du terme anglais peut perturber l'émission de rapports en anglais (devis, bdc, factures ...)."
        UpdateImpactNewRecordsWarning = "Toute modification aura impact sur commandes, factures, bdc et devis nouvellement ajoutés."
        ' Three lines joined by Chr(10). In f_msg_222 they come after the record list and a blank
        ' line, so that box ends with this text's question.
        UpdateImpactAllRecordsWarning = "Toute modification aura impact sur TOUS les enregistrements (existants et ajoutés) !" & Chr(10) & _
            "Il est recommandé d'AJOUTER un nouveau enregistrement qui ne sera répecuter que sur les commandes, factures, etc. nouvellement ajoutées." & Chr(10) & _
            "Voulez vous continuer malgré cet avertissement ?"
        ' 230
        AppNotConfigured = "Votre application n'est pas configurée !" & Chr(10) & Chr(10) & _
            "Ajoutez les données nécessaires (Tables)," & Chr(10) & _
            "créez au moins 1 profil (Profils)" & Chr(10) & _
            "et configurez votre application (Configuration)."
        ' 300
        NoRecordsToDisplay = "Aucun enregistrement à afficher."
        ' Two lines; sub_msg_301 shows them with the Information icon.
        NoFilesAvailable = "Aucun fichier disponible." & Chr(10) & _
            "Veuillez installer un fichier valide avec un nom valide."
        ' 310
        RecordAddedSuccessfully = "Le nouvel enregistrement a été ajouté avec succès."
        ' Keeps the trailing space after the colon, so the number passed to sub_msg_311 follows
        ' it, e.g. "... sous le numéro : 42".
        RecordAddedUnderNumber = "Le nouvel enregistrement a été ajouté sous le numéro : "
        ' 312
        AllPurchaseOrdersIssued = "Tous les BdC ont été émis."
        ' 313
        CustomersDiffer = "Les clients sont différents !"
        ' 314
        AddressesDiffer = "Les adresses sont différentes !"
        ' 320
        DeletingImpossible = "SUPPRESSION IMPOSSIBLE !"
        ' Shown by sub_msg_324 between DeletingImpossible and str_delete, with a blank line on
        ' each side.
        ItemUsedInIssuedPurchaseOrder = "La ligne est utilisée dans un bon de commande déjà émis."
        RecordAlreadyPaid = "L'enregistrement est déjà payé."
        ' sub_msg_326 shows this under DeletingImpossible.
        CurrencyIsDefault = "La devise est définie par défaut."
        ' 330
        ModificationImpossible = "MODIFICATION IMPOSSIBLE !"
        ' Ends with "n° " so sub_msg_331 can append the order number: a_nb "C-8" gives "...
        ' transformé en commande n° C-8".
        EstimateConvertedToOrder = "Le devis a déjà été transformé en commande n° "
        RecordMarkedDelivered = "L'enregistrement est marqué comme livré."
        ' Same pattern for the invoice number that sub_msg_323 and sub_msg_333 append.
        OrderAlreadyInvoiced = "La commande est déjà facturée sous le n° "
        ' sub_msg_334 shows this under str_attention; the second line is joined with Chr(10).
        RecordDeliveredOrPaid = "L'enregistrement est marqué comme livré ou payé." & Chr(10) & _
            "Seulement certains champs peuvent être modifiés."
        ItemUsedInOtherRecords = "Cette donée est utilisée par d'autres enregistrements."
        AtLeastOneDefaultRecord = "Au moins un enregistrement doit être défini par défaut."
        CannotMarkPaidWithoutDelivery = "Ne peut pas être marqué comme payé s'il n'est pas marqué comme livré."
        ' sub_msg_338 shows these two lines with the Exclamation icon.
        CurrencyOriginalNewWarning = "Attention : devise d'origine = nouvelle devise." & Chr(10) & _
            "Retour vers les valeurs d'origine."
        ' Begins with its own heading and blank line instead of reading str_attention, so this
        ' heading must be translated here separately.
        PurchaseOrderExistsWarning = "ATTENTION !" & Chr(10) & Chr(10) & _
            "Au moins 1 bon de commande a déjà été émis pour cette commande." & Chr(10) & _
            "Aucune modification des lignes reprises par le bon de commande n'est possible." & Chr(10) & _
            "Il faut d'abord supprimer le bon de commande correspondant afin de pouvoir faire des modifications."
        ' 400
        LatestVersionMessage = "Vous utilisez la dernière version." & Chr(10) & Chr(10) & _
            "Aucune mise à jour n'est nécessaire."
    End Sub
    '___________________________________________________________
    '
    ' Czech language (CS)
    '___________________________________________________________
    Friend Sub sub_msg_cs()
        ' document types
        str_est = "- nacenění: "
        ' The Czech labels follow the same dash, word, colon and space pattern, without the space
        ' before the colon.
        str_ord = "- zakázky: "
        str_prch = "- subdodávky: "
        str_inv = "- faktury: "
        str_cust = ""
        str_supp = ""
        ' Opening word of the general error box, as in every language; a line feed follows it
        ' there.
        str_error = "Chyba:"
        ' 001
        NoInternetConnection = "Nejste připojeni k internetru." & Chr(10) & "Připojte se nebo připojení zkontrolujte."
        ' 010
        InvalidFormat = "Neplatný formát!"
        MandatoryData = "Povinný údaj!"
        NoRecordSelected = "Není vybrán žádný záznam!"
        ' The trailing space lets sub_msg_013 append the count directly after the colon.
        MinimumCharactersLabel = "Minimální počet znaků: "
        LastThreeCharsNumeric = "Poslední 3 znaky musí být číselné."
        EnterNumericValue = "Zadejte číselnou hodnotu."
        NumberAlreadyExists = "Toto číslo již existuje - Chcete mít dvě stejná čísla?"
        ' Shown by sub_msg_017 with the Information icon.
        ValueMustBePositive = "Hodnota musí být větší než 0."
        ' 030
        IncorrectPassword = "Nesprávné heslo!"
        EnterApplicationPassword = "Zadejte přístupové heslo své aplikace."
        ' 040
        ReportFileNotFound = "Soubor rdlc nelze najít ve složce Rpts." & Chr(10) & _
            "Tiskový formulář nelze generovat."
        ' 050
        NoMailApplication = "Nebyla nalezena žádná aplikace pro odesílání elektronické pošty!"
        InvalidEmailFormat = "Nesprávný formát e-mailové adresy!"
        ' 060
        NoHelpFile = "Nebyl nalezen žádný soubor s nápovědou."
        ' Each language gives the help texts two lines; sub_msg_061 and sub_msg_062 show them
        ' unchanged.
        HelpFileLanguageMissing = "Soubor s nápovědou v aktuálním jazyce nebyl nalezen." & Chr(10) & _
            "Otevře se proto anglická verze nápovědy."
        HelpFileCannotOpen = "Soubor s nápovědou nelze otevřít." & Chr(10) & _
            "Konzultace nápovědy vyžaduje, aby byla na počítači instalovaná aplikace, která umožňuje číst soubory PDF (jako je Acrobat Reader)."
        ' 070
        ApplicationAlreadyRegistered = "Aplikace je již zaregistrována."
        LicenseAlreadyRegistered = "Licence je již pro tento počítač zaregistrována."
        ' f_msg_072 shows this question with Yes preselected and returns the answer.
        AlreadyRegisteredUserQuestion = "Jste již registrovaný uživatel?"
        ApplicationRegisteredLicenseActivated = "Aplikace je již zaregistrovaná a licence aktivovaná."
        ' 100
        BackupSucceeded = "Databáze byla úspěšně zálohována."
        RestoreSucceeded = "Obnovení databáze proběhlo úspěšně."
        DatabaseCleared = "Z databáze byly vymazány všechny záznamy."
        NoFolderSelected = "Není přednastavena žádná složka."
        ' Appended to NoFolderSelected by sub_msg_105, after a blank line.
        BackupLocationInfo = "Zálohování proběhne do složky aplikace."
        ' The Czech headings end in "!" with no space before it. The joining routines add line
        ' feeds, not spaces, except for the " - " between str_attention and str_danger.
        str_warning = "UPOZORNĚNÍ!"
        str_danger = "NEBEZPEČÍ!"
        str_attention = "POZOR!"
        str_action = "Nevratný příkaz!"
        str_continue = "Chcete přesto pokračovat?"
        str_used = "Tento záznam je již použit:"
        str_delete = "Napřed je nutno vymazat tento záznam / tyto záznamy."
        ' f_msg_220 shows this between str_attention and the closing question, with No
        ' preselected.
        str_english = "Neexistující anglický ekvivalent znemožní vystavení faktur, nacenění, objednávek atd. v angličtině."
        UpdateImpactNewRecordsWarning = "Každá úprava se odrazí na nově přidaných zakázkách, fakturách, objednávkách a naceněních."
        ' DŮRAZNĚ and PŘIDAT are capitalised within the text itself; the box adds no emphasis of
        ' its own.
        UpdateImpactAllRecordsWarning = "Každá úprava se odrazí na VŠECH záznamech (stávajících i nových)!" & Chr(10) & _
            "DŮRAZNĚ se doporučuje raději PŘIDAT nový záznam, který se odrazí pouze na nových zakázkách, fakturách atd." & Chr(10) & _
            "Chcete pokračovat i přes toto upozornění?"
        ' 230
        AppNotConfigured = "Vaše aplikace není nakonfigurovaná!" & Chr(10) & Chr(10) & _
            "Doplňte nutná data (Tabulky)," & Chr(10) & _
            "vytvořte alespoň jeden profil (Profily)" & Chr(10) & _
            "a nastavte svou aplikaci (Nastavení)."
        ' 300
        NoRecordsToDisplay = "Žádný záznam k zobrazení."
        ' The second line is joined by Chr(10); sub_msg_301 adds nothing around it.
        NoFilesAvailable = "Žádný soubor k dispozici." & Chr(10) & _
            "Nahrajte do složky platný soubor s platným názvem."
        ' 310
        RecordAddedSuccessfully = "Nový záznam byl úspěšně přidán."
        ' Ends in "č.: " and a space for the number sub_msg_311 appends.
        RecordAddedUnderNumber = "Nový záznam byl úspěšně přidán pod č.: "
        ' 312
        AllPurchaseOrdersIssued = "Všechny subdodávky již byly vystaveny."
        ' 313
        CustomersDiffer = "Zákazníci jsou různí!"
        ' 314
        AddressesDiffer = "Adresy jsou rozdílné!"
        ' 320
        DeletingImpossible = "VYMAZÁNÍ NENÍ MOŽNÉ!"
        ' Used by sub_msg_324, which frames it with DeletingImpossible above and str_delete below.
        ItemUsedInIssuedPurchaseOrder = "Položka je použita v již vydané objednávce."
        RecordAlreadyPaid = "Záznam je označen jako uhrazený."
        CurrencyIsDefault = "Tato měna je nastavena jako standardní."
        ' 330
        ModificationImpossible = "ÚPRAVY NEJSOU MOŽNÉ!"
        ' Ends with "č. " and a space for the order number sub_msg_331 appends.
        EstimateConvertedToOrder = "Nacenění bylo přeměněno na zakázku č. "
        RecordMarkedDelivered = "Záznam je označen jako dodaný."
        ' Ends with "č. " and a space; the delete and edit refusals both append the invoice number
        ' here.
        OrderAlreadyInvoiced = "Zakázka je již fakturovaná pod č. "
        RecordDeliveredOrPaid = "Záznam je označen jako dodaný nebo uhrazený." & Chr(10) & _
            "Změnit lze pouze některá pole."
        ItemUsedInOtherRecords = "Tento údaj je použit v jiných záznamech."
        AtLeastOneDefaultRecord = "Alespoň jeden záznam musí být nastaven jako standardní."
        CannotMarkPaidWithoutDelivery = "Nemůže být označena za uhrazenou, když není označena za dodanou."
        CurrencyOriginalNewWarning = "Pozor: nová měna = původní měna." & Chr(10) & _
            "Návrat k původním hodnotám."
        ' Heading and blank line are part of the text; sub_msg_339 passes it to MsgBox as is.
        PurchaseOrderExistsWarning = "POZOR!" & Chr(10) & Chr(10) & _
            "Pro tuto zakázku byla již vystavena nejméně jedna objednávka." & Chr(10) & _
            "Žádnou položku převzatou v objednávce nelze měnit." & Chr(10) & _
            "Úpravy jsou možné až po předchozím vymazání příslušné objednávky."
        ' 400
        LatestVersionMessage = "Používáte poslední verzi." & Chr(10) & Chr(10) & _
            "Žádná atualizace není nutná."
    End Sub
    '___________________________________________________________
    '
    ' english language (EN)
    '___________________________________________________________
    Friend Sub sub_msg_en()
        ' document types
        str_est = "- estimates: "
        ' In English a list line reads, for example, "- orders: C-8" once a list routine appends
        ' "C-8".
        str_ord = "- orders: "
        str_prch = "- purchases: "
        str_inv = "- invoices: "
        str_cust = ""
        str_supp = ""
        str_error = "Error:"
        ' 001
        NoInternetConnection = "You are not connected to Internet." & Chr(10) & "Connect now or check your connection."
        ' 010
        InvalidFormat = "Invalid format!"
        ' Shown by sub_msg_011 with the Exclamation icon.
        MandatoryData = "Mandatory data!"
        NoRecordSelected = "No record is selected!"
        MinimumCharactersLabel = "Minimum number of characters: "
        LastThreeCharsNumeric = "The last 3 characters must be numbers."
        EnterNumericValue = "Enter a numerical value."
        ' A single line with two sentences; f_msg_016 shows it with No preselected.
        NumberAlreadyExists = "This number already exists. Do you wish to have two identical numbers?"
        ValueMustBePositive = "The value must be higher than 0."
        ' 030
        IncorrectPassword = "Invalid password!"
        EnterApplicationPassword = "Enter your password for access to this application."
        ' 040
        ReportFileNotFound = "The rdlc file cannot be found in the Rpts folder." & Chr(10) & _
            "The print form cannot be generated."
        ' 050
        NoMailApplication = "No application for sending e-mails has been found."
        ' sub_msg_051 shows this with the Critical icon.
        InvalidEmailFormat = "Invalid format of the e-mail address."
        ' 060
        NoHelpFile = "No help file has been found."
        ' Two lines joined by Chr(10); sub_msg_061 shows them with the Information icon.
        HelpFileLanguageMissing = "The help file for the selected language has not been found." & Chr(10) & _
            "Therefore, the English version of help will open."
        HelpFileCannotOpen = "The help file cannot be opened." & Chr(10) & _
            "To use the help, you need to have installed an application which allows reading PDF files (such as Acrobat Reader)."
        ' 070
        ApplicationAlreadyRegistered = "Already registered application."
        ' Shown by sub_msg_071; the texts before and after it belong to sub_msg_070 and f_msg_072.
        LicenseAlreadyRegistered = "The licence is already registered for this computer."
        AlreadyRegisteredUserQuestion = "Are you already registered user?"
        ApplicationRegisteredLicenseActivated = "Already registered application with activated licence."
        ' 100
        BackupSucceeded = "The database has been backed up successfully."
        RestoreSucceeded = "The database has been restored successfully."
        DatabaseCleared = "All the records have been removed from the database."
        NoFolderSelected = "No folder is preselected."
        ' Worked example of sub_msg_105 in English: "No folder is preselected.", a blank line,
        ' then this sentence.
        BackupLocationInfo = "The database backup will be saved into the application folder."
        ' With these English values f_msg_210 shows "CAUTION! - DANGER!", then "This action cannot
        ' be undone.", a blank line and "Do you wish to proceed anyway?".
        str_warning = "WARNING!"
        str_danger = "DANGER!"
        str_attention = "CAUTION!"
        str_action = "This action cannot be undone."
        str_continue = "Do you wish to proceed anyway?"
        str_used = "This record is already in use:"
        str_delete = "First, you need to delete this record / these records."
        str_english = "The non-existent English equivalent will make it impossible to issue invoices, estimates, orders, etc. in English."
        UpdateImpactNewRecordsWarning = "Any update will be reflected in newly added purchases, invoices, orders and estimates."
        ' In f_msg_222 with a_inv "F-3", a_prch "P-1" and a_est "E-7", these three lines follow "-
        ' invoices: F-3", "- purchases: P-1", "- estimates: E-7" and a blank line.
        UpdateImpactAllRecordsWarning = "Any update will be reflected in ALL records (both existing and new ones)!" & Chr(10) & _
            "It is STRONGLY recommended to ADD a new record that will be reflected only in newly added jobs, invoices, etc." & Chr(10) & _
            "Do you wish to proceeed in spite of this warning?"
        ' 230
        AppNotConfigured = "Your application is not configured!" & Chr(10) & Chr(10) & _
            "Add the necessary data (Tables)," & Chr(10) & _
            "create at least one profile (Profiles)" & Chr(10) & _
            "and configurate your application (Configuration)."
        ' 300
        NoRecordsToDisplay = "No records to display."
        ' Shown by sub_msg_301; the line break comes from Chr(10).
        NoFilesAvailable = "No available files." & Chr(10) & _
            "Upload a valid file with a valid name into the folder."
        ' 310
        RecordAddedSuccessfully = "The new record was added successfully."
        ' sub_msg_311 with a_nb "42" shows "A new record was added successfully under No.: 42".
        RecordAddedUnderNumber = "A new record was added successfully under No.: "
        ' 312
        AllPurchaseOrdersIssued = "All the purchase orders have already been issued."
        ' 313
        CustomersDiffer = "The customers do not match!"
        ' 314
        AddressesDiffer = "The addresses do not match!"
        ' 320
        DeletingImpossible = "DELETING IS IMPOSSIBLE!"
        ' sub_msg_324 shows this between "DELETING IS IMPOSSIBLE!" and the delete instruction,
        ' with blank lines between.
        ItemUsedInIssuedPurchaseOrder = "This item has been used in a pruchase order already issued."
        RecordAlreadyPaid = "The record is labelled as paid."
        CurrencyIsDefault = "This currency is selected as default."
        ' 330
        ModificationImpossible = "MODIFICATION IS IMPOSSIBLE!"
        ' sub_msg_331 with a_nb "1024" shows "MODIFICATION IS IMPOSSIBLE!", a blank line, and "The
        ' estimate has been converted to order No. 1024".
        EstimateConvertedToOrder = "The estimate has been converted to order No. "
        RecordMarkedDelivered = "The record is labelled as delivered."
        ' sub_msg_333 with a_nb "F-17" ends its box with "The order has already been invoiced
        ' under No. F-17"; sub_msg_323 ends the same way under the delete heading.
        OrderAlreadyInvoiced = "The order has already been invoiced under No. "
        ' Shown by sub_msg_334 under "CAUTION!" and a blank line.
        RecordDeliveredOrPaid = "The record is labelled as paid." & Chr(10) & _
            "Only some fields can be updated."
        ItemUsedInOtherRecords = "This item is used in other records."
        AtLeastOneDefaultRecord = "At least one record must be configured as default."
        ' Shown by sub_msg_337 alone, with the Exclamation icon.
        CannotMarkPaidWithoutDelivery = "This item cannot be labelled as paid because it is not labelled as delivered."
        CurrencyOriginalNewWarning = "Caution: the new currency is the same as the previous currency." & Chr(10) & _
            "Return to the original values."
        ' Shown whole by sub_msg_339: the "CAUTION!" heading, a blank line, then three sentences
        ' on separate lines.
        PurchaseOrderExistsWarning = "CAUTION!" & Chr(10) & Chr(10) & _
            "At least one purchase order has been issued for this order." & Chr(10) & _
            "None of the items taken over in the purchase order can be modified." & Chr(10) & _
            "Modifications are possible only after deleting the respective purchase order."
        ' 400
        LatestVersionMessage = "Your are using the latest version." & Chr(10) & Chr(10) & _
            "No update needed."
    End Sub
    '___________________________________________________________
    '
    ' slovak language (SK)
    '___________________________________________________________
    Friend Sub sub_msg_sk()
        ' document types
        str_est = "- cenová ponuka: "
        ' The Slovak labels keep the colon and trailing space needed for the appended numbers.
        str_ord = "- zákazky: "
        str_prch = "- subdodávky: "
        str_inv = "- faktúry: "
        str_cust = ""
        str_supp = ""
        ' Same role as in the other languages: the heading line of sub_msg_000.
        str_error = "Chyba:"
        ' 001
        NoInternetConnection = "Nie ste pripojení k internetu." & Chr(10) & "Pripojte sa alebo skontrolujte pripojenie."
        ' 010
        InvalidFormat = "Neplatný formát!"
        MandatoryData = "Povinný údaj!"
        NoRecordSelected = "Nie je vybratý žiaden záznam!"
        ' The trailing space separates the count that sub_msg_013 appends.
        MinimumCharactersLabel = "Minimálny počet znakov: "
        LastThreeCharsNumeric = "Posledné 3 znaky musia byť číselné údaje."
        EnterNumericValue = "Zadajte číselnú hodnotu."
        NumberAlreadyExists = "Toto číslo už existuje ‒ Chcete mať dve rovnaké čísla?"
        ValueMustBePositive = "Hodnota musí byť väčšia ako 0."
        ' 030
        IncorrectPassword = "Nesprávne heslo!"
        EnterApplicationPassword = "Zadajte prístupové heslo svojej aplikácie."
        ' 040
        ReportFileNotFound = "Súbor rdlc  nie je možné nájsť v priečinku Rpts." & Chr(10) & _
            "Tlačový formulár nie je možné vygenerovať."
        ' 050
        NoMailApplication = "Nebolo možné nájsť žiadnu aplikáciu na odosielanie elektronickej pošty!"
        InvalidEmailFormat = "Nesprávny formát e-mailovej adresy!"
        ' 060
        NoHelpFile = "Nebolo možné nájsť žiadny súbor s pomocníkom."
        ' Two lines joined by Chr(10), shown by sub_msg_061.
        HelpFileLanguageMissing = "Nebolo možné nájsť súbor s pomocníkom v aktuálnom jazyku." & Chr(10) & _
            "V dôsledku toho sa otvorí anglická verzia pomocníka."
        HelpFileCannotOpen = "Súbor s pomocníkom sa nedá otvoriť." & Chr(10) & _
            "Prezeranie pomocník si vyžaduje, aby bola v počítači nainštalovaná aplikácia, ktorá umožňuje čítať súbory PDF (ako Acrobat Reader)."
        ' 070
        ApplicationAlreadyRegistered = "Už zaregistrovaná aplikácia."
        LicenseAlreadyRegistered = "Licencía pre tento počítač je už zaregistrovaná."
        ' Question for f_msg_072, whose Yes button is preselected.
        AlreadyRegisteredUserQuestion = "Ste už registrovaný užívateľ?"
        ApplicationRegisteredLicenseActivated = "Už zaregistrovaná aplikácia a licencía aktivovaná."
        ' 100
        BackupSucceeded = "Databáza bola úspešne zálohovaná."
        RestoreSucceeded = "Obnova databázy prebehla úspešne."
        DatabaseCleared = "Z databázy byli odstránené všetky záznamy."
        NoFolderSelected = "Nie je vopred nastavený žiaden priečinok."
        ' Second paragraph of sub_msg_105, after NoFolderSelected.
        BackupLocationInfo = "Zálohovanie sa vykoná do priečinka aplikácie."
        ' Slovak building blocks used by the same joining routines as in the other languages.
        str_warning = "VAROVANIE!"
        str_danger = "NEBEZPEČENSTVO!"
        str_attention = "UPOZORNENIE!"
        str_action = "Nezvratný príkaz!"
        str_continue = "Chcete aj napriek tomu pokračovať?"
        str_used = "Tento záznam sa už použil:"
        str_delete = "Najprv je potrebné odstrániť tento záznam/tieto záznamy."
        str_english = "Neexistujúci anglický ekvivalent znemožní vystavenie faktúr, cenových ponúk, subdodávok a pod. v angličtine."
        UpdateImpactNewRecordsWarning = "Každá úprava sa odrazí v novo pridaných zákazkách, faktúrach, subdodávkach a cenových ponukách."
        ' Closes with a question, so f_msg_222 can end its Yes/No box with this text.
        UpdateImpactAllRecordsWarning = "Každá úprava sa odrazí vo VŠETKÝCH záznamoch (existujúcich aj nových)!" & Chr(10) & _
            "DÔRAZNE sa odporúča radšej PRIDAŤ nový záznam, ktorý sa odrazí iba v nových zákazkách, faktúrach a pod." & Chr(10) & _
            "Chcete pokračovať aj napriek tomuto varovaniu?"
        ' 230
        AppNotConfigured = "Vaša aplikácia nie je nakonfigurovaná!" & Chr(10) & Chr(10) & _
            "Doplňte potrebné údaje (Tabuĺky)," & Chr(10) & _
            "vytvorte aspoň jeden profil (Profily)" & Chr(10) & _
            "a nakonfigurújte aplikáciu (Nastavenie)."
        ' 300
        NoRecordsToDisplay = "Žiadny záznam na zobrazenie."
        NoFilesAvailable = "K dispozícii nie je žiadny súbor." & Chr(10) & _
            "Do priečinka nahrajte platný súbor s platným názvom."
        ' 310
        RecordAddedSuccessfully = "Nový záznam bol úspešne pridaný."
        ' Ends with "č.: " and a space for sub_msg_311's number.
        RecordAddedUnderNumber = "Nový záznam bol úspešne pridaný pod č.: "
        ' 312
        AllPurchaseOrdersIssued = "Všetky subdodávky už boli vystavené."
        ' 313
        CustomersDiffer = "Zákazníci sa líšia!"
        ' 314
        AddressesDiffer = "Adresy sú rozdielne!"
        ' 320
        DeletingImpossible = "ODSTRÁNENIE NIE JE MOŽNÉ!"
        ItemUsedInIssuedPurchaseOrder = "Položka sa už použila vo vydanej subdodávke."
        RecordAlreadyPaid = "Záznam je označený ako uhradený."
        CurrencyIsDefault = "Táto mena je nastavená ako štandardná."
        ' 330
        ModificationImpossible = "ÚPRAVY NIE SÚ MOŽNÉ!"
        ' Ends with "č. " and a space; sub_msg_331 appends the order number.
        EstimateConvertedToOrder = "Cenová ponuka bola premenená na zákazku č. "
        RecordMarkedDelivered = "Záznam je označený ako dodaný."
        ' Ends with "č. " and a space for the invoice number appended by sub_msg_323 and
        ' sub_msg_333.
        OrderAlreadyInvoiced = "Zákazka je už fakturovaná pod č. "
        RecordDeliveredOrPaid = "Záznam je označený ako uhradený." & Chr(10) & _
            "Zmeniť je možné iba niektoré polia."
        ItemUsedInOtherRecords = "Tento údaj sa použil v iných záznamoch."
        AtLeastOneDefaultRecord = "Aspoň jeden záznam musí byť nastavený ako štandardný."
        CannotMarkPaidWithoutDelivery = "Nemôže byť označená ako uhradená, keď nie je označená ako dodaná."
        CurrencyOriginalNewWarning = "Upozornenie: nová mena = pôvodná mena." & Chr(10) & _
            "Návrat k pôvodným hodnotám."
        ' Heading and blank line are inside the text; sub_msg_339 shows it unchanged.
        PurchaseOrderExistsWarning = "UPOZORNENIE!" & Chr(10) & Chr(10) & _
            "Pre túto zákazku už bola vystavená minimálne jedna subdodávka." & Chr(10) & _
            "Žiadnu položku prevzatú zo subdodávky nie je možné zmeniť." & Chr(10) & _
            "Úpravy sú možné až po odstránení príslušnej subdodávky."
        ' 400
        LatestVersionMessage = "Používáte poslední verzi." & Chr(10) & Chr(10) & _
            "Žádná atualizace není nutná."
    End Sub
    '___________________________________________________________
    '
    ' deutsch language (DE)
    '___________________________________________________________
    Friend Sub sub_msg_de()
        ' document types
        str_est = "‒ Preisangebote: "
        ' The German labels start with a different dash character from the other languages; the
        ' list routines copy whatever character is stored here.
        str_ord = "‒ Aufträge: "
        str_prch = "‒ Lieferungen: "
        str_inv = "‒ Rechnungen: "
        str_cust = ""
        str_supp = ""
        ' Heading of the general error box; the a_type and a_ex lines follow it in sub_msg_000.
        str_error = "Fehler:"
        ' 001
        NoInternetConnection = "Sie sind nicht mit dem Internet verbindet." & Chr(10) & "Verbinden Sie sich oder prüfen Sie den Anschluss über."
        ' 010
        InvalidFormat = "Ungültiges Format!"
        MandatoryData = "Pflichtangabe!"
        NoRecordSelected = "Keine Eintragung ausgesucht!"
        MinimumCharactersLabel = "Minimale Zeichenzahl: "
        LastThreeCharsNumeric = "Die letzten 3 Zeichen müssen nummerisch sein."
        EnterNumericValue = "Tragen Sie eine nummerische Wert ein."
        ' The German text splits the statement and the question with Chr(10), so f_msg_016 shows
        ' them on two lines.
        NumberAlreadyExists = "Diese Nummer gibt es schon!" & Chr(10) & "Wollen Sie wirklich zwei gleiche Nummern haben?"
        ValueMustBePositive = "Der Wert muss höher als 0 sein."
        ' 030
        IncorrectPassword = "Ungültiges Passwort!"
        ' Also split over two lines with Chr(10), shown by sub_msg_031.
        EnterApplicationPassword = "Geben Sie Zugangspasswort ein," & Chr(10) & "um diese Applikation zu öffnen."
        ' 040
        ReportFileNotFound = "Die Datei 'rdlc' wurde nicht im Verzeichnis 'Rpts' gefunden." & Chr(10) & _
            "Der Druckformular kann nicht generiert werden."
        ' 050
        NoMailApplication = "Keine E-mail-Applikation kann auf Ihrem Computer gefunden werden!"
        InvalidEmailFormat = "Ungültiges Format von E-mail-Adresse!"
        ' 060
        NoHelpFile = "Keine Hilfedatei kann gefunden werden."
        ' Here the & _ comes before Chr(10), which gives the same two-line string as in the other
        ' languages.
        HelpFileLanguageMissing = "Keine Hilfedatei in aktueller Sprachversion kann gefunden werden." & _
            Chr(10) & "Deswegen wird die Hilfedatei in Englisch öffnen."
        HelpFileCannotOpen = "Es ist nicht möglich die Hilfedatei zu öffnen." & Chr(10) & _
            "Um die Hilfedatei lesen zu können, eine Applikation, die PDF Format liest, muss installiert werden (zum Beispiel Acrobat Reader)."
        ' 070
        ApplicationAlreadyRegistered = "Die Appli ist schon registriert."
        LicenseAlreadyRegistered = "Die Lizenz für diesen Computer ist schon registriert."
        AlreadyRegisteredUserQuestion = "Sind Sie als Benutzer schon registriert?"
        ApplicationRegisteredLicenseActivated = "Die Appli ist schon registriert und die Lizenz aktiviert."
        ' 100
        BackupSucceeded = "Der Datenbestand war mit Erfolg gesichert."
        RestoreSucceeded = "Der Datenbestand war mit Erfolg wiederhergestellt."
        DatabaseCleared = "Alle Daten im Datenbestand waren gelöscht."
        NoFolderSelected = "Kein Verzeichnis ist voreingestellt."
        BackupLocationInfo = "Die Datenbestandkopie wird ins Applikationsverzeichnis gespeichert."
        str_warning = "WARNUNG!"
        str_danger = "GEFAHR!"
        str_attention = "HINWEIS!"
        ' f_msg_210 shows this line under "HINWEIS! - GEFAHR!" and before the closing question.
        str_action = "Diesen Befehl kann man nicht canceln!"
        str_continue = "Wollen Sie trotzdem forsetzen?"
        str_used = "Dieser Datensatz ist schon genutzt:"
        str_delete = "Sie müssen zuerst diesen Datensatz/diese Datensätze löschen."
        str_english = "Kein entsprechendes Äkvivalent in English wird unmöglich machen die Rechnungen, Preisangebote, Lieferungen usw. in English zu auszustellen."
        UpdateImpactNewRecordsWarning = "Jede Änderung wird sich in NEU zugefügten Aufträgen, Rechnungen, Preisangeboten usw. wiederspiegeln."
        UpdateImpactAllRecordsWarning = "Jede Änderung wird sich in ALLEN (bestehenden und neuen) Datensätzen wiederspiegeln!" & Chr(10) & _
            "Es wird eindringlich empfolen lieber einen neuen Datensatz zufügen, der sich nur in neuen Aufträgen, Rechnungen usw. wiederspiegeln wird." & Chr(10) & _
            "Wollen Sie trotzdem fortsetzen?"
        ' 230
        AppNotConfigured = "Ihre Applikation ist nicht eingestellt!" & Chr(10) & Chr(10) & _
            "Tragen Sie die notwendigen Daten ein (Tabellen)," & Chr(10) & _
            "schaffen Sie wenigstens ein persönliches Profil (Profil)" & Chr(10) & _
            "und stellen Sie Ihre Applikation ein (Einstellungen)."
        ' 300
        NoRecordsToDisplay = "Kein Datensatz zu anzeigen."
        NoFilesAvailable = "Kein Datensatz verfügbar." & Chr(10) & _
            "Laden Sie einen gültigen Datensatz mit gültigem Namen in das Verzeichnis."
        ' 310
        RecordAddedSuccessfully = "Der neue Datensatz war mit Erfolg zugeführt."
        RecordAddedUnderNumber = "Der neue Datensatz war mit Erfolg zugeführt unter dem Nummer: "
        ' 312
        AllPurchaseOrdersIssued = "Alle Lieferungsbestellungen wurden schon ausgestellt."
        ' 313
        CustomersDiffer = "Die Kunden sind verschieden!"
        ' 314
        AddressesDiffer = "Die Adressen sing verschieden!"
        ' 320
        DeletingImpossible = "LÖSCHEN UNMÖGLICH!"
        ItemUsedInIssuedPurchaseOrder = "Die Eintragung ist in schon ausgestellter Lieferungsbestellung genutzt."
        RecordAlreadyPaid = "Der Datensatz ist als bezahlt markiert."
        CurrencyIsDefault = "Diese Währung ist als standard eingestellt."
        ' 330
        ModificationImpossible = "ÄNDERUNG UNMÖGLICH!"
        ' The line break before "- Auftrag Nr. " puts the order number that sub_msg_331 appends on
        ' its own second line.
        EstimateConvertedToOrder = "Der Preisangebot wurde schon in einen Auftrag umgewandelt." & Chr(10) & _
            "- Auftrag Nr. "
        RecordMarkedDelivered = "Der Datensatz ist als geliefert markierkt."
        ' Ends in "Nr. " and a space; sub_msg_323 and sub_msg_333 append the invoice number.
        OrderAlreadyInvoiced = "Der Auftrag ist schon fakturiert - Rechnung Nr. "
        RecordDeliveredOrPaid = "Der Datensatz ist als bezahlt markiert." & Chr(10) & _
            "Nur bestimmte Felder können noch geändert werden."
        ItemUsedInOtherRecords = "Diese Eintragung ist in anderen Datensätzen genutzt."
        AtLeastOneDefaultRecord = "Wenigsten eine Eintragung muss als standard eingestellt werden."
        ' Split over two lines here; sub_msg_337 shows the text unchanged.
        CannotMarkPaidWithoutDelivery = "Diese Eintragung kann nicht als bezahlt markiert werden" & Chr(10) & _
            "wenn sie nicht als geliefert markiert ist."
        CurrencyOriginalNewWarning = "Achtung: neue Währung = vorige Währung." & Chr(10) & _
            "Rückkehr zu ursprünglichen Werten."
        ' Begins with its own "ACHTUNG!" heading and blank line, so sub_msg_339 adds nothing.
        PurchaseOrderExistsWarning = "ACHTUNG!" & Chr(10) & Chr(10) & _
            "Wenigstens eine Lieferungsbestellung wurde für diesen Auftrag schon ausgestellt." & Chr(10) & _
            "Es ist nicht möglich eine Eintragung zu ändern, die in die Lieferungsbestellung übernomen war." & Chr(10) & _
            "Eine Änderung ist nur möglich, wenn die entsprechende Lieferungsbestellung zuerst gelöscht war."
        ' 400
        LatestVersionMessage = "Sie benutzen die letzte Version." & Chr(10) & Chr(10) & _
            "Keine Aktualisierung ist nötig."
    End Sub
    '___________________________________________________________
    '
    ' general error (000)
    '___________________________________________________________
    Public Sub sub_msg_000( _
        ByVal a_type As String, _
        ByVal a_ex As String, _
        ByVal a_appli As String)
        ' The body reads "Error:",
        ' then a_type, then a blank line, then a_ex. a_appli becomes the caption, as it does in
        ' every routine below. For example, a_type "IOException" with a_ex "File is locked." shows
        ' those two lines under "Error:".
        MsgBox(str_error & Chr(10) & a_type & Chr(10) & Chr(10) & a_ex, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' connection internet (001)
    '___________________________________________________________
    Public Sub sub_msg_001( _
        ByVal a_appli As String)
        ' MsgBox is modal, so the caller resumes only after
        ' the user closes the box.
        MsgBox(NoInternetConnection, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' mandatory data: invalid format (010)
    '___________________________________________________________
    Public Sub sub_msg_010( _
            ByVal a_appli As String)
        ' Exclamation icon and OK button only; the routine returns nothing, so the caller decides
        ' what happens to the rejected input.
        MsgBox(InvalidFormat, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' mandatory data: obligatory (011)
    '___________________________________________________________
    Public Sub sub_msg_011( _
        ByVal a_appli As String)
        ' Same pattern as sub_msg_010, with the MandatoryData text.
        MsgBox(MandatoryData, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' mandatory data: no selection (012)
    '___________________________________________________________
    Public Sub sub_msg_012( _
        ByVal a_appli As String)
        ' Same pattern again, with the NoRecordSelected text.
        MsgBox(NoRecordSelected, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' mandatory data: minimal number of characters (013)
    '___________________________________________________________
    Public Sub sub_msg_013( _
        ByVal a_nb As String, _
        ByVal a_appli As String)
        ' The count is appended as given, so a_nb "5" shows "Minimum number of characters: 5", and
        ' an empty a_nb leaves only the label.
        MsgBox(MinimumCharactersLabel & a_nb, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' mandatory data: last 3 characters numeric (014)
    '___________________________________________________________
    Public Sub sub_msg_014( _
        ByVal a_appli As String)
        ' Critical icon, OK only.
        MsgBox(LastThreeCharsNumeric, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' mandatory data: numeric value (015)
    '___________________________________________________________
    Public Sub sub_msg_015( _
        ByVal a_appli As String)
        ' Critical icon, OK only; the text asks for a number but returns no input.
        MsgBox(EnterNumericValue, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' mandatory data: duplicate value (016)
    '___________________________________________________________
    Public Function f_msg_016( _
        ByVal a_appli As String) _
        As Object
        ' Declared Integer, so the DialogResult from MessageBox.Show is kept as its number: 6 for
        ' Yes, 7 for No.
        Dim a_msg As Integer
        ' This overload takes text, caption, buttons, icon and default button in that order;
        ' Button2 makes No the preselected answer, so pressing Enter at once answers No.
        a_msg = MessageBox.Show( _
            NumberAlreadyExists,
            a_appli,
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Exclamation,
            MessageBoxDefaultButton.Button2)
        ' Returning the Integer through an Object result boxes it. Callers comparing it with 6, or
        ' with DialogResult.Yes or MsgBoxResult.Yes (both 6), see a Yes.
        Return a_msg
    End Function
    '___________________________________________________________
    '
    ' mandatory data: value higher than 0 (017)
    '___________________________________________________________
    Public Sub sub_msg_017( _
        ByVal a_appli As String)
        ' The same text shown as Critical or Exclamation elsewhere differs only in icon and sound.
        MsgBox(ValueMustBePositive, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' incorrect password (030)
    '___________________________________________________________
    Public Sub sub_msg_030( _
        ByVal a_appli As String)
        ' Critical icon, OK only.
        MsgBox(IncorrectPassword, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' enter password (031)
    '___________________________________________________________
    Public Sub sub_msg_031( _
        ByVal a_appli As String)
        ' The box has only an OK button, so no answer comes back.
        MsgBox(EnterApplicationPassword, MsgBoxStyle.Question, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' rdlc missing (040)
    '___________________________________________________________
    Public Sub sub_msg_040( _
        ByVal a_appli As String)
        ' Critical icon; the text already names the folder and the file type, so no argument is
        ' needed.
        MsgBox(ReportFileNotFound, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' no email application (050)
    '___________________________________________________________
    Public Sub sub_msg_050( _
        ByVal a_appli As String)
        ' Critical icon, OK only.
        MsgBox(NoMailApplication, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' email address format (051)
    '___________________________________________________________
    Public Sub sub_msg_051( _
        ByVal a_appli As String)
        ' Reads the Public InvalidEmailFormat field; Critical icon, OK only.
        MsgBox(InvalidEmailFormat, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' no help file (060)
    '___________________________________________________________
    Public Sub sub_msg_060( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(NoHelpFile, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' no help file in chosen language (061)
    '___________________________________________________________
    Public Sub sub_msg_061( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(HelpFileLanguageMissing, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' access to help file (062)
    '___________________________________________________________
    Public Sub sub_msg_062( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(HelpFileCannotOpen, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' app already registered (070)
    '___________________________________________________________
    Public Sub sub_msg_070( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(ApplicationAlreadyRegistered, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' license already registered (071)
    '___________________________________________________________
    Public Sub sub_msg_071( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(LicenseAlreadyRegistered, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' user already registered (072)
    '___________________________________________________________
    Public Function f_msg_072( _
        ByVal a_appli As String) _
        As Object
        ' Holds the DialogResult as its number, as in f_msg_016: 6 for Yes, 7 for No.
        Dim a_msg As Integer
        ' Button1 makes Yes the preselected answer, the opposite of f_msg_016; the two trailing
        ' line feeds add empty lines below the question.
        a_msg = MessageBox.Show( _
            AlreadyRegisteredUserQuestion & Chr(10) & Chr(10), _
            a_appli, _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button1)
        ' Boxed Integer, as in f_msg_016.
        Return a_msg
    End Function
    '___________________________________________________________
    '
    ' app & license registered (073)
    '___________________________________________________________
    Public Sub sub_msg_073( _
        ByVal a_appli As String)
        ' The box offers only an OK button.
        Dim a_msg As Integer
        ' MessageBox.Show with OK and the Information icon works like the MsgBox routines; the two
        ' trailing line feeds add empty lines below the text.
        a_msg = MessageBox.Show( _
            ApplicationRegisteredLicenseActivated & Chr(10) & Chr(10), _
            a_appli, _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Information, _
            MessageBoxDefaultButton.Button1)
    End Sub
    '___________________________________________________________
    '
    ' backup completed (101)
    '___________________________________________________________
    Public Sub sub_msg_101( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(BackupSucceeded, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' restore completed (102)
    '___________________________________________________________
    Public Sub sub_msg_102( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(RestoreSucceeded, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' database cleared (103)
    '___________________________________________________________
    Public Sub sub_msg_103( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(DatabaseCleared, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' default directory (104)
    '___________________________________________________________
    Public Sub sub_msg_104( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(NoFolderSelected, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' default directory - backup dir is app dir (105)
    '___________________________________________________________
    Public Sub sub_msg_105( _
        ByVal a_appli As String)
        ' Shows NoFolderSelected, a blank line, then BackupLocationInfo, as one Information box.
        MsgBox(NoFolderSelected & Chr(10) & Chr(10) & BackupLocationInfo, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' irreversible action confirmation (210)
    '___________________________________________________________
    Public Function f_msg_210( _
        ByVal a_appli As String) _
        As Object
        ' Holds the DialogResult number: 6 for Yes, 7 for No.
        Dim a_msg As Integer
        ' Text: heading and str_danger on one line joined by " - ", then str_action, a blank line
        ' and str_continue. The Warning icon and Button2 make No the preselected answer.
        a_msg = MessageBox.Show( _
            str_attention & " - " & str_danger & Chr(10) & str_action & Chr(10) & Chr(10) & str_continue, _
            a_appli, _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Warning, _
            MessageBoxDefaultButton.Button2)
        ' Boxed Integer, as in f_msg_016.
        Return a_msg
    End Function
    '___________________________________________________________
    '
    ' english translation (220)
    '___________________________________________________________
    Public Function f_msg_220( _
        ByVal a_appli As String) _
        As Object
        ' Same Integer handling as the other f_msg_ routines.
        Dim a_msg As Integer
        ' A single line feed separates the heading from str_english, and a blank line separates
        ' str_english from the question; No is preselected.
        a_msg = MessageBox.Show( _
            str_attention & Chr(10) & _
            str_english & Chr(10) & Chr(10) & _
            str_continue, _
            a_appli, _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Warning, _
            MessageBoxDefaultButton.Button2)
        ' Boxed Integer, 6 for Yes and 7 for No.
        Return a_msg
    End Function
    '____________________________________
    '
    ' update impact: new records (221)
    '____________________________________
    Public Sub sub_msg_221( _
        ByVal a_appli As String)
        ' str_warning, a blank line, then the new-records warning, with the Information icon and
        ' an OK button.
        MsgBox( _
            str_warning & Chr(10) & Chr(10) & _
            UpdateImpactNewRecordsWarning, _
            MsgBoxStyle.Information, a_appli)
    End Sub
    '____________________________________
    '
    ' update impact: all records (222)
    '____________________________________
    Public Sub sub_msg_222( _
        ByVal a_appli As String)
        ' Same layout as sub_msg_221, with UpdateImpactAllRecordsWarning as the body.
        MsgBox( _
            str_warning & Chr(10) & Chr(10) & _
            UpdateImpactAllRecordsWarning, _
            MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' update impact: record in use (222)
    '___________________________________________________________
    Public Function f_msg_222( _
            ByVal a_inv As String, _
            ByVal a_prch As String, _
            ByVal a_est As String, _
            ByVal a_appli As String) _
            As Object
        ' Holds the DialogResult number, as in the other f_msg_ routines.
        Dim a_msg As Integer
        ' List order here is invoices, purchases, estimates with no orders line, unlike
        ' sub_msg_320. An empty argument leaves its label line with nothing after it: a_prch ""
        ' shows "- purchases: " alone. The warning's own question closes the box, and No is
        ' preselected.
        a_msg = MessageBox.Show( _
            str_attention & " - " & str_danger & Chr(10) & _
            str_used & Chr(10) & _
            str_inv & a_inv & Chr(10) & _
            str_prch & a_prch & Chr(10) & _
            str_est & a_est & Chr(10) & Chr(10) & _
            UpdateImpactAllRecordsWarning, _
            a_appli, _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Warning, _
            MessageBoxDefaultButton.Button2)
        ' Boxed Integer, 6 for Yes and 7 for No.
        Return a_msg
    End Function
    '___________________________________________________________
    '
    ' set up the app (230)
    '___________________________________________________________
    Public Sub sub_msg_230( _
        ByVal a_appli As String)
        ' Critical icon: str_attention, a blank line, then the multi-line AppNotConfigured text.
        MsgBox(str_attention & Chr(10) & Chr(10) & AppNotConfigured, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' no records to show (300)
    '___________________________________________________________
    Public Sub sub_msg_300( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(NoRecordsToDisplay, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' no file available (301)
    '___________________________________________________________
    Public Sub sub_msg_301( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(NoFilesAvailable, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' record added (310)
    '___________________________________________________________
    Public Sub sub_msg_310( _
        ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(RecordAddedSuccessfully, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' record added under nb (311)
    '___________________________________________________________
    Public Sub sub_msg_311( _
        ByVal a_nb As String, _
        ByVal a_appli As String)
        ' a_nb is appended directly after the label's trailing space; "42" gives "... under No.:
        ' 42" in English.
        MsgBox(RecordAddedUnderNumber & a_nb, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' purchase order already issued (312)
    '___________________________________________________________
    Public Sub sub_msg_312( _
            ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(AllPurchaseOrdersIssued, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' different customers (313)
    '___________________________________________________________
    Public Sub sub_msg_313( _
            ByVal a_appli As String)
        ' Critical icon: str_attention, a blank line, then CustomersDiffer.
        MsgBox(str_attention & Chr(10) & Chr(10) & CustomersDiffer, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' different addresses (314)
    '___________________________________________________________
    Public Sub sub_msg_314( _
            ByVal a_appli As String)
        ' Same layout as sub_msg_313, with AddressesDiffer.
        MsgBox(str_attention & Chr(10) & Chr(10) & AddressesDiffer, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' delete impossible: item used (320)
    '___________________________________________________________
    Public Sub sub_msg_320( _
        ByVal a_est As String, _
        ByVal a_ord As String, _
        ByVal a_prch As String, _
        ByVal a_inv As String, _
        ByVal a_appli As String)
        ' Lines in order: DeletingImpossible, a blank line, str_used, then estimates, orders,
        ' purchases and invoices, each label followed by its argument, a blank line, and
        ' str_delete. In English, a_est "E-7" and a_ord "" give "- estimates: E-7" and "- orders:
        ' ".
        MsgBox( _
            DeletingImpossible & Chr(10) & Chr(10) & _
            str_used & Chr(10) & _
            str_est & a_est & Chr(10) & _
            str_ord & a_ord & Chr(10) & _
            str_prch & a_prch & Chr(10) & _
            str_inv & a_inv & Chr(10) & Chr(10) & _
            str_delete, _
            MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' delete: item used: continue (321)
    '___________________________________________________________
    Public Function f_msg_321( _
            ByVal a_est As String, _
            ByVal a_ord As String, _
            ByVal a_prch As String, _
            ByVal a_inv As String, _
            ByVal a_appli As String) _
            As Object
        ' Holds the DialogResult number, as in f_msg_016.
        Dim a_msg As Integer
        ' Same list as sub_msg_320, but it opens with str_attention and ends with str_continue.
        ' The Warning icon and Button2 make No the preselected answer.
        a_msg = MessageBox.Show( _
            str_attention & Chr(10) & Chr(10) & _
            str_used & Chr(10) & _
            str_est & a_est & Chr(10) & _
            str_ord & a_ord & Chr(10) & _
            str_prch & a_prch & Chr(10) & _
            str_inv & a_inv & Chr(10) & Chr(10) & _
            str_continue, _
            a_appli, _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Warning, _
            MessageBoxDefaultButton.Button2)
        ' Boxed Integer, 6 for Yes and 7 for No.
        Return a_msg
    End Function
    '___________________________________________________________
    '
    ' record used in other records (321)
    '___________________________________________________________
    Public Sub sub_msg_321( _
        ByVal a_est As String, _
        ByVal a_ord As String, _
        ByVal a_prch As String, _
        ByVal a_inv As String, _
        ByVal a_appli As String)
        ' Builds exactly the text of f_msg_321 but through MsgBox with the Exclamation style,
        ' which gives only an OK button and returns nothing to the caller.
        MsgBox( _
            str_attention & Chr(10) & Chr(10) & _
            str_used & Chr(10) & _
            str_est & a_est & Chr(10) & _
            str_ord & a_ord & Chr(10) & _
            str_prch & a_prch & Chr(10) & _
            str_inv & a_inv & Chr(10) & Chr(10) & _
            str_continue, _
            MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' delete impossible: invoiced (323)
    '___________________________________________________________
    Public Sub sub_msg_323( _
        ByVal a_nb As String, _
        ByVal a_appli As String)
        ' Critical icon: DeletingImpossible, a blank line, then OrderAlreadyInvoiced with a_nb
        ' appended.
        MsgBox(DeletingImpossible & Chr(10) & Chr(10) & OrderAlreadyInvoiced & a_nb, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' delete impossible: job no used in an issued purchase (324)
    '___________________________________________________________
    Public Sub sub_msg_324( _
        ByVal a_appli As String)
        ' DeletingImpossible, ItemUsedInIssuedPurchaseOrder and str_delete, separated by blank
        ' lines, with the Exclamation icon.
        MsgBox(DeletingImpossible & Chr(10) & Chr(10) & ItemUsedInIssuedPurchaseOrder & Chr(10) & Chr(10) & str_delete, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' delete impossible: paid (325)
    '___________________________________________________________
    Public Sub sub_msg_325( _
        ByVal a_appli As String)
        ' Critical icon: DeletingImpossible, a blank line, RecordAlreadyPaid.
        MsgBox(DeletingImpossible & Chr(10) & Chr(10) & RecordAlreadyPaid, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' delete impossible: default currency (326)
    '___________________________________________________________
    Public Sub sub_msg_326( _
        ByVal a_appli As String)
        ' Critical icon: DeletingImpossible, a blank line, CurrencyIsDefault.
        MsgBox(DeletingImpossible & Chr(10) & Chr(10) & CurrencyIsDefault, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' delete impossible: item used in other records (327)
    '___________________________________________________________
    Public Sub sub_msg_327( _
        ByVal a_appli As String)
        ' Critical icon: DeletingImpossible, a blank line, ItemUsedInOtherRecords.
        MsgBox(DeletingImpossible & Chr(10) & Chr(10) & ItemUsedInOtherRecords, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify impossible: no records (330)
    '___________________________________________________________
    Public Sub sub_msg_330( _
        ByVal a_appli As String)
        ' Reuses NoRecordsToDisplay under the ModificationImpossible heading, with the Information
        ' icon.
        MsgBox(ModificationImpossible & Chr(10) & Chr(10) & NoRecordsToDisplay, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify impossible: estimate converted to order (331)
    '___________________________________________________________
    Public Sub sub_msg_331( _
            ByVal a_nb As String, _
            ByVal a_appli As String)
        ' Critical icon; in German the appended number sits on its own line because
        ' EstimateConvertedToOrder breaks the line before "- Auftrag Nr. ".
        MsgBox(ModificationImpossible & Chr(10) & Chr(10) & EstimateConvertedToOrder & a_nb, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify: delivered (332)
    '___________________________________________________________
    Public Sub sub_msg_332( _
            ByVal a_appli As String)
        ' Exclamation icon: str_attention, a blank line, RecordMarkedDelivered.
        MsgBox(str_attention & Chr(10) & Chr(10) & RecordMarkedDelivered, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify impossible: order invoiced (333)
    '___________________________________________________________
    Public Sub sub_msg_333( _
            ByVal a_nb As String, _
            ByVal a_appli As String)
        ' Same text as sub_msg_323 under the ModificationImpossible heading instead of
        ' DeletingImpossible.
        MsgBox(ModificationImpossible & Chr(10) & Chr(10) & OrderAlreadyInvoiced & a_nb, MsgBoxStyle.Critical, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify: record delivered or paid (334)
    '___________________________________________________________
    Public Sub sub_msg_334( _
            ByVal a_appli As String)
        ' Exclamation icon: str_attention, a blank line, then the two-line RecordDeliveredOrPaid
        ' text.
        MsgBox(str_attention & Chr(10) & Chr(10) & RecordDeliveredOrPaid, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify impossible: item used in other records (335)
    '___________________________________________________________
    Public Sub sub_msg_335( _
            ByVal a_appli As String)
        ' Same body as sub_msg_327, under the edit heading and with the Exclamation icon instead
        ' of Critical.
        MsgBox(ModificationImpossible & Chr(10) & Chr(10) & ItemUsedInOtherRecords, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify: at least one default required (336)
    '___________________________________________________________
    Public Sub sub_msg_336( _
            ByVal a_appli As String)
        ' Exclamation icon, OK only.
        MsgBox(AtLeastOneDefaultRecord, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify: paid requires delivered (337)
    '___________________________________________________________
    Public Sub sub_msg_337( _
            ByVal a_appli As String)
        ' Exclamation icon, OK only.
        MsgBox(CannotMarkPaidWithoutDelivery, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify: same currency (338)
    '___________________________________________________________
    Public Sub sub_msg_338( _
            ByVal a_appli As String)
        ' Exclamation icon; the two lines come from CurrencyOriginalNewWarning.
        MsgBox(CurrencyOriginalNewWarning, MsgBoxStyle.Exclamation, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' modify: purchase order already issued (339)
    '___________________________________________________________
    Public Sub sub_msg_339( _
            ByVal a_appli As String)
        ' Information icon; the heading is already inside PurchaseOrderExistsWarning.
        MsgBox(PurchaseOrderExistsWarning, MsgBoxStyle.Information, a_appli)
    End Sub
    '___________________________________________________________
    '
    ' update - latest version (400)
    '___________________________________________________________
    Public Sub sub_msg_400( _
            ByVal a_appli As String)
        ' Information icon, OK only.
        MsgBox(LatestVersionMessage, MsgBoxStyle.Information, a_appli)
    End Sub
End Class
