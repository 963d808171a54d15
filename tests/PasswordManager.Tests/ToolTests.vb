''' <summary>
''' The strength check, encryption, settings, user names and Form2, opened from Main.
''' </summary>
Public Class ToolTests
    Inherits FormTest

    <Fact>
    Sub StrengthCheckRatesSetsAndLength()
        Forms.Main.Show()
        Forms.Main.check_btn.PerformClick()
        Dim check As PasswordCheck = Forms.PasswordCheck
        ' Setting the text raises TextChanged, which rates the password again; the lambda then
        ' returns the label.
        Dim rating = Function(pw As String)
                         check.TextBox1.Text = pw
                         Return check.Label1.Text
                     End Function
        ' abc has only lower case, 1 point, Weak; abcdef1 adds a digit but has 7 characters, 2
        ' points, Weak.
        Assert.Equal("Weak", rating("abc"))
        Assert.Equal("Weak", rating("abcdef1"))
        ' abcdefg1 reaches 8 characters, 3 points, Medium; abcdefgh has 8 characters but one set,
        ' 2 points, Weak.
        Assert.Equal("Medium", rating("abcdefg1"))
        Assert.Equal("Weak", rating("abcdefgh"))
        Assert.Equal("Medium", rating("abcdefg!"))
        ' Abcdefghij1 has three sets and 11 characters, 4 points, Medium; Abcdefghijk1 reaches 12
        ' characters, 5 points, Strong.
        Assert.Equal("Medium", rating("Abcdefghij1"))
        Assert.Equal("Strong", rating("Abcdefghijk1"))
        ' The language is read on each change, so DE gives the German label; four sets and 13
        ' characters score 6.
        Settings.Sprache = "DE"
        Assert.Equal("Stark", rating("Abcdefghijk1!"))
    End Sub

    <Fact>
    Sub EncryptionRoundTripsAndReportsAFailedDecryption()
        Forms.Main.Show()
        Forms.Main.Encryption_btn.PerformClick()
        Dim crypt As VerEntschlüsselung = Forms.VerEntschlüsselung
        crypt.TextBox1.Text = "Grüße, Welt"
        crypt.TextBox2.Text = "Schlüssel"
        crypt.Button1.PerformClick()
        Assert.NotEqual("Grüße, Welt", crypt.TextBox3.Text)

        ' Feeding the ciphertext back with the same key must restore the text, umlauts included.
        crypt.TextBox1.Text = crypt.TextBox3.Text
        crypt.Button2.PerformClick()
        Assert.Equal("Grüße, Welt", crypt.TextBox3.Text)

        ' Text that is not valid ciphertext makes decryption fail; the English message appears and
        ' TextBox3 keeps the last result.
        crypt.TextBox1.Text = "kein Geheimtext"
        Assert.Equal("Decryption failed: wrong key or text", MessageFrom(Sub() crypt.Button2.PerformClick()))
        Assert.Equal("Grüße, Welt", crypt.TextBox3.Text)
    End Sub

    <Fact>
    Sub SettingsShowAndSaveLanguageAndClipboard()
        Forms.Main.Show()
        Forms.Main.settings_btn.PerformClick()
        Dim form As Form10 = Forms.Form10
        ' Default settings show English with the clipboard option on.
        Assert.True(form.RadioButton1.Checked)
        Assert.True(form.CheckBox1.Checked)
        form.RadioButton2.Checked = True
        form.CheckBox1.Checked = False
        form.Button1.PerformClick()

        ' Reload proves the values were saved. Button1 closed the form, so Forms.Form10 builds a
        ' new one whose Load reads them back.
        Settings.Reload()
        Assert.Equal("DE", Settings.Sprache)
        Assert.Equal("No", Settings.clipboard)
        Forms.Form10.Show()
        Assert.True(Forms.Form10.RadioButton2.Checked)
        Assert.False(Forms.Form10.CheckBox1.Checked)
    End Sub

    <Fact>
    Sub UserNameAlternatesConsonantsAndVowelsAndAvatarOpensForm16()
        Forms.Main.Show()
        Forms.Main.UsernameToolStripMenuItem.PerformClick()
        Dim form As Form19 = Forms.Form19
        ' Nine letters: four consonant-vowel pairs, then a final consonant.
        form.NumericUpDown1.Value = 9
        form.Button1.PerformClick()
        Assert.Matches("^([bcdfghjklmnpqrstvwxyz][aeiou]){4}[bcdfghjklmnpqrstvwxyz]$", form.TextBox1.Text)

        form.Button3.PerformClick()
        Assert.True(IsOpen(Of Form16)())
    End Sub

    <Fact>
    Sub MoreMenuShowsForm2WhoseCloseClearsTheClipboardWhenSet()
        Forms.Main.Show()
        Forms.Main.PasswordGeneratorToolStripMenuItem.PerformClick()
        Assert.True(IsOpen(Of Form2)())
        ' With the default clipboard setting, closing Form2 must empty the clipboard.
        Clipboard.SetText("kopiert")
        Forms.Form2.Close()
        Assert.False(Clipboard.ContainsText())

        ' With the clipboard setting at No, closing Form2 keeps the copied text.
        Settings.clipboard = "No"
        Forms.Form2.Show()
        Clipboard.SetText("kopiert")
        Forms.Form2.Close()
        Assert.Equal("kopiert", Clipboard.GetText())
    End Sub
End Class
