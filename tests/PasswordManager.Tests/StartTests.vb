''' <summary>
''' The start: the application framework opens Main, which runs the update check.
''' </summary>
Public Class StartTests
    Inherits FormTest

    ''' <summary>
    ''' Subclasses the generated application class so that the protected OnCreateMainForm can be
    ''' called without running the application loop.
    ''' </summary>
    Private Class StartedApplication
        Inherits Global.PasswordManager.My.MyApplication

        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub StartOpensMainWithTheQuickPasswordListAndChecksForUpdates()
        ' A version other than this one on the update server makes Main's start-up check offer an
        ' update.
        UpdateSiteNames("0.0.1")
        Dim main As Main = Assert.IsType(Of Main)(New StartedApplication().CreateMainForm())
        main.Show()

        ' The main form must be the default Main instance, so code using Forms.Main reaches the
        ' window that is shown.
        Assert.Same(Forms.Main, main)
        Assert.Equal(7, main.QuickPswComboBox.Items.Count)
        ' Seven entries, with index 4 preselected; GeneratorTests maps index 0 to Form5 and index
        ' 6 to Form8.
        Assert.Equal(4, main.QuickPswComboBox.SelectedIndex)
        ' With default settings the first-setup button is visible.
        Assert.True(main.FirstSetup_btn.Visible)
        Assert.True(IsOpen(Of Updateform)())
        ' The update-check window itself must not remain visible.
        Assert.False(IsOpen(Of StartUpdateCheck)())
    End Sub

    <Fact>
    Sub UpdateCheckOpensUpdateformOnlyForAnotherVersion()
        ' The default instance runs while the update file holds this version, so no Updateform may
        ' open.
        Forms.StartUpdateCheck.Show()
        Assert.False(IsOpen(Of Updateform)())

        UpdateSiteNames("0.0.1")
        ' A new StartUpdateCheck, separate from the default instance shown above, checks against
        ' version 0.0.1.
        Dim check As New StartUpdateCheck()
        check.Show()
        Assert.True(IsOpen(Of Updateform)())
        Assert.Equal("http://vendor.example/Passwortgenerator.html", Forms.Updateform.LinkLabel1.Text)
    End Sub

    <Fact>
    Sub OwnPasswordAppendsOneBlockPerButton()
        Dim form As Form12 = Forms.Form12
        Forms.Main.Show()
        Forms.Main.plusown_btn.PerformClick()
        ' Block length 5. Button1, Button2, Button4 and Button3 append upper-case, lower-case,
        ' digit and special blocks in that order, as the pattern below expects.
        form.TextBox2.Text = "5"
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        form.Button4.PerformClick()
        form.Button3.PerformClick()

        Assert.Matches("^[A-Z]{5}[a-z]{5}[0-9]{5}.{5}$", form.TextBox1.Text)
        Assert.All(form.TextBox1.Text.Substring(15), Sub(c) Assert.Contains(CStr(c), Form12.Special))
        ' Four blocks of five give 20, the count shown in the status label.
        Assert.Equal("20", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Sub PinHasTheChosenLengthAndIsEmptyWithoutDigits()
        Forms.Main.Show()
        Forms.Main.pin_btn.PerformClick()
        Dim form As Form13 = Forms.Form13
        form.NumericUpDown1.Value = 6
        form.Button1.PerformClick()
        Assert.Matches("^[0-9]{6}$", form.TextBox1.Text)

        ' Unticking the digits leaves nothing to draw, so the PIN is empty.
        form.CheckBox1.Checked = False
        form.Button1.PerformClick()
        Assert.Equal("", form.TextBox1.Text)
    End Sub
End Class
