''' <summary>
''' Drives the TripleDES tab: a password hash is saved before Start, which reloads Settings, and
''' selecting TabPage2 brings up the TripleDES_Password prompt. StartUnlocked answers it so Button1,
''' Button2 and Button3 open a file, encrypt and decrypt. Ui collects each message box text in
''' Messages.
''' </summary>
Public Class TripleDESTests
    'A start with a TripleDES password saved, the TripleDES tab selected and its buttons unlocked.
    Function StartUnlocked(Optional password As String = "pass") As Kryptos.Form1
        ' Without a salt TripleDES_Hash draws a random one, so the saved value differs per call;
        ' TripleDES_Check rehashes with the stored salt.
        Global.Kryptos.My.Settings.TripleDES_Pass = Global.Kryptos.TripleDES_Hash(password)
        Global.Kryptos.My.Settings.Save()
        Dim main = Start()
        main.TabControl1.SelectedTab = main.TabPage2
        Dim ask = Global.Kryptos.My.Forms.TripleDES_Password
        ask.txtPassword.Text = password
        ask.btnOK.PerformClick()
        Return main
    End Function

    <Fact>
    Sub TabAsksForPasswordAndOnlyTheRightOneUnlocks()
        Run(Sub()
                Global.Kryptos.My.Settings.TripleDES_Pass = Global.Kryptos.TripleDES_Hash("pass")
                Global.Kryptos.My.Settings.Save()
                Dim main = Start()
                main.TabControl1.SelectedTab = main.TabPage2
                Dim ask = Global.Kryptos.My.Forms.TripleDES_Password
                Assert.True(ask.Visible)
                ' The empty entry is refused before any check and the wrong one fails it; neither
                ' enables a button, and the prompt stays open.
                For Each attempt In {"", "wrong"}
                    ask.txtPassword.Text = attempt
                    ask.btnOK.PerformClick()
                    Assert.False(main.Button1.Enabled Or main.Button2.Enabled Or main.Button3.Enabled)
                Next
                Assert.Equal({"Please insert a password!", "The password you entered is invalid!"}, Messages)
                ask.txtPassword.Text = "pass"
                ask.btnOK.PerformClick()
                Assert.True(main.Button1.Enabled And main.Button2.Enabled And main.Button3.Enabled)
                ' The match closes the prompt, and the test expects it disposed.
                Assert.True(ask.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub OpenFileShowsTextAndPath()
        Run(Sub()
                Dim main = StartUnlocked()
                Dim file = IO.Path.Combine(NewFolder(), "plain.txt")
                IO.File.WriteAllText(file, "line one" & vbCrLf & "line two")
                ' Ui answers the open dialog with this path.
                Files.Enqueue(file)
                main.Button1.PerformClick()
                Assert.Equal(file, main.TripleDESPath.Text)
                Assert.Equal("line one" & vbCrLf & "line two", main.TripleDESEncryption.Text)
            End Sub)
    End Sub

    <Fact>
    Sub EncryptShowsBase64OfCiphertext()
        Run(Sub()
                Dim main = StartUnlocked()
                main.TripleDESEncryption.Text = "Meet me at noon."
                main.Button2.PerformClick()
                Dim cipher = Convert.FromBase64String(main.TripleDESDecryption.Text)
                ' "Meet me at noon." is 16 UTF-8 bytes, two 8-byte blocks; the default PKCS7
                ' padding adds a whole third block, so 24 bytes, or 32 Base64 characters.
                Assert.Equal(24, cipher.Length)
                'Keyed from the password as before its hash was saved, so texts encrypted then still decrypt.
                Assert.Equal("jSSRYCM2ruL6vToG19N6DZ800SMufFXm", main.TripleDESDecryption.Text)
                Assert.DoesNotContain("Meet", Text.Encoding.UTF8.GetString(cipher))
            End Sub)
    End Sub

    <Fact>
    Sub DecryptGivesTextBackAndRefusesWhatItCannotRead()
        Run(Sub()
                Dim main = StartUnlocked()
                main.TripleDESEncryption.Text = "Meet me at noon."
                main.Button2.PerformClick()
                Dim cipher = main.TripleDESDecryption.Text
                main.TripleDESEncryption.Text = cipher
                main.Button3.PerformClick()
                Assert.Equal("Meet me at noon.", main.TripleDESDecryption.Text)
                ' Not valid Base64, so Convert.FromBase64String throws and the catch shows the
                ' first failure message.
                main.TripleDESEncryption.Text = "not base64!"
                main.Button3.PerformClick()
                ' Another password gives another key and IV, and the old ciphertext is then
                ' expected to fail, giving the second message.
                main = StartUnlocked("another")
                main.TripleDESEncryption.Text = cipher
                main.Button3.PerformClick()
                Assert.Equal(2, Messages.Where(Function(m) m.StartsWith("The text couldn't be decrypted!")).Count())
            End Sub)
    End Sub
End Class
