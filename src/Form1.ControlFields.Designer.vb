Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearBrowsingHistoryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireFillToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FasterNavigatingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FasterSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrivateBrowsingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageAddonsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlocklistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendBugsAndCrashesToQuadeliaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewTabToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UltraModeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LightningModeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseTabToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BookmarkThisTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateTabToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents UserInfoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PropertiesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents RSSReaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportExportDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreLastSessionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReopenClosedTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents FireWebNoteBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebImageEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UltraModeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LightningModeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebSecureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebSecureSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FillDataFromFireWebSecureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
