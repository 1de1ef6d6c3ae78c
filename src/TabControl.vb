' Hosts whole forms as child controls of one control: a Strip panel painted by hand on top and a
' Pages panel filling the rest. TabPages.Add hands each form to AddForm, which embeds it and calls
' SelectForm; SelectForm keeps only the selected form visible and raises SelectedTabChanged.
' Strip_Paint and Strip_MouseDown both place tabs through TabBounds and CloseBounds, so what is
' drawn and what is clicked always match. The order of TabPages.Forms is the order of the tabs on
' the strip.
Imports System.Drawing.Drawing2D

''' <summary>
''' Holds whole Forms as tabs: a strip of tabs on top, the selected form filling the rest.
''' A form added through TabPages.Add becomes the selected tab; its tab caption follows the form's
''' Text and Icon, and closing the form removes its tab.
''' </summary>
Public Class TabControl
    Inherits System.Windows.Forms.UserControl

    Public Enum TabAlignment
        Top
        Bottom
    End Enum

    Public Enum Weight
        Soft
        Medium
        Strong
    End Enum

    ''' <summary>
    ''' TabsDirection takes this value; with RightToLeft, TabBounds counts tab slots from the
    ''' strip's right edge instead of its left.
    ''' </summary>
    Public Enum FlowDirection
        LeftToRight
        RightToLeft
    End Enum

    ''' <summary>
    ''' Raised by SelectForm after visibility and the strip are updated, also when the last tab
    ''' closes and SelectedForm becomes Nothing.
    ''' </summary>
    Public Event SelectedTabChanged As EventHandler

    ''' <summary>
    ''' Strip holds no child controls; every tab is drawn in Strip_Paint and found by position in
    ''' Strip_MouseDown.
    ''' </summary>
    Private ReadOnly Strip As New Panel
    Private ReadOnly Pages As New Panel
    ''' <summary>
    ''' Nothing until the first form is added, and Nothing again once the last one closes.
    ''' </summary>
    Private m_SelectedForm As Form

    Public Sub New()
        Strip.Dock = DockStyle.Top
        Strip.Height = 28
        Pages.Dock = DockStyle.Fill
        ' Never zero-sized: Mono maps a hosted form again when it grows from zero size, and the
        ' form's VisibleChanged then sets its bounds again, endlessly (full screen sets Height = 0).
        Pages.MinimumSize = New Size(1, 1)
        ' Pages is added before Strip so docking lays out Strip first at the top and Pages fills
        ' only what is left; in the other order the Fill panel would run under the strip.
        Controls.Add(Pages)
        Controls.Add(Strip)
        m_TabPages = New TabPageCollection(Me)
        AddHandler Strip.Paint, AddressOf Strip_Paint
        AddHandler Strip.MouseDown, AddressOf Strip_MouseDown
    End Sub

#Region "Settings"
    Public Property Alignment As TabAlignment
    Public Property MenuRenderer As ToolStripRenderer
    Public Property SmoothingMode As SmoothingMode
    Public Property TabBackHighColor As Color = Color.Gray
    Public Property TabBackLowColor As Color = Color.Silver
    Public Property TabBackLowColorDisabled As Color = SystemColors.Control
    Public Property TabBorderEnhanced As Boolean
    Public Property TabBorderEnhanceWeight As Weight
    Public Property TabCloseButtonBackHighColor As Color = Color.Orange
    Public Property TabCloseButtonBackHighColorHot As Color
    Public Property TabCloseButtonBackLowColor As Color = Color.Gold
    Public Property TabCloseButtonBackLowColorHot As Color
    Public Property TabCloseButtonBorderColor As Color = Color.DarkOrange
    Public Property TabCloseButtonBorderColorHot As Color
    Public Property TabCloseButtonImage As Image
    Public Property TabCloseButtonImageDisabled As Image
    Public Property TabCloseButtonImageHot As Image
    Public Property TabGlassGradient As Boolean
    Public Property TabOffset As Integer
    Public Property TabsDirection As FlowDirection
    Public Property TopSeparator As Boolean
#End Region

