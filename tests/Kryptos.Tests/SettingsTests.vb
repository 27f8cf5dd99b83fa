''' <summary>
''' Exercises the settings tab, TabPage4, across restarts: Start disposes every window and reloads
''' Settings, so whatever a test sees after calling it again was persisted. A value set on Settings
''' directly is saved before Start, or the reload would drop it. RunValue reads the Kryptos value
''' under the machine-wide Run key, which CheckBox1 is expected to set and delete.
''' </summary>
Public Class SettingsTests
    Function RunValue() As Object
        Return Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").GetValue("Kryptos")
    End Function

    <Fact>
    Sub SaveStoresPasswordAndChangeNeedsTheCurrentOne()
        Run(Sub()
                Global.Kryptos.My.Settings.TripleDES_Pass = ""
                Global.Kryptos.My.Settings.Save()
                Dim main = Start()
                main.TabControl1.SelectedTab = main.TabPage4
                main.txtTripleDES_Password.Text = "first"
                main.btnSave.PerformClick()
                Assert.False(main.txtTripleDES_Password.Enabled)
                main = Start()
                ' Only a hash is stored, so the typed text must not appear, and with a password
                ' saved the box and Save start disabled.
                Assert.DoesNotContain("first", Global.Kryptos.My.Settings.TripleDES_Pass)
                Assert.False(main.txtTripleDES_Password.Enabled Or main.btnSave.Enabled)

                main.TabControl1.SelectedTab = main.TabPage4
                main.Button4.PerformClick()
                Dim confirm = Global.Kryptos.My.Forms.PasswordConfirm
                confirm.txtPassword.Text = "wrong"
                ' A wrong entry keeps the confirm window open, so the same instance takes the next
                ' attempt.
                confirm.btnOK.PerformClick()
                Assert.False(main.txtTripleDES_Password.Enabled Or main.btnSave.Enabled)
                confirm.txtPassword.Text = "first"
                confirm.btnOK.PerformClick()
                main.txtTripleDES_Password.Text = "second"
                main.btnSave.PerformClick()
                main = Start()
                Assert.DoesNotContain("second", Global.Kryptos.My.Settings.TripleDES_Pass)
                main.TabControl1.SelectedTab = main.TabPage4
                main.Button4.PerformClick()
                ' Fetched again, since the earlier window closed after its match.
                confirm = Global.Kryptos.My.Forms.PasswordConfirm
                ' first is no longer the saved password, so this gives the second invalid message.
                confirm.txtPassword.Text = "first"
                confirm.btnOK.PerformClick()
                confirm.txtPassword.Text = "second"
                confirm.btnOK.PerformClick()
                Assert.True(main.txtTripleDES_Password.Enabled And main.btnSave.Enabled)
                Assert.Equal({"The password you entered is invalid!", "The password you entered is invalid!"}, Messages)
            End Sub)
    End Sub

    <Fact>
    Sub CheckBoxesAreRestoredAndRunKeyFollowsCheckBox1()
        Run(Sub()
                Dim main = Start()
                main.TabControl1.SelectedTab = main.TabPage4
                ' Toggling off then on runs both state changes whatever state was restored,
                ' leaving all three checked.
                For Each box In {main.CheckBox1, main.CheckBox2, main.CheckBox3}
                    box.Checked = False
                    box.Checked = True
                Next
                Assert.Empty(Messages)
                ' The Run value holds this executable's path while CheckBox1 is checked.
                Assert.Equal(Application.ExecutablePath, RunValue())
                main = Start()
                Assert.True(main.CheckBox1.Checked And main.CheckBox2.Checked And main.CheckBox3.Checked)
                main.CheckBox1.Checked = False
                Assert.Null(RunValue())
                Assert.False(Start().CheckBox1.Checked)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Sub ApplySetsChosenThemeColour()
        Run(Sub()
                Dim main = Start()
                main.TabControl1.SelectedTab = main.TabPage4
                main.ComboBox1.SelectedIndex = 3
                main.Button5.PerformClick()
                Assert.Equal(Drawing.Color.Yellow, main.BackColor)
            End Sub)
    End Sub
End Class
