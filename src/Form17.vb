''' <summary>
''' Fills the introduction window with a short line for each tool: German when the language setting
''' is DE, English otherwise.
''' </summary>
Public Class Form17

    Private Sub Form17_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only an exact DE selects German; every other value, empty included, falls to the English
        ' branch.
        If My.Settings.Sprache = "DE" Then
            ' Only the German branch sets the window title; in English the window keeps the title
            ' it already has.
            Text = "Einführung"
            ' The tools are joined with vbCrLf, so the box shows one tool per line. Both texts
            ' list the same eight tools in the same order, so a new tool has to be added to each
            ' of them.
            TextBox1.Text = "Schnelle Passwörter: fertige Passwörter mit 4 bis 20 Zeichen und das Super Passwort mit 30 Zeichen." & vbCrLf &
                "Individuelles Passwort: Länge und Zeichenarten selbst wählen." & vbCrLf &
                "Eigenes +Passwort: Blöcke aus Großbuchstaben, Kleinbuchstaben, Ziffern und Sonderzeichen aneinanderreihen." & vbCrLf &
                "PIN Generator: eine PIN der gewählten Länge." & vbCrLf &
                "Passwort stärke: bewertet ein Passwort beim Tippen." & vbCrLf &
                "Ver- und Entschlüsseln: Text mit einem Schlüssel verschlüsseln und wieder entschlüsseln." & vbCrLf &
                "Benutzernamen Tools: aussprechbare Benutzernamen und Avatare." & vbCrLf &
                "Passwort Manager: hinter dem Master Passwort Benutzername, Website, Passwort und E-Mail je Eintrag speichern; die Sidebar kopiert sie."
        Else
            ' Kept line for line parallel to the German text, so the two languages describe the
            ' same tools.
            TextBox1.Text = "Quick passwords: ready passwords of 4 to 20 characters and the super password of 30." & vbCrLf &
                "Individual password: choose the length and the kinds of characters." & vbCrLf &
                "Own +password: append blocks of upper case, lower case, digits and special characters." & vbCrLf &
                "PIN generator: a PIN of the chosen length." & vbCrLf &
                "Password strength: rates a password as you type." & vbCrLf &
                "Encryption and decryption: encrypt a text with a key and decrypt it again." & vbCrLf &
                "Username tools: pronounceable user names and avatars." & vbCrLf &
                "Password manager: behind the master password, keep user name, website, password and e-mail for each entry; the sidebar copies them."
        End If
    End Sub
End Class
