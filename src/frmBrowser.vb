Imports System.Xml
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBrowser
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripMenuItem23 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip7 As ContextMenuStrip
    Friend WithEvents Button9 As Button
    Friend WithEvents CopyLinkedTextToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TranslateToEnglishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InspectElementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InspectElementToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents InspectElementToolStripMenuItem2 As ToolStripMenuItem

    ''' <summary>
    ''' This is Nothing until assigned.
    ''' </summary>
    Dim Ele As HtmlElement
    'Variables needed for bookmarks and history
    Dim historyitem As XmlDocument
    ''' <summary>
    ''' Declared without New, both XML documents are Nothing until created, so one must be built or
    ''' loaded before bookmarks or history are read.
    ''' </summary>
    Dim bookmarks As XmlDocument
    ''' <summary>
    ''' This is Nothing, not an empty string, until assigned.
    ''' </summary>
    Dim directory As String

    Dim int As Integer = 0
    ''' <summary>
    ''' This is Public, so code outside this form can read and change the count. It starts at 0.
    ''' </summary>
    Public NumFeeds As Integer = 0

    'New code to enable dragging of form when using manual fullscreen instead of usign the fullscreenform classs.
    Dim drag As Boolean = False
    ''' <summary>
    ''' Dim at class level makes these Private to the form. They stay 0 until set.
    ''' </summary>
    Dim x As Integer
    Dim y As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components throws. Without it
        ' the base form's window handle and resources would stay held.
        Try
            ' Components are released only when disposing is True. A finalizer call passes False,
            ' and other managed objects may already be finalized by then. components stays Nothing
            ' when the designer added no components, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
