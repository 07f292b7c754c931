''' <summary>
''' Holds explanatory texts for the program's settings and entry fields in one of five languages at
''' a time. A caller passes a language code to sub_txt_hlp_init, which runs exactly one of the five
''' language routines. Each of those routines assigns all 35 public string fields, so after any of
''' them runs the object holds a single language, with nothing left over from an earlier one. Until
''' then every field is an empty string, so the init call has to come before the texts are read.
''' Codes that are not recognised fall back to English.
''' </summary>
Public Class lnghlp

    ''' <summary>
    ''' Every field starts as an empty string rather than Nothing, so code that reads one before any
    ''' language routine has run gets "" instead of a null reference. The first thirteen fields hold
    ''' texts about the sender details that, by their own wording, appear on printed documents:
    ''' profile, name, address, phone numbers, e-mails, website, teaser line, audit note and a
    ''' general template note.
    ''' </summary>
    Public str_hlp_prs_profil As String = ""
    Public str_hlp_prs_denom As String = ""
    Public str_hlp_prs_name As String = ""
    Public str_hlp_prs_addr As String = ""
    Public str_hlp_prs_place As String = ""
    Public str_hlp_prs_phone As String = ""
    Public str_hlp_prs_mobil As String = ""
    ''' <summary>
    ''' The two e-mail texts are kept apart. This one describes the single general address shown in
    ''' document headers, while the next lists three separate addresses (contact, delivery, billing)
    ''' as dash-prefixed lines.
    ''' </summary>
    Public str_hlp_prs_mail_gnrl As String = ""
    Public str_hlp_prs_mail As String = ""
    Public str_hlp_prs_web As String = ""
    Public str_hlp_prs_teaser As String = ""
    Public str_hlp_prs_assoc As String = ""
    ''' <summary>
    ''' Declared last in its group, although every language routine assigns it first. Assignment
    ''' order inside a routine has no effect, because each field is written independently of the
    ''' others.
    ''' </summary>
    Public str_hlp_prs_info As String = ""

    ''' <summary>
    ''' Seven texts for application-wide settings: display name, language, display currency, startup
    ''' password, password change, logo image and signature image.
    ''' </summary>
    Public str_hlp_appli_name As String = ""
    Public str_hlp_appli_lng As String = ""
    Public str_hlp_appli_cur As String = ""
    ''' <summary>
    ''' There are two password texts rather than one. This field covers protecting startup with a
    ''' password, and the next covers only the change-and-save action.
    ''' </summary>
    Public str_hlp_appli_open_pw As String = ""
    Public str_hlp_appli_pw As String = ""
    Public str_hlp_appli_logo As String = ""
    Public str_hlp_appli_sgn As String = ""

    ''' <summary>
    ''' Six texts for configured defaults: company number, VAT number, default VAT rate, the legal
    ''' wording for a zero rate, default payment term and default settlement account.
    ''' </summary>
    Public str_hlp_appli_cfg_corpnb As String = ""
    Public str_hlp_appli_cfg_vatnb As String = ""
    Public str_hlp_appli_cfg_vat As String = ""
    Public str_hlp_appli_cfg_info_vat As String = ""
    Public str_hlp_appli_cfg_term As String = ""
    Public str_hlp_appli_cfg_acc As String = ""

    ''' <summary>
    ''' The database texts are numbered instead of named. In every language the numbers map to the
    ''' same actions: 1 location, 2 copy the database out, 3 copy a backup back over the current
    ''' file, 4 purge all records, 5 automatic backup on exit. Code that picks a text by number must
    ''' keep this mapping, since nothing else in the class ties a number to its action.
    ''' </summary>
    Public str_hlp_db_1 As String = ""
    Public str_hlp_db_2 As String = ""
    Public str_hlp_db_3 As String = ""
    Public str_hlp_db_4 As String = ""
    Public str_hlp_db_5 As String = ""

    ''' <summary>
    ''' The last four texts cover the VAT-exemption wording, settlement accounts, the e-mail helper
    ''' and licence registration. All of them except str_hlp_accounts end without any trailing line
    ''' feed in every language.
    ''' </summary>
    Public str_hlp_vat_except As String = ""
    Public str_hlp_accounts As String = ""
    Public str_hlp_mail_1 As String = ""
    Public str_hlp_rgst As String = ""

    ''' <summary>
    ''' Fills all fields for one language code. Traced examples: "SK" runs sub_hlp_sk, and "IT"
    ''' matches none of the five cases and runs sub_hlp_en. Calling with "FR" and then "DE" leaves
    ''' only German text, because the second routine overwrites all 35 fields. The method returns
    ''' nothing and reports no fallback, so a caller cannot tell whether the code it passed was
    ''' recognised.
    ''' </summary>
    Sub sub_txt_hlp_init(ByVal a_lng As String)

        ' Select Case tests the literals top to bottom and runs only the branch of the first
        ' match, so exactly one language routine executes per call. The code is compared as given
        ' against two-letter upper-case literals with no trimming, so "FR " with a trailing space
        ' does not match "FR".
        Select Case a_lng
            Case "FR"
                sub_hlp_fr()
            Case "CS"
                sub_hlp_cs()
            Case "EN"
                sub_hlp_en()
            Case "SK"
                sub_hlp_sk()
            Case "DE"
                sub_hlp_de()
            ' The fallback also covers Nothing and any code not listed. In those cases the object
            ' ends up holding the English set, never empty fields.
            Case Else
                sub_hlp_en()
        End Select

    End Sub

    ''' <summary>
    ''' Writes the French set into all 35 fields. Because it is Friend, code in the same assembly
    ''' can call it without going through sub_txt_hlp_init, and the effect equals passing "FR". Each
    ''' statement replaces one field wholesale, so no earlier text is ever appended to.
    ''' </summary>
    Friend Sub sub_hlp_fr()

        ' Three lines joined by vbLf, the single line-feed character Chr(10), not the
        ' carriage-return pair vbCrLf. The last line has no line feed after it, unlike most texts
        ' here.
        str_hlp_prs_info = _
            "Informations figurant sur les imprimés." & vbLf & _
            "Sur commande : les imprimés peuvent être adaptés selon les besoins de chaque utilisateur." & vbLf & _
            "Contactez-nous."

        ' Ends with vbLf & vbLf: the first ends the last line and the second adds an empty line.
        ' Most texts in every routine finish this way, so texts placed one after another would be
        ' separated by a blank line.
        str_hlp_prs_profil = _
            "Nom d'un profil." & vbLf & _
            "Possibilité de modifier le profil donné, une seule fois sur une facture à imprimer (fenêtre Factures)." & vbLf & _
            "Pour attacher ce profil à cette facture pour les autres impressions, se rendre dans la fenêtre Facture -> Modifier." & vbLf & vbLf

        str_hlp_prs_denom = _
            "Raison sociale ou dénomination commerciale figurant sur les imprimés." & vbLf & vbLf

        ' Two lines plus the closing pair. The second line is a menu path written as plain text,
        ' so renaming that menu elsewhere leaves this wording unchanged.
        str_hlp_prs_name = _
            "Nom du responsable figurant sur les imprimés. Eventuellement avec sa signature scannée." & vbLf & _
            "Voir Outils -> Application." & vbLf & vbLf

        str_hlp_prs_addr = _
            "Adresse sur une seule ligne." & vbLf & _
            "Exemple : 21, rue Dupont - 99999 Ville - Pays." & vbLf & vbLf

        str_hlp_prs_place = _
            "Le lieu avant la date." & vbLf & _
            "Ex. : A Ville, le ..." & vbLf & vbLf

        str_hlp_prs_phone = _
            "Numéro du téléphone figurant sur les imprimés." & vbLf & vbLf

        str_hlp_prs_mobil = _
            "Numéro du portable figurant sur les imprimés." & vbLf & vbLf

        ' The only text in the profile group of this routine written as one line without any vbLf.
        ' It is two literals joined directly, with the separating space at the end of the first,
        ' and there is no trailing pair.
        str_hlp_prs_mail_gnrl = _
            "Adresse e-mail générale figurant dans l'en-tête des imprimés " & _
            "comme les devis, les factures ou les bons de commande."

        ' Three dash-prefixed lines, one per address role, followed by the closing pair. The
        ' dashes are part of the text itself, not list formatting added by code.
        str_hlp_prs_mail = _
            "- contact : e-mail de contact figurant sur les imprimés." & vbLf & _
            "- livraison : e-mail de livraison figurant sur les bons de commandes." & vbLf & _
            "- facturation : adresse à laquelle la facture doit être envoyée (bons de commandes)." & vbLf & vbLf

        str_hlp_prs_web = _
            "Lien vers le site de l'émetteur de l'imprimé." & vbLf & vbLf

        str_hlp_prs_teaser = _
            "Accroche figurant sur l'en-tête des imprimés (1 seule ligne)." & vbLf & vbLf

        str_hlp_prs_assoc = _
            "Information optionnelle sur l'adhésion à une association de gestion agréée ou information " & _
            "sur la vérification de la comptabilité par un expert-comptable." & vbLf & _
            "Figure au pied de la facture avec les infos légales." & vbLf & vbLf

        ' Three literals joined without vbLf form a single line, and the spaces between sentences
        ' sit at the start of the second and third literals. Breaking the expression across source
        ' lines with the underscore continuation adds nothing to the text.
        str_hlp_appli_name = _
            "Vous pouvez personnaliser votre application en lui donnant le nom de votre choix." & _
            " Ce nom apparaît ensuite sur les en-têtes de fenêtre, sur les fenêtres de message, etc." & _
            " C'est-à-dire partout où apparaît le nom par défaut Bralenix." & vbLf & vbLf

        ' The wording says a language switch affects display and input formats only. This class
        ' itself changes no culture or formatting setting, because all it ever does is assign
        ' these string fields.
        str_hlp_appli_lng = _
            "Le changement n'affecte que l'affichage + le mode de saisie (p.ex. le format de la date, virgule ou point décimales, etc.)." & vbLf & _
            "Il n'y aucun impact sur les données numériques, où l'unité doit rester unique, afin d'assurer de la cohérence des calculs." & vbLf & vbLf

        ' Four lines and the closing pair. The third line ends with a space before its line feed,
        ' so that line carries a trailing blank in the result.
        str_hlp_appli_cur = _
            "Devise utilisée par défaut pour être AFFICHEE sur les imprimés." & vbLf & _
            "Elle ne dépend pas de la version linguistique : pour des raisons de cohérence de calcul, l'application n'utilise que les données numériques n'ayant aucun lien avec une devise." & vbLf & _
            "Pour émettre UNIQUEMENT une facture, un devis ou un bdc dans une autre devise, " & vbLf & _
            "rendez-vous dans la fiche correspondante et choisissez Modifier -> Devise." & vbLf & vbLf

        ' The first line is two literals joined directly, the second beginning with a space. Four
        ' line feeds follow in all: two end lines one and two, and the closing pair ends line
        ' three and adds a blank line.
        str_hlp_appli_open_pw = _
            "Protéger l'application par un mot de passe. L'application s'ouvre par une fenêtre demandant le mot de passe enregistré." & _
            " Le mot de passe par défaut est 0000." & vbLf & _
            "Décrocher la case = Le mot de passe devient 0000" & vbLf & _
            "Pour modifier le mot de passe, cliquez sur le bouton Changer." & vbLf & vbLf

        str_hlp_appli_pw = _
            "Permet de modifier le mot de passe et d'enregistrer le nouveau." & vbLf & vbLf

        ' Six literals make four lines. The second and third literals join into one line, as do
        ' the fifth and sixth, because no vbLf stands between them.
        str_hlp_appli_logo = _
            "Votre logo doit être au format GIF, JPEG, JPG, BMP ou PNG et aux dimensions recommandées 260 x 260." & vbLf & _
            "En cliquant sur le bouton, vous pouvez choisir le répertoire où vous avez sauvegardé votre logo." & _
            " L'application le copiera dans son sous-répertoire IMG et le renommera en logo.*." & vbLf & _
            "Le logo apparaîtra ensuite dans l'en-tête des factures, devis, etc. " & vbLf & _
            "Vous avez la possibilité de ne pas faire apparaître le logo sur les documents de certains clients (factures, devis, etc.)" & _
            " en décochant la case correspondante sur leur fiche." & vbLf & vbLf

        ' Also four lines: the second line joins three literals, each later one starting with its
        ' separating space. The file-name pattern it mentions is only wording, since this class
        ' copies and renames no file.
        str_hlp_appli_sgn = _
            "Format GIF, JPEG, JPG, BMP ou PNG aux dimensions 180 x 80 au maximum. " & vbLf & _
            "Vous pouvez scanner votre signature et la sauvegarder au format indiqué. En cliquant sur le bouton Changer," & _
            " vous pouvez aller dans le répertoire correspondant et choisir ce fichier." & _
            " L'application le copiera dans son sous-répertoire IMG et le renommera en signature.*." & vbLf & _
            "Votre signature apparaîtra ensuite automatiquement sur les documents tels que factures, devis, etc." & vbLf & _
            "Si vous ne voulez pas utiliser votre signature scannée, décochez la case correspondante sur cette fenêtre." & vbLf & vbLf

        ' Each of the six configuration texts is one or two short lines closed by the usual pair.
        ' None of them holds a configured value; they hold only the explanation for it.
        str_hlp_appli_cfg_corpnb = _
            "Numéro Siret." & vbLf & vbLf

        str_hlp_appli_cfg_vatnb = _
            "Numéro de TVA intracommunautaire." & vbLf & vbLf

        str_hlp_appli_cfg_vat = _
            "Taux de TVA par défaut pour la fenêtre Facturation." & vbLf & vbLf

        ' Two lines: what the legal wording is for and where it appears. The exemption wording
        ' itself is not stored in this class.
        str_hlp_appli_cfg_info_vat = _
            "Texte légal dans le cas d'une facture à taux 0 = exemption de la TVA." & vbLf & _
            "Ce texte apparaît automatiquement sur les factures avec TVA à taux 0." & vbLf & vbLf

        str_hlp_appli_cfg_term = _
            "Echéance par défaut pour la fenêtre Facturation." & vbLf & vbLf

        str_hlp_appli_cfg_acc = _
            "Compte de règlement d'une facture." & vbLf & _
            "Le compte défini par défaut peut être modifié sur chaque facture en se rendant à Factures -> Modifier." & vbLf & vbLf

        ' Two lines naming the default location as text only; the class keeps no path.
        str_hlp_db_1 = _
            "Emplacement de la base de données." & vbLf & _
            "Par défaut : le répertoire de l'application." & vbLf & vbLf

        str_hlp_db_2 = _
            "Copier le fichier de la base de données à l'endroit choisi." & vbLf & vbLf

        str_hlp_db_3 = _
            "Recopier le fichier de la base de données sauvegardé et remplacer le fichier existant." & vbLf & vbLf

        ' The upper-case warning is literal text. This class deletes nothing, and the string is
        ' only the wording attached to that action.
        str_hlp_db_4 = _
            "Supprimer tous les enregistrements de la base de données : elle sera intégralement vidée." & vbLf & _
            "ATTENTION : CETTE ACTION EST IRREVERSIBLE !" & vbLf & vbLf

        ' Five lines with no closing pair, unlike the other four database texts. The first
        ' sentence is broken across the first two lines by a vbLf placed in mid-sentence.
        str_hlp_db_5 = _
            "Effectuer une sauvegarde automatique de la base de données" & vbLf & _
            "à chaque fermeture de l'application." & vbLf & _
            "Le fichier BralenixDB-Backup.sdf sera enregistré dans le répertoire choisi." & vbLf & _
            "Le bouton Emplacement permet de choisir le répertoire de destination." & vbLf & _
            "Le boutont Cloud permet de choisir, éventuellement, une sauvegarde en Cloud."

        ' Four lines ending without a line feed. The third line ends with a space before its vbLf,
        ' and the fourth is a menu path that completes that sentence.
        str_hlp_vat_except = _
            "La mention légale justifiant l'exemption de TVA." & vbLf & _
            "Elle figurent sur les factures avec la TVA à taux 0." & vbLf & _
            "Vous pouvez définir la mention par défaut en vous rendant à " & vbLf & _
            "Outils -> Centre d'administration -> onglet Application -> Configuration."

        ' Three lines plus the closing pair. Of the last four texts, this is the one that keeps
        ' the trailing blank line in every language.
        str_hlp_accounts = _
            "Comptes de règlement pour les factures." & vbLf & _
            "Vous pouvez définir un compte par défaut en vous rendant à Outils -> Centre d'administration -> onglet Application -> Configuration." & vbLf & _
            "Dans la fenêtre Factures, vous pouvez choisir un autre compte pour la facture concernée en cliquant sur le bouton Modifier." & vbLf & vbLf

        ' Two paragraphs: two lines, then vbLf & vbLf, then a sentence built from two literals
        ' with the space at the end of the first. Nothing follows the final full stop.
        str_hlp_mail_1 = _
            "Il ne s'agit pas d'une application particulière pour l'envoi et la réception du courriel." & vbLf & _
            "L'objectif est de récupérer l'adresse et d'ouvrir directement l'application de courriel normalement utilisée." & vbLf & vbLf & _
            "De ce fait, le module nécessite Windows XP (ou postérieur) " & _
            "et une application de courriel installée et fonctionelle."

        ' Six paragraphs separated by blank lines (each a vbLf & vbLf in mid-text), with no line
        ' feed after the last. The same six-paragraph layout is used in all five routines. Here
        ' the fourth paragraph has three lines, the first built from two joined literals.
        str_hlp_rgst = _
            "La licence d'utilisation n'est pas accordée à une personne mais à un ordinateur." & vbLf & _
            "C'est la raison pour laquelle il est IMPERATIF de demander la licence à partir de l'ordinateur concerné !!!" & vbLf & _
            "(C'est l'ordinateur qui la demande, pas vous)." & vbLf & vbLf & _
            "Le nombre maximal de licences est de 3." & vbLf & _
            "(La configuration habituelle : 1 PC de bureau + 2 notebooks)." & vbLf & vbLf & _
            "Si ce nombre est atteint, il faut supprimer la licence pour un ordinateur avant de pouvoir solliciter une licence pour un nouvel ordinateur." & vbLf & vbLf & _
            "La gestion des licences (règlement de l'application, demande, suppression ou activation d'une licence) " & _
            "est assurée via le menu principal Outils -> Gestion des licences de l'application installée sur l'ordinateur concerné." & vbLf & _
            "En cas de règlement de l'application, vous recevrez, dans les plus brefs délais et par courriel, les identifiants d'activation (numéro de client + numéro de licence) accompagnés d'une facture." & vbLf & _
            "En cas de demande d'une licence dans le cadre de l'application payée, vous recevrez par courriel, les identifiants d'activation (numéro de client + numéro de licence) à l'adresse indiquée." & vbLf & vbLf & _
            "Pour entrer le numéro de licence - et donc pour l'activer - se rendre à Gestion des licences -> choix Activer la licence." & vbLf & vbLf & _
            "Une fois l'activation de votre nouvelle licence réussie, le sous-menu Gestion des licences disparaît du menu principal."

    End Sub

    ''' <summary>
    ''' Writes the Czech set into the same 35 fields as the French routine. Translations are free to
    ''' differ in line count; for example, the currency text has five lines here against four in
    ''' French.
    ''' </summary>
    Friend Sub sub_hlp_cs()

        str_hlp_prs_info = _
            "Údaje pro tiskové šablony." & vbLf & _
            "Šablony lze na zakázku upravit podle individuálního přání každého uživatele." & vbLf & _
            "Kontaktujte nás."

        ' The closing vbLf & vbLf stand on their own continuation line. The result is identical to
        ' writing them at the end of the previous line.
        str_hlp_prs_profil = _
            "Název profilu." & vbLf & _
            "Možnost změnit profil se všemi návaznými informacemi pro jeden výtisk dané faktury (okno Faktura)," & vbLf & _
            "nebo ho s danou fakturou spojit pro další výtisky (okno Faktura -> Upravit)." & _
            vbLf & vbLf

        str_hlp_prs_denom = _
            "Registrovaný nebo obchodní název, který se objeví v hlavičkách tištěných dokumentů." & vbLf & vbLf

        str_hlp_prs_name = _
            "Jméno osoby, které bude uvedeno na tištěných dokumentech případně s jejím naskenovaným podpisem." & vbLf & _
            "Viz Nástroje -> Aplikace." & vbLf & vbLf

        str_hlp_prs_addr = _
            "Adresa uvedená na jedné řádce." & vbLf & _
            "Příklad: Hurvínkova 11 - 99 999 Obec - Země." & vbLf & vbLf

        ' The closing pair is split the same way over source lines. The result is one description
        ' line, one example line, and then a line feed followed by an empty line.
        str_hlp_prs_place = _
            "Místo uváděné před datem." & vbLf & _
            "Příklad: Praha, dne ..." & vbLf & _
            vbLf

        str_hlp_prs_phone = _
            "Číslo telefonu uváděné na tištěných dokumentech." & vbLf & vbLf

        str_hlp_prs_mobil = _
            "Číslo mobilu uváděné na tištěných dokumentech." & vbLf & vbLf

        ' One line with no line feed anywhere, made of two literals with the space at the end of
        ' the first, as in the French version.
        str_hlp_prs_mail_gnrl = _
            "Obecná e-mailová adresa uváděná v záhlaví tištěných dokumentů " & _
            "(např. nacenění, faktury, objednávky subdodavatelům)."

        str_hlp_prs_mail = _
            "- kontakt: kontaktní adresa uváděná na tištěných dokumentech." & vbLf & _
            "- dodání: adresa, na kterou je nutno vrátit objednanou práci." & vbLf & _
            "- fakturace: adresa, na kterou je nutno poslat fakturu." & vbLf & vbLf

        str_hlp_prs_web = _
            "Adresa případných internetových stránek." & vbLf & vbLf

        str_hlp_prs_teaser = _
            "Upoutávka v hlavičce tištěných dokumentů (pouze jedna řádka)." & vbLf & vbLf

        str_hlp_prs_assoc = _
            "Opční údaj o případné kontrole účetnictví nezávislým subjektem." & vbLf & _
            "Při vyplnění je tato informace uváděna v zápatí faktury společně s ostatními zákonnými údaji." & vbLf & _
            vbLf

        str_hlp_appli_name = _
            "Aplikaci si můžete přizpůsobit tím, že jí dáte název podle svého rozhodnutí. " & _
            "Tento název se poté objeví v hlavičkách oken, hlášení atd. To znamená všude, kde se standardně " & _
            "objevuje jako název aplikace slovo Bralenix." & vbLf & vbLf

        str_hlp_appli_lng = _
            "Změna jazykové verze má dopad pouze na zobrazení + na formátování určitých dat (např. datum nebo čárka versus tečka u destinných čísel)." & vbLf & _
            "Nemá dopad na číselné údaje, které musí zůstat stejné z důvodu koherence výpočtů." & vbLf & vbLf

        ' Five lines then the closing pair, one line more than the French version. Nothing in the
        ' class requires every language to use the same number of lines for a field.
        str_hlp_appli_cur = _
            "Zkratka měny standardně používaná pro ZOBRAZENÍ na tiscích." & vbLf & _
            "Nezávisí na používané jazykové verzi aplikace: z důvodu koherence výpočtu používá aplikace pouze číselné údaje bez vztahu k určité měně." & vbLf & _
            "Jedná se zde o měnu zobrazovanou standardně na tiscích (např. faktur či nacenění)." & vbLf & _
            "Pokud chcete změnit tuto měnu POUZE pro daný výtisk určitého formuláře, klikněte v daném okně na Změnit -> Měna." & vbLf & _
            "Otevře se okno, které vám umožní převést např. fakturu na požadovanou měnu v určitém kurzu." & vbLf & vbLf

        ' The third line starts with a space because its literal begins with one right after the
        ' line feed.
        str_hlp_appli_open_pw = _
            "Ochrana aplikace zadáním hesla. Při spuštění aplikace se objeví okno požadující zadání hesla. Standardní heslo je 0000." & vbLf & _
            "Zrušení zaškrtnutí políčka = Heslo je opět 0000" & vbLf & _
            " Chcete-li ho změnit, klikněte na Změnit." & vbLf & vbLf

        str_hlp_appli_pw = _
            "Umožňuje heslo změnit a uložit nové." & vbLf & vbLf

        ' Four lines. Each literal ends with its own vbLf, so unlike the French logo text no two
        ' literals share a line.
        str_hlp_appli_logo = _
            "Vaše logo musí být ve formátu GIF, JPEG, JPG, BMP nebo PNG. Doporučené rozměry: 200 x 50." & vbLf & _
            "Kliknutím na tlačítko může vybrat složku, do které jste své logo na počítači uložili. Aplikace ho zkopíruje do své složky IMG a přejmenuje ho na logo.*." & vbLf & _
            "Logo se poté objeví v hlavičkách faktur, nacenění a objednávek. " & vbLf & _
            "Máte možnost zabránit tomu, aby se toto logo objevilo na tiskových dokumentech pro určité zákazníky (faktury). Stačí nezaškrtnout odpovídající políčko na jejich složce (Zákazníci)." & vbLf & vbLf

        ' Four lines, each a single literal, then the closing pair.
        str_hlp_appli_sgn = _
            "Formát GIF, JPEG, JPG, BMP nebo PNG. Doporučené rozměry: 180 x 80." & vbLf & _
            "Můžete skenovat svůj podpis a uložit ho v jednom z uvedených formátů na svém počítači. Kliknutím na tlačítko Změnit jděte do odpovídající složky a vyberte tento soubor. Aplikace ho zkopíruje do své složky IMG a přejmenuje ho na signature.*." & vbLf & _
            "Váš podpis se poté objeví automaticky na tiskových dokumentech jako jsou faktury, nacenění, objednávky atd." & vbLf & _
            "Pokud svůj naskenovaný podpis nechcete používat, odškrtněte odpovídající políčko v tomto okně." & vbLf & vbLf

        str_hlp_appli_cfg_corpnb = _
            "Identifikační číslo organizace." & vbLf & vbLf

        str_hlp_appli_cfg_vatnb = _
            "Daňové identifikační číslo." & vbLf & vbLf

        str_hlp_appli_cfg_vat = _
            "Sazba DPH přednastavená pro okno Fakturace." & vbLf & vbLf

        str_hlp_appli_cfg_info_vat = _
            "Zákonný text v případě faktury s DPH = 0 = osvobození od DPH." & vbLf & _
            "Tento text se automaticky objeví na faktuře v případě nulové sazby DPH." & vbLf & vbLf

        str_hlp_appli_cfg_term = _
            "Splatnost faktury přednastavená pro okno Fakturace." & vbLf & vbLf

        str_hlp_appli_cfg_acc = _
            "Účet, na který má být uhrazena faktura." & vbLf & _
            "Standardně nastavený účet lze změnit v okně Faktury -> Upravit." & vbLf & vbLf

        str_hlp_db_1 = _
            "Umístění databáze." & vbLf & _
            "Standardně : adresář aplikace." & vbLf & vbLf

        str_hlp_db_2 = _
            "Zkopírovat soubor databáze na vybrané místo." & vbLf & vbLf

        str_hlp_db_3 = _
            "Zkopírovat zálohovaný soubor databáze zpět a nahradit jím aktuálně používaný soubor." & vbLf & vbLf

        str_hlp_db_4 = _
            "Vymazat všechny záznamy z databáze. Databáze bude úplně vyčištěna." & vbLf & _
            "POZOR: TENTO KROK NELZE STORNOVAT!" & vbLf & vbLf

        ' Four lines without a closing pair; the first sentence runs over two lines as in the
        ' French text.
        str_hlp_db_5 = _
            "Automatické zálohování databáze" & vbLf & _
            "při každém ukončení práce s aplikací." & vbLf & _
            "Do vybrané složky bude uložen soubor pod názvem BralenixDB-Backup.sdf." & vbLf & _
            "Tlačítka Umístění a Cloud umožňují vybrat cílovou složku zálohování"

        ' The second literal ends with a space and is joined to the third without a line feed. The
        ' result has three lines, one fewer than the French version, and the last is a menu path.
        str_hlp_vat_except = _
            "Zákonné odůvodnění osvobození od DPH." & vbLf & _
            "Uvádí se na fakturách se sazbou DPH = 0. " & _
            "Toto odůvodnění můžete standardně nastavit v" & vbLf & _
            "Nástroje -> Centrum správy -> záložka Aplikace -> Konfigurace."

        str_hlp_accounts = _
            "Účty, na které se mají uhradit faktury." & vbLf & _
            "Jeden z účtů můžete nastavit jako standardní: Nástroje -> Centrum správy -> záložka Aplikace -> Konfigurace." & vbLf & _
            "Na každé faktuře můžete zvolit pro danou fakturu jiný účet: Faktury -> Upravit." & vbLf & vbLf

        ' The same two-paragraph layout as the French e-mail text, ending without a line feed.
        str_hlp_mail_1 = _
            "Nejedná se o zvláštní aplikaci pro elektronickou poštu." & vbLf & _
            "Jde pouze o zadání adresáta a přímé otevření používané e-mailové aplikace." & vbLf & vbLf & _
            "Tento modul vyžaduje Windows XP (nebo vyšší) " & _
            "s nainstalovanou  a funkční e-mailovou aplikací."

        ' Six blank-line-separated paragraphs as in the other routines. The fourth joins two
        ' literals, with the space at the start of the second.
        str_hlp_rgst = _
            "Licence k používání aplikace se nepřiděluje určité osobě nýbrž konkrétnímu počítači." & vbLf & _
            "Je proto ABSOLUTNĚ NEZBYTNÉ žádat o přidělení licence z dotčeného počítače!!!" & vbLf & _
            "(O licenci 'žádá' počítač a nikoliv Vy)." & vbLf & vbLf & _
            "Maximální počet licencí je 3." & vbLf & _
            "(Obvyklá konfigurace: 1 domácí počítač + 2 notebooky)." & vbLf & vbLf & _
            "Je-li tento počet dosažen, je nutné nejprve zrušit licenci pro jeden z počítačů, a až poté žádat o přidělení licence pro nový počítač." & vbLf & vbLf & _
            "Správa licencí (platba za aplikaci, žádost o licenci, vymazání jedné z licencí, aktivace licence na daném počítači po jejím obdržení)" & _
            " probíhá přes Nástroje -> Správa licencí hlavní nabídky aplikace instalované na dotčeném počítači." & vbLf & _
            "V případě platby za aplikaci obdržíte obratem aktivační údaje (ID klienta + číslo licence) společně s fakturou za platbu e-mailem." & vbLf & _
            "V případě žádosti o licenci pro nový počítači v rámci již zaplacené aplikace obdržíte obratem aktivační údaje (ID klienta + číslo licence) e-mailem na udanou adresu." & vbLf & vbLf & _
            "Číslo licence zapíšete a tím aktivujete opět přes Správu licencí -> volba Aktivovat licenci." & vbLf & vbLf & _
            "Po úspěšné aktivaci licence nabídka Správa licencí z hlavního menu zmizí."

    End Sub

    ''' <summary>
    ''' Writes the English set into all 35 fields. This is also the fallback routine, so its texts
    ''' are what callers with any unlisted code receive; editing a text here changes it for every
    ''' such code too.
    ''' </summary>
    Friend Sub sub_hlp_en()

        str_hlp_prs_info = _
            "Information for print templates." & vbLf & _
            "The templates can be customized according to the requirements of every single user." & vbLf & _
            "Please contact us."

        ' Three lines, then the closing pair on its own continuation line. The middle line is one
        ' long literal with no internal breaks.
        str_hlp_prs_profil = _
            "Profile name." & vbLf & _
            "It is possible to change the profile including all the associated information for each print of the invoice (in the Invoice window)" & vbLf & _
            "or to link it with the invoice for subsequent prints (Invoice -> Modify)." & _
            vbLf & vbLf

        str_hlp_prs_denom = _
            "Registered name or trade name to be displayed in the headers of the documents printed." & vbLf & vbLf

        str_hlp_prs_name = _
            "Person name to be included on the documents printed, possibly with the scanned image of their signature." & vbLf & _
            "See Tools -> Application." & vbLf & vbLf

        str_hlp_prs_addr = _
            "Single-line address." & vbLf & _
            "Example: Sample Street 11 - 99 999 City - Country." & vbLf & vbLf

        str_hlp_prs_place = _
            "Location, to be displayed in front of day." & vbLf & _
            "Example: Prague, on 5th March 2020" & vbLf & _
            vbLf

        str_hlp_prs_phone = _
            "Telephone number to be included on the documents printed." & vbLf & vbLf

        str_hlp_prs_mobil = _
            "Cell phone number to be included on the documents printed." & vbLf & vbLf

        ' A single literal with no line feed at all, the simplest text in the class. The other
        ' four routines build this same field from two joined literals.
        str_hlp_prs_mail_gnrl = _
            "General e-mail address to be displayed in the headers of the documents printed (e.g. estimates, invoices, purchase orders)."

        str_hlp_prs_mail = _
            "- Contact: contact address to be included on the documents printed." & vbLf & _
            "- Delivery: the address of the place to which the completed work should be delivered." & vbLf & _
            "- Billing: the address to which the invoice should be sent." & vbLf & vbLf

        str_hlp_prs_web = _
            "Website URL (if any)." & vbLf & vbLf

        str_hlp_prs_teaser = _
            "Eye-catched to be displayed in the headers of the documents printed (single line only)." & vbLf & vbLf

        str_hlp_prs_assoc = _
            "Optional information about the accounting audit completed by an independent body." & vbLf & _
            "Upon completion, this information appears in the invoice footer, together with the other mandatory data." & vbLf & _
            vbLf

        ' The first piece ends with a space at its join. Whatever character ends one piece and
        ' starts the next is exactly what appears in the shown text.
        str_hlp_appli_name = _
            "You can customize the application by naming it as required. " & _
            "This name will subsequently appear in the headers of windows, reports, etc.," & _
            " replacing the existing 'Bralenix' name of the application displayed by default." & vbLf & vbLf

        str_hlp_appli_lng = _
            "Changing the language version only reflects in the display and formatting of certain data (e.g. date and time, decimal separator, etc.)." & vbLf & _
            "It does not affect the values, because they must stay consistent for the sake of calculation coherence." & vbLf & vbLf

        ' Five lines. The fourth literal ends with a space before its line feed, so one sentence
        ' continues onto the fifth line.
        str_hlp_appli_cur = _
            "Currency symbol, normally used for DISPLAY on the documents printed." & vbLf & _
            "It is independent of the application language version used: for the sake of calculation coherence, the application only uses the values with no relation to a particular currency." & vbLf & _
            "This is just the currency to be used for display by default on the documents printed (e.g. estimates or invoices)." & vbLf & _
            "If you wish to change the currency for the particular print of the document ONLY, click in the respective window on Change -> Currency " & vbLf & _
            "to open the window in which you can convert the document to be printed (e.g. an invoice) to the required currency using the specified exchange rate." & vbLf & vbLf

        ' Each piece here ends with a full stop and a space before the next begins. As with the
        ' other texts, the joined result is only the pieces side by side.
        str_hlp_appli_open_pw = _
            "Protection of the application by means of a password. " & _
            "Upon turning the application on, a window appears prompting you to enter the password. " & _
            "The default password is 0000." & vbLf & _
            "To change it, just click the Change button." & vbLf & vbLf

        ' The shortest form used: one sentence and the closing pair, giving one line followed by
        ' an empty one.
        str_hlp_appli_pw = _
            "It allows you to change the password and save the new one." & vbLf & vbLf

        ' Six literals give four lines: the second and third join, and so do the fifth and sixth,
        ' matching the French layout.
        str_hlp_appli_logo = _
            "Your logo must be in the GIF, JPEG, JPG, BMP or PNG format. Recommended size: 200 x 50." & vbLf & _
            "Click this button to select the folder with your logo on your computer." & _
            " The application will copy it to its IMG  folder and rename it to logo.*." & vbLf & _
            "The logo will then appear in the headers of your invoices, estimates and orders. " & vbLf & _
            " You can disable display of this logo on the documents printed (invoices) for certain customers." & _
            " Just leave the respective box on their file (Customers) unchecked." & vbLf & vbLf

        ' Here the second, third and fourth literals join into one line, each ending with the
        ' space that separates it from the next. The result has four lines.
        str_hlp_appli_sgn = _
            "GIF, JPEG, JPG, BMP or PNG formats. Recommended size: 180 x 80." & vbLf & _
            "You can scan your signature and save it in your computer in one of the formats listed. " & _
            "Click the Change button to navigate to the respective folder and select the file. " & _
            "The application will copy it to its IMG folder and rename it to signature.*." & vbLf & _
            "Your signature will then appear automatically on the documents printed, such as invoices, estimates, orders, etc." & vbLf & _
            "If you do not want to use your scanned signature, leave the respective box in this window unchecked." & vbLf & vbLf

        str_hlp_appli_cfg_corpnb = _
            "Company identification number." & vbLf & vbLf

        str_hlp_appli_cfg_vatnb = _
            "Taxpayer No. / VAT No." & vbLf & vbLf

        str_hlp_appli_cfg_vat = _
            "VAT rate preset for the Invoicing window." & vbLf & vbLf

        str_hlp_appli_cfg_info_vat = _
            "VAT exemption of the invoice recipient." & vbLf & _
            "This text will automatically appear on the invoice if the VAT rate equals to zero." & vbLf & vbLf

        str_hlp_appli_cfg_term = _
            "Invoice due date preset for the Invoicing window." & vbLf & vbLf

        str_hlp_appli_cfg_acc = _
            "Bank account which the invoice payment should be remitted to." & vbLf & _
            "You can change the default bank account after selecting Invoices -> Modify." & vbLf & vbLf

        str_hlp_db_1 = _
            "Database location." & vbLf & _
            "By default : application folder." & vbLf & vbLf

        str_hlp_db_2 = _
            "Copy the database file to the selected location." & vbLf & vbLf

        str_hlp_db_3 = _
            "Copy the database back-up file and replace the file currently used with it." & vbLf & vbLf

        str_hlp_db_4 = _
            "Purge all the records from the database. The database will be completely erased." & vbLf & _
            "CAUTION: THIS ACTION CANNOT BE UNDONE." & vbLf & vbLf

        ' The first literal ends with a space before its line feed. The four lines end without a
        ' closing pair, as the fifth database text does in every language.
        str_hlp_db_5 = _
            "Automatic back-up of the database " & vbLf & _
            "upon exit from the application." & vbLf & _
            "The file named BralenixDB-Backup.sdf will be saved in the selected folder." & vbLf & _
            "The Location and Cloud buttons allow you to select the target folder for back-ups."

        ' Four lines with no trailing line feed. The third ends in a space before its vbLf, and
        ' the fourth is a menu path that completes it.
        str_hlp_vat_except = _
            "The lawful justification of the VAT exemption." & vbLf & _
            "It appears on the invoices with zero VATE rate." & vbLf & _
            "The justification text can be configured in " & vbLf & _
            "Tools -> Admin centre -> Customization."

        str_hlp_accounts = _
            "Bank accounts which the invoice payments should be remitted to." & vbLf & _
            "One of the accounts can be configured as default: Tools -> Customization." & vbLf & _
            "Each invoice can stipulate a different bank account: Go to Invoices -> Modify" & vbLf & vbLf

        ' Two paragraphs. The last sentence is two literals, with the separating space at the
        ' start of the second.
        str_hlp_mail_1 = _
            "This is not a separate e-mail application." & vbLf & _
            "You just specify the recipient and then your standard e-mail application opens." & vbLf & vbLf & _
            "This module requires Windows XP (or higher)" & _
            " with an e-mail application installed and functional."

        ' Six paragraphs. The fourth has three lines, each a single literal here rather than
        ' joined pieces.
        str_hlp_rgst = _
            "The licence for using the application is not associated with a person but a particular computer." & vbLf & _
            "Therefore, it is ABSOLUTELY NECESSARY that you apply for the licence from the computer which you plan to use the application on!" & vbLf & _
            "(In other words, it is the computer that 'applies for' the licence, not you.)" & vbLf & vbLf & _
            "Maximum number of licences for one user is 3." & vbLf & _
            "(Usual configuration: 1 PC + 2 notebooks)." & vbLf & vbLf & _
            "If this number is reached, you have to cancel the licence for one of your existing machines and only then to apply for another licence for the new machine." & vbLf & vbLf & _
            "For licence management (payments, licence applications, cancelling one of your existing licences, licence activation on the particular computer after receiving the licence), go to Tools -> Licence management from the main menu of the application installed on the particular computer." & vbLf & _
            "Upon your payment for the application usage, you will receive an e-mail message containing the activation credentials (client ID + licence number), together with the respective invoice." & vbLf & _
            "If you apply for a licence for a new computer after you have already paid for the applicaction usage, you will receive an e-mail message containing the activation credentials (client ID + licence number), sent to the address that you have specified." & vbLf & vbLf & _
            "Please fill in your licence number in the respective field to activate the licence: Licence management -> Activate the licence." & vbLf & vbLf & _
            "After the licence is activated successfully, the Licence management item will disappear from the main menu"

    End Sub

    ''' <summary>
    ''' Writes the Slovak set into all 35 fields. Several literals hold characters outside ASCII;
    ''' .NET strings keep them as Unicode, but the source file has to be saved in an encoding that
    ''' preserves them.
    ''' </summary>
    Friend Sub sub_hlp_sk()

        str_hlp_prs_info = _
            "Údaje pre tlačové šablóny." & vbLf & _
            "Šablóny je možné na zákazku upraviť podľa individuálneho priania každého používateľa." & vbLf & _
            "Kontaktujte nás."

        str_hlp_prs_profil = _
            "Názov profilu." & vbLf & _
            "Možnosť zmeniť profil so všetkými príslušnými informáciami pre jednu tlač danej faktúry (okno Faktúra)" & vbLf & _
            "alebo spojiť profil s danou faktúrou za účelom následnej tlače (okno Faktúra -> Upraviť)." & _
            vbLf & vbLf

        str_hlp_prs_denom = _
            "Registrovaný alebo obchodný názov, ktorý sa objaví v hlavičkách tlačených dokumentov." & vbLf & vbLf

        str_hlp_prs_name = _
            "Meno osoby, ktoré bude uvedené na tlačených dokumentoch poprípade spolu s naskenovaným podpisom." & vbLf & _
            "Pozri Nástroje -> Aplikácie." & vbLf & vbLf

        ' The dashes in the example are a dash character distinct from the hyphen used in the
        ' other routines' address examples. A search of this text for a hyphen finds none.
        str_hlp_prs_addr = _
            "Adresa uvedená v jednom riadku." & vbLf & _
            "Príklad: Hurvínkova 11 ‒ 99 999 Mesto ‒ Krajina." & vbLf & vbLf

        str_hlp_prs_place = _
            "Mesto uvedené pred dátumom." & vbLf & _
            "Príklad:: Bratislava ..." & vbLf & _
            vbLf

        str_hlp_prs_phone = _
            "Číslo telefónu uvedené na tlačených dokumentoch." & vbLf & vbLf

        str_hlp_prs_mobil = _
            "Číslo mobilu uvedené na tlačených dokumentoch." & vbLf & vbLf

        str_hlp_prs_mail_gnrl = _
            "Bežná e-mailová adresa uvedená v hlavičke tlačených dokumentov " & _
            "(napr. cenové ponuky, faktúry alebo subdodávky)."

        str_hlp_prs_mail = _
            "- kontakt: kontaktná adresa uvedená na tlačených dokumentoch." & vbLf & _
            "- dodávka: adresa, na ktorú je nutné vrátiť objednanú prácu.." & vbLf & _
            "- fakturácia: adresa, na ktorú je potrebné zaslať faktúru." & vbLf & vbLf

        str_hlp_prs_web = _
            "Prepojenie na prípadné internetové lokality." & vbLf & vbLf

        str_hlp_prs_teaser = _
            "Upútavka v hlavičkách tlačených dokumentov (iba jeden riadok)." & vbLf & vbLf

        str_hlp_prs_assoc = _
            "Voliteľný údaj o prípadnej kontrole účtovníctva nezávislým subjektom." & vbLf & _
            "Pri vypĺňaní sa táto informácia uvádza v päte faktúry spoločne s ostatnými zákonnými údajmi." & vbLf & _
            vbLf

        ' One paragraph from two joined literals, the second beginning with the separating space.
        str_hlp_appli_name = _
            "Aplikáciu si môžete prispôsobiť jej premenovaním  podľa vlastného uváženia. Tento názov sa potom objaví v hlavičkách okien, hláseniach a pod." & _
            " To znamená všade, kde sa štandardne objavuje ako názov aplikácie slovo Bralenix." & vbLf & vbLf

        str_hlp_appli_lng = _
            "Zmena jazykovej verzie má vplyv iba na zobrazenie + na formátovanie určitých údajov (napr. dátum alebo ',' versus '.' pri desatinných číslach)." & vbLf & _
            "Nemá vplyv na číselné údaje, ktoré musia zostať rovnaké z dôvodu koherencie výpočtov." & vbLf & vbLf

        str_hlp_appli_cur = _
            "Skratka meny štandardne používaná pri ZOBRAZENÍ na výtlačkoch." & vbLf & _
            "Nezávisí od používanej jazykovej verzie aplikácie: z dôvodu koherencie výpočtu aplikácia používa iba číselné údaje bez vzťahu k určitej mene." & vbLf & _
            "Ide o menu zobrazovanú štandardne v tisíckach (napr. faktúra alebo cenová ponuka)." & vbLf & _
            "Ak chcete zmeniť túto menu IBA pre danú tlač určitého formulára, kliknite v danom okne na položku Zmeniť -> Mena." & vbLf & _
            "Otvorí sa okno, ktoré vám umožní previesť napríklad faktúru s požadovanou menou v určitom kurze." & vbLf & vbLf

        ' Unlike the Czech version, two line feeds follow the first line, so an empty line
        ' separates it from the line about changing the password, which itself begins with a
        ' space.
        str_hlp_appli_open_pw = _
            "Ochrana aplikácie zadaním hesla. Pri spustení aplikácie sa objaví okno požadujúce zadanie hesla. Štandardné heslo je 0000." & _
            vbLf & _
            vbLf & _
            " Ak ho chcete zmeniť, kliknite na položku Zmeniť." & vbLf & vbLf

        str_hlp_appli_pw = _
            "Umožňuje zmeniť heslo a uložiť nové." & vbLf & vbLf

        ' Four lines; the first literal ends with a space before its line feed.
        str_hlp_appli_logo = _
            "Vaše logo musí byť vo formáte GIF, JPEG, JPG, BMP alebo PNG. Odporúčané rozmery: 200 x 50. " & vbLf & _
            "Kliknutím na tlačidlo je možné vybrať priečinok, do ktoré ste uložili svoje logo v počítači. Aplikácia ho skopíruje do svojho priečinka IMG a premenuje ho na logo.*." & vbLf & _
            "Potom sa logo objaví v hlavičkách faktúr, cenových ponúk a subdodávok. " & vbLf & _
            "Máte možnosť zabrániť tomu, aby sa toto logo objavilo na tlačených dokumentoch pri určitých zákazníkoch (faktúry). Stačí zrušiť začiarknutie políčka v ich karte (Zákazníci)." & vbLf & vbLf

        str_hlp_appli_sgn = _
            "Formát GIF, JPEG, JPG, BMP alebo PNG. Odporúčané rozmery: 180 x 80." & vbLf & _
            "Môžete naskenovať svoj podpis a uložiť ho v jednom z uvedených formátov na svoj počítač. Kliknutím na tlačidlo Zmeniť prejdite do príslušného priečinka a vyberte tento súbor.  Aplikácia ho skopíruje do svojho priečinka IMG a premenuje ho na signature.*." & vbLf & _
            "Váš podpis sa potom automaticky objaví v tlačených dokumentoch ako sú faktúry, cenové ponuky, subdodávky a pod." & vbLf & _
            "Ak nechcete používať svoj naskenovaný podpis, zrušte začiarknutie príslušného políčka v tomto okne." & vbLf & vbLf

        str_hlp_appli_cfg_corpnb = _
            "Identifikačné číslo organizácie." & vbLf & vbLf

        str_hlp_appli_cfg_vatnb = _
            "Daňové identifikačné číslo." & vbLf & vbLf

        str_hlp_appli_cfg_vat = _
            "Sadzba DPH prednastavená pre okno Fakturácia." & vbLf & vbLf

        str_hlp_appli_cfg_info_vat = _
            "Zákonný text v priepade faktúry s DPH = 0 = oslobodenie príjemcu faktúry od DPH." & vbLf & _
            "Tento text sa automaticky objaví na faktúre v prípade nulovej sadzby DPH." & vbLf & vbLf

        str_hlp_appli_cfg_term = _
            "Splatnosť faktúry prednastavená pre okno Fakturácia." & vbLf & vbLf

        str_hlp_appli_cfg_acc = _
            "Účet, na ktorý sa má faktúra uhradiť. " & vbLf & _
            "Štandardne nastavený účet je možné zmeniť v okne Faktúry -> Upraviť." & vbLf & vbLf

        str_hlp_db_1 = _
            "Umiestnenie databázy." & vbLf & _
            "Štandardne: adresár aplikácie." & vbLf & vbLf

        str_hlp_db_2 = _
            "Skopírovať súbor databázy na vybrané miesto." & vbLf & vbLf

        str_hlp_db_3 = _
            "Skopírovať zálohovaný súbor databázy späť a nahradiť existujúci súbor." & vbLf & vbLf

        str_hlp_db_4 = _
            "Odstrániť všetky záznamy z databázy. Databáza bude úplne vyprázdnená." & vbLf & _
            "UPOZORNENIE: TENTO KROK NIE JE MOŽNÉ STORNOVAŤ!" & vbLf & vbLf

        ' Four lines and no closing pair. The second line starts with a space because its literal
        ' begins with one.
        str_hlp_db_5 = _
            "Automatické zálohovanie databázy" & vbLf & _
            " pri každom ukončení práce s aplikáciou." & vbLf & _
            "Súbor bude uložený do vybraného priečinka pod názvom BralenixDB-Backup.sdf." & vbLf & _
            "Tlačidlá Umiestnenie a Cloud umožňujú vybrať cieľový priečinok zálohovania."

        ' Three lines; the second and third literals are joined onto one line.
        str_hlp_vat_except = _
            "Zákonné odôvodnenie oslobodenia od DPH." & vbLf & _
            "Uvádza sa na faktúrach so sadzbou DPH = 0. " & _
            " Toto odôvodnenie môžete štandardne nastaviť v časti" & vbLf & _
            "Nástroje -> Centrum správy -> Osobné nastavenie."

        ' Three lines and the closing pair; the second line begins with a space.
        str_hlp_accounts = _
            "Účty, na ktoré sa majú faktúry uhrádzať." & vbLf & _
            " Jeden z účtov môžete nastaviť ako štandardný: Nástroje -> karta Aplikácia -> Konfigurácia." & vbLf & _
            "Na každej faktúre môžete zvoliť pre danú faktúru iný účet: Faktúry -> Upraviť." & vbLf & vbLf

        str_hlp_mail_1 = _
            "Nejde o zvláštnu aplikáciu pre elektronickú poštu." & vbLf & _
            "Cieľom je iba zadať adresáta a priamo otvoriť používanú e-mailovú aplikáciu." & vbLf & vbLf & _
            "Tento modul vyžaduje Windows XP (alebo vyššiu verziu) " & _
            "s nainštalovanou a funkčnou e-mailovou aplikáciou."

        ' Six paragraphs as in the other routines. The first line of the fourth paragraph is a
        ' single literal.
        str_hlp_rgst = _
            "Licencia na používanie aplikácie sa neprideľuje určitej osobe alebo konkrétnemu počítaču." & vbLf & _
            "V dôsledku toho je ABSOLÚTNE NEVYHNUTÉ žiadať o pridelenie licencie z daného počítača!!!" & vbLf & _
            "(O licenciu 'žiada' počítač a nie vy)." & vbLf & vbLf & _
            "Maximálny počet licencií je 3." & vbLf & _
            "(Zvyčajná konfigurácia: 1 stolový počítač + 2 prenosné počítače)." & vbLf & vbLf & _
            "Ak sa dosiahne tento počet, je najprv potrebné zrušiť licenciu pre jeden z počítač, a až potom je možné požiadať o pridelenie licencie pre nový počítač." & vbLf & vbLf & _
            "Správa licencií (platba za aplikáciu, žiadosť o licenciu, odstránenie jednej z licencií, aktivácia licencie na danom počítači po jej pridelení) prebieha cez hlavnú ponuku a položku Nástroje -> Správa licencií aplikácie nainštalovanej na danom počítači." & vbLf & _
            "Po úhrade aplikácie e-mailom vám budú obratom zaslané aktivačné údaje (ID klienta + číslo licencie) spoločne s faktúrou za platbu." & vbLf & _
            "V prípade žiadosti o licenciu pre nový počítač v rámci už zaplatenej aplikácie vám budú e-mailom na uvedenú adresu zaslané aktivačné údaje (ID klienta + číslo licencie)." & vbLf & vbLf & _
            "Číslo licencie zadáte a licenciu aktivujete v položke Správa licencií -> voľba Aktivovať licenciu." & vbLf & vbLf & _
            "Po úspešnej aktivácii licencie sa vedľajšia ponuka Správa licencií odstráni z hlavnej ponuky."

    End Sub

    ''' <summary>
    ''' Writes the German set into all 35 fields. Like the other routines it reads no input and
    ''' depends on no earlier state, so running it any number of times gives the same result.
    ''' </summary>
    Friend Sub sub_hlp_de()

        str_hlp_prs_info = _
            "Wichtige Informationen für Druckformulare." & vbLf & _
            "Auf Bestellung: jedes Druckmuster kann gemäss persönlichen Wünschen bearbeitet werden." & vbLf & _
            "Bitte sich mit uns in Verbindung setzen."

        str_hlp_prs_profil = _
            "Profilname." & vbLf & _
            "Wenn Sie mehrere Profile haben, können Sie bei jedem Druck bestimmter Rechnung das Profil wechseln (Fenster Rechnungen)," & vbLf & _
            "oder es mit der Rechnung verbinden (Fenster Rechnung -> Ändern)." & _
            vbLf & vbLf

        str_hlp_prs_denom = _
            "Registrierte Name oder Geschäftsname aufgeführt im Kopf der gedruckten Dokumenten." & vbLf & vbLf

        str_hlp_prs_name = _
            "Name der Personne aufgeführt in gedruckten Dokumenten, eventuell mit ihrer scannierten Unterschrift." & vbLf & _
            "Siehe Tools -> Applikation." & vbLf & vbLf

        ' The closing pair is split across two source lines, with "Land" & vbLf on one and vbLf on
        ' the next. The text still ends in two line feeds.
        str_hlp_prs_addr = _
            "Die Adresse aufgeführt in einziger Zeile." & vbLf & _
            "Beispiel: Gutleutstrasse 13 - 99999 Stadt - Land" & vbLf & _
            vbLf

        ' The example ends with a single ellipsis character rather than the three full stops used
        ' in the French, Czech and Slovak examples.
        str_hlp_prs_place = _
            "Ort bevor Datum." & vbLf & _
            "Beispiel: Berlin am …" & vbLf & _
            vbLf

        str_hlp_prs_phone = _
            "Telefonnummer aufgeführt auf den gedruckten Dokumenten." & vbLf & vbLf

        str_hlp_prs_mobil = _
            "Handynummer aufgeführt auf den gedruckten Dokumenten." & vbLf & vbLf

        ' Two literals on one line, the space now at the start of the second, and no line feed.
        str_hlp_prs_mail_gnrl = _
            "Geläufige E-mail Adresse aufgeführt im Kopf der gedruckten Dokumenten" & _
            " (z.B.: Preisangebote, Rechnungen oder Lieferungen)."

        str_hlp_prs_mail = _
            "- Kontakt: E-mail Adresse aufgeführt in gedruckten Dokumenten." & vbLf & _
            "- Lieferung: Adresse wohin die bestellte Arbeit senden." & vbLf & _
            "- Rechnung: Adresse wohin die Rechnung senden." & vbLf & vbLf

        str_hlp_prs_web = _
            "Website URL (Herausgeber des Dokuments)." & vbLf & vbLf

        str_hlp_prs_teaser = _
            "Ein Blickfang im Kopf der gedruckten Dokumenten (eine einzige Zeile)." & vbLf & vbLf

        str_hlp_prs_assoc = _
            "Fakultative Information über eventuelle Kontrolle der Buchhaltung durch ein unabhängiges Subjekt." & vbLf & _
            "Wenn eingetragt, wird diese Information in der Fusszeile der Rechnung insgesamt mit anderen Gesetzhinweisen aufgeführt." & vbLf & _
            vbLf

        str_hlp_appli_name = _
            "Die Applikation kann durch ihre Umbenennung nach eigenem Wunsh angepasst werden." & _
            " Der neue Name erscheint dann im Kopf der Fenster, Meldungen usw." & _
            " Das heisst überall, wo normalerweise der Name Bralenix erscheint." & vbLf & vbLf

        str_hlp_appli_lng = _
            "Die Sprachversionänderung wiederspiegelt sich nur auf dem Bildschirm und im Format von bestimmten Daten (z.B. Datum oder Dezimalzahlen)." & vbLf & _
            "Sie hat keine Wirkung auf nummerische Daten, die wegen koheräntes Rechnen gleich bleiben müssen." & vbLf & _
            vbLf

        ' Five lines. The fourth ends mid-sentence before its line feed, and the fifth continues
        ' it.
        str_hlp_appli_cur = _
            "Die Währungsabkürzung ist sehbar nur auf den gedruckten Dokumenten." & vbLf & _
            "Die Währung ist unabhängig von der genutzten Sprachversion: wegen die Koheränz vom Rechnen, die Applikation nutzt nur numerische Zahlen ohne Beziehung zu einer Währung." & vbLf & _
            "Es handelt sich nur um eine Information für Empfänger von zum Beispiel einem Preisangebot oder einer Rechnung." & vbLf & _
            "Wenn Sie wollen die Währung NUR für den Druck von bestimmten Dokument ändern, klicken Sie in dem gegeben Fenster auf Ändern -> Währung um ein Fenster öffnen," & vbLf & _
            "in dem Sie können zum Beispiel eine Rechnung in eine bestimmte Währung in eingetragenem Kurs umwandeln." & vbLf & vbLf

        ' Two literals joined on the first line, then one line beginning with a space, then the
        ' closing pair.
        str_hlp_appli_open_pw = _
            "Durch ein Passwort die Öffnung der Applikation zu schützen. Bei Applikationöffnung wird ein Fenster gezeigt, dass ein Passwort verlangt. " & _
            "Das standarde Passwort ist 0000." & vbLf & _
            " Um es zu ändern, klicken Sie auf 'Ändern'." & vbLf & vbLf

        str_hlp_appli_pw = _
            "Dient zur Änderung vom Passwort und zum Speichern des Neuen." & vbLf & vbLf

        str_hlp_appli_logo = _
            "Ihr Logo muss in GIF, JPEG, JPG, BMP oder PNG Format sein. Empfohlenes Ausmass: 200 x 50." & vbLf & _
            "Klicken Sie auf diese Drucktaste um das Verzeichnis mit Ihrem Logo auf Ihrem Computer zu öffnen. Die Applikation wird es in sein Verzeichnis IMG kopieren und auf logo.* umbenennen." & vbLf & _
            "Es wird dann im Kopf von Rechnungen, Preisangebote und Lieferungen aufgeführt. " & vbLf & _
            "Es ist möglich zu vermeiden, dass dieses Logo auf den gedruckten Dokumenten für bestimmte Kunden gezeigt wird. Dafür genügt es das Feld 'Mit Logo' auf ihrer Karte (Kunden) abkreuzen." & vbLf & vbLf

        str_hlp_appli_sgn = _
            "Format GIF, JPEG, JPG, BMP oder PNG. Empfohlenes Ausmass: 180 x 80." & vbLf & _
            "Sie können Ihre Unterschrift scanner und in ein Verzeichnis auf Ihrem Computer speichern. Dann klicken Sie auf Drucktaste 'Ändern' um dieses Verzeichnis zu öffnen. Die Applikation wird sie in sein Verzeichnis IMG kopieren und auf signature.* umbenennen." & vbLf & _
            "Sie wird dann in Dokumenten als Rechnungen, Preisangebote und Lieferungen automatisch aufgeführt." & vbLf & _
            "Wenn Sie Ihre Unterschrift in diesen Dokumenten nicht benutzen möchten, abkreuzen Sie das entsprechendes Feld in diesem Fenster." & vbLf & vbLf

        str_hlp_appli_cfg_corpnb = _
            "Firmen-Ident.-Nummer." & vbLf & vbLf

        str_hlp_appli_cfg_vatnb = _
            "Ust.-Ident.-Nummer." & vbLf & vbLf

        str_hlp_appli_cfg_vat = _
            "Mehrwertsteuersatz voreingestellt für das Fenster 'Fakturation'." & vbLf & vbLf

        str_hlp_appli_cfg_info_vat = _
            "Befreiung des Empfängers der Rechnung von der Mehrwertsteuer." & vbLf & _
            "Dieser Text wird automatisch auf der Rechnung eingeträgt, wenn der MwSt.-Satz Null ist." & vbLf & vbLf

        str_hlp_appli_cfg_term = _
            "Die Rechnungsfälligkeit voreingestellt für das Fenster 'Fakturation'." & vbLf & vbLf

        str_hlp_appli_cfg_acc = _
            "Das Bankenkonto für Bezahlung der Rechnung." & vbLf & _
            "Das standardeingestelltes Konto kann man im Fenster 'Rechnungen -> Ändern' ändern." & vbLf & vbLf

        str_hlp_db_1 = _
            "Databestandverzeichnis." & vbLf & _
            "Standard: Applikationverzeichnis." & vbLf & vbLf

        str_hlp_db_2 = _
            "Kopieren Datenbestand ins ausgewählte Verzeichnis." & vbLf & vbLf

        str_hlp_db_3 = _
            "Den gespeicherten Datenbestand zurück zu kopieren und den Bestehenden ersetzen." & vbLf & vbLf

        str_hlp_db_4 = _
            "Alle Data im Datenbestand löschen. Der Datenbestand wird vollkommen leer." & vbLf & _
            "WARNUNG: DIESEN SCHRITT KANN MAN NICHT CANCELN!" & vbLf & vbLf

        ' Four lines and no closing pair. The button names are wrapped in single quotes inside the
        ' literal; these need no escaping, since a Visual Basic string only doubles the
        ' double-quote character.
        str_hlp_db_5 = _
            "Die automatische Datenbestandsicherung" & vbLf & _
            "immer wenn die Applikation geschlossen wird." & vbLf & _
            "Die Datei ist im ausgewählten Verzeichnis unter dem Namen BralenixDB-Backup.sdf gespeichert." & vbLf & _
            "Die Tasten 'Verzeichnis' und 'Cloud' bestimmen Sie, wo die Datenbestandkopie gespeichert wird."

        ' Three lines. The second is two joined literals, with the space starting the second
        ' literal.
        str_hlp_vat_except = _
            "Gesetzliche Gründen für eine Befreiung von der Mehrwertsteuer." & vbLf & _
            "Es wird in die Rechnungen mit MwSt = 0 automatisch eingeführt." & _
            " Sie können diese Begründung als standard einstellen:" & vbLf & _
            "Tools -> Managementzentrum -> Persönliche Einstellung."

        ' The vbLf that ends the second line sits at the start of the next continuation line. Only
        ' the order of the pieces matters, not where they fall in the source. The third line
        ' starts with a space, and the text ends with the closing pair.
        str_hlp_accounts = _
            "Konten für Rechnungsbezahlung." & vbLf & _
            "Sie können ein Konto als standard einstellen: Tools -> Managementzentrum -> Persönliche Einstellung." & _
            vbLf & " Auf der Karte 'Rechnung' können Sie dann ein anderes Konto für die gegebene Rechnung wählen: Rechnungen -> Ändern." & vbLf & vbLf

        str_hlp_mail_1 = _
            "Es handelt sich nicht um eine spezielle Applikation für elektronische Post." & vbLf & _
            "Es geht nur um eine Möglichkeit eine Empfängersadresse auszuwählen und direkt Ihre E-mail-Applikation zu öffnen." & vbLf & vbLf & _
            "Dieses Modul verlangt Windows XP (oder höhere Version)" & _
            " mit funktioneller E-mail-Applikation."

        ' Six paragraphs as in every routine. The fourth starts with two joined literals.
        str_hlp_rgst = _
            "Die Lizenz ist nicht einer Person sondern einem konkreten Computer zugewiesen." & vbLf & _
            "Deswegen ist es ABSOLUT NÖTIG vom betreffenden Computer um die Lizenz zu ersuchen!!!" & vbLf & _
            "(um die Lizenz 'ersucht' der Computer und nicht Sie)." & vbLf & vbLf & _
            "Maximale Zahl von Lizenzen ist 3." & vbLf & _
            "(Übliche Konfiguration: 1 Desktopcomputer + 2 Laptops)." & vbLf & vbLf & _
            "Wenn die maximale Zahl von Lizenzen erreicht ist, man muss erstens die Lizenz für einen der Computers löschen, um eine neue für einen anderen beantragen zu können." & vbLf & vbLf & _
            "Lizenzmanagementfenster (Zahlung für die Applikation, Beantragung einer Lizens, Aktivierung einer Lizenz auf dem betreffenden Computer)" & _
            " ist erreichbar via Tools -> Lizenzmanagement im Hauptmenu der Applikation." & vbLf & _
            "Nach der Bezahlung bekommen Sie umgehend ein E-mail mit Aktivierungsdaten (ID + Lizenznummer) zusammen mit Ihrer Rechnung." & vbLf & _
            "Wenn die Applikation schon bezahlt ist und Sie beantragen eine neue Lizenz für ein anderen Computer, bekommen Sie umgehend ein E-mail mit ID und Lizenznummer." & vbLf & vbLf & _
            "Diese Daten müssen Sie dann in Lizenzmanagement -> Wahl 'Lizenzaktivierung' eintragen um die Lizenz zu aktivieren." & vbLf & vbLf & _
            "Wenn die Lizenz erfolgreich aktiviert ist, das Angebot 'Lizenzmanagement' verschwindet aus dem Hauptmenu."

    End Sub


End Class
