''' <summary>
''' Main's quick-password list and password generator button.
''' </summary>
Public Class GeneratorTests
    Inherits FormTest

    ''' <summary>
    ''' Opens the quick-password window for a list index through Main, as a user would. Single fails
    ''' when no QuickPassword window, or more than one, is open.
    ''' </summary>
    Private Shared Function QuickPassword(ByVal index As Integer) As QuickPassword
        Forms.Main.Show()
        Forms.Main.QuickPswComboBox.SelectedIndex = index
        Forms.Main.QuickPassword_btn.PerformClick()
        Return Application.OpenForms.OfType(Of QuickPassword)().Single()
    End Function

    <Fact>
    Sub SuperPasswordHas30CharactersWithSpecialOnesAndCanBeRenewedAndCopied()
        Dim form As QuickPassword = QuickPassword(6)
        Assert.IsType(Of Form8)(form)
        Dim first As String = form.TextBox1.Text
        Assert.Equal(30, first.Length)
        ' Every character must come from the four sets joined in the same way Form8 joins them.
        Assert.All(first, Sub(c) Assert.Contains(CStr(c), Form12.Upper & Form12.Lower & Form12.Digits & Form12.Special))

        form.Button1.PerformClick()
        Assert.Equal(30, form.TextBox1.Text.Length)
        ' A new 30-character draw matching the old one is practically impossible, so a renewed
        ' password must differ.
        Assert.NotEqual(first, form.TextBox1.Text)

        form.Button2.PerformClick()
        Assert.Equal(form.TextBox1.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Sub FirstListItemGivesFourLettersOrDigits()
        Dim form As QuickPassword = QuickPassword(0)
        Assert.IsType(Of Form5)(form)
        Assert.Matches("^[A-Za-z0-9]{4}$", form.TextBox1.Text)
    End Sub

    <Fact>
    Sub IndividualPasswordKeepsToTheTickedSetsAndLength()
        Forms.Main.Show()
        Forms.Main.Passwordgen_btn.PerformClick()
        Dim form As Form9 = Forms.Form9
        ' Upper case and special characters are turned off, leaving lower case and digits.
        form.CheckBox1.Checked = False
        form.CheckBox4.Checked = False
        form.NumericUpDown1.Value = 40
        form.Button1.PerformClick()
        Assert.Matches("^[a-z0-9]{40}$", form.TextBox1.Text)
        ' Forty characters without a single lower-case letter would be very unlikely, so this
        ' shows lower case is really drawn.
        Assert.Matches("[a-z]", form.TextBox1.Text)

        form.CheckBox2.Checked = False
        form.CheckBox3.Checked = False
        form.Button1.PerformClick()
        Assert.Equal("", form.TextBox1.Text)
    End Sub
End Class
