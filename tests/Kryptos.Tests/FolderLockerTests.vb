Imports System.IO

Public Class FolderLockerTests
    ''' <summary>
    ''' Suffix that locking appends to the folder name; locked paths in these tests are the plain
    ''' path plus this.
    ''' </summary>
    Const Handle = ".{2559a1f2-21d7-11d4-bdaf-00c04f60b9f0}"

    'A folder with one file, chosen in the Folder Locker's dialog and locked with Lock Folder.
    Function Lock(main As Kryptos.Form1) As String
        Dim folder = Path.Combine(NewFolder(), "private")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "a.txt"), "kept")
        ' TabPage5 holds the locker; the path is preset because Ui confirms folder dialogs, so
        ' Lock acts on exactly this folder.
        main.TabControl1.SelectedTab = main.TabPage5
        main.FolderBrowserDialog2.SelectedPath = folder
        main.BtnLock.PerformClick()
        Return folder
    End Function

    <Fact>
    Sub LockRenamesFolderWithHandle()
        Run(Sub()
                Dim main = Start()
                Dim folder = Lock(main)
                Assert.False(Directory.Exists(folder))
                ' The file keeps its content under the suffixed name, so locking renames the
                ' folder without touching what is inside.
                Assert.Equal("kept", File.ReadAllText(Path.Combine(folder & Handle, "a.txt")))
                ' One message only: the success notice.
                Assert.Equal({"Folder Locked successfully!"}, Messages)
            End Sub)
    End Sub

    <Fact>
    Sub UnlockGivesPlainNameBackAndLeavesPlainFolder()
        Run(Sub()
                Dim main = Start()
                Dim folder = Lock(main)
                ' Unlocking is given the suffixed path that locking produced.
                main.FolderBrowserDialog2.SelectedPath = folder & Handle
                main.BtnUnlock.PerformClick()
                Assert.False(Directory.Exists(folder & Handle))
                Assert.Equal("kept", File.ReadAllText(Path.Combine(folder, "a.txt")))
                ' The browse box shows the plain path after unlocking.
                Assert.Equal(folder, main.TxtBrowse.Text)
                'A folder without the handle is unlocked already and keeps its name.
                main.FolderBrowserDialog2.SelectedPath = folder
                main.BtnUnlock.PerformClick()
                Assert.Equal("kept", File.ReadAllText(Path.Combine(folder, "a.txt")))
            End Sub)
    End Sub
End Class
