Partial Class frmBrowser
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowser))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SearchBar = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrivateMode = New System.Windows.Forms.Label()
        Me.Addressbar = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteAndGoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteAndSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Forward = New System.Windows.Forms.Button()
        Me.ContextMenuStrip7 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Back = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.Reload = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToBookmarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranslateToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateShortcutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePageAsImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InspectElementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenInNewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenWithLightningModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenInNewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyLinkLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyLinkedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToBookmarksToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PropertiesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InspectElementToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchGoogleForSelectedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchBingForSelectedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToSelectedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranslateSelectedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenImageInNewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenImageInNewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyImageLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InspectElementToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImagePage = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ViewFrameSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FireWebBrowser = New ElreVex.Priletix.Controls.VBCMWebBrowser()
        Me.InfoBar1 = New ElreVex.InfoBar()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip5.SuspendLayout()
        Me.ContextMenuStrip6.SuspendLayout()
        CType(Me.ImagePage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.SearchBar)
        Me.Panel1.Controls.Add(Me.PrivateMode)
        Me.Panel1.Controls.Add(Me.Addressbar)
        Me.Panel1.Controls.Add(Me.Forward)
        Me.Panel1.Controls.Add(Me.Back)
        Me.Panel1.Controls.Add(Me.btnStop)
        Me.Panel1.Controls.Add(Me.Reload)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(774, 62)
        Me.Panel1.TabIndex = 0
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button9.FlatAppearance.BorderSize = 2
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(718, 26)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(31, 28)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "+"
        Me.ToolTip1.SetToolTip(Me.Button9, "Add to Bookmarks")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button8.Location = New System.Drawing.Point(38, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(125, 23)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "View Site Information"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(4, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 22)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Image = My.Resources.Resources.feed1
        Me.Button1.Location = New System.Drawing.Point(685, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 9
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'SearchBar
        '
        Me.SearchBar.AllowDrop = True
        Me.SearchBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchBar.ContextMenuStrip = Me.ContextMenuStrip4
        Me.SearchBar.ForeColor = System.Drawing.Color.White
        Me.SearchBar.FormattingEnabled = True
        Me.SearchBar.Location = New System.Drawing.Point(462, 29)
        Me.SearchBar.Name = "SearchBar"
        Me.SearchBar.Size = New System.Drawing.Size(250, 21)
        Me.SearchBar.TabIndex = 5
        Me.SearchBar.Text = "Search Bar"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.GoToolStripMenuItem1})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(159, 136)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.ToolStripMenuItem1.Text = "Cut"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(158, 22)
        Me.ToolStripMenuItem2.Text = "Copy"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(158, 22)
        Me.ToolStripMenuItem3.Text = "Paste"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(158, 22)
        Me.ToolStripMenuItem4.Text = "Paste and Go"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(158, 22)
        Me.ToolStripMenuItem5.Text = "Paste and Search"
        '
        'GoToolStripMenuItem1
        '
        Me.GoToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GoToolStripMenuItem1.Name = "GoToolStripMenuItem1"
        Me.GoToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.GoToolStripMenuItem1.Text = "Go"
        '
        'PrivateMode
        '
        Me.PrivateMode.AutoSize = True
        Me.PrivateMode.Location = New System.Drawing.Point(3, 0)
        Me.PrivateMode.Name = "PrivateMode"
        Me.PrivateMode.Size = New System.Drawing.Size(32, 13)
        Me.PrivateMode.TabIndex = 10
        Me.PrivateMode.Text = "False"
        Me.PrivateMode.Visible = False
        '
        'Addressbar
        '
        Me.Addressbar.AllowDrop = True
        Me.Addressbar.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Addressbar.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Addressbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Addressbar.ContextMenuStrip = Me.ContextMenuStrip3
        Me.Addressbar.ForeColor = System.Drawing.Color.White
        Me.Addressbar.FormattingEnabled = True
        Me.Addressbar.Location = New System.Drawing.Point(64, 31)
        Me.Addressbar.Name = "Addressbar"
        Me.Addressbar.Size = New System.Drawing.Size(313, 21)
        Me.Addressbar.TabIndex = 0
        Me.Addressbar.Text = "http://"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.PasteAndGoToolStripMenuItem, Me.PasteAndSearchToolStripMenuItem, Me.GoToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(159, 136)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'PasteAndGoToolStripMenuItem
        '
        Me.PasteAndGoToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PasteAndGoToolStripMenuItem.Name = "PasteAndGoToolStripMenuItem"
        Me.PasteAndGoToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.PasteAndGoToolStripMenuItem.Text = "Paste and Go"
        '
        'PasteAndSearchToolStripMenuItem
        '
        Me.PasteAndSearchToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PasteAndSearchToolStripMenuItem.Name = "PasteAndSearchToolStripMenuItem"
        Me.PasteAndSearchToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.PasteAndSearchToolStripMenuItem.Text = "Paste and Search"
        '
        'GoToolStripMenuItem
        '
        Me.GoToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GoToolStripMenuItem.Name = "GoToolStripMenuItem"
        Me.GoToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.GoToolStripMenuItem.Text = "Go"
        '
        'Forward
        '
        Me.Forward.BackColor = System.Drawing.Color.Black
        Me.Forward.ContextMenuStrip = Me.ContextMenuStrip7
        Me.Forward.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Forward.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Forward.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Forward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Forward.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forward.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forward.Location = New System.Drawing.Point(29, 29)
        Me.Forward.Name = "Forward"
        Me.Forward.Size = New System.Drawing.Size(29, 23)
        Me.Forward.TabIndex = 2
        Me.Forward.Text = ">"
        Me.ToolTip1.SetToolTip(Me.Forward, "Click to Go Forward")
        Me.Forward.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip7
        '
        Me.ContextMenuStrip7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ContextMenuStrip7.Name = "ContextMenuStrip7"
        Me.ContextMenuStrip7.Size = New System.Drawing.Size(61, 4)
        '
        'Back
        '
        Me.Back.BackColor = System.Drawing.Color.Black
        Me.Back.ContextMenuStrip = Me.ContextMenuStrip7
        Me.Back.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Back.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Back.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Back.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Back.Location = New System.Drawing.Point(0, 29)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(29, 23)
        Me.Back.TabIndex = 1
        Me.Back.Text = "<"
        Me.ToolTip1.SetToolTip(Me.Back, "Click to Go Back")
        Me.Back.UseVisualStyleBackColor = False
        '
        'btnStop
        '
        Me.btnStop.BackColor = System.Drawing.Color.Black
        Me.btnStop.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStop.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnStop.Location = New System.Drawing.Point(433, 29)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(29, 23)
        Me.btnStop.TabIndex = 4
        Me.btnStop.Text = "X"
        Me.ToolTip1.SetToolTip(Me.btnStop, "Click to Stop")
        Me.btnStop.UseVisualStyleBackColor = False
        '
        'Reload
        '
        Me.Reload.BackColor = System.Drawing.Color.Black
        Me.Reload.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Reload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Reload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Reload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reload.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Reload.Location = New System.Drawing.Point(381, 29)
        Me.Reload.Name = "Reload"
        Me.Reload.Size = New System.Drawing.Size(51, 23)
        Me.Reload.TabIndex = 3
        Me.Reload.Text = "Reload"
        Me.ToolTip1.SetToolTip(Me.Reload, "Click to Reload this Page")
        Me.Reload.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.refresh2
        Me.PictureBox5.Location = New System.Drawing.Point(383, 29)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 13
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.dialog_close__1_
        Me.PictureBox6.Location = New System.Drawing.Point(433, 29)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 14
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.arrow_right
        Me.PictureBox4.Location = New System.Drawing.Point(29, 29)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 12
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.arrow_left
        Me.PictureBox3.Location = New System.Drawing.Point(0, 29)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.ReloadToolStripMenuItem, Me.AddToBookmarksToolStripMenuItem, Me.TranslateToEnglishToolStripMenuItem, Me.CreateShortcutToolStripMenuItem, Me.ViewSourceToolStripMenuItem, Me.PropertiesToolStripMenuItem, Me.SavePageAsImageToolStripMenuItem, Me.InspectElementToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 224)
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.BackToolStripMenuItem.ShowShortcutKeys = False
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BackToolStripMenuItem.Text = "Back"
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.ForwardToolStripMenuItem.ShowShortcutKeys = False
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        '
        'ReloadToolStripMenuItem
        '
        Me.ReloadToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
        Me.ReloadToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ReloadToolStripMenuItem.ShowShortcutKeys = False
        Me.ReloadToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ReloadToolStripMenuItem.Text = "Reload"
        '
        'AddToBookmarksToolStripMenuItem
        '
        Me.AddToBookmarksToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AddToBookmarksToolStripMenuItem.Name = "AddToBookmarksToolStripMenuItem"
        Me.AddToBookmarksToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AddToBookmarksToolStripMenuItem.Text = "Add to Bookmarks"
        '
        'TranslateToEnglishToolStripMenuItem
        '
        Me.TranslateToEnglishToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TranslateToEnglishToolStripMenuItem.Name = "TranslateToEnglishToolStripMenuItem"
        Me.TranslateToEnglishToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TranslateToEnglishToolStripMenuItem.Text = "Translate to English..."
        '
        'CreateShortcutToolStripMenuItem
        '
        Me.CreateShortcutToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CreateShortcutToolStripMenuItem.Name = "CreateShortcutToolStripMenuItem"
        Me.CreateShortcutToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CreateShortcutToolStripMenuItem.Text = "Create Shortcut"
        '
        'ViewSourceToolStripMenuItem
        '
        Me.ViewSourceToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ViewSourceToolStripMenuItem.Name = "ViewSourceToolStripMenuItem"
        Me.ViewSourceToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ViewSourceToolStripMenuItem.Text = "View Source"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PropertiesToolStripMenuItem.Text = "Properties"
        '
        'SavePageAsImageToolStripMenuItem
        '
        Me.SavePageAsImageToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SavePageAsImageToolStripMenuItem.Name = "SavePageAsImageToolStripMenuItem"
        Me.SavePageAsImageToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SavePageAsImageToolStripMenuItem.Text = "Save page as Image"
        '
        'InspectElementToolStripMenuItem
        '
        Me.InspectElementToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.InspectElementToolStripMenuItem.Name = "InspectElementToolStripMenuItem"
        Me.InspectElementToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.InspectElementToolStripMenuItem.Text = "Inspect Element"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenInNewTabToolStripMenuItem, Me.OpenWithLightningModeToolStripMenuItem, Me.OpenInNewWindowToolStripMenuItem, Me.CopyLinkLocationToolStripMenuItem, Me.CopyLinkedTextToolStripMenuItem, Me.AddToBookmarksToolStripMenuItem1, Me.PropertiesToolStripMenuItem1, Me.ToolStripMenuItem6, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.InspectElementToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(210, 290)
        '
        'OpenInNewTabToolStripMenuItem
        '
        Me.OpenInNewTabToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenInNewTabToolStripMenuItem.Name = "OpenInNewTabToolStripMenuItem"
        Me.OpenInNewTabToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.OpenInNewTabToolStripMenuItem.Text = "Open in New Tab"
        '
        'OpenWithLightningModeToolStripMenuItem
        '
        Me.OpenWithLightningModeToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenWithLightningModeToolStripMenuItem.Name = "OpenWithLightningModeToolStripMenuItem"
        Me.OpenWithLightningModeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.OpenWithLightningModeToolStripMenuItem.Text = "Open with Lightning mode"
        '
        'OpenInNewWindowToolStripMenuItem
        '
        Me.OpenInNewWindowToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenInNewWindowToolStripMenuItem.Name = "OpenInNewWindowToolStripMenuItem"
        Me.OpenInNewWindowToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.OpenInNewWindowToolStripMenuItem.Text = "Open in New Window"
        '
        'CopyLinkLocationToolStripMenuItem
        '
        Me.CopyLinkLocationToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CopyLinkLocationToolStripMenuItem.Name = "CopyLinkLocationToolStripMenuItem"
        Me.CopyLinkLocationToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.CopyLinkLocationToolStripMenuItem.Text = "Copy link location..."
        '
        'CopyLinkedTextToolStripMenuItem
        '
        Me.CopyLinkedTextToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CopyLinkedTextToolStripMenuItem.Name = "CopyLinkedTextToolStripMenuItem"
        Me.CopyLinkedTextToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.CopyLinkedTextToolStripMenuItem.Text = "Copy Linked Text..."
        '
        'AddToBookmarksToolStripMenuItem1
        '
        Me.AddToBookmarksToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AddToBookmarksToolStripMenuItem1.Name = "AddToBookmarksToolStripMenuItem1"
        Me.AddToBookmarksToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.AddToBookmarksToolStripMenuItem1.Text = "Add to Bookmarks"
        '
        'PropertiesToolStripMenuItem1
        '
        Me.PropertiesToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertiesToolStripMenuItem1.Name = "PropertiesToolStripMenuItem1"
        Me.PropertiesToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.PropertiesToolStripMenuItem1.Text = "Properties"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem6.Text = "Open Image in New Tab"
        Me.ToolStripMenuItem6.Visible = False
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem21.Text = "Open Image in New Window"
        Me.ToolStripMenuItem21.Visible = False
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem22.Text = "Copy Image Location"
        Me.ToolStripMenuItem22.Visible = False
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem23.Text = "Copy Image"
        Me.ToolStripMenuItem23.Visible = False
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem24.Text = "Save Image"
        Me.ToolStripMenuItem24.Visible = False
        '
        'InspectElementToolStripMenuItem1
        '
        Me.InspectElementToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.InspectElementToolStripMenuItem1.Name = "InspectElementToolStripMenuItem1"
        Me.InspectElementToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.InspectElementToolStripMenuItem1.Text = "Inspect Element"
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.SearchGoogleForSelectedTextToolStripMenuItem, Me.SearchBingForSelectedTextToolStripMenuItem, Me.GoToSelectedTextToolStripMenuItem, Me.TranslateSelectedTextToolStripMenuItem})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip5"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(230, 158)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(229, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(229, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(229, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'SearchGoogleForSelectedTextToolStripMenuItem
        '
        Me.SearchGoogleForSelectedTextToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SearchGoogleForSelectedTextToolStripMenuItem.Name = "SearchGoogleForSelectedTextToolStripMenuItem"
        Me.SearchGoogleForSelectedTextToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.SearchGoogleForSelectedTextToolStripMenuItem.Text = "Search Google for Selected Text"
        '
        'SearchBingForSelectedTextToolStripMenuItem
        '
        Me.SearchBingForSelectedTextToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SearchBingForSelectedTextToolStripMenuItem.Name = "SearchBingForSelectedTextToolStripMenuItem"
        Me.SearchBingForSelectedTextToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.SearchBingForSelectedTextToolStripMenuItem.Text = "Search Bing for Selected Text"
        '
        'GoToSelectedTextToolStripMenuItem
        '
        Me.GoToSelectedTextToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GoToSelectedTextToolStripMenuItem.Name = "GoToSelectedTextToolStripMenuItem"
        Me.GoToSelectedTextToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.GoToSelectedTextToolStripMenuItem.Text = "Go to Selected text"
        '
        'TranslateSelectedTextToolStripMenuItem
        '
        Me.TranslateSelectedTextToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TranslateSelectedTextToolStripMenuItem.Name = "TranslateSelectedTextToolStripMenuItem"
        Me.TranslateSelectedTextToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.TranslateSelectedTextToolStripMenuItem.Text = "Translate Selected Text"
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenImageInNewTabToolStripMenuItem, Me.OpenImageInNewWindowToolStripMenuItem, Me.CopyImageLocationToolStripMenuItem, Me.CopyImageToolStripMenuItem, Me.SaveImageToolStripMenuItem, Me.InspectElementToolStripMenuItem2})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip6"
        Me.ContextMenuStrip6.Size = New System.Drawing.Size(210, 136)
        '
        'OpenImageInNewTabToolStripMenuItem
        '
        Me.OpenImageInNewTabToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenImageInNewTabToolStripMenuItem.Name = "OpenImageInNewTabToolStripMenuItem"
        Me.OpenImageInNewTabToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.OpenImageInNewTabToolStripMenuItem.Text = "Open Image in New Tab"
        '
        'OpenImageInNewWindowToolStripMenuItem
        '
        Me.OpenImageInNewWindowToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenImageInNewWindowToolStripMenuItem.Name = "OpenImageInNewWindowToolStripMenuItem"
        Me.OpenImageInNewWindowToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.OpenImageInNewWindowToolStripMenuItem.Text = "Open Image in New Window"
        '
        'CopyImageLocationToolStripMenuItem
        '
        Me.CopyImageLocationToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CopyImageLocationToolStripMenuItem.Name = "CopyImageLocationToolStripMenuItem"
        Me.CopyImageLocationToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.CopyImageLocationToolStripMenuItem.Text = "Copy Image Location"
        '
        'CopyImageToolStripMenuItem
        '
        Me.CopyImageToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CopyImageToolStripMenuItem.Name = "CopyImageToolStripMenuItem"
        Me.CopyImageToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.CopyImageToolStripMenuItem.Text = "Copy Image"
        '
        'SaveImageToolStripMenuItem
        '
        Me.SaveImageToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SaveImageToolStripMenuItem.Name = "SaveImageToolStripMenuItem"
        Me.SaveImageToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.SaveImageToolStripMenuItem.Text = "Save Image"
        '
        'InspectElementToolStripMenuItem2
        '
        Me.InspectElementToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.InspectElementToolStripMenuItem2.Name = "InspectElementToolStripMenuItem2"
        Me.InspectElementToolStripMenuItem2.Size = New System.Drawing.Size(209, 22)
        Me.InspectElementToolStripMenuItem2.Text = "Inspect Element"
        '
        'ImagePage
        '
        Me.ImagePage.Location = New System.Drawing.Point(348, 203)
        Me.ImagePage.Name = "ImagePage"
        Me.ImagePage.Size = New System.Drawing.Size(29, 37)
        Me.ImagePage.TabIndex = 6
        Me.ImagePage.TabStop = False
        Me.ImagePage.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Desktop
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 494)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(774, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(500, 17)
        Me.ToolStripStatusLabel1.Text = "Status"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(84, 17)
        Me.ToolStripStatusLabel2.Text = "Developer Tools"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(44, 17)
        Me.ToolStripStatusLabel3.Text = "Themes"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.RichTextBox1)
        Me.Panel2.Location = New System.Drawing.Point(64, 108)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(558, 369)
        Me.Panel2.TabIndex = 9
        Me.Panel2.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(317, 341)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Find"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(115, 341)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(165, 20)
        Me.TextBox1.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(398, 341)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Apply"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(533, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 26)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Developer Tools"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.DetectUrls = False
        Me.RichTextBox1.HideSelection = False
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 30)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(552, 305)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'ViewFrameSourceToolStripMenuItem
        '
        Me.ViewFrameSourceToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ViewFrameSourceToolStripMenuItem.Name = "ViewFrameSourceToolStripMenuItem"
        Me.ViewFrameSourceToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ViewFrameSourceToolStripMenuItem.Text = "View Frame Source"
        Me.ViewFrameSourceToolStripMenuItem.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Location = New System.Drawing.Point(64, 134)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(494, 309)
        Me.Panel3.TabIndex = 10
        Me.Panel3.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(115, 51)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(107, 28)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "FireWeb Ultra"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 51)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 28)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "FireWeb Classic Default"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(3, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Themes"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(463, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(31, 27)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "X"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(494, 27)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(70, 79)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(216, 82)
        Me.Panel4.TabIndex = 16
        Me.Panel4.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(3, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "You have not visited this site  before today."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(3, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "This Website is not Encrypted."
        '
        'FireWebBrowser
        '
        Me.FireWebBrowser.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FireWebBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FireWebBrowser.IsWebBrowserContextMenuEnabled = False
        Me.FireWebBrowser.Location = New System.Drawing.Point(0, 82)
        Me.FireWebBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.FireWebBrowser.Name = "FireWebBrowser"
        Me.FireWebBrowser.ScriptErrorsSuppressed = True
        Me.FireWebBrowser.Size = New System.Drawing.Size(774, 412)
        Me.FireWebBrowser.TabIndex = 1
        '
        'InfoBar1
        '
        Me.InfoBar1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.InfoBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.InfoBar1.Location = New System.Drawing.Point(0, 62)
        Me.InfoBar1.Name = "InfoBar1"
        Me.InfoBar1.Size = New System.Drawing.Size(774, 20)
        Me.InfoBar1.TabIndex = 8
        Me.InfoBar1.Visible = False
        '
        'frmBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(774, 516)
        Me.Controls.Add(Me.FireWebBrowser)
        Me.Controls.Add(Me.InfoBar1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.ImagePage)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBrowser"
        Me.Tag = ""
        Me.Text = "FireWeb"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip5.ResumeLayout(False)
        Me.ContextMenuStrip6.ResumeLayout(False)
        CType(Me.ImagePage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
