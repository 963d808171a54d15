''' <summary>
''' Lets the user pick one of eight pictures and save it to a file. Clicking a picture checks the
''' radio button with the same number. The save button opens the save dialog only while the terms
''' checkbox is ticked. When the user confirms a file name, the FileOk handler writes the picture
''' whose radio button is checked to that path. A link shows the usage terms in English or German,
''' depending on a stored language setting, and another button opens an online page.
''' </summary>
Public Class Form16

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The two Ifs test opposite states of the same checkbox, so each click either shows the
        ' warning or opens the dialog, never both. Saving happens later, in the FileOk handler.
        If CheckBox1.Checked = False Then

            MsgBox("Please accept first - Bitte die Nutzungsbedingungen akzeptieren")
        End If
        If CheckBox1.Checked = True Then
            SaveFileDialog1.ShowDialog()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Runs only when the user confirms a name in the dialog, so cancelling saves nothing. Each
    ''' radio button is tested in turn, and the picture box with the same number is written to the
    ''' chosen path. Image.Save with only a file name does not take the format from the extension.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        If RadioButton1.Checked = True Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName)
        End If
        If RadioButton2.Checked = True Then
            PictureBox2.Image.Save(SaveFileDialog1.FileName)
        End If
        If RadioButton3.Checked = True Then
            PictureBox3.Image.Save(SaveFileDialog1.FileName)
        End If
        If RadioButton4.Checked = True Then
            PictureBox4.Image.Save(SaveFileDialog1.FileName)
        End If
        If RadioButton5.Checked = True Then
            PictureBox5.Image.Save(SaveFileDialog1.FileName)
        End If
        If RadioButton6.Checked = True Then
            PictureBox6.Image.Save(SaveFileDialog1.FileName)
        End If
        If RadioButton7.Checked = True Then
            PictureBox7.Image.Save(SaveFileDialog1.FileName)
        End If
        If RadioButton8.Checked = True Then
            PictureBox8.Image.Save(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Checking the matching radio button is how a click on a picture reaches the save step,
    ''' because the FileOk handler reads the radio buttons, not the pictures. Pictures 2 to 8 follow
    ''' the same pattern.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        RadioButton1.Checked = True
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        RadioButton2.Checked = True
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        RadioButton3.Checked = True
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        RadioButton4.Checked = True
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        RadioButton5.Checked = True
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        RadioButton6.Checked = True
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        RadioButton7.Checked = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Only the exact setting value "EN" selects the English text, and any other value falls
        ' through to the German text.
        If My.Settings.Sprache = "EN" Then

            Try
                MsgBox("The image files may be used for free. Changing the image files and commercial use is forbidden, © 2014 Jan Becker")
            Catch ex As Exception
                MsgBox("Die Bilddateien dürfen kostenlos verwendet werden. Das Verändern der Bilddateien und die kommerzielle Nutzung ist jedoch verboten, © 2014 Jan Becker", MsgBoxStyle.Information)
            End Try
        Else
            MsgBox("Die Bilddateien dürfen kostenlos verwendet werden. Das Verändern der Bilddateien und die kommerzielle Nutzung ist jedoch verboten, © 2014 Jan Becker", MsgBoxStyle.Information)

        End If

    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged

    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        RadioButton8.Checked = True
    End Sub

    Private Sub OnlineBtn_Click(sender As System.Object, e As System.EventArgs) Handles OnlineBtn.Click
        ' Process.Start with a web address hands it to the system's default handler, normally the
        ' browser.
        System.Diagnostics.Process.Start("http://vendor.example/Online/Avatar Generator/index.html")

    End Sub
End Class
