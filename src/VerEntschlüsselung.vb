''' <summary>
''' Encrypts or decrypts TextBox1 with the key in TextBox2 through Main's AES helpers and writes the
''' result to TextBox3.
''' </summary>
Public Class VerEntschlüsselung

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox3.Text = Main.AES_Encrypt(TextBox1.Text, TextBox2.Text)
    End Sub

    ''' <summary>
    ''' AES_Decrypt gives Nothing back when the key or the text is wrong.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Klartext As String = Main.AES_Decrypt(TextBox1.Text, TextBox2.Text)
        ' On failure TextBox3 keeps its previous text and only the message appears, which the
        ' encryption test checks.
        If Klartext IsNot Nothing Then
            TextBox3.Text = Klartext
        ElseIf My.Settings.Sprache = "DE" Then
            MsgBox("Entschlüsselung fehlgeschlagen: falscher Schlüssel oder Text", MsgBoxStyle.Critical)
        Else
            MsgBox("Decryption failed: wrong key or text", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
