''' <summary>
''' Settings window: Load ticks the controls from the stored language and clipboard values, and
''' Button1 writes them back as DE/EN and Yes/No, then saves and closes.
''' </summary>
Public Class Form10

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any stored language other than DE selects English.
        RadioButton1.Checked = My.Settings.Sprache <> "DE"
        RadioButton2.Checked = My.Settings.Sprache = "DE"
        CheckBox1.Checked = My.Settings.clipboard = "Yes"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.Sprache = If(RadioButton2.Checked, "DE", "EN")
        My.Settings.clipboard = If(CheckBox1.Checked, "Yes", "No")
        My.Settings.Save()
        Close()
    End Sub
End Class
