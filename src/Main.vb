Imports System.Text
Imports System.IO.Directory
Imports System.IO.Path
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Threading

Public Class Main
    ''' <summary>
    ''' Reverses AES_Encrypt for the same pass. The input is Base64 text, and the result is decoded
    ''' as UTF-8. Any exception, such as bad Base64, a wrong key or bad padding, is caught, and the
    ''' function then returns Nothing.
    ''' </summary>
    Function AES_Decrypt(ByVal input As String, ByVal pass As String) As String
        Dim AES As New RijndaelManaged
        Dim Hash_MD5 As New MD5CryptoServiceProvider
        Try
            ' Builds a 32-byte key from the 16-byte MD5 of pass. Bytes 0–14 get hash bytes 0–14.
            ' The second copy then writes hash bytes 0–15 into key bytes 15–30, so byte 15 ends up
            ' as hash byte 0. Byte 31 stays zero. AES_Encrypt uses the same layout, so both sides
            ' must keep these copies identical.
            Dim key(31) As Byte
            Dim hashBytes As Byte() = Hash_MD5.ComputeHash(Encoding.UTF8.GetBytes(pass))
            Array.Copy(hashBytes, 0, key, 0, 16)
            Array.Copy(hashBytes, 0, key, 15, 16)
            AES.Key = key
            AES.Mode = CipherMode.ECB
            Dim AESDecrypter As ICryptoTransform = AES.CreateDecryptor
            Dim Buffer As Byte() = Convert.FromBase64String(input)
            Return Encoding.UTF8.GetString(AESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
        Catch ex As Exception

        End Try
    End Function
    'Verschlüsselung------------------------------------------------------------------------------------------
    Function AES_Encrypt(ByVal input As String, ByVal pass As String) As String
        ' Output is Base64, so it can be stored as a setting string. Any exception is caught, and
        ' the function then returns Nothing.
        Dim AES As New RijndaelManaged
        Dim Hash_MD5 As New MD5CryptoServiceProvider
        Try
            Dim key(31) As Byte
            Dim hashBytes As Byte() = Hash_MD5.ComputeHash(Encoding.UTF8.GetBytes(pass))
            Array.Copy(hashBytes, 0, key, 0, 16)
            Array.Copy(hashBytes, 0, key, 15, 16)
            AES.Key = key
            AES.Mode = CipherMode.ECB
            Dim AESEncrypter As ICryptoTransform = AES.CreateEncryptor
            Dim Buffer As Byte() = Encoding.UTF8.GetBytes(input)
            Return Convert.ToBase64String(AESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' The master password as it is stored: salt and PBKDF2 hash, with the salt of the stored value,
    ''' or a new salt when none is stored. A value stored before as AES_Encrypt(…, "Encryption12"), with
    ''' "?" for each non-ASCII character, is stored anew as a hash when the password matches it.
    ''' </summary>
    Function MasterPasswortHash(ByVal input As String) As String
        ' A hashed value holds one colon, as "salt:hash", so it splits into two parts. An empty or
        ' legacy value without a colon gives one part.
        Dim Teile() As String = My.Settings.MasterPasswort.Split(":"c)
        ' With two parts, the stored salt is reused, so the same password reproduces the stored
        ' string exactly. Otherwise a fresh random 16-byte salt is made. Both paths use 10000
        ' iterations of SHA-256 and take 32 bytes, so the result is "Base64(16 bytes):Base64(32
        ' bytes)".
        Using PBKDF2 As Rfc2898DeriveBytes = If(Teile.Length = 2, New Rfc2898DeriveBytes(input, Convert.FromBase64String(Teile(0)), 10000, HashAlgorithmName.SHA256), New Rfc2898DeriveBytes(input, 16, 10000, HashAlgorithmName.SHA256))
            MasterPasswortHash = Convert.ToBase64String(PBKDF2.Salt) + ":" + Convert.ToBase64String(PBKDF2.GetBytes(32))
        End Using
        ' The legacy check runs only for a one-part stored value. The ASCII round trip turns each
        ' non-ASCII character into "?" before encrypting, to match how old values were made.
        If Teile.Length = 1 AndAlso My.Settings.MasterPasswort = AES_Encrypt(Encoding.ASCII.GetString(Encoding.ASCII.GetBytes(input)), "Encryption12") Then
            ' After this save, the stored value equals the returned hash. The caller's comparison
            ' then succeeds on this login, and later logins take the two-part path.
            My.Settings.MasterPasswort = MasterPasswortHash
            My.Settings.Save()
        End If
    End Function
    ''' <summary>
    ''' Opens the settings form. Each click calls Show on the same form reference.
    ''' </summary>
    Private Sub settings_btn_Click(sender As System.Object, e As System.EventArgs) Handles settings_btn.Click
        Form10.Show()
    End Sub

    Private Sub PasswordManager_btn_Click(sender As System.Object, e As System.EventArgs) Handles PasswordManager_btn.Click
        Form20.Show()
    End Sub

    Private Sub check_btn_Click(sender As System.Object, e As System.EventArgs) Handles check_btn.Click

        PasswordCheck.Show()


    End Sub

    Private Sub Encryption_btn_Click(sender As System.Object, e As System.EventArgs) Handles Encryption_btn.Click
        VerEntschlüsselung.Show()

    End Sub

    Private Sub Passwordgen_btn_Click(sender As System.Object, e As System.EventArgs) Handles Passwordgen_btn.Click
        Form9.Show()

    End Sub

    Private Sub plusown_btn_Click(sender As System.Object, e As System.EventArgs) Handles plusown_btn.Click
        Form12.Show()

    End Sub

    Private Sub pin_btn_Click(sender As System.Object, e As System.EventArgs) Handles pin_btn.Click
        Form13.Show()

    End Sub

    Private Sub ClearClipboardToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClearClipboardToolStripMenuItem.Click

        ' Empties the whole system clipboard, not just text this program copied.
        Clipboard.Clear()

    End Sub

    Private Sub FirstSetup_btn_Click(sender As System.Object, e As System.EventArgs) Handles FirstSetup_btn.Click
        FirstSetUp.Show()
        ' Hidden right away. Main_Load shows it again only while no master password is stored.
        FirstSetup_btn.Visible = False
    End Sub

    Private Sub Main_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' English is the default culture for both formatting and UI resources. It is switched to
        ' German only when the Sprache setting is "DE".
        Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en")


        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        ' Only the value "DE" relabels the menu items. Any other value keeps the designer texts.
        If My.Settings.Sprache = "DE" Then
            Try
                Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("de")
                Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
                FirstSetup_btn.Text = "Master Passwort festlegen"
                CloseToolStripMenuItem.Text = "Beenden"

                UsernameToolStripMenuItem.Text = "Benutzernamen Tools"
                OnlineToolStripMenuItem.Text = "Online Passwort Generator"
                AboutToolStripMenuItem.Text = "Über"
                FileToolStripMenuItem.Text = "Datei"
                MoreToolStripMenuItem.Text = "Mehr"
                ClearClipboardToolStripMenuItem.Text = "Zwischenablage leeren"
            Catch ex As Exception

            End Try

        End If

        ' The check below overwrites this result. In the end, the button is visible exactly when
        ' MasterPasswort is empty, whatever firstsetup holds.
        If My.Settings.firstsetup = "Yes" Then
            FirstSetup_btn.Visible = True
        Else
            FirstSetup_btn.Visible = False
        End If
        If My.Settings.MasterPasswort = "" Then
            FirstSetup_btn.Visible = True
        Else
            FirstSetup_btn.Visible = False
        End If

        Try


            ' Preselects the fifth entry, which QuickPassword_btn_Click maps to Form6. If the list
            ' has fewer than five items, the exception is swallowed and nothing is selected.
            QuickPswComboBox.SelectedIndex = 4
        Catch ex As Exception

        End Try
        ' The form is created and shown, then closed at once within this same load handler.
        StartUpdateCheck.Show()
        StartUpdateCheck.Close()

    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Close()

    End Sub

    Private Sub UsernameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UsernameToolStripMenuItem.Click
        Form19.Show()
    End Sub

    Private Sub PasswordTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles PasswordTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Hashing must happen before the comparison. It reuses the stored salt and may rewrite
            ' a legacy setting, so the comparison below is against the possibly updated value.
            Dim HashedPassword = MasterPasswortHash(PasswordTextBox.Text)
            e.SuppressKeyPress = True 'wenn man enter drückt, sind wir immer noch im textbox, sonst würde eine neue Zeile erstellt werden
            ' Compares the whole "salt:hash" strings. With a correct password the salt parts are
            ' the same, so only the derived bytes can differ.
            If HashedPassword = My.Settings.MasterPasswort Then
                Form18.Show()
                PasswordTextBox.Clear() 'Überprüfe ob das eigegebene Password übereinstimmt wenn ja---> Gehe weter zum Password Manager diverse Passwörter hinzufügen''''''''''''''
            Else
                ' The message appears only for "EN" or "DE". For any other Sprache value, a wrong
                ' password shows nothing and the text stays in the box.
                If My.Settings.Sprache = "EN" Then
                    MsgBox("Wrong Password", MsgBoxStyle.Critical)
                    PasswordTextBox.Clear()
                End If
                If My.Settings.Sprache = "DE" Then
                    MsgBox("Falsches Passwort", MsgBoxStyle.Critical)
                    PasswordTextBox.Clear()
                End If
            End If
        End If
    End Sub

    Private Sub PasswordTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PasswordTextBox.TextChanged

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Form15.Show()
    End Sub

    Private Sub UpdatesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpdatesToolStripMenuItem.Click
        ' Opens the address with the default shell handler, usually the default browser.
        System.Diagnostics.Process.Start("http://vendor.example/Passwortgenerator.html")
    End Sub

    Private Sub TortavoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TortavoToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://vendor.example")
    End Sub

    Private Sub PasswordGeneratorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasswordGeneratorToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub MoreToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MoreToolStripMenuItem.Click

    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InfoToolStripMenuItem.Click

    End Sub

    Private Sub QuickPswComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles QuickPswComboBox.SelectedIndexChanged

    End Sub

    Private Sub QuickPassword_btn_Click(sender As System.Object, e As System.EventArgs) Handles QuickPassword_btn.Click
        ' Each combo index from 0 to 6 opens exactly one form. An index of -1, meaning no
        ' selection, or above 6 opens nothing.
        If QuickPswComboBox.SelectedIndex = 0 Then
            Form5.Show()
        End If
        If QuickPswComboBox.SelectedIndex = 1 Then
            Form3.Show()
        End If
        If QuickPswComboBox.SelectedIndex = 2 Then
            Form1.Show()
        End If
        If QuickPswComboBox.SelectedIndex = 3 Then
            Form4.Show()
        End If

        If QuickPswComboBox.SelectedIndex = 4 Then
            Form6.Show()
        End If
        If QuickPswComboBox.SelectedIndex = 5 Then
            Form7.Show()
        End If
        If QuickPswComboBox.SelectedIndex = 6 Then
            Form8.Show()
        End If
    End Sub

    Private Sub OnlineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OnlineToolStripMenuItem.Click
        ' Picks the German page only for "DE". Every other language value, including empty, gets
        ' the English page.
        If My.Settings.Sprache = "DE" Then
            System.Diagnostics.Process.Start("http://vendor.example/Online/PasswordGeneratorOnline/index.html")
        Else
            System.Diagnostics.Process.Start("http://vendor.example/Online/PasswordGeneratorOnline/indexEn.html")
        End If

    End Sub
End Class
