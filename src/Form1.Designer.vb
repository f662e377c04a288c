Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Scan1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.UpdateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistryEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadHiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportedSoftwareToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SuggestSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportedSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DocumentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntiSpamVirusPolicyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisclaimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EULAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrivacyPolicyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermOfUseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsitesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TelmeTixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimpleKeyHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommandPromptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegeditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.WindowsToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegeditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotePadToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EULAToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(13, 71)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(661, 287)
        Me.TextBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(121, 32)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 31)
        Me.Button1.TabIndex = 2
        Me.Button1.TabStop = False
        Me.Button1.Text = "SAVE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Scan1
        '
        Me.Scan1.BackColor = System.Drawing.SystemColors.Control
        Me.Scan1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Scan1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Scan1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Scan1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Scan1.Location = New System.Drawing.Point(13, 32)
        Me.Scan1.Margin = New System.Windows.Forms.Padding(4)
        Me.Scan1.Name = "Scan1"
        Me.Scan1.Size = New System.Drawing.Size(100, 31)
        Me.Scan1.TabIndex = 0
        Me.Scan1.TabStop = False
        Me.Scan1.Text = "SCAN"
        Me.Scan1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(574, 32)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 31)
        Me.Button3.TabIndex = 7
        Me.Button3.TabStop = False
        Me.Button3.Text = "EXIT"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateToolStripMenuItem1, Me.ToolsToolStripMenuItem1, Me.HelpToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(694, 28)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'UpdateToolStripMenuItem1
        '
        Me.UpdateToolStripMenuItem1.Name = "UpdateToolStripMenuItem1"
        Me.UpdateToolStripMenuItem1.Size = New System.Drawing.Size(107, 24)
        Me.UpdateToolStripMenuItem1.Text = "Send To Tray"
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistryEditorToolStripMenuItem, Me.TaskManagerToolStripMenuItem1, Me.LoadHiveToolStripMenuItem})
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        Me.ToolsToolStripMenuItem1.Size = New System.Drawing.Size(57, 24)
        Me.ToolsToolStripMenuItem1.Text = "Tools"
        '
        'RegistryEditorToolStripMenuItem
        '
        Me.RegistryEditorToolStripMenuItem.Name = "RegistryEditorToolStripMenuItem"
        Me.RegistryEditorToolStripMenuItem.Size = New System.Drawing.Size(209, 24)
        Me.RegistryEditorToolStripMenuItem.Text = "Registry Editor"
        '
        'TaskManagerToolStripMenuItem1
        '
        Me.TaskManagerToolStripMenuItem1.Name = "TaskManagerToolStripMenuItem1"
        Me.TaskManagerToolStripMenuItem1.Size = New System.Drawing.Size(209, 24)
        Me.TaskManagerToolStripMenuItem1.Text = "Task Manager"
        '
        'LoadHiveToolStripMenuItem
        '
        Me.LoadHiveToolStripMenuItem.Name = "LoadHiveToolStripMenuItem"
        Me.LoadHiveToolStripMenuItem.Size = New System.Drawing.Size(209, 24)
        Me.LoadHiveToolStripMenuItem.Text = "Load From Network"
        '
        'HelpToolStripMenuItem3
        '
        Me.HelpToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupportedSoftwareToolStripMenuItem1, Me.ToolStripSeparator3, Me.WebsiteToolStripMenuItem, Me.ToolStripSeparator5, Me.AboutToolStripMenuItem1, Me.UpdateToolStripMenuItem2, Me.ToolStripSeparator4, Me.SuggestSoftwareToolStripMenuItem, Me.ToolStripSeparator7, Me.EULAToolStripMenuItem1})
        Me.HelpToolStripMenuItem3.Name = "HelpToolStripMenuItem3"
        Me.HelpToolStripMenuItem3.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem3.Text = "Help"
        '
        'SupportedSoftwareToolStripMenuItem1
        '
        Me.SupportedSoftwareToolStripMenuItem1.Name = "SupportedSoftwareToolStripMenuItem1"
        Me.SupportedSoftwareToolStripMenuItem1.Size = New System.Drawing.Size(211, 24)
        Me.SupportedSoftwareToolStripMenuItem1.Text = "Supported Software"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(208, 6)
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(211, 24)
        Me.WebsiteToolStripMenuItem.Text = "Visit Website"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(208, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(211, 24)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'UpdateToolStripMenuItem2
        '
        Me.UpdateToolStripMenuItem2.Name = "UpdateToolStripMenuItem2"
        Me.UpdateToolStripMenuItem2.Size = New System.Drawing.Size(211, 24)
        Me.UpdateToolStripMenuItem2.Text = "Update"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(208, 6)
        '
        'SuggestSoftwareToolStripMenuItem
        '
        Me.SuggestSoftwareToolStripMenuItem.Name = "SuggestSoftwareToolStripMenuItem"
        Me.SuggestSoftwareToolStripMenuItem.Size = New System.Drawing.Size(211, 24)
        Me.SuggestSoftwareToolStripMenuItem.Text = "Suggest Software"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'SupportedSoftwareToolStripMenuItem
        '
        Me.SupportedSoftwareToolStripMenuItem.Name = "SupportedSoftwareToolStripMenuItem"
        Me.SupportedSoftwareToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.SupportedSoftwareToolStripMenuItem.Text = "Supported Software"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(175, 6)
        '
        'DocumentsToolStripMenuItem
        '
        Me.DocumentsToolStripMenuItem.Name = "DocumentsToolStripMenuItem"
        Me.DocumentsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DocumentsToolStripMenuItem.Text = "Documents"
        '
        'AntiSpamVirusPolicyToolStripMenuItem
        '
        Me.AntiSpamVirusPolicyToolStripMenuItem.Name = "AntiSpamVirusPolicyToolStripMenuItem"
        Me.AntiSpamVirusPolicyToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.AntiSpamVirusPolicyToolStripMenuItem.Text = "Anti-Spam\Virus Policy"
        '
        'DisclaimerToolStripMenuItem
        '
        Me.DisclaimerToolStripMenuItem.Name = "DisclaimerToolStripMenuItem"
        Me.DisclaimerToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.DisclaimerToolStripMenuItem.Text = "Disclaimer"
        '
        'EULAToolStripMenuItem
        '
        Me.EULAToolStripMenuItem.Name = "EULAToolStripMenuItem"
        Me.EULAToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.EULAToolStripMenuItem.Text = "EULA"
        '
        'PrivacyPolicyToolStripMenuItem
        '
        Me.PrivacyPolicyToolStripMenuItem.Name = "PrivacyPolicyToolStripMenuItem"
        Me.PrivacyPolicyToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.PrivacyPolicyToolStripMenuItem.Text = "Privacy Policy"
        '
        'TermOfUseToolStripMenuItem
        '
        Me.TermOfUseToolStripMenuItem.Name = "TermOfUseToolStripMenuItem"
        Me.TermOfUseToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.TermOfUseToolStripMenuItem.Text = "Term Of Use"
        '
        'WebsitesToolStripMenuItem
        '
        Me.WebsitesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TelmeTixToolStripMenuItem, Me.SimpleKeyHomeToolStripMenuItem})
        Me.WebsitesToolStripMenuItem.Name = "WebsitesToolStripMenuItem"
        Me.WebsitesToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.WebsitesToolStripMenuItem.Text = "Websites"
        '
        'TelmeTixToolStripMenuItem
        '
        Me.TelmeTixToolStripMenuItem.Name = "TelmeTixToolStripMenuItem"
        Me.TelmeTixToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.TelmeTixToolStripMenuItem.Text = "TelmeTix Home"
        '
        'SimpleKeyHomeToolStripMenuItem
        '
        Me.SimpleKeyHomeToolStripMenuItem.Name = "SimpleKeyHomeToolStripMenuItem"
        Me.SimpleKeyHomeToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.SimpleKeyHomeToolStripMenuItem.Text = "Simple Key Home"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(175, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutWindowsToolStripMenuItem, Me.CommandPromptToolStripMenuItem, Me.MSConfigToolStripMenuItem, Me.NotepadToolStripMenuItem, Me.RegeditToolStripMenuItem, Me.TaskManagerToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'AboutWindowsToolStripMenuItem
        '
        Me.AboutWindowsToolStripMenuItem.Name = "AboutWindowsToolStripMenuItem"
        Me.AboutWindowsToolStripMenuItem.Size = New System.Drawing.Size(200, 24)
        Me.AboutWindowsToolStripMenuItem.Text = "About Windows"
        '
        'CommandPromptToolStripMenuItem
        '
        Me.CommandPromptToolStripMenuItem.Name = "CommandPromptToolStripMenuItem"
        Me.CommandPromptToolStripMenuItem.Size = New System.Drawing.Size(200, 24)
        Me.CommandPromptToolStripMenuItem.Text = "Command Prompt"
        '
        'MSConfigToolStripMenuItem
        '
        Me.MSConfigToolStripMenuItem.Name = "MSConfigToolStripMenuItem"
        Me.MSConfigToolStripMenuItem.Size = New System.Drawing.Size(200, 24)
        Me.MSConfigToolStripMenuItem.Text = "MSConfig"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Size = New System.Drawing.Size(200, 24)
        Me.NotepadToolStripMenuItem.Text = "Notepad"
        '
        'RegeditToolStripMenuItem
        '
        Me.RegeditToolStripMenuItem.Name = "RegeditToolStripMenuItem"
        Me.RegeditToolStripMenuItem.Size = New System.Drawing.Size(200, 24)
        Me.RegeditToolStripMenuItem.Text = "Regedit"
        '
        'TaskManagerToolStripMenuItem
        '
        Me.TaskManagerToolStripMenuItem.Name = "TaskManagerToolStripMenuItem"
        Me.TaskManagerToolStripMenuItem.Size = New System.Drawing.Size(200, 24)
        Me.TaskManagerToolStripMenuItem.Text = "Task Manager"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(32, 19)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripSeparator6, Me.WindowsToolsToolStripMenuItem, Me.ToolStripSeparator9, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(193, 88)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(192, 24)
        Me.ToolStripMenuItem1.Text = "Open Simple Key"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(189, 6)
        '
        'WindowsToolsToolStripMenuItem
        '
        Me.WindowsToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TaskManagerToolStripMenuItem2, Me.RegeditToolStripMenuItem1, Me.NotePadToolStripMenuItem1})
        Me.WindowsToolsToolStripMenuItem.Name = "WindowsToolsToolStripMenuItem"
        Me.WindowsToolsToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.WindowsToolsToolStripMenuItem.Text = "Windows Tools"
        '
        'TaskManagerToolStripMenuItem2
        '
        Me.TaskManagerToolStripMenuItem2.Name = "TaskManagerToolStripMenuItem2"
        Me.TaskManagerToolStripMenuItem2.Size = New System.Drawing.Size(170, 24)
        Me.TaskManagerToolStripMenuItem2.Text = "Task Manager"
        '
        'RegeditToolStripMenuItem1
        '
        Me.RegeditToolStripMenuItem1.Name = "RegeditToolStripMenuItem1"
        Me.RegeditToolStripMenuItem1.Size = New System.Drawing.Size(170, 24)
        Me.RegeditToolStripMenuItem1.Text = "Regedit"
        '
        'NotePadToolStripMenuItem1
        '
        Me.NotePadToolStripMenuItem1.Name = "NotePadToolStripMenuItem1"
        Me.NotePadToolStripMenuItem1.Size = New System.Drawing.Size(170, 24)
        Me.NotePadToolStripMenuItem1.Text = "NotePad"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(189, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EULAToolStripMenuItem1
        '
        Me.EULAToolStripMenuItem1.Name = "EULAToolStripMenuItem1"
        Me.EULAToolStripMenuItem1.Size = New System.Drawing.Size(211, 24)
        Me.EULAToolStripMenuItem1.Text = "E.U.L.A"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(208, 6)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(694, 387)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Scan1)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Simple Key"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Scan1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
