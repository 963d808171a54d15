''' <summary>
''' Takes the master password twice. When both boxes hold the same non-empty text, it saves the
''' MasterPasswortHash of it, sets firstsetup to No and closes. Otherwise it stays open and shows an
''' error in the chosen language.
''' </summary>
Public Class FirstSetUp

    ''' <summary>
    ''' Stores the master password the way Main.PasswordTextBox_KeyDown compares it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text <> "" And TextBox1.Text = TextBox2.Text Then
            My.Settings.MasterPasswort = Main.MasterPasswortHash(TextBox1.Text)
            My.Settings.firstsetup = "No"
            ' Save keeps both values for the next start; without it they last only for this run.
            My.Settings.Save()
            Close()
        ElseIf My.Settings.Sprache = "DE" Then
            MsgBox("Die Passwörter sind leer oder stimmen nicht überein", MsgBoxStyle.Critical)
        Else
            MsgBox("The passwords are empty or do not match", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
