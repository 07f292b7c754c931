Module m_varsys
    ''' <summary>
    ''' Each default equals the DefaultSettingValue of the matching My.Settings property; change
    ''' both together so the two sources stay in agreement.
    ''' </summary>
    Friend st_appli_dft As String = "Bralenix"
    Friend st_lng_dft As String = "FR"
    Friend st_currency_dft As String = "EUR"
    Friend st_pwd_dft As String = "0000"
    Friend st_pwd_yes_dft As String = "No"
    Friend st_vat_dft As Integer = 0
    Friend st_logo_dft As String = "No"
    Friend st_path_logo_dft As String = ""
    Friend st_sign_dft As String = "No"
    Friend st_path_sign_dft As String = ""
    Friend st_term_dft As Integer = 0

    ''' <summary>
    ''' Module fields are created once, on first use of the module, and shared application-wide.
    ''' </summary>
    Friend Dsgn As New Design.DesignTheme
    Friend LNG As New Localization.LocalizedText
    Friend LNGhlp As New jrmhlp.LNGHlp
    Friend NB_Add As New Numbering.NumberGenerator
    Friend Fnc As New FormUtilities.FormHelpers
    Friend Msg As New Invoicing.Messages.MessageCatalog
    Friend WB As New Client.ServerLink

    ''' <summary>
    ''' These start as Nothing until assigned.
    ''' </summary>
    Public gstr_version As String
    Public gstr_version_web As String
    Public gstr_appli As String
    Public gstr_lng As String
    Public gstr_font As String
    Public gstr_pass_1 As String
    Public gstr_pass_2 As String
    Public gstr_pass_3 As String
    Public gstr_pass_4 As String
    Public gstr_error As String
    Public gstr_rgst As String = ""
    Public gstr_year As String
    Public gstr_path_appl As String
    Public gstr_db_path As String
    Public gstr_path_rpts As String
    Public gstr_path_hlp As String
    Public gstr_path_img As String
    Public gstr_path_logo As String
    Public gstr_path_sgn As String

    Public gstr_pub_img As String = ""
    Public gstr_pub_img_path As String = ""
    Public gstr_pub_text As String = ""
    Public gstr_pub_link As String = ""

    ''' <summary>
    ''' The form in which st_pwd keeps a password, never its text: a salt of 16 bytes and the PBKDF2 key of the
    ''' text with it, in hex (96 characters). Given a stored value, its salt is taken, so that the result equals
    ''' it when the password is the same; else a new salt is drawn. A stored value of 8 characters or fewer is a
    ''' password in clear (the default "0000", or one saved by an earlier version): the typed text is returned as
    ''' it is, to be compared with it.
    ''' </summary>
    Friend Function f_pwd_hash(ByVal str_pwd As String, Optional ByVal str_stored As String = Nothing) As String
        If str_stored IsNot Nothing AndAlso str_stored.Length <= 8 Then Return str_pwd
        Dim bytes_salt(15) As Byte
        If Len(str_stored) > 32 Then
            For i As Integer = 0 To 15 : bytes_salt(i) = Convert.ToByte(str_stored.Substring(i * 2, 2), 16) : Next
        Else
            System.Security.Cryptography.RandomNumberGenerator.Create().GetBytes(bytes_salt)
        End If
        Using kdf As New System.Security.Cryptography.Rfc2898DeriveBytes(str_pwd, bytes_salt, 10000)
            Return BitConverter.ToString(bytes_salt).Replace("-", "") & BitConverter.ToString(kdf.GetBytes(32)).Replace("-", "")
        End Using
    End Function

End Module
