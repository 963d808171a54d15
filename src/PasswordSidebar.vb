''' <summary>
''' Keeps a small bar centred at the top of the primary screen whose buttons copy values from
''' Form18's text boxes to the clipboard or clear it. Hiding only slides the form upward, so it
''' stays visible, and a click on it or loading it brings it back down.
''' </summary>
Public Class PasswordSidebar

    Public Function ShowSidebar()
        Me.Visible = True
        Dim screenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        ' Centres the form horizontally in the working area; for a 1920-pixel area and a 500-pixel
        ' form, 960 - 250 gives x = 710 at y = 0.
        Me.Location = New Point((screenWidth / 2) - (Me.Width / 2), 0)
    End Function
    Public Function HideSidebar()
        Me.Visible = True
        Dim screenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        ' Uses the same x as ShowSidebar but y = -43, so only the part below 43 pixels stays on
        ' screen, where a click can show the bar again.
        Me.Location = New Point((screenWidth / 2) - (Me.Width / 2), -43)
    End Function
    Private Sub PasswordSidebar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ShowSidebar()
    End Sub

    Private Sub ButtonWebsite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWebsite.Click
        ' SelectAll must come before Copy because Copy puts only the selected text on the
        ' clipboard.
        Form18.TextBox3.SelectAll()
        Form18.TextBox3.Copy()
    End Sub

    Private Sub PictureBoxClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxClose.Click
        HideSidebar()
    End Sub


    Private Sub ButtonUsername_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUsername.Click
        Form18.TextBox2.SelectAll()
        Form18.TextBox2.Copy()
    End Sub

    Private Sub ButtonPassword_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPassword.Click
        Form18.TextBox4.SelectAll()
        Form18.TextBox4.Copy()
    End Sub

    Private Sub ButtonEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEmail.Click
        Form18.TextBox6.SelectAll()
        Form18.TextBox6.Copy()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Clipboard.Clear()
    End Sub

    Private Sub PasswordSidebar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ShowSidebar()
    End Sub

    Private Sub PasswordSidebar_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
    End Sub

    Private Sub PasswordSidebar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub

    Private Sub HideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem.Click
        HideSidebar()
    End Sub

    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
