''' <summary>
''' Unlocks the TripleDES tab, after refusing an empty entry, once TripleDES_Check accepts the typed
''' password, storing it in strTripleDES_Password for TripleDES_Provider to derive key and IV from
''' and enabling Form1's three buttons.
''' </summary>
Public Class TripleDES_Password
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        'Unlock the TripleDES tab's buttons on Form1 when the password matches the saved one.
        If txtPassword.Text = "" Then
            MsgBox("Please insert a password!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If TripleDES_Check(txtPassword.Text) Then
            strTripleDES_Password = txtPassword.Text
            Form1.Button1.Enabled = True
            Form1.Button2.Enabled = True
            Form1.Button3.Enabled = True
            Me.Close()
        Else
            txtPassword.Text = ""
            MsgBox("The password you entered is invalid!", MsgBoxStyle.Exclamation, "Wrong Password!")
        End If
    End Sub
End Class
