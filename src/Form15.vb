Public Class Form15

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = Application.ProductName & " " & Application.ProductVersion & vbCrLf & vbCrLf & "© 2014 Jan Becker"
    End Sub
End Class
