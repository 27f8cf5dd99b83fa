Imports System.IO
Imports System.Math
Imports System.Security.Cryptography
''' <summary>
''' Window holding the file encryptor, a text tool page, a folder renamer and the settings. Shared
''' fields carry the chosen paths from the browse and change-destination handlers to the run
''' handlers, so each run button depends on its browse handler having filled them first.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Full path picked in the encrypt browse dialog; BtnEncrypt_Click uses it as the input, and
    ''' EncryptOrDecryptFile deletes it after a successful encryption.
    ''' </summary>
    Dim strFileToEncrypt As String
    ''' <summary>
    ''' Same role on the decrypt side: the input of decryption, and the file deleted once decryption
    ''' succeeds.
    ''' </summary>
    Dim strFileToDecrypt As String
    ''' <summary>
    ''' Bare file name of the chosen input, with no folder and with its dots turned into
    ''' underscores; BtnChangeEncrypt_Click appends it to a newly chosen folder.
    ''' </summary>
    Dim strOutputEncrypt As String
    ''' <summary>
    ''' Bare name of the encrypted input with the eight-character ".encrypt" ending removed but
    ''' underscores kept; dots are restored only when a destination path is built.
    ''' </summary>
    Dim strOutputDecrypt As String
    ''' <summary>
    ''' Kept at class level so the error handler in EncryptOrDecryptFile can close both streams
    ''' before it deletes a partial output.
    ''' </summary>
    Dim fsInput As FileStream
    Dim fsOutput As FileStream

    ''' <summary>
    ''' Selects which transform EncryptOrDecryptFile builds and which success and failure branch it
    ''' takes afterward.
    ''' </summary>
    Private Enum CryptoAction
        ActionEncrypt = 1
        ActionDecrypt = 2
    End Enum

    ''' <summary>
    ''' Derives a 32-byte key by hashing the password with SHA-512 and keeping the first 32 of the
    ''' 64 digest bytes. Each character passes through Asc first, so it becomes one byte before
    ''' hashing. The same password always yields the same key, which is what lets decryption rebuild
    ''' it.
    ''' </summary>
    Private Function CreateKey(ByVal strPassword As String) As Byte()
        Dim chrData() As Char = strPassword.ToCharArray
        Dim i As Integer
        ' Sized from the char array's upper bound, so a 5-character password gives indexes 0 to 4.
        Dim bytData(chrData.GetUpperBound(0)) As Byte

        For i = 0 To chrData.GetUpperBound(0)
            bytData(i) = CByte(Asc(chrData(i)))
        Next

        Dim SHA512 As New SHA512Managed
        Dim bytResult As Byte()
        bytResult = SHA512.ComputeHash(bytData)

        ' Upper bound 31 gives 32 bytes, taken from digest bytes 0 through 31.
        Dim bytKey(31) As Byte
        For i = 0 To 31
            bytKey(i) = bytResult(i)
        Next

        Return bytKey
    End Function

    ''' <summary>
    ''' Repeats the hashing done in CreateKey but takes the next slice of the digest, bytes 32 to
    ''' 47, as a 16-byte IV, so key and IV do not overlap even though both come from one password.
    ''' </summary>
    Private Function CreateIV(ByVal strPassword As String) As Byte()
        Dim chrData() As Char = strPassword.ToCharArray
        Dim i As Integer
        Dim bytData(chrData.GetUpperBound(0)) As Byte

        For i = 0 To chrData.GetUpperBound(0)
            bytData(i) = CByte(Asc(chrData(i)))
        Next

        Dim SHA512 As New SHA512Managed
        Dim bytResult As Byte()
        bytResult = SHA512.ComputeHash(bytData)

        Dim bytIV(15) As Byte
        ' The index shift maps digest byte 32 to IV slot 0 and byte 47 to slot 15.
        For i = 32 To 47
            bytIV(i - 32) = bytResult(i)
        Next

        Return bytIV
    End Function

    ''' <summary>
    ''' Streams the whole input through a Rijndael CryptoStream into the output file in 4096-byte
    ''' reads and updates pb as it goes. On success it closes every stream, deletes the source
    ''' picked in the browse dialog and clears that side's fields. On failure it deletes the partial
    ''' output instead. Key and IV must come from CreateKey and CreateIV on the password used to
    ''' encrypt.
    ''' </summary>
    Private Sub EncryptOrDecryptFile(ByVal strInputFile As String, ByVal strOutputFile As String, ByVal bytKey() As Byte, ByVal bytIV() As Byte, ByVal Direction As CryptoAction)
        Try
            Try
                fsInput = New FileStream(strInputFile, FileMode.Open, FileAccess.Read)
                ' OpenOrCreate keeps the content of an existing file, so SetLength(0) truncates
                ' it; without that, a shorter result would leave stale trailing bytes from the old
                ' file.
                fsOutput = New FileStream(strOutputFile, FileMode.OpenOrCreate, FileAccess.Write)
                fsOutput.SetLength(0)

                Dim bytBuffer(4096) As Byte
                Dim lngBytesProcessed As Long = 0
                Dim lngFilelength As Long = fsInput.Length
                Dim intBytesInCurrentBlock As Integer
                Dim csCryptoStream As CryptoStream

                ' Library defaults give a 128-bit block, which matches the 16-byte IV from
                ' CreateIV; the 32-byte key selects the 256-bit key size.
                Dim cspRijndael As New System.Security.Cryptography.RijndaelManaged

                pb.Value = 0
                pb.Maximum = 100

                Select Case Direction
                    Case CryptoAction.ActionEncrypt
                        ' In both directions the stream writes through the transform into
                        ' fsOutput, so the loop below is identical for encryption and decryption.
                        csCryptoStream = New CryptoStream(fsOutput, cspRijndael.CreateEncryptor(bytKey, bytIV), CryptoStreamMode.Write)
                    Case CryptoAction.ActionDecrypt
                        csCryptoStream = New CryptoStream(fsOutput, cspRijndael.CreateDecryptor(bytKey, bytIV), CryptoStreamMode.Write)
                End Select

                ' An empty input skips the loop, which also keeps the percentage below from
                ' dividing by zero.
                Do While lngBytesProcessed < lngFilelength
                    ' Read can return fewer than 4096 bytes, and only that count is written and
                    ' added to the total.
                    intBytesInCurrentBlock = fsInput.Read(bytBuffer, 0, 4096)
                    csCryptoStream.Write(bytBuffer, 0, intBytesInCurrentBlock)
                    lngBytesProcessed = lngBytesProcessed + intBytesInCurrentBlock

                    ' Share of the input consumed so far. For example, 8192 of 10000 bytes gives
                    ' 81.92, which CInt rounds to 82. The final read brings it to exactly 100.
                    pb.Value = CInt((lngBytesProcessed / lngFilelength) * 100)
                Loop

                ' Closing the crypto stream first flushes the final padded block into fsOutput;
                ' closing fsOutput before it would lose that block. With a wrong password,
                ' decryption usually fails here on the padding, which lands in the generic handler
                ' below.
                csCryptoStream.Close()
                fsInput.Close()
                fsOutput.Close()

                ' The source is removed only after all streams are closed, because a still-open
                ' read handle would block the delete.
                If Direction = CryptoAction.ActionEncrypt Then
                    Dim DeleteFile As New FileInfo(strFileToEncrypt)
                    DeleteFile.Delete()
                End If

                If Direction = CryptoAction.ActionDecrypt Then
                    Dim DeleteFile As New FileInfo(strFileToDecrypt)
                    DeleteFile.Delete()
                End If

                If Direction = CryptoAction.ActionEncrypt Then
                    MsgBox("Encryption completed successfully!", MsgBoxStyle.Information, "Kryptos - Operation Completed!")
                    pb.Value = 0
                    txtBroswe.Text = ""
                    txtPasswordEncrypt.Text = ""
                    txtConfirmEncrypt.Text = ""
                    txtDestinationEncrypt.Text = ""
                    btnChangeEncrypt.Enabled = False
                    btnEncrypt.Enabled = False
                Else
                    MsgBox("Decryption completed successfully!", MsgBoxStyle.Information, "Kryptos - Operation Completed!")
                    pb.Value = 0
                    txtBrosweDecrypt.Text = ""
                    txtPasswordDecrypt.Text = ""
                    txtConfirmDecrypt.Text = ""
                    txtDestinationDecrypt.Text = ""
                    btnChangeDecrypt.Enabled = False
                    btnDecrypt.Enabled = False
                End If
            Catch exc As Exception When Err.Number = 53
                MsgBox("The path is invalid or the file doesn't exist!", MsgBoxStyle.Exclamation, "Invalid Path or Filename!") 'Bind a message to the error thrown when a file (to encrypt/decrypt) doesn't exist
            Catch exc As Exception
                ' Any other failure, including a padding error from a wrong key, ends up here. The
                ' streams are closed, and the file named in the destination box, which is the same
                ' path the callers passed in, is deleted so no half-written output remains. An
                ' exception raised inside this handler falls to the outer catch.
                fsInput.Close()
                fsOutput.Close()
                ' Only the password boxes are cleared, so the chosen files stay selected for
                ' another attempt.
                If Direction = CryptoAction.ActionDecrypt Then
                    Dim DeleteFile As New FileInfo(txtDestinationDecrypt.Text)
                    DeleteFile.Delete()
                    pb.Value = 0
                    txtPasswordDecrypt.Text = ""
                    txtConfirmDecrypt.Text = ""
                    MsgBox("The password you entered is invalid!", MsgBoxStyle.Exclamation, "Wrong Password!")
                Else
                    Dim DeleteFile As New FileInfo(txtDestinationEncrypt.Text)
                    DeleteFile.Delete()
                    pb.Value = 0
                    txtPasswordEncrypt.Text = ""
                    txtConfirmEncrypt.Text = ""
                    MsgBox("Failed to encrypt File!", MsgBoxStyle.Exclamation, "Failure!")
                End If
            End Try
        Catch ex As Exception
            ' Last-resort handler for anything thrown by the inner handlers.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the file to encrypt and proposes a destination in the same folder: its name with dots
    ''' replaced by underscores, plus ".encrypt". The run and change-destination buttons are enabled
    ''' only once a file has been chosen.
    ''' </summary>
    Private Sub BtnBrosweEncrypt_Click(sender As Object, e As EventArgs) Handles btnBrosweEncrypt.Click
        Try

            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Select a file to encrypt."
            OpenFileDialog1.InitialDirectory = "C:\"
            OpenFileDialog1.Filter = "All Files (*.*) | *.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                strFileToEncrypt = OpenFileDialog1.FileName
                txtBroswe.Text = strFileToEncrypt
                Dim a As Integer = 0
                Dim b As Integer = 0
                ' Walks every directory separator until IndexOf returns -1, leaving a at the last
                ' separator. For "C:\docs\report.pdf" the separators sit at 2 and 7, so a ends as
                ' 7.
                Do Until strFileToEncrypt.IndexOf(IO.Path.DirectorySeparatorChar, b) = -1
                    a = strFileToEncrypt.IndexOf(IO.Path.DirectorySeparatorChar, b)
                    b = a + 1
                Loop
                ' Takes everything after the last separator, which is "report.pdf" in the example.
                strOutputEncrypt = strFileToEncrypt.Substring(a + 1)

                Dim strPath As String
                strPath = strFileToEncrypt.Substring(0, a + 1)

                ' Dots become underscores so the extension survives inside the name: "report.pdf"
                ' becomes "report_pdf", and the destination becomes "C:\docs\report_pdf.encrypt".
                ' The decrypt side reverses this.
                strOutputEncrypt = strOutputEncrypt.Replace("."c, "_"c)
                txtDestinationEncrypt.Text = strPath + strOutputEncrypt + ".encrypt"

                btnEncrypt.Enabled = True
                btnChangeEncrypt.Enabled = True
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Picks a ".encrypt" file and proposes the decrypted destination beside it by undoing the
    ''' naming used for encryption.
    ''' </summary>
    Private Sub BtnBrosweDecrypt_Click(sender As Object, e As EventArgs) Handles btnBrosweDecrypt.Click
        Try
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Select a file to decrypt."
            OpenFileDialog1.InitialDirectory = "C:\"
            OpenFileDialog1.Filter = "Encrypted Files (*.encrypt) | *.encrypt"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                strFileToDecrypt = OpenFileDialog1.FileName
                txtBrosweDecrypt.Text = strFileToDecrypt
                Dim a As Integer = 0
                Dim b As Integer = 0
                Do Until strFileToDecrypt.IndexOf(IO.Path.DirectorySeparatorChar, b) = -1
                    a = strFileToDecrypt.IndexOf(IO.Path.DirectorySeparatorChar, b)
                    b = a + 1
                Loop
                ' Drops the last 8 characters, the length of ".encrypt", so
                ' "C:\docs\report_pdf.encrypt" becomes "C:\docs\report_pdf".
                strOutputDecrypt = strFileToDecrypt.Substring(0, strFileToDecrypt.Length - 8)

                Dim strPath As String
                strPath = strFileToDecrypt.Substring(0, a + 1)

                ' Keeps only the name after the last separator, "report_pdf"; at this point both
                ' the folder and the ".encrypt" ending are gone.
                strOutputDecrypt = strOutputDecrypt.Substring(a + 1)

                ' Underscores become dots again, giving "C:\docs\report.pdf".
                txtDestinationDecrypt.Text = strPath + (strOutputDecrypt.Replace("_"c, "."c))
                btnDecrypt.Enabled = True
                btnChangeDecrypt.Enabled = True
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the proposed encrypted output to another folder while keeping the name built by the
    ''' browse handler. Only that handler enables this button, so strOutputEncrypt is set before
    ''' this can run.
    ''' </summary>
    Private Sub BtnChangeEncrypt_Click(sender As Object, e As EventArgs) Handles btnChangeEncrypt.Click
        Try
            FolderBrowserDialog1.Description = "Please select a folder or file."
            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' SelectedPath of an ordinary folder has no trailing separator, so one is added
                ' before the name.
                txtDestinationEncrypt.Text = FolderBrowserDialog1.SelectedPath + "\" + strOutputEncrypt + ".encrypt"
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnChangeDecrypt_Click(sender As Object, e As EventArgs) Handles btnChangeDecrypt.Click
        Try
            FolderBrowserDialog1.Description = "Please select a file or folder."
            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Works as on the encrypt side, restoring dots from the stored underscored name.
                txtDestinationDecrypt.Text = FolderBrowserDialog1.SelectedPath + "\" + strOutputDecrypt.Replace("_"c, "."c)
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Runs encryption only when both boxes are non-empty, neither is exactly eight spaces, and the
    ''' two match. Key and IV are then both derived from that same text.
    ''' </summary>
    Private Sub BtnEncrypt_Click(sender As Object, e As EventArgs) Handles btnEncrypt.Click
        Try
            If txtPasswordEncrypt.Text = "" Then
                MsgBox("Please insert a password!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtConfirmEncrypt.Text = "" Then
                MsgBox("Please confirm your password!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtConfirmEncrypt.Text = "        " Then
                MsgBox("Please confirm your password!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPasswordEncrypt.Text = "        " Then
                MsgBox("Please insert a password!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' A mismatch clears both boxes so the user types them again together.
            If txtConfirmEncrypt.Text = txtPasswordEncrypt.Text Then
                Dim bytKey() As Byte
                Dim bytIV() As Byte

                bytKey = CreateKey(txtPasswordEncrypt.Text)
                bytIV = CreateIV(txtPasswordEncrypt.Text)

                EncryptOrDecryptFile(strFileToEncrypt, txtDestinationEncrypt.Text, bytKey, bytIV, CryptoAction.ActionEncrypt)
            Else
                MsgBox("Passwords don't match! Please re-enter your password!", MsgBoxStyle.Exclamation)
                txtPasswordEncrypt.Text = ""
                txtConfirmEncrypt.Text = ""
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Runs decryption when the two password boxes match. There is no emptiness check here, so an
    ''' empty pair proceeds, and the outcome depends on whether the derived key fits the file.
    ''' </summary>
    Private Sub BtnDecrypt_Click(sender As Object, e As EventArgs) Handles btnDecrypt.Click
        Try
            If txtConfirmDecrypt.Text = txtPasswordDecrypt.Text Then
                Dim bytKey() As Byte
                Dim bytIV() As Byte

                bytKey = CreateKey(txtPasswordDecrypt.Text)
                bytIV = CreateIV(txtPasswordDecrypt.Text)

                EncryptOrDecryptFile(strFileToDecrypt, txtDestinationDecrypt.Text, bytKey, bytIV, CryptoAction.ActionDecrypt)
            Else
                MsgBox("Passwords don't match! Please re-enter your password!", MsgBoxStyle.Exclamation)
                txtPasswordDecrypt.Text = ""
                txtConfirmDecrypt.Text = ""
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Three separate try blocks, so a failure in one section does not stop the later ones.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Check if a key is present in the Settings file.
        Try
            ' A stored value means a password was saved earlier through BtnSave_Click, so both
            ' entry and saving stay locked.
            If My.Settings.TripleDES_Pass = "" Then
                txtTripleDES_Password.Enabled = True
            Else
                txtTripleDES_Password.Enabled = False
                btnSave.Enabled = False
            End If
        Catch ex As Exception
        End Try

        'Retrieve your operating system information.
        Try
            ' The CPU_* fields get their values from their initializers when the form is
            ' constructed, before Load runs; this block only formats them.
            txtOS.Text = "Operating System: " + My.Computer.Info.OSFullName.ToString
            txtOSVersion.Text = "Operating System Version: " + My.Computer.Info.OSVersion.ToString
            txtPlatform.Text = "Operating System Platform: " + My.Computer.Info.OSPlatform.ToString
            txtLanguage.Text = "Language: " + My.Computer.Info.InstalledUICulture.ToString
            txtbit.Text = "64 Bit Computer: " + Environment.Is64BitOperatingSystem.ToString
            txtCPUM.Text = "CPU Model: " + CPU_Name.ToString
            txtCPUMHz.Text = "CPU MHz: " + CPU_Mhz.ToString
            txtVendor.Text = "CPU Vendor ID: " + CPU_VendorID.ToString
            txtIdent.Text = "CPU Identifier: " + CPU_Identifier.ToString
            CPUCores.Text = "CPU Cores: " + CPU_Count.ToString
        Catch ex As Exception
            ' Every box gets the same message, whichever read failed.
            txtOS.Text = "Something went wrong. Couldn't retrieve system information."
            txtOSVersion.Text = "Something went wrong. Couldn't retrieve system information."
            txtPlatform.Text = "Something went wrong. Couldn't retrieve system information."
            txtLanguage.Text = "Something went wrong. Couldn't retrieve system information."
            txtbit.Text = "Something went wrong. Couldn't retrieve system information."
            txtCPUM.Text = "Something went wrong. Couldn't retrieve system information."
            txtCPUMHz.Text = "Something went wrong. Couldn't retrieve system information."
            txtVendor.Text = "Something went wrong. Couldn't retrieve system information."
            txtIdent.Text = "Something went wrong. Couldn't retrieve system information."
            CPUCores.Text = "Something went wrong. Couldn't retrieve system information."
        End Try

        ' Retrieve and change the settings from 'False/Unchecked' to 'True/Checked' if set and configured by the user.
        Try
            ' Assigning Checked raises the matching CheckedChanged handler when the value differs
            ' from the current one, so restoring these settings also re-runs their registry writes
            ' and saves.
            txtTripleDES_Password.Text = My.Settings.TripleDES_Pass
            CheckBox1.Checked = My.Settings.ProgramStart
            CheckBox3.Checked = My.Settings.AnonymousUsage
            CheckBox2.Checked = My.Settings.KryptosUpdate
        Catch ex As Exception
            Return
        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Handles encryption of the text, calling the "TripleDES_Encryption()" Sub from the EncryptText.Vb file
        Try
            ' Any exception from TripleDES_Encryption is reported in a message box.
            TripleDES_Encryption()
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Handles decryption of the text, calling the "TripleDES_Decryption()" from the DecryptText.Vb file
        TripleDES_Decryption()
    End Sub
    ''' <summary>
    ''' Loads a chosen file's text into the TripleDESEncryption box and shows its path; cancelling
    ''' the dialog leaves both unchanged.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim FOpen = New OpenFileDialog With {
            .Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*",
            .Title = "Open File",
            .CheckPathExists = True
        }

        If FOpen.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try
            Dim reader As New IO.StreamReader(FOpen.FileName)
            TripleDESPath.Text = FOpen.FileName
            TripleDESEncryption.Text = reader.ReadToEnd() 'Insert text to your first notepad
            reader.Dispose()
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Suffix used by the most recent lock or unlock; it starts empty and is then set from arr.
    ''' </summary>
    Public status As String
    ''' <summary>
    ''' Upper bound 5 gives six entries, which Folder_Load fills.
    ''' </summary>
    Dim arr(5) As String
    ''' <summary>
    ''' Fills the six ".{...}" suffixes on load; the lock and unlock handlers read them, so they
    ''' must be in place before either button is used.
    ''' </summary>
    Private Sub Folder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Save CLSID GUID Handles for different Windows systems (7/8/10...)
        Try
            status = ""
            arr(0) = ".{2559a1f2-21d7-11d4-bdaf-00c04f60b9f0}"
            arr(1) = ".{21EC2020-3AEA-1069-A2DD-08002B30309D}"
            arr(2) = ".{2559a1f4-21d7-11d4-bdaf-00c04f60b9f0}"
            arr(3) = ".{645FF040-5081-101B-9F08-00AA002F954E}"
            arr(4) = ".{2559a1f1-21d7-11d4-bdaf-00c04f60b9f0}"
            arr(5) = ".{7007ACC7-3202-11D1-AAD2-00805FC1270E}"
        Catch ex As Exception
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Read by the field initializers at construction; each lookup below opens the subkey of the
    ''' first processor, "0".
    ''' </summary>
    Dim CPU_Key As String = "HARDWARE\DESCRIPTION\System\CentralProcessor"
    ''' <summary>
    ''' The number of subkeys under the processor key is shown as the core count.
    ''' </summary>
    Dim CPU_Count As Integer = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(CPU_Key, False).SubKeyCount
    Dim CPU_Mhz As String = CStr(Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("~mhz"))
    Dim CPU_Name As String = CStr(Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("ProcessorNameString"))
    Dim CPU_VendorID As String = CStr(Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("VendorIdentifier"))
    Dim CPU_Identifier As String = CStr(Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("Identifier"))
    ''' <summary>
    ''' Locks a folder by renaming it to its own name plus the arr(0) suffix. If the chosen path
    ''' already contains ".{", it instead renames the folder to everything before the last dot,
    ''' removing the suffix.
    ''' </summary>
    Private Sub BtnLock_Click(sender As Object, e As EventArgs) Handles BtnLock.Click
        ' Handles the locking of your folder under the 'Folder Locker' tab.
        Try
            status = arr(0)
            If FolderBrowserDialog2.ShowDialog() = DialogResult.OK Then
                'Get selected Directory
                Dim selDir As New DirectoryInfo(FolderBrowserDialog2.SelectedPath)

                'Get the path and Root of the extension(Desktop, My documents etc.)
                Dim selDirRoot As String = selDir.Parent.FullName + selDir.Name
                ' The suffix is joined in two ways. At a drive root, the parent "D:\" already ends
                ' in a separator, so "D:\Stuff" becomes "D:\Stuff.{...}". Deeper down,
                ' "C:\Users\x\Secret" needs a separator added and becomes
                ' "C:\Users\x\Secret.{...}".
                ProgressBar1.Value = 40
                'Check if the ends of the selected path matches the Handle
                If FolderBrowserDialog2.SelectedPath.LastIndexOf(".{") = -1 Then
                    'Check if selDir is at the root of an extension
                    If Not selDir.Root.FullName.Equals(selDir.Parent.FullName) Then
                        'Add the Handle at the end of the selected path and move (Rename) the Directory to that name
                        selDir.MoveTo(selDir.Parent.FullName + "\" + selDir.Name + status)
                    Else
                        'If selDir is at the parent of the extensions, move without adding a backslash between the path and handle (Rename it)
                        selDir.MoveTo(selDir.Parent.FullName + selDir.Name + status)
                    End If
                    TxtBrowse.Text = FolderBrowserDialog2.SelectedPath
                    ProgressBar1.Value = 75
                    ProgressBar1.Value = 100
                    MsgBox("Folder Locked successfully!", vbOKOnly + vbInformation, Title:="Kryptos - Success")
                Else
                    ' The getstatus result replaces status; the rename below works from the
                    ' selected path, not from status.
                    status = getstatus(status)
                    ' Everything before the last dot, so "C:\x\Secret.{...}" goes back to
                    ' "C:\x\Secret".
                    selDir.MoveTo(FolderBrowserDialog2.SelectedPath.Substring(0, FolderBrowserDialog2.SelectedPath.LastIndexOf(".")))
                    TxtBrowse.Text = FolderBrowserDialog2.SelectedPath.Substring(0, FolderBrowserDialog2.SelectedPath.LastIndexOf("."))
                End If
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' A path without ".{" is left as it is and reported as unlocked. A path containing it is
    ''' renamed to the text before its last dot, the same trim the lock handler uses.
    ''' </summary>
    Private Sub BtnUnlock_Click(sender As Object, e As EventArgs) Handles BtnUnlock.Click
        ' Handles the unlocking of your folder under the 'Folder Locker' tab.
        Try
            status = arr(1)
            If FolderBrowserDialog2.ShowDialog() = DialogResult.OK Then
                'Get selected Directory
                Dim selDir As New DirectoryInfo(FolderBrowserDialog2.SelectedPath)
                'Get the path and Root of the extension(Desktop, My documents etc.)
                Dim selDirRoot As String = selDir.Parent.FullName + selDir.Name
                ProgressBar1.Value = 40
                ProgressBar1.Value = 100

                'Check if the ends of the selected path matches the Handle
                If FolderBrowserDialog2.SelectedPath.LastIndexOf(".{") = -1 Then
                    'The folder carries no Handle: it is unlocked already and keeps its name
                    TxtBrowse.Text = FolderBrowserDialog2.SelectedPath
                    ProgressBar1.Value = 100
                    MsgBox("Folder Unlocked successfully!", vbOKOnly + vbInformation, Title:="Kryptos - Success")
                Else
                    status = getstatus(status)
                    selDir.MoveTo(FolderBrowserDialog2.SelectedPath.Substring(0, FolderBrowserDialog2.SelectedPath.LastIndexOf(".")))
                    TxtBrowse.Text = FolderBrowserDialog2.SelectedPath.Substring(0, FolderBrowserDialog2.SelectedPath.LastIndexOf("."))
                End If
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' For each of the six suffixes found in stat, trims stat to the part from its last dot onward.
    ''' A string holding none of them comes back unchanged, and any exception yields Nothing.
    ''' </summary>
    Private Function getstatus(ByVal stat As String) As String
        'Handles the optimization of identifying/checking if the GUID number exists in the Directory name.
        Try
            For i = 0 To 5
                If stat.LastIndexOf(arr(i)) <> -1 Then
                    stat = stat.Substring(stat.LastIndexOf("."))
                End If
            Next
            Return stat
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Saves the value TripleDES_Hash returns for the entered text, keeps the plain text in
    ''' strTripleDES_Password for this session and disables entry. On later starts, Form1_Load keeps
    ''' entry and this button disabled.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            My.Settings.TripleDES_Pass = TripleDES_Hash(txtTripleDES_Password.Text)
            My.Settings.Save()
            strTripleDES_Password = txtTripleDES_Password.Text
            txtTripleDES_Password.Enabled = False
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the TripleDES_Password form each time TabPage2 becomes the selected tab.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        'Launch the "TripleDES_Password" form if the user selects the TripleDES for encryption/decryption tab
        Try
            If TabControl1.SelectedTab Is TabPage2 Then
                TripleDES_Password.Show()
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Shown without blocking, so this form stays usable while PasswordConfirm is open.
        PasswordConfirm.Show()
    End Sub

    ''' <summary>
    ''' Checking adds a value named after the product, holding the executable path, under the
    ''' machine-wide Run key, which Windows reads to start programs at logon; unchecking deletes
    ''' that value. The setting is saved only after the registry call succeeds, so a failure leaves
    ''' it unchanged.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Try
            If CheckBox1.Checked = True Then
                My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).SetValue(Application.ProductName, Application.ExecutablePath)
                My.Settings.ProgramStart = CheckBox1.Checked
                My.Settings.Save()
            ElseIf CheckBox1.Checked = False Then
                My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue(Application.ProductName)
                My.Settings.ProgramStart = CheckBox1.Checked
                My.Settings.Save()
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Both branches store the box's current state and save it at once.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        Try
            If CheckBox3.Checked = True Then
                My.Settings.AnonymousUsage = CheckBox3.Checked
                My.Settings.Save()
            ElseIf CheckBox3.Checked = False Then
                My.Settings.AnonymousUsage = CheckBox3.Checked
                My.Settings.Save()
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' List positions 0 to 7 map to colors, with 0 as dark gray (50, 50, 50); no selection (-1) or
    ''' any other index leaves the color as it is.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'Change the background color according to the User's selection.
        Try
            If ComboBox1.SelectedIndex = 0 Then
                Me.BackColor = Color.FromArgb(50, 50, 50)
            ElseIf ComboBox1.SelectedIndex = 1 Then
                Me.BackColor = Color.White
            ElseIf ComboBox1.SelectedIndex = 2 Then
                Me.BackColor = Color.Black
            ElseIf ComboBox1.SelectedIndex = 3 Then
                Me.BackColor = Color.Yellow
            ElseIf ComboBox1.SelectedIndex = 4 Then
                Me.BackColor = Color.Red
            ElseIf ComboBox1.SelectedIndex = 5 Then
                Me.BackColor = Color.Blue
            ElseIf ComboBox1.SelectedIndex = 6 Then
                Me.BackColor = Color.Green
            ElseIf ComboBox1.SelectedIndex = 7 Then
                Me.BackColor = Color.Purple
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox3: the current state is stored and saved immediately.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        Try
            If CheckBox2.Checked = True Then
                My.Settings.KryptosUpdate = CheckBox2.Checked
                My.Settings.Save()
            ElseIf CheckBox2.Checked = False Then
                My.Settings.KryptosUpdate = CheckBox2.Checked
                My.Settings.Save()
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Process.Start given a web address passes it to the default browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.samplevendor.example")
    End Sub

    ''' <summary>
    ''' Opens the contact page in the same way, through the default browser.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://www.samplevendor.example/contact/contact.html")
    End Sub

End Class
