Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Runs the tests on one STA thread, as the program's forms live on one, and answers its modal windows:
'a message box is read into Messages and closed, a file dialog takes the next path of Files (or is cancelled), a folder dialog is confirmed.
Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Files As New Queue(Of String)
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                                AddHandler timer.Tick, AddressOf Answer
                                timer.Start()
                                For Each action In Work.GetConsumingEnumerable()
                                    action()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
            Dim buttons = f.Controls.OfType(Of Button)()
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim fileName = f.Controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            Dim choice = "OK"
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                choice = buttons.First().Text
            ElseIf fileName IsNot Nothing AndAlso Files.Count = 0 Then
                choice = "Cancel"
            ElseIf fileName IsNot Nothing Then
                fileName.Text = Files.Dequeue()
                choice = "Open"
            End If
            'Clicked after this tick, so that a window which the click opens is answered by the next one.
            f.BeginInvoke(New Action(AddressOf buttons.First(Function(b) b.Text = choice).PerformClick))
        Next
    End Sub

    'Runs a test's body on the UI thread and hands back its failure.
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Messages.Clear()
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    'A new start of the program: every window closed, then the main form's default instance shown and loaded.
    Function Start() As Kryptos.Form1
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Global.Kryptos.My.Settings.Reload()
        Dim main = Global.Kryptos.My.Forms.Form1
        main.Show()
        Return main
    End Function

    'A new empty folder for a test's files.
    Function NewFolder() As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "kryptos-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(path)
        Return path
    End Function
End Module