#Region "Tab sizes"
    Private m_TabPadLeft, m_TabPadRight As Integer
    Private m_TabMaximumWidth As Integer = 200
    ''' <summary>
    ''' Both default to 200, so TabWidth starts out at 200.
    ''' </summary>
    Private m_TabMinimumWidth As Integer = 200

    Public Property TabPadLeft As Integer
        Get
            Return m_TabPadLeft
        End Get
        Set(value As Integer)
            m_TabPadLeft = value
            ' Invalidate repaints with the new padding; Strip_MouseDown reads the same value on
            ' the next click, so no other state needs updating.
            Strip.Invalidate()
        End Set
    End Property

    Public Property TabPadRight As Integer
        Get
            Return m_TabPadRight
        End Get
        Set(value As Integer)
            m_TabPadRight = value
            Strip.Invalidate()
        End Set
    End Property

    Public Property TabMaximumWidth As Integer
        Get
            Return m_TabMaximumWidth
        End Get
        Set(value As Integer)
            m_TabMaximumWidth = value
            Strip.Invalidate()
        End Set
    End Property

    Public Property TabMinimumWidth As Integer
        Get
            Return m_TabMinimumWidth
        End Get
        Set(value As Integer)
            m_TabMinimumWidth = value
            Strip.Invalidate()
        End Set
    End Property

    ''' <summary>Each tab is this wide, padding included, so the n-th tab starts at n times it.</summary>
    Private Function TabWidth() As Integer
        ' The maximum is also capped at 200 and the minimum wins a conflict: minimum 150 and
        ' maximum 180 give 180; minimum 250 gives 250.
        Return Math.Max(TabMinimumWidth, Math.Min(TabMaximumWidth, 200))
    End Function

    Private Function TabBounds(index As Integer) As Rectangle
        ' With width 200 and pads of 4 and 4, index 2 starts at x = 400 + 4 = 404 and is 200 - 8 =
        ' 192 wide.
        Dim x As Integer = index * TabWidth() + TabPadLeft
        Dim w As Integer = TabWidth() - TabPadLeft - TabPadRight
        ' For a 1000 px strip, index 0 starts at 1000 - 200 + 4 = 804, so the first tab sits at
        ' the right end.
        If TabsDirection = FlowDirection.RightToLeft Then x = Strip.Width - (index + 1) * TabWidth() + TabPadLeft
        ' Tabs start 2 px below the strip's top; padding wider than the tab clamps the width to 0,
        ' and Strip_Paint then skips that tab.
        Return New Rectangle(x, 2, Math.Max(w, 0), Strip.Height - 2)
    End Function

    Private Function CloseBounds(index As Integer) As Rectangle
        Dim tab As Rectangle = TabBounds(index)
        ' A 14 px square whose right edge is 4 px inside the tab's right edge and whose top is 6
        ' px below the tab's top.
        Return New Rectangle(tab.Right - 18, tab.Top + 6, 14, 14)
    End Function
