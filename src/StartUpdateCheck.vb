Imports System.Net
Imports System.IO

Public Class StartUpdateCheck
    Private Sub StartUpdateCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any network or read failure is swallowed and no update form is shown.
        Try

            Dim ProgrammVersion As String
            Dim request As WebRequest = WebRequest.Create("http://tortavo.com/Software/PasswordGenerator/Update.txt")
            Dim httpResponse As WebResponse = request.GetResponse()

            Dim reader As StreamReader = New StreamReader(httpResponse.GetResponseStream())
            Dim Line As String

            ' The whole response body is read into one string, so the later check can find the
            ' version anywhere in the text.
            Line = reader.ReadToEnd()
            reader.Close()
            httpResponse.Close()
            ProgrammVersion = Application.ProductVersion()
            If Line.Contains(ProgrammVersion) Then

            Else
                ' Reached only when the fetched text lacks the running version string.
                Updateform.Show()
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
