Module DecryptText
    Sub TripleDES_Decryption()
        'Decrypt the Base64 text of the first notepad and write the plain text into the second one.
        Try
            Dim bytText As Byte() = Convert.FromBase64String(Form1.TripleDESEncryption.Text)
            Dim bytResult As Byte() = TripleDES_Provider().CreateDecryptor().TransformFinalBlock(bytText, 0, bytText.Length)
            Form1.TripleDESDecryption.Text = System.Text.Encoding.UTF8.GetString(bytResult)
        Catch ex As Exception
            MsgBox("The text couldn't be decrypted! Check the text and the TripleDES password.", MsgBoxStyle.Exclamation, "Kryptos - Failure!")
        End Try
    End Sub
End Module
