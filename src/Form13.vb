''' <summary>
''' Fills TextBox1 with a random digit code whose length comes from NumericUpDown1. The digit pool
''' is used only when CheckBox1 is checked, and generateCode draws positions from it with
''' SecureIndex. Two controls copy the result to the clipboard.
''' </summary>
Public Class Form13

    ''' <summary>
    ''' Returns a uniform 1..max position by rejecting draws at or above the largest multiple of
    ''' max. A max at or below zero yields 1.
    ''' </summary>
    Private Shared Function SecureIndex(ByVal max As Integer) As Integer
        If max <= 0 Then Return 1
        Dim buffer(3) As Byte
        Dim value As UInteger
        Dim limit As UInteger = CUInt(max) * (UInteger.MaxValue \ CUInt(max))
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            Do
                rng.GetBytes(buffer)
                value = BitConverter.ToUInt32(buffer, 0)
            Loop While value >= limit
        End Using
        Return CInt(value Mod CUInt(max)) + 1
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Replaces the previous code instead of appending to it.
        TextBox1.Text = generateCode()
    End Sub

    Function generateCode()
        Dim N As Integer
        Dim Zeichen As Integer
        Dim Z As Integer
        Dim Zufall As Integer = 0
        Dim erlaubte As String
        Dim pw As String = ""

        erlaubte = "1234567890"
        Zeichen = 1

        If CheckBox1.Checked = True Then
            pw &= erlaubte
        End If

        ' With CheckBox1 cleared, pw is empty, Z is 0 and SecureIndex returns 1. Mid of an empty
        ' string is empty, so the code comes back empty whatever the requested length.
        Z = Len(pw)
        ' Unparsable text sets Zeichen to 0, which gives an empty code.
        Int32.TryParse(NumericUpDown1.Text, Zeichen)

        Dim rpw As String = ""

        For i As Integer = 1 To Zeichen
            Zufall = SecureIndex(Z)
            rpw &= Mid(pw, Zufall, 1)
        Next

        Return rpw
    End Function


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)
        If NumericUpDown1.Text > 99 And My.Settings.Sprache = "DE" Then
            MsgBox("Achtung! mehr als 99 Zeichen", MsgBoxStyle.Exclamation)
        End If
        If NumericUpDown1.Text > 99 And My.Settings.Sprache = "EN" Then
            MsgBox("Attention! more than 99 symbols", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub
End Class
