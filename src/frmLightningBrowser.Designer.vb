<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLightningBrowser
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GeckoWebBrowser1 = New Gecko.GeckoWebBrowser()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Addressbar = New System.Windows.Forms.ComboBox()
        Me.SearchBar = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.PrivateMode = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Username = New System.Windows.Forms.TextBox()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.FindPanel = New System.Windows.Forms.Panel()
        Me.FindText = New System.Windows.Forms.TextBox()
        Me.FindButton = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenInNewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyLinkLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaptureWholePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaptureVisibleRegionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedirectNoticeSecurityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowJavascriptErrorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.FindPanel.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GeckoWebBrowser1
        '
        Me.GeckoWebBrowser1.AllowDrop = True
        Me.GeckoWebBrowser1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GeckoWebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GeckoWebBrowser1.Location = New System.Drawing.Point(0, 32)
        Me.GeckoWebBrowser1.Name = "GeckoWebBrowser1"
        Me.GeckoWebBrowser1.Size = New System.Drawing.Size(860, 420)
        Me.GeckoWebBrowser1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel1.Controls.Add(Me.Addressbar)
        Me.Panel1.Controls.Add(Me.SearchBar)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.PrivateMode)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(860, 32)
        Me.Panel1.TabIndex = 1
        '
        'Addressbar
        '
        Me.Addressbar.AllowDrop = True
        Me.Addressbar.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Addressbar.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Addressbar.Location = New System.Drawing.Point(5, 5)
        Me.Addressbar.Name = "Addressbar"
        Me.Addressbar.Size = New System.Drawing.Size(280, 21)
        Me.Addressbar.TabIndex = 0
        '
        'SearchBar
        '
        Me.SearchBar.AllowDrop = True
        Me.SearchBar.Location = New System.Drawing.Point(290, 5)
        Me.SearchBar.Name = "SearchBar"
        Me.SearchBar.Size = New System.Drawing.Size(150, 21)
        Me.SearchBar.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.progressThrobber1
        Me.PictureBox1.Location = New System.Drawing.Point(447, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(470, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Go"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button21.Location = New System.Drawing.Point(510, 4)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 3
        Me.Button21.Text = "Bookmark"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button19.Location = New System.Drawing.Point(580, 4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(54, 23)
        Me.Button19.TabIndex = 4
        Me.Button19.Text = "Feeds"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button16.Location = New System.Drawing.Point(630, 4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 5
        Me.Button16.Text = "Auto Fill"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button18.Location = New System.Drawing.Point(700, 4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.TabIndex = 6
        Me.Button18.Text = "Site Report"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button20.Location = New System.Drawing.Point(780, 4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 23)
        Me.Button20.TabIndex = 7
        Me.Button20.Text = "Translate"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'PrivateMode
        '
        Me.PrivateMode.AutoSize = True
        Me.PrivateMode.Location = New System.Drawing.Point(860, 9)
        Me.PrivateMode.Name = "PrivateMode"
        Me.PrivateMode.Size = New System.Drawing.Size(32, 13)
        Me.PrivateMode.Text = "False"
        Me.PrivateMode.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.Username)
        Me.Panel4.Controls.Add(Me.Password)
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button17)
        Me.Panel4.Controls.Add(Me.Button15)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(860, 30)
        Me.Panel4.TabIndex = 2
        Me.Panel4.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.Text = "Auto Fill:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Google Accounts", "Yahoo Mail", "Live Mail", "FaceBook", "Twitter"})
        Me.ComboBox1.Location = New System.Drawing.Point(60, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Username
        '
        Me.Username.Location = New System.Drawing.Point(185, 4)
        Me.Username.Name = "Username"
        Me.Username.Size = New System.Drawing.Size(120, 20)
        Me.Username.TabIndex = 1
        '
        'Password
        '
        Me.Password.Location = New System.Drawing.Point(310, 4)
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.Size = New System.Drawing.Size(120, 20)
        Me.Password.TabIndex = 2
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(435, 6)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Enable"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Location = New System.Drawing.Point(500, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button17.Location = New System.Drawing.Point(560, 3)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(55, 23)
        Me.Button17.TabIndex = 5
        Me.Button17.Text = "Fill"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button15.Location = New System.Drawing.Point(620, 3)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(55, 23)
        Me.Button15.TabIndex = 6
        Me.Button15.Text = "Close"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'FindPanel
        '
        Me.FindPanel.BackColor = System.Drawing.SystemColors.ControlDark
        Me.FindPanel.Controls.Add(Me.FindText)
        Me.FindPanel.Controls.Add(Me.FindButton)
        Me.FindPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FindPanel.Name = "FindPanel"
        Me.FindPanel.Size = New System.Drawing.Size(860, 30)
        Me.FindPanel.TabIndex = 3
        Me.FindPanel.Visible = False
        '
        'FindText
        '
        Me.FindText.Location = New System.Drawing.Point(5, 5)
        Me.FindText.Name = "FindText"
        Me.FindText.Size = New System.Drawing.Size(200, 20)
        Me.FindText.TabIndex = 0
        '
        'FindButton
        '
        Me.FindButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FindButton.Location = New System.Drawing.Point(210, 3)
        Me.FindButton.Name = "FindButton"
        Me.FindButton.Size = New System.Drawing.Size(55, 23)
        Me.FindButton.TabIndex = 1
        Me.FindButton.Text = "Find"
        Me.FindButton.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(860, 22)
        Me.StatusStrip1.TabIndex = 4
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenInNewTabToolStripMenuItem, Me.CopyLinkLocationToolStripMenuItem, Me.SaveLinkToolStripMenuItem, Me.CaptureWholePageToolStripMenuItem, Me.CaptureVisibleRegionToolStripMenuItem, Me.EditorToolStripMenuItem, Me.RedirectNoticeSecurityToolStripMenuItem, Me.ShowJavascriptErrorsToolStripMenuItem, Me.ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'OpenInNewTabToolStripMenuItem
        '
        Me.OpenInNewTabToolStripMenuItem.Name = "OpenInNewTabToolStripMenuItem"
        Me.OpenInNewTabToolStripMenuItem.Text = "Open Link in New Tab"
        '
        'CopyLinkLocationToolStripMenuItem
        '
        Me.CopyLinkLocationToolStripMenuItem.Name = "CopyLinkLocationToolStripMenuItem"
        Me.CopyLinkLocationToolStripMenuItem.Text = "Copy Link Location"
        '
        'SaveLinkToolStripMenuItem
        '
        Me.SaveLinkToolStripMenuItem.Name = "SaveLinkToolStripMenuItem"
        Me.SaveLinkToolStripMenuItem.Text = "Save Link"
        '
        'CaptureWholePageToolStripMenuItem
        '
        Me.CaptureWholePageToolStripMenuItem.Name = "CaptureWholePageToolStripMenuItem"
        Me.CaptureWholePageToolStripMenuItem.Text = "Capture Whole Page"
        '
        'CaptureVisibleRegionToolStripMenuItem
        '
        Me.CaptureVisibleRegionToolStripMenuItem.Name = "CaptureVisibleRegionToolStripMenuItem"
        Me.CaptureVisibleRegionToolStripMenuItem.Text = "Capture Visible Region"
        '
        'EditorToolStripMenuItem
        '
        Me.EditorToolStripMenuItem.Name = "EditorToolStripMenuItem"
        Me.EditorToolStripMenuItem.Text = "Edit This Page"
        '
        'RedirectNoticeSecurityToolStripMenuItem
        '
        Me.RedirectNoticeSecurityToolStripMenuItem.Name = "RedirectNoticeSecurityToolStripMenuItem"
        Me.RedirectNoticeSecurityToolStripMenuItem.Text = "Redirect Notice Security"
        '
        'ShowJavascriptErrorsToolStripMenuItem
        '
        Me.ShowJavascriptErrorsToolStripMenuItem.Name = "ShowJavascriptErrorsToolStripMenuItem"
        Me.ShowJavascriptErrorsToolStripMenuItem.Text = "Show Javascript Errors"
        '
        'ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem
        '
        Me.ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem.Name = "ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem"
        Me.ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem.Text = "Protection Against Malware, Hacking, Tracking and Phishing Sites"
        '
        'frmLightningBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 500)
        Me.Controls.Add(Me.GeckoWebBrowser1)
        Me.Controls.Add(Me.FindPanel)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "frmLightningBrowser"
        Me.Text = "New Tab"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.FindPanel.ResumeLayout(False)
        Me.FindPanel.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents PrivateMode As System.Windows.Forms.Label
    Friend WithEvents FindPanel As System.Windows.Forms.Panel
    Friend WithEvents FindText As System.Windows.Forms.TextBox
    Friend WithEvents FindButton As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenInNewTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyLinkLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaptureWholePageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaptureVisibleRegionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedirectNoticeSecurityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowJavascriptErrorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
