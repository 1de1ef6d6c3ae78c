' Declares the fields for the form's controls and its cleanup logic: a tab control of the
' project's own ElreVex.TabControl type, two separate sets of menu items, one MenuStrip, a Windows
' Forms timer, a picture box and one integer index. Every control field is WithEvents, so any
' method with a Handles clause on it is hooked to the object currently stored in that field. The
' constructor calls InitializeComponent, which must run before any of these fields is read.
' Dispose frees the components container and then always hands off to the base Form. The Imports
' of System.Threading.Thread make shared members of Thread, such as Sleep, usable without
' qualification.
#Region "Imports"
Imports System.ComponentModel
Imports System.Threading
Imports System.Threading.Thread
Imports Gecko
Imports Gecko.Xpcom
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports ElreVex.DLManager
Imports System.IO.Compression
Imports ElreVex.SpeedDial
Imports CrashReporterDotNET
#End Region

#Region "Form1"
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Typed as ElreVex.TabControl, not System.Windows.Forms.TabControl, so only the members that
    ''' the ElreVex type exposes can be used through this field; assigning a new instance moves
    ''' every Handles-bound handler to it.
    ''' </summary>
    Friend WithEvents TabControl1 As ElreVex.TabControl
    ''' <summary>
    ''' These unsuffixed menu item fields are separate objects from the fields with the same names
    ''' ending in 1. Changing Text, Enabled or Checked on one does not change its twin, so any state
    ''' both must share has to be set on both.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindOnThisPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BookmarksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SourceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearBrowsingHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageAddonsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Like every item here, this is a plain ToolStripMenuItem. A checked look only appears if code
    ''' sets Checked or CheckOnClick on it.
    ''' </summary>
    Friend WithEvents InPrivateBrowsingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncodingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnicodeUTF8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToLeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToRightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebLightningDownloaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireFillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FillPasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoFillAndAutoSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread that owns the form, so a Tick
    ''' handler can touch these controls without Invoke. It fires only while Enabled is True, and a
    ''' slow handler delays the next tick rather than overlapping it.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FireWebSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoFillAndAutoNavigateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A PictureBox, not a button. It takes no keyboard focus and has no AcceptButton behaviour, so
    ''' it reacts only through its mouse events, such as Click.
    ''' </summary>
    Friend WithEvents Addtab As System.Windows.Forms.PictureBox
    Friend WithEvents ShortFillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeedDialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendBugsToFireWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The numbered items ToolStripMenuItem2 through ToolStripMenuItem10 are used as named. Their
    ''' role comes only from the Text and handlers given to them.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetThisPageAsHomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmoothScrollingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This MenuStrip is the only menu strip field declared here. Menu item fields show up on
    ''' screen only once they are added to some Items or DropDownItems collection.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' This is the start of the second set of items, suffixed with 1. Each one is a separate
    ''' instance from its unsuffixed namesake, so a handler bound with Handles to only one of the
    ''' two will not run for the other.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UltraModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LightningModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWindowToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebDownloaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindOnThisPageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SourceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BookmarksToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeedDialToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripMenuItem13 through ToolStripMenuItem16 follow the same rule as the earlier numbered
    ''' items. The missing numbers 11 and 12 have no field here.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickFillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebPDFViewerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebAudioPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireWebTorrentDownloaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMoreAddonsForFireWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElreVexHomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Declare"
    ''' <summary>
    ''' Integer field that starts at 0 until code assigns it. 0 is also a valid first index, so a
    ''' read before any assignment cannot be told apart from a real first position.
    ''' </summary>
    Private m_CurrentIndex As Integer
#End Region

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor. InitializeComponent must
    ''' stay the first call, because every WithEvents field above stays Nothing until it runs, and
    ''' touching one earlier throws NullReferenceException.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws. Without it,
        ' the base Form's handle and child controls would be left undisposed whenever
        ' components.Dispose fails.
        Try
            ' disposing is False when this runs from the finalizer, and then other managed objects
            ' must not be touched, so the container is skipped. components stays Nothing when
            ' nothing was ever added to it, and the check prevents a NullReferenceException in
            ' that case.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component registered in it, such as a
                ' Timer created with the container, which also stops it from raising further Tick
                ' events.
                components.Dispose()
            End If
        Finally
            ' This runs last, after the container, and passes the same disposing flag on. The base
            ' Form then releases its window handle and disposes its child controls, which stops
            ' events from reaching the handlers bound to these fields.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
#End Region
