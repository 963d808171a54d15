<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.QuickPswComboBox = New System.Windows.Forms.ComboBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsernameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasswordGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TortavoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstSetup_btn = New System.Windows.Forms.Button()
        Me.QuickPassword_btn = New System.Windows.Forms.Button()
        Me.settings_btn = New System.Windows.Forms.Button()
        Me.Encryption_btn = New System.Windows.Forms.Button()
        Me.pin_btn = New System.Windows.Forms.Button()
        Me.plusown_btn = New System.Windows.Forms.Button()
        Me.Passwordgen_btn = New System.Windows.Forms.Button()
        Me.check_btn = New System.Windows.Forms.Button()
        Me.PasswordManager_btn = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'QuickPswComboBox
        '
        Me.QuickPswComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.QuickPswComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.QuickPswComboBox, "QuickPswComboBox")
        Me.QuickPswComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.QuickPswComboBox.FormattingEnabled = True
        Me.QuickPswComboBox.Items.AddRange(New Object() {resources.GetString("QuickPswComboBox.Items"), resources.GetString("QuickPswComboBox.Items1"), resources.GetString("QuickPswComboBox.Items2"), resources.GetString("QuickPswComboBox.Items3"), resources.GetString("QuickPswComboBox.Items4"), resources.GetString("QuickPswComboBox.Items5"), resources.GetString("QuickPswComboBox.Items6")})
        Me.QuickPswComboBox.Name = "QuickPswComboBox"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PasswordTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.PasswordTextBox, "PasswordTextBox")
        Me.PasswordTextBox.ForeColor = System.Drawing.SystemColors.Info
        Me.PasswordTextBox.Name = "PasswordTextBox"
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.MoreToolStripMenuItem, Me.InfoToolStripMenuItem, Me.ClearClipboardToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.CloseToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.CloseToolStripMenuItem.Image = My.Resources.Resources.Quit
        resources.ApplyResources(Me.CloseToolStripMenuItem, "CloseToolStripMenuItem")
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsernameToolStripMenuItem, Me.OnlineToolStripMenuItem, Me.PasswordGeneratorToolStripMenuItem})
        resources.ApplyResources(Me.MoreToolStripMenuItem, "MoreToolStripMenuItem")
        Me.MoreToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        '
        'UsernameToolStripMenuItem
        '
        Me.UsernameToolStripMenuItem.Image = My.Resources.Resources.clearclipboard
        Me.UsernameToolStripMenuItem.Name = "UsernameToolStripMenuItem"
        resources.ApplyResources(Me.UsernameToolStripMenuItem, "UsernameToolStripMenuItem")
        '
        'OnlineToolStripMenuItem
        '
        Me.OnlineToolStripMenuItem.Image = My.Resources.Resources.blueOnline
        Me.OnlineToolStripMenuItem.Name = "OnlineToolStripMenuItem"
        resources.ApplyResources(Me.OnlineToolStripMenuItem, "OnlineToolStripMenuItem")
        '
        'PasswordGeneratorToolStripMenuItem
        '
        Me.PasswordGeneratorToolStripMenuItem.Image = My.Resources.Resources.passwordgen
        Me.PasswordGeneratorToolStripMenuItem.Name = "PasswordGeneratorToolStripMenuItem"
        resources.ApplyResources(Me.PasswordGeneratorToolStripMenuItem, "PasswordGeneratorToolStripMenuItem")
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.TortavoToolStripMenuItem, Me.UpdatesToolStripMenuItem})
        resources.ApplyResources(Me.InfoToolStripMenuItem, "InfoToolStripMenuItem")
        Me.InfoToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.info
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'TortavoToolStripMenuItem
        '
        Me.TortavoToolStripMenuItem.Image = My.Resources.Resources.orangedonate
        Me.TortavoToolStripMenuItem.Name = "TortavoToolStripMenuItem"
        resources.ApplyResources(Me.TortavoToolStripMenuItem, "TortavoToolStripMenuItem")
        '
        'UpdatesToolStripMenuItem
        '
        Me.UpdatesToolStripMenuItem.Image = My.Resources.Resources.update
        Me.UpdatesToolStripMenuItem.Name = "UpdatesToolStripMenuItem"
        resources.ApplyResources(Me.UpdatesToolStripMenuItem, "UpdatesToolStripMenuItem")
        '
        'ClearClipboardToolStripMenuItem
        '
        resources.ApplyResources(Me.ClearClipboardToolStripMenuItem, "ClearClipboardToolStripMenuItem")
        Me.ClearClipboardToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClearClipboardToolStripMenuItem.Name = "ClearClipboardToolStripMenuItem"
        '
        'FirstSetup_btn
        '
        Me.FirstSetup_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.FirstSetup_btn.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.FirstSetup_btn, "FirstSetup_btn")
        Me.FirstSetup_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.FirstSetup_btn.Name = "FirstSetup_btn"
        Me.FirstSetup_btn.UseVisualStyleBackColor = False
        '
        'QuickPassword_btn
        '
        Me.QuickPassword_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.QuickPassword_btn.BackgroundImage = My.Resources.Resources.green30
        resources.ApplyResources(Me.QuickPassword_btn, "QuickPassword_btn")
        Me.QuickPassword_btn.FlatAppearance.BorderSize = 0
        Me.QuickPassword_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.QuickPassword_btn.Name = "QuickPassword_btn"
        Me.QuickPassword_btn.UseVisualStyleBackColor = False
        '
        'settings_btn
        '
        Me.settings_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.settings_btn.BackgroundImage = My.Resources.Resources.blueSettings
        resources.ApplyResources(Me.settings_btn, "settings_btn")
        Me.settings_btn.FlatAppearance.BorderSize = 0
        Me.settings_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.settings_btn.Name = "settings_btn"
        Me.settings_btn.UseVisualStyleBackColor = False
        '
        'Encryption_btn
        '
        Me.Encryption_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Encryption_btn.BackgroundImage = My.Resources.Resources.encryptorange
        resources.ApplyResources(Me.Encryption_btn, "Encryption_btn")
        Me.Encryption_btn.FlatAppearance.BorderSize = 0
        Me.Encryption_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Encryption_btn.Name = "Encryption_btn"
        Me.Encryption_btn.UseVisualStyleBackColor = False
        '
        'pin_btn
        '
        Me.pin_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.pin_btn.BackgroundImage = My.Resources.Resources.bluepin
        resources.ApplyResources(Me.pin_btn, "pin_btn")
        Me.pin_btn.FlatAppearance.BorderSize = 0
        Me.pin_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pin_btn.Name = "pin_btn"
        Me.pin_btn.UseVisualStyleBackColor = False
        '
        'plusown_btn
        '
        Me.plusown_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.plusown_btn.BackgroundImage = My.Resources.Resources.greenplus
        resources.ApplyResources(Me.plusown_btn, "plusown_btn")
        Me.plusown_btn.FlatAppearance.BorderSize = 0
        Me.plusown_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.plusown_btn.Name = "plusown_btn"
        Me.plusown_btn.UseVisualStyleBackColor = False
        '
        'Passwordgen_btn
        '
        Me.Passwordgen_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Passwordgen_btn.BackgroundImage = My.Resources.Resources.fruitygreen1
        resources.ApplyResources(Me.Passwordgen_btn, "Passwordgen_btn")
        Me.Passwordgen_btn.FlatAppearance.BorderSize = 0
        Me.Passwordgen_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Passwordgen_btn.Name = "Passwordgen_btn"
        Me.Passwordgen_btn.UseVisualStyleBackColor = False
        '
        'check_btn
        '
        Me.check_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.check_btn.BackgroundImage = My.Resources.Resources.redCheck
        resources.ApplyResources(Me.check_btn, "check_btn")
        Me.check_btn.FlatAppearance.BorderSize = 0
        Me.check_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.check_btn.Name = "check_btn"
        Me.check_btn.UseVisualStyleBackColor = False
        '
        'PasswordManager_btn
        '
        Me.PasswordManager_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.PasswordManager_btn.BackgroundImage = My.Resources.Resources.yellowManager1
        resources.ApplyResources(Me.PasswordManager_btn, "PasswordManager_btn")
        Me.PasswordManager_btn.FlatAppearance.BorderSize = 0
        Me.PasswordManager_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PasswordManager_btn.Name = "PasswordManager_btn"
        Me.PasswordManager_btn.UseVisualStyleBackColor = False
        '
        'Main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Controls.Add(Me.FirstSetup_btn)
        Me.Controls.Add(Me.QuickPswComboBox)
        Me.Controls.Add(Me.QuickPassword_btn)
        Me.Controls.Add(Me.settings_btn)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.Encryption_btn)
        Me.Controls.Add(Me.pin_btn)
        Me.Controls.Add(Me.plusown_btn)
        Me.Controls.Add(Me.Passwordgen_btn)
        Me.Controls.Add(Me.check_btn)
        Me.Controls.Add(Me.PasswordManager_btn)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents QuickPswComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents QuickPassword_btn As System.Windows.Forms.Button
    Friend WithEvents settings_btn As System.Windows.Forms.Button
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Encryption_btn As System.Windows.Forms.Button
    Friend WithEvents pin_btn As System.Windows.Forms.Button
    Friend WithEvents plusown_btn As System.Windows.Forms.Button
    Friend WithEvents Passwordgen_btn As System.Windows.Forms.Button
    Friend WithEvents check_btn As System.Windows.Forms.Button
    Friend WithEvents PasswordManager_btn As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSetup_btn As System.Windows.Forms.Button
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TortavoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsernameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordGeneratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