#End Region

    Private ReadOnly m_TabPages As TabPageCollection

    Public ReadOnly Property TabPages As TabPageCollection
        Get
            Return m_TabPages
        End Get
    End Property

    ''' <summary>The form of the selected tab, or Nothing when there is none.</summary>
    Public ReadOnly Property SelectedForm As Object
        Get
            ' Typed as Object, so callers cast it to the form class they expect.
            Return m_SelectedForm
        End Get
    End Property

    ''' <summary>Shows or hides the strip of tabs.</summary>
    Public Sub pnlvisible(visible As Boolean)
        ' Only the strip is hidden; a hidden docked control takes no space, so Pages grows into
        ' it.
        Strip.Visible = visible
    End Sub

    Private Sub SelectForm(form As Form)
        m_SelectedForm = form
        For Each page As Form In m_TabPages.Forms
            ' Other forms are hidden, not closed, so their pages stay loaded; passing Nothing
            ' hides them all.
            page.Visible = page Is form
        Next
        If form IsNot Nothing Then form.Focus()
        Strip.Invalidate()
        RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
    End Sub

    Private Sub AddForm(form As Form)
        ' A form must stop being top level before it can be added to a control's Controls
        ' collection.
        form.TopLevel = False
        form.FormBorderStyle = FormBorderStyle.None
        form.Dock = DockStyle.Fill
        m_TabPages.Forms.Add(form)
        Pages.Controls.Add(form)
        ' Repaints on every title change so the caption follows the page's Text.
        AddHandler form.TextChanged, Sub() Strip.Invalidate()
        AddHandler form.FormClosed, AddressOf Form_FormClosed
        ' Selecting shows the form, so it loads as the selected tab.
        SelectForm(form)
    End Sub

    Private Sub Form_FormClosed(sender As Object, e As FormClosedEventArgs)
        Dim form As Form = DirectCast(sender, Form)
        ' The index is read before Remove, so the tab that slides into that slot can take over the
        ' selection.
        Dim index As Integer = m_TabPages.Forms.IndexOf(form)
        m_TabPages.Forms.Remove(form)
        Pages.Controls.Remove(form)
        If form Is m_SelectedForm Then
            If m_TabPages.Forms.Count = 0 Then
                SelectForm(Nothing)
            Else
                ' With three tabs, closing index 1 selects the old index 2, now at 1; closing
                ' index 2 leaves two forms and selects Math.Min(2, 1) = 1.
                SelectForm(m_TabPages.Forms(Math.Min(index, m_TabPages.Forms.Count - 1)))
            End If
        End If
        Strip.Invalidate()
    End Sub

    Private Sub Strip_MouseDown(sender As Object, e As MouseEventArgs)
        For i As Integer = 0 To m_TabPages.Forms.Count - 1
            If TabBounds(i).Contains(e.Location) Then
                Dim form As Form = m_TabPages.Forms(i)
                If form IsNot m_SelectedForm Then SelectForm(form)
                ' The clicked tab is selected first, so closing it lets Form_FormClosed pass the
                ' selection to its neighbour.
                If e.Button = MouseButtons.Left AndAlso CloseBounds(i).Contains(e.Location) Then form.Close()
                ' The context menu opens with the clicked tab already selected.
                If e.Button = MouseButtons.Right AndAlso ContextMenuStrip IsNot Nothing Then ContextMenuStrip.Show(Strip, e.Location)
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Strip_Paint(sender As Object, e As PaintEventArgs)
        e.Graphics.SmoothingMode = SmoothingMode
        For i As Integer = 0 To m_TabPages.Forms.Count - 1
            Dim form As Form = m_TabPages.Forms(i)
            Dim tab As Rectangle = TabBounds(i)
            ' Skipped because a gradient brush cannot be made over a rectangle with no width.
            If tab.Width <= 0 Then Continue For
            ' Only the selected tab fades from TabBackHighColor; the others are painted flat in
            ' TabBackLowColor.
            Dim high As Color = If(form Is m_SelectedForm, TabBackHighColor, TabBackLowColor)
            Using back As New LinearGradientBrush(tab, high, TabBackLowColor, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(back, tab)
            End Using
            e.Graphics.DrawRectangle(Pens.DimGray, tab)
            Dim textLeft As Integer = tab.Left + 4
            If form.Icon IsNot Nothing AndAlso form.ShowIcon Then
                e.Graphics.DrawIcon(form.Icon, New Rectangle(tab.Left + 4, tab.Top + 5, 16, 16))
                textLeft += 20
            End If
            ' The text stops 20 px short of the tab's right edge to leave room for the close box.
            Dim textArea As New Rectangle(textLeft, tab.Top, tab.Right - 20 - textLeft, tab.Height)
            TextRenderer.DrawText(e.Graphics, form.Text, Font, textArea, Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine)
            Dim closeBox As Rectangle = CloseBounds(i)
            Using back As New LinearGradientBrush(closeBox, TabCloseButtonBackHighColor, TabCloseButtonBackLowColor, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(back, closeBox)
            End Using
            Using border As New Pen(TabCloseButtonBorderColor)
                e.Graphics.DrawRectangle(border, closeBox)
                e.Graphics.DrawLine(Pens.Black, closeBox.Left + 3, closeBox.Top + 3, closeBox.Right - 3, closeBox.Bottom - 3)
                e.Graphics.DrawLine(Pens.Black, closeBox.Left + 3, closeBox.Bottom - 3, closeBox.Right - 3, closeBox.Top + 3)
            End Using
        Next
    End Sub

    ''' <summary>The forms held as tabs, in the order they were added.</summary>
    Public Class TabPageCollection
        ''' <summary>
        ''' Add appends and Form_FormClosed removes, so list indexes are the tab slots TabBounds
        ''' uses.
        ''' </summary>
        Friend ReadOnly Forms As New List(Of Form)
        Private ReadOnly Owner As TabControl

        Friend Sub New(owner As TabControl)
            Me.Owner = owner
        End Sub

        Public Sub Add(form As Form)
            Owner.AddForm(form)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Forms.Count
            End Get
        End Property
    End Class

End Class
