''' <summary>
''' Lists the files of the TortavoPasswordManager\SavedFiles folder in the user profile and deletes
''' the selected one once a check box enables the delete button. Closing refills Form18's ComboBox2
''' from the same folder so it reflects any deletions.
''' </summary>
Public Class SelectDataBase
    Dim DateiName As String
    Private Sub SelectDataBase_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FontChanged
    End Sub

    Private Sub SelectDataBase_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing first makes the refill replace the old names rather than add duplicates; if the
        ' folder cannot be read, the combo box is left empty.
        Form18.ComboBox2.Items.Clear()
        Dim filename As String
        Dim path As String = Environment.GetEnvironmentVariable("USERPROFILE") + "\TortavoPasswordManager\SavedFiles\"
        Try
            For Each filename In My.Computer.FileSystem.GetFiles(path)
                filename = System.IO.Path.GetFileName(filename)
                Form18.ComboBox2.Items.Add(filename)
            Next
        Catch ex As Exception

        End Try


    End Sub

    Private Sub SelectDataBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim path As String = Environment.GetEnvironmentVariable("USERPROFILE") + "\TortavoPasswordManager\SavedFiles\"
        Dim filename As String
        Try
            For Each filename In My.Computer.FileSystem.GetFiles(path)
                filename = System.IO.Path.GetFileName(filename)
                ListBox1.Items.Add(filename)
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Flips Button1 on each change, so the delete button follows every tick and untick of the
        ' box.
        If Button1.Enabled = False Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' With nothing selected, SelectedItem is Nothing and ToString throws; the catch shows
            ' that error's message instead of stopping.
            My.Computer.FileSystem.DeleteFile(Environment.GetEnvironmentVariable("USERPROFILE") + "\TortavoPasswordManager\SavedFiles\" + ListBox1.SelectedItem.ToString())
        Catch ex As Exception
            MsgBox(ErrorToString)
        End Try

        Dim filename As String
        Dim path As String = Environment.GetEnvironmentVariable("USERPROFILE") + "\TortavoPasswordManager\SavedFiles\"
        Try
            ' The list is rebuilt from disk whether or not the delete succeeded, so it matches the
            ' folder.
            ListBox1.Items.Clear()
            For Each filename In My.Computer.FileSystem.GetFiles(path)
                filename = System.IO.Path.GetFileName(filename)
                ListBox1.Items.Add(filename)
            Next

        Catch ex As Exception
        End Try


    End Sub
End Class
