Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DuplicateTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebLightningDownloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindOnThisPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BookmarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DownloadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.GoToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EncodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnicodeUTF8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RightToLeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftToRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeedDialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearBrowsingHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageAddonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InPrivateBrowsingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireFillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FillPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoFillAndAutoSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoFillAndAutoNavigateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShortFillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetThisPageAsHomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendBugsToFireWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Addtab = New System.Windows.Forms.PictureBox
        Me.SmoothScrollingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PageSetupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NewTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UltraModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LightningModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DuplicateTabToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NewWindowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebDownloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PropertiesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportExportDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FindOnThisPageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SourceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BookmarksToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DownloadsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeedDialToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.FullScreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearBrowsingHistoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FireFillToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FasterNavigatingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FasterSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuickFillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrivateBrowsingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UltraModeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.LightningModeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageAddonsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlocklistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UserInfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RSSReaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DownloadManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreLastSessionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebNoteBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebImageEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebSecureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebSecureSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FillDataFromFireWebSecureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebPDFViewerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebAudioPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireWebTorrentDownloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SendBugsAndCrashesToQuadeliaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GetMoreAddonsForFireWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ElreVexHomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewTabToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.UltraModeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LightningModeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseTabToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BookmarkThisTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DuplicateTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ReopenClosedTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PDocument = New System.Drawing.Printing.PrintDocument
        Me.PPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TabControl1 = New ElreVex.TabControl
        CType(Me.Addtab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.NewTabToolStripMenuItem, Me.CloseTabToolStripMenuItem, Me.DuplicateTabToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PageSetupToolStripMenuItem, Me.PropertiesToolStripMenuItem, Me.ExitToolStripMenuItem, Me.FireWebLightningDownloaderToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.NewWindowToolStripMenuItem.Text = "New Window"
        '
        'NewTabToolStripMenuItem
        '
        Me.NewTabToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NewTabToolStripMenuItem.Name = "NewTabToolStripMenuItem"
        Me.NewTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewTabToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.NewTabToolStripMenuItem.Text = "New Tab"
        '
        'CloseTabToolStripMenuItem
        '
        Me.CloseTabToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CloseTabToolStripMenuItem.Name = "CloseTabToolStripMenuItem"
        Me.CloseTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseTabToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CloseTabToolStripMenuItem.Text = "Close Tab"
        '
        'DuplicateTabToolStripMenuItem
        '
        Me.DuplicateTabToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DuplicateTabToolStripMenuItem.Name = "DuplicateTabToolStripMenuItem"
        Me.DuplicateTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DuplicateTabToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DuplicateTabToolStripMenuItem.Text = "Duplicate Tab"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+P"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PropertiesToolStripMenuItem.Text = "Properties"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FireWebLightningDownloaderToolStripMenuItem
        '
        Me.FireWebLightningDownloaderToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebLightningDownloaderToolStripMenuItem.Name = "FireWebLightningDownloaderToolStripMenuItem"
        Me.FireWebLightningDownloaderToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.FireWebLightningDownloaderToolStripMenuItem.Text = "FireWeb Lightning Downloader"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.FindOnThisPageToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All..."
        '
        'FindOnThisPageToolStripMenuItem
        '
        Me.FindOnThisPageToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FindOnThisPageToolStripMenuItem.Name = "FindOnThisPageToolStripMenuItem"
        Me.FindOnThisPageToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FindOnThisPageToolStripMenuItem.Text = "Find on this Page..."
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HistoryToolStripMenuItem, Me.BookmarksToolStripMenuItem, Me.DownloadsToolStripMenuItem, Me.ZoomToolStripMenuItem, Me.GoToToolStripMenuItem, Me.FullScreenToolStripMenuItem, Me.SourceToolStripMenuItem, Me.StopToolStripMenuItem, Me.ReloadToolStripMenuItem, Me.EncodingToolStripMenuItem, Me.SpeedDialToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.HistoryToolStripMenuItem.Text = "History"
        '
        'BookmarksToolStripMenuItem
        '
        Me.BookmarksToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BookmarksToolStripMenuItem.Name = "BookmarksToolStripMenuItem"
        Me.BookmarksToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.BookmarksToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.BookmarksToolStripMenuItem.Text = "Bookmarks"
        '
        'DownloadsToolStripMenuItem
        '
        Me.DownloadsToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DownloadsToolStripMenuItem.Name = "DownloadsToolStripMenuItem"
        Me.DownloadsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.DownloadsToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.DownloadsToolStripMenuItem.Text = "Downloads"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoomInToolStripMenuItem, Me.ZoomOutToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10})
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'ZoomInToolStripMenuItem
        '
        Me.ZoomInToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ZoomInToolStripMenuItem.Name = "ZoomInToolStripMenuItem"
        Me.ZoomInToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl +"
        Me.ZoomInToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Oemplus), System.Windows.Forms.Keys)
        Me.ZoomInToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ZoomInToolStripMenuItem.Text = "Zoom In..."
        '
        'ZoomOutToolStripMenuItem
        '
        Me.ZoomOutToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ZoomOutToolStripMenuItem.Name = "ZoomOutToolStripMenuItem"
        Me.ZoomOutToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl -"
        Me.ZoomOutToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ZoomOutToolStripMenuItem.Text = "Zoom Out..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem2.Text = "10"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem3.Text = "50"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem4.Text = "100"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem5.Text = "150"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem6.Text = "200"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem7.Text = "250"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem8.Text = "500"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem9.Text = "750"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem10.Text = "1000"
        '
        'GoToToolStripMenuItem
        '
        Me.GoToToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GoToToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.HomepageToolStripMenuItem, Me.FireWebSearchToolStripMenuItem})
        Me.GoToToolStripMenuItem.Name = "GoToToolStripMenuItem"
        Me.GoToToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.GoToToolStripMenuItem.Text = "Go to"
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.BackToolStripMenuItem.Text = "Back"
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        '
        'HomepageToolStripMenuItem
        '
        Me.HomepageToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.HomepageToolStripMenuItem.Name = "HomepageToolStripMenuItem"
        Me.HomepageToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.HomepageToolStripMenuItem.Text = "Homepage"
        '
        'FireWebSearchToolStripMenuItem
        '
        Me.FireWebSearchToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebSearchToolStripMenuItem.Name = "FireWebSearchToolStripMenuItem"
        Me.FireWebSearchToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.FireWebSearchToolStripMenuItem.Text = "FireWeb Search"
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        Me.FullScreenToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.FullScreenToolStripMenuItem.Text = "Full Screen"
        '
        'SourceToolStripMenuItem
        '
        Me.SourceToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SourceToolStripMenuItem.Name = "SourceToolStripMenuItem"
        Me.SourceToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SourceToolStripMenuItem.Text = "Source"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'ReloadToolStripMenuItem
        '
        Me.ReloadToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
        Me.ReloadToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ReloadToolStripMenuItem.Text = "Reload"
        '
        'EncodingToolStripMenuItem
        '
        Me.EncodingToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.EncodingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UnicodeUTF8ToolStripMenuItem, Me.RightToLeftToolStripMenuItem, Me.LeftToRightToolStripMenuItem})
        Me.EncodingToolStripMenuItem.Name = "EncodingToolStripMenuItem"
        Me.EncodingToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EncodingToolStripMenuItem.Text = "Encoding"
        '
        'UnicodeUTF8ToolStripMenuItem
        '
        Me.UnicodeUTF8ToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UnicodeUTF8ToolStripMenuItem.Name = "UnicodeUTF8ToolStripMenuItem"
        Me.UnicodeUTF8ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UnicodeUTF8ToolStripMenuItem.Text = "Unicode (UTF-8)"
        '
        'RightToLeftToolStripMenuItem
        '
        Me.RightToLeftToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RightToLeftToolStripMenuItem.Name = "RightToLeftToolStripMenuItem"
        Me.RightToLeftToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RightToLeftToolStripMenuItem.Text = "Right to Left"
        '
        'LeftToRightToolStripMenuItem
        '
        Me.LeftToRightToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LeftToRightToolStripMenuItem.Name = "LeftToRightToolStripMenuItem"
        Me.LeftToRightToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LeftToRightToolStripMenuItem.Text = "Left to Right"
        '
        'SpeedDialToolStripMenuItem
        '
        Me.SpeedDialToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SpeedDialToolStripMenuItem.Name = "SpeedDialToolStripMenuItem"
        Me.SpeedDialToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SpeedDialToolStripMenuItem.Text = "Speed Dial"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ClearBrowsingHistoryToolStripMenuItem
        '
        Me.ClearBrowsingHistoryToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClearBrowsingHistoryToolStripMenuItem.Name = "ClearBrowsingHistoryToolStripMenuItem"
        Me.ClearBrowsingHistoryToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                        Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.ClearBrowsingHistoryToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ClearBrowsingHistoryToolStripMenuItem.Text = "Clear Browsing History"
        '
        'ManageAddonsToolStripMenuItem
        '
        Me.ManageAddonsToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ManageAddonsToolStripMenuItem.Name = "ManageAddonsToolStripMenuItem"
        Me.ManageAddonsToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ManageAddonsToolStripMenuItem.Text = "Manage Addons..."
        '
        'ThemesToolStripMenuItem
        '
        Me.ThemesToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ThemesToolStripMenuItem.Name = "ThemesToolStripMenuItem"
        Me.ThemesToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ThemesToolStripMenuItem.Text = "Themes"
        '
        'InPrivateBrowsingToolStripMenuItem
        '
        Me.InPrivateBrowsingToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.InPrivateBrowsingToolStripMenuItem.Name = "InPrivateBrowsingToolStripMenuItem"
        Me.InPrivateBrowsingToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.InPrivateBrowsingToolStripMenuItem.Text = "Private Browsing"
        '
        'UserInfoToolStripMenuItem
        '
        Me.UserInfoToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UserInfoToolStripMenuItem.Name = "UserInfoToolStripMenuItem"
        Me.UserInfoToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.UserInfoToolStripMenuItem.Text = "User Info"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'FireFillToolStripMenuItem
        '
        Me.FireFillToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireFillToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillPasswordToolStripMenuItem, Me.AutoFillAndAutoSearchToolStripMenuItem, Me.AutoFillAndAutoNavigateToolStripMenuItem, Me.ShortFillToolStripMenuItem})
        Me.FireFillToolStripMenuItem.Name = "FireFillToolStripMenuItem"
        Me.FireFillToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.FireFillToolStripMenuItem.Text = "FireFill"
        '
        'FillPasswordToolStripMenuItem
        '
        Me.FillPasswordToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FillPasswordToolStripMenuItem.Name = "FillPasswordToolStripMenuItem"
        Me.FillPasswordToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.FillPasswordToolStripMenuItem.Text = "Fill Password"
        '
        'AutoFillAndAutoSearchToolStripMenuItem
        '
        Me.AutoFillAndAutoSearchToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AutoFillAndAutoSearchToolStripMenuItem.Name = "AutoFillAndAutoSearchToolStripMenuItem"
        Me.AutoFillAndAutoSearchToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AutoFillAndAutoSearchToolStripMenuItem.Text = "Auto Fill and Auto Search"
        '
        'AutoFillAndAutoNavigateToolStripMenuItem
        '
        Me.AutoFillAndAutoNavigateToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AutoFillAndAutoNavigateToolStripMenuItem.Name = "AutoFillAndAutoNavigateToolStripMenuItem"
        Me.AutoFillAndAutoNavigateToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AutoFillAndAutoNavigateToolStripMenuItem.Text = "Auto Fill and Auto Navigate"
        '
        'ShortFillToolStripMenuItem
        '
        Me.ShortFillToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ShortFillToolStripMenuItem.Name = "ShortFillToolStripMenuItem"
        Me.ShortFillToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ShortFillToolStripMenuItem.Text = "ShortFill"
        '
        'SetThisPageAsHomepageToolStripMenuItem
        '
        Me.SetThisPageAsHomepageToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SetThisPageAsHomepageToolStripMenuItem.Name = "SetThisPageAsHomepageToolStripMenuItem"
        Me.SetThisPageAsHomepageToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.SetThisPageAsHomepageToolStripMenuItem.Text = "Set this Page as Homepage"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'FireWebHelpToolStripMenuItem
        '
        Me.FireWebHelpToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebHelpToolStripMenuItem.Name = "FireWebHelpToolStripMenuItem"
        Me.FireWebHelpToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FireWebHelpToolStripMenuItem.Text = "FireWeb Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check For Updates"
        '
        'SendBugsToFireWebToolStripMenuItem
        '
        Me.SendBugsToFireWebToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SendBugsToFireWebToolStripMenuItem.Name = "SendBugsToFireWebToolStripMenuItem"
        Me.SendBugsToFireWebToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SendBugsToFireWebToolStripMenuItem.Text = "Send Bugs to FireWeb"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Addtab
        '
        Me.Addtab.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Addtab.Image = My.Resources.Resources.add_tab
        Me.Addtab.Location = New System.Drawing.Point(203, 26)
        Me.Addtab.Name = "Addtab"
        Me.Addtab.Size = New System.Drawing.Size(31, 28)
        Me.Addtab.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Addtab.TabIndex = 2
        Me.Addtab.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Addtab, "New Tab")
        '
        'SmoothScrollingToolStripMenuItem
        '
        Me.SmoothScrollingToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SmoothScrollingToolStripMenuItem.Name = "SmoothScrollingToolStripMenuItem"
        Me.SmoothScrollingToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.SmoothScrollingToolStripMenuItem.Text = "Smooth Scrolling"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.ViewToolStripMenuItem1, Me.ToolsToolStripMenuItem1, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(544, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem1, Me.SaveToolStripMenuItem1, Me.PrintToolStripMenuItem1, Me.PrintPreviewToolStripMenuItem1, Me.PageSetupToolStripMenuItem1, Me.NewTabToolStripMenuItem1, Me.DuplicateTabToolStripMenuItem2, Me.CloseTabToolStripMenuItem1, Me.NewWindowToolStripMenuItem1, Me.FireWebDownloaderToolStripMenuItem, Me.ExitToolStripMenuItem1, Me.PropertiesToolStripMenuItem1, Me.ImportExportDataToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'OpenToolStripMenuItem1
        '
        Me.OpenToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        Me.OpenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.OpenToolStripMenuItem1.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.SaveToolStripMenuItem1.Text = "Save"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.PrintToolStripMenuItem1.Text = "Print"
        '
        'PrintPreviewToolStripMenuItem1
        '
        Me.PrintPreviewToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrintPreviewToolStripMenuItem1.Name = "PrintPreviewToolStripMenuItem1"
        Me.PrintPreviewToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.PrintPreviewToolStripMenuItem1.Text = "Print Preview"
        '
        'PageSetupToolStripMenuItem1
        '
        Me.PageSetupToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PageSetupToolStripMenuItem1.Name = "PageSetupToolStripMenuItem1"
        Me.PageSetupToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.PageSetupToolStripMenuItem1.Text = "Page Setup"
        '
        'NewTabToolStripMenuItem1
        '
        Me.NewTabToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NewTabToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UltraModeToolStripMenuItem, Me.LightningModeToolStripMenuItem})
        Me.NewTabToolStripMenuItem1.Name = "NewTabToolStripMenuItem1"
        Me.NewTabToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewTabToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.NewTabToolStripMenuItem1.Text = "New Tab"
        '
        'UltraModeToolStripMenuItem
        '
        Me.UltraModeToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UltraModeToolStripMenuItem.Name = "UltraModeToolStripMenuItem"
        Me.UltraModeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UltraModeToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.UltraModeToolStripMenuItem.Text = "Ultra Mode"
        '
        'LightningModeToolStripMenuItem
        '
        Me.LightningModeToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LightningModeToolStripMenuItem.Name = "LightningModeToolStripMenuItem"
        Me.LightningModeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LightningModeToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.LightningModeToolStripMenuItem.Text = "Lightning Mode"
        '
        'DuplicateTabToolStripMenuItem2
        '
        Me.DuplicateTabToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DuplicateTabToolStripMenuItem2.Name = "DuplicateTabToolStripMenuItem2"
        Me.DuplicateTabToolStripMenuItem2.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                        Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DuplicateTabToolStripMenuItem2.Size = New System.Drawing.Size(208, 22)
        Me.DuplicateTabToolStripMenuItem2.Text = "Duplicate Tab"
        '
        'CloseTabToolStripMenuItem1
        '
        Me.CloseTabToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CloseTabToolStripMenuItem1.Name = "CloseTabToolStripMenuItem1"
        Me.CloseTabToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseTabToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.CloseTabToolStripMenuItem1.Text = "Close Tab"
        '
        'NewWindowToolStripMenuItem1
        '
        Me.NewWindowToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NewWindowToolStripMenuItem1.Name = "NewWindowToolStripMenuItem1"
        Me.NewWindowToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewWindowToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.NewWindowToolStripMenuItem1.Text = "New Window"
        '
        'FireWebDownloaderToolStripMenuItem
        '
        Me.FireWebDownloaderToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebDownloaderToolStripMenuItem.Name = "FireWebDownloaderToolStripMenuItem"
        Me.FireWebDownloaderToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.FireWebDownloaderToolStripMenuItem.Text = "FireWeb Downloader"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'PropertiesToolStripMenuItem1
        '
        Me.PropertiesToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertiesToolStripMenuItem1.Name = "PropertiesToolStripMenuItem1"
        Me.PropertiesToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.PropertiesToolStripMenuItem1.Text = "Properties"
        '
        'ImportExportDataToolStripMenuItem
        '
        Me.ImportExportDataToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ImportExportDataToolStripMenuItem.Name = "ImportExportDataToolStripMenuItem"
        Me.ImportExportDataToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ImportExportDataToolStripMenuItem.Text = "Import/Export Data"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.SelectAllToolStripMenuItem1, Me.FindOnThisPageToolStripMenuItem1})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem1.Text = "Edit"
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All..."
        '
        'FindOnThisPageToolStripMenuItem1
        '
        Me.FindOnThisPageToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FindOnThisPageToolStripMenuItem1.Name = "FindOnThisPageToolStripMenuItem1"
        Me.FindOnThisPageToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindOnThisPageToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.FindOnThisPageToolStripMenuItem1.Text = "Find on this Page..."
        '
        'ViewToolStripMenuItem1
        '
        Me.ViewToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SourceToolStripMenuItem1, Me.HistoryToolStripMenuItem1, Me.BookmarksToolStripMenuItem1, Me.DownloadsToolStripMenuItem1, Me.SearchHistoryToolStripMenuItem, Me.SpeedDialToolStripMenuItem1, Me.HomeToolStripMenuItem, Me.StopToolStripMenuItem1, Me.RefreshToolStripMenuItem, Me.ZoomToolStripMenuItem1, Me.FullScreenToolStripMenuItem1})
        Me.ViewToolStripMenuItem1.Name = "ViewToolStripMenuItem1"
        Me.ViewToolStripMenuItem1.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem1.Text = "View"
        '
        'SourceToolStripMenuItem1
        '
        Me.SourceToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SourceToolStripMenuItem1.Name = "SourceToolStripMenuItem1"
        Me.SourceToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.SourceToolStripMenuItem1.Text = "Source"
        '
        'HistoryToolStripMenuItem1
        '
        Me.HistoryToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.HistoryToolStripMenuItem1.Name = "HistoryToolStripMenuItem1"
        Me.HistoryToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HistoryToolStripMenuItem1.ShowShortcutKeys = False
        Me.HistoryToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.HistoryToolStripMenuItem1.Text = "History"
        '
        'BookmarksToolStripMenuItem1
        '
        Me.BookmarksToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BookmarksToolStripMenuItem1.Name = "BookmarksToolStripMenuItem1"
        Me.BookmarksToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BookmarksToolStripMenuItem1.ShowShortcutKeys = False
        Me.BookmarksToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.BookmarksToolStripMenuItem1.Text = "Bookmarks"
        '
        'DownloadsToolStripMenuItem1
        '
        Me.DownloadsToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DownloadsToolStripMenuItem1.Name = "DownloadsToolStripMenuItem1"
        Me.DownloadsToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.DownloadsToolStripMenuItem1.ShowShortcutKeys = False
        Me.DownloadsToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.DownloadsToolStripMenuItem1.Text = "Downloads"
        '
        'SearchHistoryToolStripMenuItem
        '
        Me.SearchHistoryToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SearchHistoryToolStripMenuItem.Name = "SearchHistoryToolStripMenuItem"
        Me.SearchHistoryToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.SearchHistoryToolStripMenuItem.Text = "Search History"
        '
        'SpeedDialToolStripMenuItem1
        '
        Me.SpeedDialToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SpeedDialToolStripMenuItem1.Name = "SpeedDialToolStripMenuItem1"
        Me.SpeedDialToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Alt) _
                        Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
        Me.SpeedDialToolStripMenuItem1.ShowShortcutKeys = False
        Me.SpeedDialToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.SpeedDialToolStripMenuItem1.Text = "Speed Dial"
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.HomeToolStripMenuItem.Text = "Home"
        '
        'StopToolStripMenuItem1
        '
        Me.StopToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StopToolStripMenuItem1.Name = "StopToolStripMenuItem1"
        Me.StopToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.StopToolStripMenuItem1.Text = "Stop"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'ZoomToolStripMenuItem1
        '
        Me.ZoomToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ZoomToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17})
        Me.ZoomToolStripMenuItem1.Name = "ZoomToolStripMenuItem1"
        Me.ZoomToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.ZoomToolStripMenuItem1.Text = "Zoom"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripMenuItem13.Text = "100"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripMenuItem14.Text = "200"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripMenuItem15.Text = "250"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripMenuItem16.Text = "500"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripMenuItem17.Text = "1000"
        '
        'FullScreenToolStripMenuItem1
        '
        Me.FullScreenToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FullScreenToolStripMenuItem1.Name = "FullScreenToolStripMenuItem1"
        Me.FullScreenToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullScreenToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.FullScreenToolStripMenuItem1.Text = "FullScreen"
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearBrowsingHistoryToolStripMenuItem1, Me.FireFillToolStripMenuItem1, Me.PrivateBrowsingToolStripMenuItem, Me.ManageAddonsToolStripMenuItem1, Me.BlocklistToolStripMenuItem, Me.OptionsToolStripMenuItem1, Me.UserInfoToolStripMenuItem1, Me.RSSReaderToolStripMenuItem, Me.DownloadManagerToolStripMenuItem, Me.RestoreLastSessionToolStripMenuItem, Me.FireWebNoteBookToolStripMenuItem, Me.FireWebImageEditorToolStripMenuItem, Me.FireWebSecureToolStripMenuItem, Me.FireWebPDFViewerToolStripMenuItem, Me.FireWebAudioPlayerToolStripMenuItem, Me.FireWebTorrentDownloaderToolStripMenuItem})
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        Me.ToolsToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem1.Text = "Tools"
        '
        'ClearBrowsingHistoryToolStripMenuItem1
        '
        Me.ClearBrowsingHistoryToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClearBrowsingHistoryToolStripMenuItem1.Name = "ClearBrowsingHistoryToolStripMenuItem1"
        Me.ClearBrowsingHistoryToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                        Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.ClearBrowsingHistoryToolStripMenuItem1.ShowShortcutKeys = False
        Me.ClearBrowsingHistoryToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.ClearBrowsingHistoryToolStripMenuItem1.Text = "Clear Browsing History"
        '
        'FireFillToolStripMenuItem1
        '
        Me.FireFillToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireFillToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FasterNavigatingToolStripMenuItem, Me.FasterSearchToolStripMenuItem, Me.QuickFillToolStripMenuItem})
        Me.FireFillToolStripMenuItem1.Name = "FireFillToolStripMenuItem1"
        Me.FireFillToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.FireFillToolStripMenuItem1.Text = "FireFill"
        '
        'FasterNavigatingToolStripMenuItem
        '
        Me.FasterNavigatingToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FasterNavigatingToolStripMenuItem.Name = "FasterNavigatingToolStripMenuItem"
        Me.FasterNavigatingToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.FasterNavigatingToolStripMenuItem.Text = "Faster Navigating"
        '
        'FasterSearchToolStripMenuItem
        '
        Me.FasterSearchToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FasterSearchToolStripMenuItem.Name = "FasterSearchToolStripMenuItem"
        Me.FasterSearchToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.FasterSearchToolStripMenuItem.Text = "Faster Search"
        '
        'QuickFillToolStripMenuItem
        '
        Me.QuickFillToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.QuickFillToolStripMenuItem.Name = "QuickFillToolStripMenuItem"
        Me.QuickFillToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.QuickFillToolStripMenuItem.Text = "QuickFill"
        '
        'PrivateBrowsingToolStripMenuItem
        '
        Me.PrivateBrowsingToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrivateBrowsingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UltraModeToolStripMenuItem2, Me.LightningModeToolStripMenuItem2})
        Me.PrivateBrowsingToolStripMenuItem.Name = "PrivateBrowsingToolStripMenuItem"
        Me.PrivateBrowsingToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.PrivateBrowsingToolStripMenuItem.Text = "Private Browsing"
        '
        'UltraModeToolStripMenuItem2
        '
        Me.UltraModeToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UltraModeToolStripMenuItem2.Name = "UltraModeToolStripMenuItem2"
        Me.UltraModeToolStripMenuItem2.Size = New System.Drawing.Size(146, 22)
        Me.UltraModeToolStripMenuItem2.Text = "Ultra Mode"
        '
        'LightningModeToolStripMenuItem2
        '
        Me.LightningModeToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LightningModeToolStripMenuItem2.Name = "LightningModeToolStripMenuItem2"
        Me.LightningModeToolStripMenuItem2.Size = New System.Drawing.Size(146, 22)
        Me.LightningModeToolStripMenuItem2.Text = "Lightning Mode"
        '
        'ManageAddonsToolStripMenuItem1
        '
        Me.ManageAddonsToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ManageAddonsToolStripMenuItem1.Name = "ManageAddonsToolStripMenuItem1"
        Me.ManageAddonsToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.ManageAddonsToolStripMenuItem1.Text = "Manage Addons..."
        '
        'BlocklistToolStripMenuItem
        '
        Me.BlocklistToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BlocklistToolStripMenuItem.Name = "BlocklistToolStripMenuItem"
        Me.BlocklistToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.BlocklistToolStripMenuItem.Text = "Blocklist"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'UserInfoToolStripMenuItem1
        '
        Me.UserInfoToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UserInfoToolStripMenuItem1.Name = "UserInfoToolStripMenuItem1"
        Me.UserInfoToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.UserInfoToolStripMenuItem1.Text = "User Info"
        '
        'RSSReaderToolStripMenuItem
        '
        Me.RSSReaderToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RSSReaderToolStripMenuItem.Name = "RSSReaderToolStripMenuItem"
        Me.RSSReaderToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.RSSReaderToolStripMenuItem.Text = "RSS Reader"
        '
        'DownloadManagerToolStripMenuItem
        '
        Me.DownloadManagerToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DownloadManagerToolStripMenuItem.Name = "DownloadManagerToolStripMenuItem"
        Me.DownloadManagerToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DownloadManagerToolStripMenuItem.Text = "Download Manager"
        '
        'RestoreLastSessionToolStripMenuItem
        '
        Me.RestoreLastSessionToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RestoreLastSessionToolStripMenuItem.Name = "RestoreLastSessionToolStripMenuItem"
        Me.RestoreLastSessionToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.RestoreLastSessionToolStripMenuItem.Text = "Restore Last Session"
        '
        'FireWebNoteBookToolStripMenuItem
        '
        Me.FireWebNoteBookToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebNoteBookToolStripMenuItem.Name = "FireWebNoteBookToolStripMenuItem"
        Me.FireWebNoteBookToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FireWebNoteBookToolStripMenuItem.Text = "FireWeb NoteBook"
        '
        'FireWebImageEditorToolStripMenuItem
        '
        Me.FireWebImageEditorToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebImageEditorToolStripMenuItem.Name = "FireWebImageEditorToolStripMenuItem"
        Me.FireWebImageEditorToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FireWebImageEditorToolStripMenuItem.Text = "FireWeb Image Editor"
        '
        'FireWebSecureToolStripMenuItem
        '
        Me.FireWebSecureToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebSecureToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FireWebSecureSettingsToolStripMenuItem, Me.FillDataFromFireWebSecureToolStripMenuItem})
        Me.FireWebSecureToolStripMenuItem.Name = "FireWebSecureToolStripMenuItem"
        Me.FireWebSecureToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FireWebSecureToolStripMenuItem.Text = "FireWeb Secure"
        '
        'FireWebSecureSettingsToolStripMenuItem
        '
        Me.FireWebSecureSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebSecureSettingsToolStripMenuItem.Name = "FireWebSecureSettingsToolStripMenuItem"
        Me.FireWebSecureSettingsToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.FireWebSecureSettingsToolStripMenuItem.Text = "FireWeb Secure Settings"
        '
        'FillDataFromFireWebSecureToolStripMenuItem
        '
        Me.FillDataFromFireWebSecureToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FillDataFromFireWebSecureToolStripMenuItem.Name = "FillDataFromFireWebSecureToolStripMenuItem"
        Me.FillDataFromFireWebSecureToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.FillDataFromFireWebSecureToolStripMenuItem.Text = "Fill data from FireWeb Secure"
        '
        'FireWebPDFViewerToolStripMenuItem
        '
        Me.FireWebPDFViewerToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebPDFViewerToolStripMenuItem.Name = "FireWebPDFViewerToolStripMenuItem"
        Me.FireWebPDFViewerToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FireWebPDFViewerToolStripMenuItem.Text = "FireWeb PDF Viewer"
        '
        'FireWebAudioPlayerToolStripMenuItem
        '
        Me.FireWebAudioPlayerToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebAudioPlayerToolStripMenuItem.Name = "FireWebAudioPlayerToolStripMenuItem"
        Me.FireWebAudioPlayerToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FireWebAudioPlayerToolStripMenuItem.Text = "FireWeb Audio Player"
        '
        'FireWebTorrentDownloaderToolStripMenuItem
        '
        Me.FireWebTorrentDownloaderToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FireWebTorrentDownloaderToolStripMenuItem.Name = "FireWebTorrentDownloaderToolStripMenuItem"
        Me.FireWebTorrentDownloaderToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FireWebTorrentDownloaderToolStripMenuItem.Text = "FireWeb Torrent Downloader"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem2, Me.AboutToolStripMenuItem1, Me.CheckForUpdatesToolStripMenuItem1, Me.SendBugsAndCrashesToQuadeliaToolStripMenuItem, Me.GetMoreAddonsForFireWebToolStripMenuItem, Me.ElreVexHomepageToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(239, 22)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'CheckForUpdatesToolStripMenuItem1
        '
        Me.CheckForUpdatesToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckForUpdatesToolStripMenuItem1.Name = "CheckForUpdatesToolStripMenuItem1"
        Me.CheckForUpdatesToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.CheckForUpdatesToolStripMenuItem1.Text = "Check for Updates"
        '
        'SendBugsAndCrashesToQuadeliaToolStripMenuItem
        '
        Me.SendBugsAndCrashesToQuadeliaToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SendBugsAndCrashesToQuadeliaToolStripMenuItem.Name = "SendBugsAndCrashesToQuadeliaToolStripMenuItem"
        Me.SendBugsAndCrashesToQuadeliaToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.SendBugsAndCrashesToQuadeliaToolStripMenuItem.Text = "Send Bugs and Crashes to Quadelia"
        '
        'GetMoreAddonsForFireWebToolStripMenuItem
        '
        Me.GetMoreAddonsForFireWebToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GetMoreAddonsForFireWebToolStripMenuItem.Name = "GetMoreAddonsForFireWebToolStripMenuItem"
        Me.GetMoreAddonsForFireWebToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.GetMoreAddonsForFireWebToolStripMenuItem.Text = "Get More Addons For FireWeb"
        '
        'ElreVexHomepageToolStripMenuItem
        '
        Me.ElreVexHomepageToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ElreVexHomepageToolStripMenuItem.Name = "ElreVexHomepageToolStripMenuItem"
        Me.ElreVexHomepageToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ElreVexHomepageToolStripMenuItem.Text = "QuadeLia FireWeb Homepage"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTabToolStripMenuItem2, Me.CloseTabToolStripMenuItem2, Me.BookmarkThisTabToolStripMenuItem, Me.DuplicateTabToolStripMenuItem1, Me.ReopenClosedTabToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(162, 114)
        '
        'NewTabToolStripMenuItem2
        '
        Me.NewTabToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NewTabToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UltraModeToolStripMenuItem1, Me.LightningModeToolStripMenuItem1})
        Me.NewTabToolStripMenuItem2.Name = "NewTabToolStripMenuItem2"
        Me.NewTabToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.NewTabToolStripMenuItem2.Text = "New Tab"
        '
        'UltraModeToolStripMenuItem1
        '
        Me.UltraModeToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UltraModeToolStripMenuItem1.Name = "UltraModeToolStripMenuItem1"
        Me.UltraModeToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.UltraModeToolStripMenuItem1.Text = "Ultra Mode"
        '
        'LightningModeToolStripMenuItem1
        '
        Me.LightningModeToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LightningModeToolStripMenuItem1.Name = "LightningModeToolStripMenuItem1"
        Me.LightningModeToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.LightningModeToolStripMenuItem1.Text = "Lightning Mode"
        '
        'CloseTabToolStripMenuItem2
        '
        Me.CloseTabToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CloseTabToolStripMenuItem2.Name = "CloseTabToolStripMenuItem2"
        Me.CloseTabToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.CloseTabToolStripMenuItem2.Text = "Close Tab"
        '
        'BookmarkThisTabToolStripMenuItem
        '
        Me.BookmarkThisTabToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BookmarkThisTabToolStripMenuItem.Name = "BookmarkThisTabToolStripMenuItem"
        Me.BookmarkThisTabToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.BookmarkThisTabToolStripMenuItem.Text = "Bookmark this Tab"
        '
        'DuplicateTabToolStripMenuItem1
        '
        Me.DuplicateTabToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DuplicateTabToolStripMenuItem1.Name = "DuplicateTabToolStripMenuItem1"
        Me.DuplicateTabToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.DuplicateTabToolStripMenuItem1.Text = "Duplicate Tab"
        '
        'ReopenClosedTabToolStripMenuItem
        '
        Me.ReopenClosedTabToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ReopenClosedTabToolStripMenuItem.Name = "ReopenClosedTabToolStripMenuItem"
        Me.ReopenClosedTabToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ReopenClosedTabToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                        Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.ReopenClosedTabToolStripMenuItem.ShowShortcutKeys = False
        Me.ReopenClosedTabToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ReopenClosedTabToolStripMenuItem.Text = "Reopen Closed Tab"
        '
        'PPreview
        '
        Me.PPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.PPreview.Enabled = True
        Me.PPreview.Icon = CType(resources.GetObject("PPreview.Icon"), System.Drawing.Icon)
        Me.PPreview.Name = "PPreview"
        Me.PPreview.ShowIcon = False
        Me.PPreview.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(148, 255)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(179, 121)
        Me.ListBox1.TabIndex = 4
        Me.ListBox1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = ElreVex.TabControl.TabAlignment.Top
        Me.TabControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.MenuRenderer = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(544, 483)
        Me.TabControl1.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighSpeed
        Me.TabControl1.TabBackHighColor = System.Drawing.Color.Gray
        Me.TabControl1.TabBackLowColor = System.Drawing.Color.Silver
        Me.TabControl1.TabBackLowColorDisabled = System.Drawing.SystemColors.Control
        Me.TabControl1.TabBorderEnhanced = True
        Me.TabControl1.TabBorderEnhanceWeight = ElreVex.TabControl.Weight.Medium
        Me.TabControl1.TabCloseButtonBackHighColor = System.Drawing.Color.Orange
        Me.TabControl1.TabCloseButtonBackHighColorHot = System.Drawing.Color.DarkOrange
        Me.TabControl1.TabCloseButtonBackLowColor = System.Drawing.Color.Gold
        Me.TabControl1.TabCloseButtonBackLowColorHot = System.Drawing.Color.Orange
        Me.TabControl1.TabCloseButtonBorderColor = System.Drawing.Color.DarkOrange
        Me.TabControl1.TabCloseButtonBorderColorHot = System.Drawing.Color.Orange
        Me.TabControl1.TabCloseButtonImage = Nothing
        Me.TabControl1.TabCloseButtonImageDisabled = Nothing
        Me.TabControl1.TabCloseButtonImageHot = Nothing
        Me.TabControl1.TabGlassGradient = True
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabMinimumWidth = 200
        Me.TabControl1.TabOffset = 0
        Me.TabControl1.TabsDirection = ElreVex.TabControl.FlowDirection.LeftToRight
        Me.TabControl1.TopSeparator = False
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Desktop
        Me.ClientSize = New System.Drawing.Size(544, 507)
        Me.Controls.Add(Me.Addtab)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "FireWeb"
        CType(Me.Addtab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
