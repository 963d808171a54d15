''' <summary>
''' The quick-password window: Form1 and Form3 to Form8 are this window with their own length
''' and character set.
''' </summary>
Public Class QuickPassword
    Private ReadOnly Zeichen As Integer
    Private ReadOnly erlaubte As String

    Public Sub New(ByVal Länge As Integer, ByVal Zeichensatz As String)
        InitializeComponent()
        Zeichen = Länge
        erlaubte = Zeichensatz
        If My.Settings.Sprache = "DE" Then
            Text = "Passwort mit " & Länge & " Zeichen"
            Button1.Text = "Neu"
            Button2.Text = "Kopieren"
        Else
            Text = "Password with " & Länge & " characters"
        End If
    End Sub

    ''' <summary>
    ''' Draws count characters from erlaubte with Form12's even-chance draw.
    ''' </summary>
    Friend Shared Function Draw(ByVal erlaubte As String, ByVal count As Integer) As String
        Dim pw As String = ""
        For i As Integer = 1 To count
            pw &= Mid(erlaubte, Form12.SecureIndex(Len(erlaubte)), 1)
        Next
        Return pw
    End Function

    Private Sub QuickPassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = Draw(erlaubte, Zeichen)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text = Draw(erlaubte, Zeichen)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub
End Class
