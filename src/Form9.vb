Public Class Form9

    ''' <summary>
    ''' Draws from the ticked sets only; with none ticked the password comes out empty, as
    ''' Form13's PIN does.
    ''' </summary>
    Function generateCode()
        Dim erlaubte As String = ""
        If CheckBox1.Checked Then erlaubte &= Form12.Upper
        If CheckBox2.Checked Then erlaubte &= Form12.Lower
        If CheckBox3.Checked Then erlaubte &= Form12.Digits
        If CheckBox4.Checked Then erlaubte &= Form12.Special
        Return QuickPassword.Draw(erlaubte, NumericUpDown1.Value)
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text = generateCode()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub
End Class
