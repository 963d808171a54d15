Public Class PasswordCheck

    ''' <summary>
    ''' One point for each of Form12's sets present (upper case, lower case, digits, any other
    ''' character), one for 8 or more characters and one more for 12 or more: 0-2 weak, 3-4
    ''' medium, 5-6 strong.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim pw As String = TextBox1.Text
        Dim Punkte As Integer = 0
        If pw Like "*[A-Z]*" Then Punkte += 1
        If pw Like "*[a-z]*" Then Punkte += 1
        If pw Like "*[0-9]*" Then Punkte += 1
        If pw Like "*[!A-Za-z0-9]*" Then Punkte += 1
        If pw.Length >= 8 Then Punkte += 1
        If pw.Length >= 12 Then Punkte += 1

        If Punkte <= 2 Then
            Label1.Text = If(My.Settings.Sprache = "DE", "Schwach", "Weak")
        ElseIf Punkte <= 4 Then
            Label1.Text = If(My.Settings.Sprache = "DE", "Mittel", "Medium")
        Else
            Label1.Text = If(My.Settings.Sprache = "DE", "Stark", "Strong")
        End If
    End Sub
End Class
