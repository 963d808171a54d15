Imports System.Security.Cryptography

''' <summary>
''' Acts as the launcher window: buttons open other forms, menu items open web pages in the default
''' browser, and hover handlers put a short hint in the status strip. The My.Settings values
''' Sprache, clipboard, firstsetup and MasterPasswort control the display language, clearing the
''' clipboard on close, whether the first-setup button is shown, and password-gated access to
''' Form18.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Encrypts input with a key derived from pass and returns the ciphertext as Base64. The
    ''' password's UTF-8 bytes are hashed with MD5 into 16 bytes, and those bytes are spread across
    ''' a 32-byte key. The UTF-8 input is encrypted in a single TransformFinalBlock call. Because
    ''' ECB mode takes no IV, the same pass and input always produce the same output string.
    ''' </summary>
    Function AES_Encrypt(ByVal input As String, ByVal pass As String) As String
        Dim AES As New RijndaelManaged
        Dim hash As New MD5CryptoServiceProvider
        Try
            ' key(31) declares indexes 0 through 31, giving 32 bytes. Assigning a 32-byte array to
            ' AES.Key selects a 256-bit key, while the block size stays at the 128-bit default.
            Dim key(31) As Byte
            Dim hashBytes As Byte() = hash.ComputeHash(System.Text.Encoding.UTF8.GetBytes(pass))
            ' First copy: hash bytes h0..h15 fill key positions 0..15.
            Array.Copy(hashBytes, 0, key, 0, 16)
            ' Second copy starts at position 15, not 16, so h0 overwrites position 15. The result
            ' is h0..h14 at 0..14, h0..h15 at 15..30, and position 31 keeps its initial zero. Both
            ' encrypting and decrypting code must build the key with exactly this overlap, or the
            ' keys will not match.
            Array.Copy(hashBytes, 0, key, 15, 16)
            AES.Key = key
            AES.Mode = CipherMode.ECB
            Dim AESEncrypter As ICryptoTransform = AES.CreateEncryptor
            ' With the default PKCS7 padding, output is padded to the next full 16-byte block. For
            ' example, "hello" (5 bytes) becomes 16 bytes of ciphertext, or 24 Base64 characters.
            ' An exactly 16-byte input gains a whole padding block and becomes 32 bytes, or 44
            ' characters.
            Dim Buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(input)
            ' If anything in the Try block throws, such as a null pass or input reaching GetBytes,
            ' the empty Catch swallows the exception and the function ends without a Return, so
            ' the caller receives Nothing rather than an error.
            Return Convert.ToBase64String(AESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Form15 here is the VB default instance, so repeated clicks reuse one window instead of
    ''' creating new ones. Button5 and similar handlers create a fresh form on each click instead.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form15.Show()
    End Sub
    ''' <summary>
    ''' Clears the clipboard immediately, whatever the clipboard setting is. That setting only
    ''' affects the clearing done on close.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Clipboard.Clear()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' The UI culture is set on the current thread before New, so the new form's constructor
        ' loads its resources in that language. "EN" selects English. Any other value, including
        ' an empty setting, falls through to German. The culture stays set on this thread for
        ' every form created afterwards.
        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            ' Each click constructs a new Form10, so clicking several times opens several
            ' independent windows.
            Dim form As Form10
            form = New Form10
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form10
            form = New Form10
            form.Show()
        End If

    End Sub
    ''' <summary>
    ''' Uses the same culture-then-construct order as Button5_Click and opens a new Form6 on each
    ''' click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form6
            form = New Form6
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form6
            form = New Form6
            form.Show()
        End If


    End Sub
    ''' <summary>
    ''' Uses the same pattern for Form7; the culture must be assigned before New to take effect in
    ''' that form.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form7
            form = New Form7
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form7
            form = New Form7
            form.Show()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pattern for Form8, with German as the fallback for any Sprache other than
    ''' "EN".
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form8
            form = New Form8
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form8
            form = New Form8
            form.Show()
        End If

    End Sub
    ''' <summary>
    ''' Process.Start with a web address hands it to the shell, which opens it in the user's default
    ''' browser.
    ''' </summary>
    Private Sub TortavoMediaIncToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TortavoMediaIncToolStripMenuItem.Click
        Process.Start("http://vendor.example/")
    End Sub
    ''' <summary>
    ''' Uses the same pattern for Form9, while the hover text for this button stays the same in both
    ''' languages.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form9
            form = New Form9
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form9
            form = New Form9
            form.Show()
        End If


    End Sub
    ''' <summary>
    ''' Shows the shared default instance of Form9, unlike Button8_Click, which creates a new Form9
    ''' each time.
    ''' </summary>
    Private Sub IndividualPasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form9.Show()
    End Sub
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Close raises Form2_FormClosing, so the clipboard rule there applies. The Hide calls further
    ''' down skip that handler.
    ''' </summary>
    Private Sub CloseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem1.Click
        Me.Close()
    End Sub
    Private Sub MoreDownloadsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("http://vendor.example/Products.html")
    End Sub
    Private Sub MoreSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreSoftwareToolStripMenuItem.Click
        Process.Start("http://vendor.example/Software.html")
    End Sub
    ''' <summary>
    ''' Uses the same culture-then-construct pattern for Form19.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form19
            form = New Form19
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form19
            form = New Form19
            form.Show()
        End If

    End Sub
    Private Sub BenutzernameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form10.Show()

    End Sub
    ''' <summary>
    ''' Picks the English or German page from the same Sprache test, so any value other than "EN"
    ''' gets the German page.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If My.Settings.Sprache = "EN" Then
            Process.Start("http://vendor.example/Online/PasswordGeneratorOnline/indexEn.html")
        Else
            Process.Start("http://vendor.example/Online/PasswordGeneratorOnline/index.html")
        End If

    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Process.Start("http://vendor.example/Online Passwortgenerator.html")
    End Sub
    ''' <summary>
    ''' Uses the same culture-then-construct pattern for Form13.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form13
            form = New Form13
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form13
            form = New Form13
            form.Show()
        End If

    End Sub
    ''' <summary>
    ''' Compares the entered text directly with the stored setting as plain text.
    ''' MeinePasswörterToolStripMenuItem_Click, by contrast, hashes the input first, so the two only
    ''' agree if the setting holds the same form of value.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Copies the stored master password into TextBox1 before it is checked for emptiness, so
        ' an empty setting leaves TextBox1 blank.
        TextBox1.Text = My.Settings.MasterPasswort


        ' This only runs when nothing is stored yet. Cancelling the InputBox returns an empty
        ' string, which is saved, so the prompt appears again on the next call.
        If My.Settings.MasterPasswort = "" Then
            My.Settings.MasterPasswort = InputBox("Bitte MasterPasswort eingeben - Please enter MasterPassword")
            My.Settings.Save()
        End If
        ' Setting TextBox2.Text also raises TextBox2_TextChanged, which does nothing.
        TextBox2.Text = InputBox("Passwort eingeben - Please enter password", "Enter Password")

        ' When the setting was just created in this same call, typing the identical text again
        ' passes the check. A cancelled prompt yields "", which matches only an empty stored
        ' password.
        If TextBox2.Text = My.Settings.MasterPasswort Then
            Form18.Show()
        Else
            MsgBox("Falsche Eingabe - False input")
        End If


    End Sub
    ''' <summary>
    ''' Gates Form18 behind the master password by comparing a hash of what the user types with the
    ''' stored setting.
    ''' </summary>
    Private Sub MeinePasswörterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeinePasswörterToolStripMenuItem.Click


        ' The InputBox text is passed through Main.MasterPasswortHash, so
        ' My.Settings.MasterPasswort must hold a value in the form that function returns. A
        ' cancelled prompt still hashes an empty string. This call sits outside the Try, so an
        ' exception it throws is not swallowed here.
        Dim FinalPass As String = Main.MasterPasswortHash(InputBox("Bitte MasterPasswort eingeben - Please enter MasterPassword"))


        ' This Try only covers the comparison and Form18.Show. Any exception from them is
        ' discarded silently, with no message to the user.
        Try

            ' Form18 is the default instance, so a successful check reuses one window across
            ' repeated openings.
            If FinalPass = My.Settings.MasterPasswort Then
                Form18.Show()
            Else
                MsgBox("Wrong Password", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception

        End Try


    End Sub
    Private Sub InfoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem1.Click
        Form15.Show()
    End Sub
    ''' <summary>
    ''' Despite the item's name, it opens the same English page as Button10_Click's "EN" branch.
    ''' </summary>
    Private Sub FontsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontsToolStripMenuItem.Click
        Process.Start("http://vendor.example/Online/PasswordGeneratorOnline/indexEn.html")
    End Sub
    Private Sub SpendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpendenToolStripMenuItem.Click
        Process.Start("http://www.vendor.example/Donate.html")
    End Sub
    ''' <summary>
    ''' Runs on Close (from the menus or the window frame), but not on Hide, so a hidden form leaves
    ''' the clipboard untouched.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears only when the setting equals "Yes". Any other value, including an empty one,
        ' keeps the clipboard content after closing.
        If My.Settings.clipboard = "Yes" Then
            My.Computer.Clipboard.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Applies the language to menu and button texts, then decides whether the first-setup button
    ''' is visible. It runs once, when the form first loads.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "DE" branch only overrides two texts. A value that is neither "DE" nor "EN" changes
        ' nothing, and the texts set in the designer stay as they are.
        If My.Settings.Sprache = "DE" Then
            Try

                CloseToolStripMenuItem1.Text = "Beenden"
                Button15.Text = "Master Passwort festlegen"

            Catch ex As Exception

            End Try
        End If
        ' Each language branch has its own Try, so an error while renaming one control skips the
        ' remaining texts in that branch without stopping the visibility check below.
        If My.Settings.Sprache = "EN" Then
            Try

                DateiToolStripMenuItem.Text = "File"
                SonstigesToolStripMenuItem.Text = "Other"
                MehrToolStripMenuItem.Text = "More"
                InfoToolStripMenuItem.Text = "Info"
                SpendenToolStripMenuItem.Text = "Donate"
                ClearClipboardToolStripMenuItem1.Text = "Clear Clipboard"

                EinführungToolStripMenuItem.Text = "Introduction"

                AufUpdatesPrüfenToolStripMenuItem.Text = "Check for updates"


            Catch ex As Exception

            End Try
        End If
        ' Button15 appears only while firstsetup equals "Yes". Button15_Click_1 hides it for the
        ' rest of this session.
        If My.Settings.firstsetup = "Yes" Then
            Button15.Visible = True
        Else
            Button15.Visible = False
        End If


    End Sub
    Private Sub DateiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateiToolStripMenuItem.Click

    End Sub
    Private Sub SonstigesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonstigesToolStripMenuItem.Click

    End Sub
    Private Sub MehrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MehrToolStripMenuItem.Click

    End Sub
    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click

    End Sub
    ''' <summary>
    ''' Uses the same culture-then-construct pattern for Form20.
    ''' PasswordManagerToolStripMenuItem_Click shows the default Form20 instead, which is a
    ''' different window from these.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click


        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form20
            form = New Form20()
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form20
            form = New Form20()
            form.Show()
        End If
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
    Private Sub ClearClipboardToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearClipboardToolStripMenuItem1.Click
        Clipboard.Clear()
    End Sub
    Private Sub EinführungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinführungToolStripMenuItem.Click

        Form17.Show()

    End Sub
    Private Sub NewsletterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("http://vendor.example/Contact.html")
    End Sub
    ''' <summary>
    ''' Creates a new VerEntschlüsselung window in the chosen culture. Button11_Click_1 shows the
    ''' default instance instead, which is a separate window.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click


        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As VerEntschlüsselung
            form = New VerEntschlüsselung
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As VerEntschlüsselung
            form = New VerEntschlüsselung
            form.Show()
        End If


    End Sub
    ''' <summary>
    ''' Hover hints set the German text first and then overwrite it for "EN", so every other value
    ''' of Sprache shows German.
    ''' </summary>
    Private Sub Button22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.MouseEnter
        ToolStripStatusLabel1.Text = "Ver-und Entschlüsseln"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Encryption and Decryption"
        End If
    End Sub
    ''' <summary>
    ''' This hint and the ones for Button12 and Button9 are fixed strings that ignore Sprache.
    ''' </summary>
    Private Sub Button8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        ToolStripStatusLabel1.Text = "Fruity Passwords"
    End Sub
    Private Sub Button12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter
        ToolStripStatusLabel1.Text = "PIN Generator"
    End Sub
    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        ToolStripStatusLabel1.Text = "Super Passwort"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Super Password"
        End If
    End Sub
    Private Sub Button9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        ToolStripStatusLabel1.Text = "Username Tools"
    End Sub
    Private Sub Button10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        ToolStripStatusLabel1.Text = "Tortavo Passwort Generator Online"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Tortavo Password Generator online"
        End If
    End Sub
    ''' <summary>
    ''' Entering the form's own surface resets the status strip, which replaces whatever hint the
    ''' last hovered button left.
    ''' </summary>
    Private Sub Form2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ToolStripStatusLabel1.Text = "Tortavo Password Generator"
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form12
            form = New Form12()
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form12
            form = New Form12()
            form.Show()
        End If
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click


        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form5
            form = New Form5()
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form5
            form = New Form5()
            form.Show()
        End If


    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form3
            form = New Form3()
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form3
            form = New Form3()
            form.Show()
        End If

    End Sub
    ''' <summary>
    ''' Shows the default Form1 without setting the culture, so it keeps whatever culture an earlier
    ''' handler left on this thread.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Form1.Show()
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As Form4
            form = New Form4()
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As Form4
            form = New Form4()
            form.Show()
        End If
    End Sub
    Private Sub Button17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.MouseEnter
        ToolStripStatusLabel1.Text = "Passwort mit 4 Zeichen"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Password with 4 characters"
        End If
    End Sub
    Private Sub Button19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.MouseEnter
        ToolStripStatusLabel1.Text = "Passwort mit 8 Zeichen"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Password with 8 characters"
        End If
    End Sub
    Private Sub Button18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.MouseEnter
        ToolStripStatusLabel1.Text = "Passwort mit 10 Zeichen"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Password with 10 characters"
        End If
    End Sub
    Private Sub Button16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.MouseEnter
        ToolStripStatusLabel1.Text = "Passwort mit 12 Zeichen"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Password with 12 characters"
        End If
    End Sub
    Private Sub Button20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.MouseEnter
        ToolStripStatusLabel1.Text = "Eigenes +Passwort"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Own +Password"
        End If
    End Sub
    Private Sub Button14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.MouseEnter
        ToolStripStatusLabel1.Text = "MyPasswords Passwort Manager"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "MyPasswords password manager"
        End If
    End Sub
    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        ToolStripStatusLabel1.Text = "Passwort mit 18 Zeichen"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Password with 18 characters"
        End If
    End Sub
    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        ToolStripStatusLabel1.Text = "Passwort mit 20 Zeichen"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Password with 20 characters"
        End If
    End Sub
    ''' <summary>
    ''' Opens the site's start page in the default browser.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Process.Start("http://vendor.example")
    End Sub
    ''' <summary>
    ''' Both branches assign the same text, so the language makes no difference here.
    ''' </summary>
    Private Sub Button21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button21.MouseEnter
        ToolStripStatusLabel1.Text = "www.vendor.example"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "www.vendor.example"
        End If
    End Sub
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        ToolStripStatusLabel1.Text = "Einstellungen"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Settings"
        End If
    End Sub
    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ToolStripStatusLabel1.Text = "Avatar"
    End Sub
    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        ToolStripStatusLabel1.Text = "Info"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "About"
        End If
    End Sub
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ToolStripStatusLabel1.Text = "Zwischenablage leeren"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Clear clipboard"
        End If
    End Sub
    ''' <summary>
    ''' Opens a download page in the browser; no version check is done in this code.
    ''' </summary>
    Private Sub AufUpdatesPrüfenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AufUpdatesPrüfenToolStripMenuItem.Click
        Process.Start("http://vendor.example/Passwortgenerator.html")
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click


    End Sub
    ''' <summary>
    ''' Only a double click reacts, because PictureBox3_Click has an empty body.
    ''' </summary>
    Private Sub PictureBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.DoubleClick
        Form15.Show()
    End Sub
    ''' <summary>
    ''' Uses the same culture-then-construct pattern for PasswordCheck.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        If My.Settings.Sprache = "EN" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
            Dim form As PasswordCheck
            form = New PasswordCheck()
            form.Show()
        Else
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Dim form As PasswordCheck
            form = New PasswordCheck()
            form.Show()
        End If
    End Sub
    Private Sub Button13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.MouseEnter
        ToolStripStatusLabel1.Text = "Passwort stärke"
        If My.Settings.Sprache = "EN" Then
            ToolStripStatusLabel1.Text = "Check password strength"
        End If
    End Sub
    ''' <summary>
    ''' Shows the shared default instance of VerEntschlüsselung without changing the culture.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        VerEntschlüsselung.Show()
    End Sub
    ''' <summary>
    ''' Shows the default PasswordSidebar instance.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PasswordSidebar.Show()
    End Sub
    ''' <summary>
    ''' Hiding keeps the form and its state loaded and does not raise FormClosing. The handler that
    ''' calls Me.Show brings it back.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Hide()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same as Button3: the window disappears while the application keeps running.
    ''' </summary>
    Private Sub RunInBackgroundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunInBackgroundToolStripMenuItem.Click
        Me.Hide()
    End Sub
    Private Sub PasswordManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordManagerToolStripMenuItem.Click
        Form20.Show()
    End Sub
    ''' <summary>
    ''' Restores the form after either Hide call. Calling it while the form is already visible has
    ''' no effect.
    ''' </summary>
    Private Sub TortavoPasswordGeneratorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TortavoPasswordGeneratorToolStripMenuItem.Click
        Me.Show()
    End Sub
    Private Sub AppsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppsToolStripMenuItem.Click
        Process.Start("http://vendor.example/Apps/Apps.html")
    End Sub
    ''' <summary>
    ''' Starts the first-setup form. Hiding the button right away stops it from being opened again
    ''' from here until the next Load, where firstsetup decides afresh.
    ''' </summary>
    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        FirstSetUp.Show()
        Button15.Visible = False
    End Sub
    ''' <summary>
    ''' Double-clicking the notify icon does nothing, because the handler body is empty.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick

    End Sub
End Class
