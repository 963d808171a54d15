''' <summary>
''' Builds a pronounceable user name of the chosen length, copies it, or opens Form16 for an avatar.
''' </summary>
Public Class Form19

    ''' <summary>
    ''' A pronounceable name: consonants and vowels take turns, starting with a consonant.
    ''' </summary>
    Function generateName()
        Dim Name As String = ""
        ' For a value of 9, positions 1 to 9 give five consonants at the odd places and four
        ' vowels at the even ones. A value of 0 runs no loop and gives an empty name.
        For i As Integer = 1 To NumericUpDown1.Value
            If i Mod 2 = 1 Then
                Name &= QuickPassword.Draw("bcdfghjklmnpqrstvwxyz", 1)
            Else
                Name &= QuickPassword.Draw("aeiou", 1)
            End If
        Next
        Return Name
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text = generateName()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' SelectAll comes first because Copy copies only the selected text.
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form16.Show()
    End Sub
End Class
