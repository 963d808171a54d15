''' <summary>
''' The password manager: the master password, the login, the saved entries, the sidebar and
''' deleting entries.
''' </summary>
Public Class ManagerTests
    Inherits FormTest

    ''' <summary>Stores the master password as it was stored before the hash: AES_Encrypt(…, "Encryption12").</summary>
    Private Shared Sub SetMasterPassword(ByVal password As String)
        Settings.MasterPasswort = Forms.Main.AES_Encrypt(password, "Encryption12")
    End Sub

    <Fact>
    Sub FirstSetUpStoresTheMasterPasswordThatMainsBoxAccepts()
        Forms.Main.Show()
        Forms.Main.FirstSetup_btn.PerformClick()
        Dim setUp As FirstSetUp = Forms.FirstSetUp
        setUp.TextBox1.Text = "Müller"
        setUp.TextBox2.Text = "anders"
        ' Boxes that do not match must bring up a message and leave the stored master password
        ' empty.
        Assert.NotNull(MessageFrom(Sub() setUp.Button1.PerformClick()))
        Assert.Equal("", Settings.MasterPasswort)

        setUp.TextBox2.Text = "Müller"
        setUp.Button1.PerformClick()
        Assert.Equal("No", Settings.firstsetup)
        Assert.False(IsOpen(Of FirstSetUp)())
        ' Reload reads the saved settings back, proving Button1 saved them and did not only set
        ' them in memory.
        Settings.Reload()
        Assert.NotEqual("", Settings.MasterPasswort)
        ' The stored value must not be the AES_Encrypt form with the fixed key, so it cannot be
        ' decrypted back with that key.
        Assert.Null(Forms.Main.AES_Decrypt(Settings.MasterPasswort, "Encryption12"))
        ' Saving must leave the language at EN.
        Assert.Equal("EN", Settings.Sprache)

        ' A password one character off is rejected with the English message, and Form18 stays
        ' closed.
        Forms.Main.PasswordTextBox.Text = "Mäller"
        Assert.Equal("Wrong Password", MessageFrom(Sub() PressEnter(Forms.Main.PasswordTextBox)))
        Assert.False(IsOpen(Of Form18)())
        Forms.Main.PasswordTextBox.Text = "Müller"
        PressEnter(Forms.Main.PasswordTextBox)
        Assert.True(IsOpen(Of Form18)())
    End Sub

    <Fact>
    Sub Form20OpensTheEntriesOnlyWithTheMasterPassword()
        ' The master password is stored in the AES_Encrypt form. The test expects Form20 to accept
        ' it, and afterwards the setting no longer decrypts with the fixed key.
        SetMasterPassword("geheim")
        Forms.Main.Show()
        Forms.Main.PasswordManager_btn.PerformClick()
        Dim login As Form20 = Forms.Form20
        login.TextBox1.Text = "falsch"
        Assert.Equal("Wrong Password", MessageFrom(Sub() login.Button1.PerformClick()))
        Assert.False(IsOpen(Of Form18)())

        login.TextBox1.Text = "geheim"
        login.Button1.PerformClick()
        Assert.True(IsOpen(Of Form18)())
        Assert.False(IsOpen(Of Form20)())
        Assert.Null(Forms.Main.AES_Decrypt(Settings.MasterPasswort, "Encryption12"))
    End Sub

    <Fact>
    Sub SavedEntryIsListedAndReadsBackEncrypted()
        Dim entries As Form18 = Forms.Form18
        entries.Show()
        ' Saving without an entry name shows a message and must not create the saved-entries
        ' folder.
        Assert.NotNull(MessageFrom(Sub() entries.Button1.PerformClick()))
        Assert.False(IO.Directory.Exists(SavedFile("")))

        entries.ComboBox2.Text = "mail"
        entries.TextBox2.Text = "anna"
        entries.TextBox3.Text = "mail.example"
        entries.TextBox4.Text = "Pa55wort!"
        entries.TextBox6.Text = "anna@mail.example"
        entries.Button1.PerformClick()
        entries.ComboBox2.Text = "bank"
        ' A second entry with a different password, so the read-back below shows that each file
        ' keeps its own values.
        entries.TextBox4.Text = "other"
        entries.Button1.PerformClick()
        ' The file must hold only ciphertext, not the plain password.
        Assert.DoesNotContain("Pa55wort!", IO.File.ReadAllText(SavedFile("mail")))

        ' After Close the default instance gives a new Form18, so its list comes from the files on
        ' disk.
        entries.Close()
        entries = Forms.Form18
        entries.Show()
        ' Sorted before comparing, since the order of the listed files is not fixed.
        Assert.Equal({"bank", "mail"}, entries.ComboBox2.Items.Cast(Of String)().OrderBy(Function(n) n))
        ' Selecting raises SelectedIndexChanged, which decrypts the four lines into the boxes.
        entries.ComboBox2.SelectedItem = "mail"
        Assert.Equal({"anna", "mail.example", "Pa55wort!", "anna@mail.example"}, {entries.TextBox2.Text, entries.TextBox3.Text, entries.TextBox4.Text, entries.TextBox6.Text})
    End Sub

    <Fact>
    Sub SidebarCopiesTheEntrysPassword()
        Forms.Form18.Show()
        Forms.Form18.TextBox4.Text = "Pa55wort!"
        ' Button2 opens the sidebar, whose password button must copy the text of Form18's
        ' TextBox4.
        Forms.Form18.Button2.PerformClick()
        Forms.PasswordSidebar.ButtonPassword.PerformClick()
        Assert.Equal("Pa55wort!", Clipboard.GetText())
    End Sub

    <Fact>
    Sub SelectDataBaseDeletesOnlyAfterItsCheckBoxAndRefreshesTheEntries()
        ' Two empty entry files are enough, since the delete window works only with the names.
        IO.Directory.CreateDirectory(SavedFile(""))
        IO.File.WriteAllText(SavedFile("mail"), "")
        IO.File.WriteAllText(SavedFile("bank"), "")
        Forms.Form18.Show()
        Forms.Form18.Button3.PerformClick()
        Dim delete As SelectDataBase = Forms.SelectDataBase
        delete.ListBox1.SelectedItem = "mail"
        ' Without CheckBox1 ticked, the click must leave the file in place.
        delete.Button1.PerformClick()
        Assert.True(IO.File.Exists(SavedFile("mail")))

        delete.CheckBox1.Checked = True
        ' With the box ticked, the delete goes through without a message box, and the window's
        ' list drops the name.
        Assert.Null(MessageFrom(Sub() delete.Button1.PerformClick()))
        Assert.False(IO.File.Exists(SavedFile("mail")))
        Assert.Equal({"bank"}, delete.ListBox1.Items.Cast(Of String)())

        ' Once the delete window closes, Form18's list must show only the remaining entry.
        delete.Close()
        Assert.Equal({"bank"}, Forms.Form18.ComboBox2.Items.Cast(Of String)())
    End Sub
End Class
