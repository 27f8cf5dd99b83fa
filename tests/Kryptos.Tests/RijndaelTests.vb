Imports System.IO

Public Class RijndaelTests
    ''' <summary>
    ''' 45 UTF-8 bytes, which the text itself calls more than one block; decrypted output must match
    ''' it byte for byte.
    ''' </summary>
    ReadOnly Data As Byte() = Text.Encoding.UTF8.GetBytes("Rijndael test data, more than one block long.")

    'A new file my.dir/notes.txt chosen with Browse... on the Rijndael tab.
    Function ChooseFileToEncrypt(main As Kryptos.Form1) As String
        ' The folder's own dot shows that only the file name's dot becomes an underscore in the
        ' default destination.
        Dim folder = Path.Combine(NewFolder(), "my.dir")
        Directory.CreateDirectory(folder)
        Dim file = Path.Combine(folder, "notes.txt")
        IO.File.WriteAllBytes(file, Data)
        main.TabControl1.SelectedTab = main.TabPage1
        ' Queued before the click, since Ui fills the open dialog from this queue and cancels it
        ' when the queue is empty.
        Files.Enqueue(file)
        main.btnBrosweEncrypt.PerformClick()
        Return file
    End Function

    ''' <summary>
    ''' Fills both password boxes as given and clicks Encrypt, returning the plain file's path;
    ''' callers derive the .encrypt path from it with Replace.
    ''' </summary>
    Function Encrypt(main As Kryptos.Form1, password As String, confirm As String) As String
        Dim file = ChooseFileToEncrypt(main)
        main.txtPasswordEncrypt.Text = password
        main.txtConfirmEncrypt.Text = confirm
        main.btnEncrypt.PerformClick()
        Return file
    End Function

    ''' <summary>
    ''' Encrypts with secret, then picks the resulting notes_txt.encrypt with the decrypt Browse
    ''' button and types the given password into both decrypt boxes; the caller clicks Decrypt.
    ''' </summary>
    Function ChooseFileToDecrypt(main As Kryptos.Form1, password As String) As String
        Dim file = Encrypt(main, "secret", "secret")
        Files.Enqueue(file.Replace("notes.txt", "notes_txt.encrypt"))
        main.btnBrosweDecrypt.PerformClick()
        main.txtPasswordDecrypt.Text = password
        main.txtConfirmDecrypt.Text = password
        Return file
    End Function

    <Fact>
    Sub ChooseFileSetsDefaultDestination()
        Run(Sub()
                Dim main = Start()
                Dim file = ChooseFileToEncrypt(main)
                Assert.Equal(file, main.txtBroswe.Text)
                ' For my.dir/notes.txt the default is my.dir/notes_txt.encrypt: same folder, the
                ' dot replaced, .encrypt appended.
                Assert.Equal(Path.Combine(Path.GetDirectoryName(file), "notes_txt.encrypt"), main.txtDestinationEncrypt.Text)
                Assert.True(main.btnEncrypt.Enabled And main.btnChangeEncrypt.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub ChangeMovesDestinationToChosenFolder()
        Run(Sub()
                Dim main = Start()
                ChooseFileToEncrypt(main)
                Dim target = NewFolder()
                main.FolderBrowserDialog1.SelectedPath = target
                main.btnChangeEncrypt.PerformClick()
                ' Change swaps only the folder, keeping the derived file name.
                Assert.Equal(target & "\notes_txt.encrypt", main.txtDestinationEncrypt.Text)
                main.txtPasswordEncrypt.Text = "secret"
                main.txtConfirmEncrypt.Text = "secret"
                main.btnEncrypt.PerformClick()
                Assert.True(File.Exists(Path.Combine(target, "notes_txt.encrypt")))
            End Sub)
    End Sub

    <Fact>
    Sub EncryptWritesFileDeletesSourceAndClearsForm()
        Run(Sub()
                Dim main = Start()
                Dim file = Encrypt(main, "secret", "secret")
                Dim encrypted = IO.File.ReadAllBytes(file.Replace("notes.txt", "notes_txt.encrypt"))
                ' The output's first 45 bytes must differ from the plain data, so the file is no
                ' plain copy.
                Assert.NotEqual(Data, encrypted.Take(Data.Length))
                Assert.False(IO.File.Exists(file))
                ' Joined, so an empty result means all three boxes were cleared.
                Assert.Equal("", main.txtBroswe.Text & main.txtDestinationEncrypt.Text & main.txtPasswordEncrypt.Text)
                Assert.False(main.btnEncrypt.Enabled)
                Assert.Equal({"Encryption completed successfully!"}, Messages)
            End Sub)
    End Sub

    ''' <summary>
    ''' A spaces-only password is refused like an empty one, and secreT against secret shows the
    ''' comparison is case-sensitive.
    ''' </summary>
    <Theory>
    <InlineData("", "secret", "Please insert a password!")>
    <InlineData("secret", "", "Please confirm your password!")>
    <InlineData("        ", "secret", "Please insert a password!")>
    <InlineData("secret", "secreT", "Passwords don't match! Please re-enter your password!")>
    Sub EncryptRefusesMissingOrMismatchedPasswords(password As String, confirm As String, message As String)
        Run(Sub()
                Dim main = Start()
                Dim file = Encrypt(main, password, confirm)
                Assert.Equal({message}, Messages)
                ' A refusal keeps the source and writes no encrypted file.
                Assert.True(IO.File.Exists(file))
                Assert.False(IO.File.Exists(file.Replace("notes.txt", "notes_txt.encrypt")))
            End Sub)
    End Sub

    <Fact>
    Sub ChooseFileToDecryptTurnsNameBack()
        Run(Sub()
                Dim main = Start()
                Dim file = ChooseFileToDecrypt(main, "secret")
                ' The decrypt destination turns notes_txt.encrypt back into the notes.txt path,
                ' which encryption had deleted.
                Assert.Equal(file, main.txtDestinationDecrypt.Text)
                Assert.True(main.btnDecrypt.Enabled And main.btnChangeDecrypt.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub DecryptWithRightPasswordGivesOriginalBack()
        Run(Sub()
                Dim main = Start()
                Dim file = ChooseFileToDecrypt(main, "secret")
                main.btnDecrypt.PerformClick()
                Assert.Equal(Data, IO.File.ReadAllBytes(file))
                Assert.False(IO.File.Exists(file.Replace("notes.txt", "notes_txt.encrypt")))
                ' Last, because the helper's encryption already added its own success message.
                Assert.Equal("Decryption completed successfully!", Messages.Last())
            End Sub)
    End Sub

    <Fact>
    Sub DecryptWithWrongPasswordLeavesNoOutput()
        Run(Sub()
                Dim main = Start()
                Dim file = ChooseFileToDecrypt(main, "wrong")
                main.btnDecrypt.PerformClick()
                ' A wrong password writes no notes.txt and leaves the encrypted file in place.
                Assert.False(IO.File.Exists(file))
                Assert.True(IO.File.Exists(file.Replace("notes.txt", "notes_txt.encrypt")))
                Assert.Equal("The password you entered is invalid!", Messages.Last())
            End Sub)
    End Sub
End Class
