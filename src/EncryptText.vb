Imports System.Security.Cryptography
Module EncryptText
    'Key and IV for TripleDES, taken from the SHA512 hash of the saved TripleDES password.
    Function TripleDES_Provider() As TripleDESCryptoServiceProvider
        Dim bytHash As Byte() = New SHA512Managed().ComputeHash(System.Text.Encoding.UTF8.GetBytes(My.Settings.TripleDES_Pass))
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
