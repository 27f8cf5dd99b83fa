Imports System.Security.Cryptography
Module EncryptText
    'The TripleDES password typed to unlock the tab or saved last; Settings keep only its hash.
    Public strTripleDES_Password As String = ""

    'The TripleDES password as Settings keep it: a random salt and the PBKDF2 hash of the password with that salt, both Base64. No password is kept as "".
    Function TripleDES_Hash(ByVal strPassword As String, Optional ByVal bytSalt As Byte() = Nothing) As String
        If strPassword = "" Then Return ""
        If bytSalt Is Nothing Then bytSalt = New Rfc2898DeriveBytes(strPassword, 16).Salt
        Dim bytHash As Byte() = New Rfc2898DeriveBytes(strPassword, bytSalt, 100000, HashAlgorithmName.SHA256).GetBytes(32)
        Return Convert.ToBase64String(bytSalt) + ":" + Convert.ToBase64String(bytHash)
    End Function

    'True when the password is the one whose hash is saved in Settings. No password, or one saved before it was hashed, is compared as it is.
    Function TripleDES_Check(ByVal strPassword As String) As Boolean
        If Not My.Settings.TripleDES_Pass.Contains(":") Then Return strPassword = My.Settings.TripleDES_Pass
        Dim strSalt As String = My.Settings.TripleDES_Pass.Split(":"c)(0)
        Return TripleDES_Hash(strPassword, Convert.FromBase64String(strSalt)) = My.Settings.TripleDES_Pass
    End Function

    'Key and IV for TripleDES, taken from the SHA512 hash of the TripleDES password.
    Function TripleDES_Provider() As TripleDESCryptoServiceProvider
        Dim bytHash As Byte() = New SHA512Managed().ComputeHash(System.Text.Encoding.UTF8.GetBytes(strTripleDES_Password))
        Dim TripleDES As New TripleDESCryptoServiceProvider
        TripleDES.Key = bytHash.Take(24).ToArray()
        TripleDES.IV = bytHash.Skip(24).Take(8).ToArray()
        Return TripleDES
    End Function

    Sub TripleDES_Encryption()
        'Encrypt the text of the first notepad and write it as Base64 into the second one.
        Dim bytText As Byte() = System.Text.Encoding.UTF8.GetBytes(Form1.TripleDESEncryption.Text)
        Dim bytResult As Byte() = TripleDES_Provider().CreateEncryptor().TransformFinalBlock(bytText, 0, bytText.Length)
        Form1.TripleDESDecryption.Text = Convert.ToBase64String(bytResult)
    End Sub
End Module
