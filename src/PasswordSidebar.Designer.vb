<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordSidebar
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PasswordSidebar))
        Me.ButtonWebsite = New System.Windows.Forms.Button()
        Me.ButtonUsername = New System.Windows.Forms.Button()
        Me.ButtonPassword = New System.Windows.Forms.Button()
        Me.ButtonEmail = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBoxClose = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBoxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonWebsite
        '
        resources.ApplyResources(Me.ButtonWebsite, "ButtonWebsite")
        Me.ButtonWebsite.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.ButtonWebsite.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ButtonWebsite.Name = "ButtonWebsite"
        Me.ButtonWebsite.UseVisualStyleBackColor = False
        '
        'ButtonUsername
        '
        resources.ApplyResources(Me.ButtonUsername, "ButtonUsername")
        Me.ButtonUsername.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.ButtonUsername.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ButtonUsername.Name = "ButtonUsername"
        Me.ButtonUsername.UseVisualStyleBackColor = False
        '
        'ButtonPassword
        '
        resources.ApplyResources(Me.ButtonPassword, "ButtonPassword")
        Me.ButtonPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.ButtonPassword.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ButtonPassword.Name = "ButtonPassword"
        Me.ButtonPassword.UseVisualStyleBackColor = False
        '
        'ButtonEmail
        '
        resources.ApplyResources(Me.ButtonEmail, "ButtonEmail")
        Me.ButtonEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.ButtonEmail.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ButtonEmail.Name = "ButtonEmail"
        Me.ButtonEmail.UseVisualStyleBackColor = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitToolStripMenuItem, Me.HideToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'QuitToolStripMenuItem
        '
        resources.ApplyResources(Me.QuitToolStripMenuItem, "QuitToolStripMenuItem")
        Me.QuitToolStripMenuItem.Image = My.Resources.Resources.Quit
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        '
        'HideToolStripMenuItem
        '
        resources.ApplyResources(Me.HideToolStripMenuItem, "HideToolStripMenuItem")
        Me.HideToolStripMenuItem.Image = My.Resources.Resources.ornage4
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        '
        'PictureBoxClose
        '
        resources.ApplyResources(Me.PictureBoxClose, "PictureBoxClose")
        Me.PictureBoxClose.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxClose.Image = My.Resources.Resources.barhide
        Me.PictureBoxClose.Name = "PictureBoxClose"
        Me.PictureBoxClose.TabStop = False
        '
        'PasswordSidebar
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonEmail)
        Me.Controls.Add(Me.ButtonPassword)
        Me.Controls.Add(Me.ButtonUsername)
        Me.Controls.Add(Me.PictureBoxClose)
        Me.Controls.Add(Me.ButtonWebsite)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PasswordSidebar"
        Me.Opacity = 0.8R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBoxClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonWebsite As System.Windows.Forms.Button
    Friend WithEvents PictureBoxClose As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonUsername As System.Windows.Forms.Button
    Friend WithEvents ButtonPassword As System.Windows.Forms.Button
    Friend WithEvents ButtonEmail As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
