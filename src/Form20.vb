Public Class Form20

    ''' <summary>
    ''' Checks the master password as Main.PasswordTextBox_KeyDown does; Enter clicks Login.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Main.MasterPasswortHash(TextBox1.Text) = My.Settings.MasterPasswort Then
            Form18.Show()
            Close()
        Else
            TextBox1.Clear()
            If My.Settings.Sprache = "DE" Then
                MsgBox("Falsches Passwort", MsgBoxStyle.Critical)
            Else
                MsgBox("Wrong Password", MsgBoxStyle.Critical)
            End If
        End If
    End Sub
End Class
