''' <summary>
''' Password-manager entry window. ListEntries fills ComboBox2 with the file names in the
''' saved-entries folder, and choosing one decrypts its four lines into the text boxes. Button1
''' encrypts the boxes into the file named by ComboBox2's text, creating the folder when needed,
''' then relists. Saving under an existing name overwrites that entry. Button2 opens the sidebar and
''' Button3 the delete window.
''' </summary>
Public Class Form18
    ' One file an entry, named by ComboBox2: user name, website, password and e-mail, one a line,
    ' each encrypted with Main.AES_Encrypt.
    Dim path As String = Environment.GetEnvironmentVariable("USERPROFILE") + "\TortavoPasswordManager\SavedFiles\"

    Sub ListEntries()
        ComboBox2.Items.Clear()
        ' Before the first save the folder does not exist and GetFiles throws; the empty Catch
        ' then leaves the list empty.
        Try
            For Each filename As String In My.Computer.FileSystem.GetFiles(path)
                ComboBox2.Items.Add(System.IO.Path.GetFileName(filename))
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Form18_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListEntries()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Clearing the items in ListEntries resets the selection to -1 and can raise this event,
        ' so nothing is read then.
        If ComboBox2.SelectedIndex < 0 Then Return
        Dim Zeilen() As String = System.IO.File.ReadAllLines(path + ComboBox2.SelectedItem.ToString())
        TextBox2.Text = Main.AES_Decrypt(Zeilen(0), "Encryption12")
        TextBox3.Text = Main.AES_Decrypt(Zeilen(1), "Encryption12")
        TextBox4.Text = Main.AES_Decrypt(Zeilen(2), "Encryption12")
        TextBox6.Text = Main.AES_Decrypt(Zeilen(3), "Encryption12")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Name As String = ComboBox2.Text
        If Name = "" Then
            If My.Settings.Sprache = "DE" Then
                MsgBox("Bitte einen Namen für den Eintrag eingeben", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Please enter a name for the entry", MsgBoxStyle.Exclamation)
            End If
            Return
        End If
        My.Computer.FileSystem.CreateDirectory(path)
        ' The order of these four lines must match the indexes 0 to 3 that
        ' ComboBox2_SelectedIndexChanged reads back.
        System.IO.File.WriteAllLines(path + Name, {Main.AES_Encrypt(TextBox2.Text, "Encryption12"), Main.AES_Encrypt(TextBox3.Text, "Encryption12"), Main.AES_Encrypt(TextBox4.Text, "Encryption12"), Main.AES_Encrypt(TextBox6.Text, "Encryption12")})
        ListEntries()
        ComboBox2.Text = Name
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PasswordSidebar.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        SelectDataBase.Show()
    End Sub
End Class
