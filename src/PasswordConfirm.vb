Public Class PasswordConfirm
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        'Let a new TripleDES password be saved on Form1 once the current one is confirmed.
        If TripleDES_Check(txtPassword.Text) Then
            Form1.txtTripleDES_Password.Text = txtPassword.Text
            Form1.txtTripleDES_Password.Enabled = True
            Form1.btnSave.Enabled = True
            Me.Close()
        Else
            txtPassword.Text = ""
            MsgBox("The password you entered is invalid!", MsgBoxStyle.Exclamation, "Wrong Password!")
        End If
    End Sub
End Class
