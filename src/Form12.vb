''' <summary>
''' Builds a password in TextBox1 from four fixed character sets, with one button for each set. Each
''' button calls a generator that reads a count from TextBox2, draws that many characters through
''' SecureIndex and appends them. Repeated clicks therefore mix the sets in click order. TextBox1's
''' length is shown in the status bar on every change, and two controls copy the whole text to the
''' clipboard.
''' </summary>
Public Class Form12
    Friend Const Upper As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Friend Const Lower As String = "abcdefghijklmnopqrstuvwxyz"
    Friend Const Digits As String = "1234567890"
    ''' <summary>
    ''' Some symbols appear twice in this set, so SecureIndex picks each of them twice as often as
    ''' the others.
    ''' </summary>
    Friend Const Special As String = "!§$%&/()=?'#*+°^<>-_/*-+"

    ''' <summary>
    ''' Returns a uniform 1-based position in 1..max, which matches the indexing Mid uses. A max at
    ''' or below zero returns 1.
    ''' </summary>
    Friend Shared Function SecureIndex(ByVal max As Integer) As Integer
        If max <= 0 Then Return 1
        Dim buffer(3) As Byte
        Dim value As UInteger
        ' Largest multiple of max that fits in a UInteger. For example, max 26 gives 26 *
        ' 165191049 = 4294967274.
        Dim limit As UInteger = CUInt(max) * (UInteger.MaxValue \ CUInt(max))
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            ' Draws of limit or more are thrown away and redrawn, so each remainder modulo max
            ' comes from the same number of values. For max 26, the top 22 values are discarded.
            Do
                rng.GetBytes(buffer)
                value = BitConverter.ToUInt32(buffer, 0)
            Loop While value >= limit
        End Using
        ' Shifts the remainder 0..max-1 up to 1..max.
        Return CInt(value Mod CUInt(max)) + 1
    End Function

    ''' <summary>
    ''' Draws each character independently from Upper, so letters can repeat. The other three
    ''' generators follow the same steps with their own sets.
    ''' </summary>
    Function generateUpper()
        Dim Zeichen As Integer
        Dim Z As Integer
        Dim Zufall As Integer = 0
        Dim erlaubte As String = ""

        Zeichen = 1

        erlaubte += Upper
        Z = Len(erlaubte)
        ' On unparsable text TryParse sets Zeichen to 0 and overwrites the default of 1. The loop
        ' then runs zero times and returns an empty string, and a negative count does the same.
        Int32.TryParse(TextBox2.Text, Zeichen)

        Dim pw As String = ""

        For i As Integer = 1 To Zeichen
            Zufall = SecureIndex(Z)
            pw &= Mid(erlaubte, Zufall, 1)
        Next

        Return pw
    End Function

    Function generateLower()
        Dim Zeichen As Integer
        Dim Zufall As Integer = 0
        Dim erlaubte As String = ""
        Dim K As Integer

        Zeichen = 1

        erlaubte += Lower
        K = Len(erlaubte)
        Int32.TryParse(TextBox2.Text, Zeichen)

        Dim pw As String = ""

        For i As Integer = 1 To Zeichen
            Zufall = SecureIndex(K)
            pw &= Mid(erlaubte, Zufall, 1)
        Next

        Return pw
    End Function

    Function generateDigits()
        Dim Ziffern As Integer
        Dim Z As Integer
        Dim Zufall As Integer = 0
        Dim erlaubte As String = ""

        Ziffern = 1

        erlaubte += Digits
        Z = Len(erlaubte)
        Int32.TryParse(TextBox2.Text, Ziffern)

        Dim pw As String = ""

        For i As Integer = 1 To Ziffern
            Zufall = SecureIndex(Z)
            pw &= Mid(erlaubte, Zufall, 1)
        Next

        Return pw
    End Function

    Function generateSpecial()
        Dim Zeichen As Integer
        Dim S As Integer
        Dim Zufall As Integer = 0
        Dim erlaubte As String = ""

        Zeichen = 1

        erlaubte += Special
        S = Len(erlaubte)
        Int32.TryParse(TextBox2.Text, Zeichen)

        Dim pw As String = ""

        For i As Integer = 1 To Zeichen
            Zufall = SecureIndex(S)
            pw &= Mid(erlaubte, Zufall, 1)
        Next

        Return pw
    End Function

#Region "Buttons Generator"

    ''' <summary>
    ''' Appends instead of replacing, so TextBox1 keeps what earlier clicks produced.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text &= generateUpper()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.Text &= generateLower()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TextBox1.Text &= generateDigits()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox1.Text &= generateSpecial()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub

#End Region

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Updates after every append and every manual edit.
        ToolStripStatusLabel1.Text = TextBox1.TextLength()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub

    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
