Imports System.Security.Cryptography
Imports System.Text
Imports Microsoft.Win32
''' <summary>
''' Reads and writes the program's settings under HKEY_CURRENT_USER\Software\LansaVex\&lt;section&gt;,
''' and encrypts the values that the settings keep secret (passwords, licence values). Being a
''' module, its members are reachable without the regAccess prefix.
''' </summary>
Public Module regAccess
    Private Const ApplicationKey As String = "Software\LansaVex"
    ''' <summary>
    ''' Pass phrase the AES key and IV are derived from. Encrypt and Decrypt must share it, so a
    ''' change makes every stored value unreadable.
    ''' </summary>
    Private Const PassPhrase As String = "LansaVex.regAccess"

    Private Function CreateAes() As Aes
        Dim aesAlg As Aes = Aes.Create()
        Using sha As SHA256 = SHA256.Create()
            aesAlg.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(PassPhrase))
        End Using
        Using md5Hash As MD5 = MD5.Create()
            aesAlg.IV = md5Hash.ComputeHash(Encoding.UTF8.GetBytes(PassPhrase))
        End Using
        Return aesAlg
    End Function

    ''' <summary>
    ''' AES-encrypts the text and returns it as Base64. Nothing or "" gives "".
    ''' </summary>
    Public Function Encrypt(ByVal plainText As String) As String
        If String.IsNullOrEmpty(plainText) Then Return ""
        Using aesAlg As Aes = CreateAes(), encryptor As ICryptoTransform = aesAlg.CreateEncryptor()
            Dim data() As Byte = Encoding.UTF8.GetBytes(plainText)
            Return Convert.ToBase64String(encryptor.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    ''' <summary>
    ''' Reverses Encrypt. Nothing or "" gives "". Text that Encrypt did not make throws.
    ''' </summary>
    Public Function Decrypt(ByVal cipherText As String) As String
        If String.IsNullOrEmpty(cipherText) Then Return ""
        Using aesAlg As Aes = CreateAes(), decryptor As ICryptoTransform = aesAlg.CreateDecryptor()
            Dim data() As Byte = Convert.FromBase64String(cipherText)
            Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    ''' <summary>
    ''' Creates the program's own key under HKEY_CURRENT_USER\Software.
    ''' </summary>
    Public Sub CreateApplicationRegistryKey()
        Registry.CurrentUser.CreateSubKey(ApplicationKey).Close()
    End Sub

    ''' <summary>
    ''' Creates the section key under the program's key.
    ''' </summary>
    Public Sub CreateKey(ByVal section As String)
        Registry.CurrentUser.CreateSubKey(ApplicationKey & "\" & section).Close()
    End Sub

    ''' <summary>
    ''' Writes one value of a section, creating the section when it is missing.
    ''' </summary>
    Public Sub SetKey(ByVal section As String, ByVal name As String, ByVal value As Object)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(ApplicationKey & "\" & section)
            key.SetValue(name, CStr(value))
        End Using
    End Sub

    ''' <summary>
    ''' Reads one value of a section, or Nothing when the section or the value is missing.
    ''' </summary>
    Public Function GetKeyValue(ByVal section As String, ByVal name As String) As String
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(ApplicationKey & "\" & section)
            If key Is Nothing Then Return Nothing
            Dim value As Object = key.GetValue(name)
            If value Is Nothing Then Return Nothing
            Return CStr(value)
        End Using
    End Function
End Module
