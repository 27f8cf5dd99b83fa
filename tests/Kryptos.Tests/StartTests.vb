Imports System.Reflection

Public Class StartTests
    <Fact>
    Sub MainFormIsForm1WithFiveTabsAndLogo()
        Run(Sub()
                Start()
                Dim app = Global.Kryptos.My.Application
                Dim flags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
                ' OnCreateMainForm and MainForm are not public, so reflection runs the startup
                ' step of the application framework and reads the form it chose.
                app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                Dim main = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Kryptos.Form1)
                ' It must be the default instance Start showed, not a second Form1.
                Assert.Same(Global.Kryptos.My.Forms.Form1, main)
                Assert.Equal(5, main.TabControl1.TabPages.Count)
                Assert.NotNull(main.PictureBox1.Image)
            End Sub)
    End Sub

    <Fact>
    Sub SystemInformationShowsThisMachine()
        Run(Sub()
                Dim main = Start()
                Assert.Equal("CPU Cores: " & Environment.ProcessorCount, main.CPUCores.Text)
                ' Lines read like model name : text; the trimmed part after the colon is compared
                ' only when such a line exists.
                Dim model = IO.File.ReadAllLines("/proc/cpuinfo").FirstOrDefault(Function(l) l.StartsWith("model name"))
                If model IsNot Nothing Then Assert.Equal("CPU Model: " & model.Split(":"c)(1).Trim(), main.txtCPUM.Text)
                ' No Panel3 control reports a failed lookup.
                Assert.DoesNotContain(main.Panel3.Controls.Cast(Of Control), Function(c) c.Text.StartsWith("Something went wrong"))
            End Sub)
    End Sub
End Class
