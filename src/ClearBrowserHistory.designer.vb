<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClearBrowserHistory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClearBrowserHistory))
        Me.ClearHistory = New System.Windows.Forms.CheckBox()
        Me.ClearDownloads = New System.Windows.Forms.CheckBox()
        Me.ClearBookmarks = New System.Windows.Forms.CheckBox()
        Me.ClearUserInfo = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ClearSearchHistory = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'ClearHistory
        '
        Me.ClearHistory.AutoSize = True
        Me.ClearHistory.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClearHistory.Location = New System.Drawing.Point(59, 23)
        Me.ClearHistory.Name = "ClearHistory"
        Me.ClearHistory.Size = New System.Drawing.Size(85, 17)
        Me.ClearHistory.TabIndex = 0
        Me.ClearHistory.Text = "Clear History"
        Me.ClearHistory.UseVisualStyleBackColor = True
        '
        'ClearDownloads
        '
        Me.ClearDownloads.AutoSize = True
        Me.ClearDownloads.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClearDownloads.Location = New System.Drawing.Point(59, 55)
        Me.ClearDownloads.Name = "ClearDownloads"
        Me.ClearDownloads.Size = New System.Drawing.Size(106, 17)
        Me.ClearDownloads.TabIndex = 1
        Me.ClearDownloads.Text = "Clear Downloads"
        Me.ClearDownloads.UseVisualStyleBackColor = True
        '
        'ClearBookmarks
        '
        Me.ClearBookmarks.AutoSize = True
        Me.ClearBookmarks.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClearBookmarks.Location = New System.Drawing.Point(59, 87)
        Me.ClearBookmarks.Name = "ClearBookmarks"
        Me.ClearBookmarks.Size = New System.Drawing.Size(106, 17)
        Me.ClearBookmarks.TabIndex = 2
        Me.ClearBookmarks.Text = "Clear Bookmarks"
        Me.ClearBookmarks.UseVisualStyleBackColor = True
        '
        'ClearUserInfo
        '
        Me.ClearUserInfo.AutoSize = True
        Me.ClearUserInfo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClearUserInfo.Location = New System.Drawing.Point(59, 120)
        Me.ClearUserInfo.Name = "ClearUserInfo"
        Me.ClearUserInfo.Size = New System.Drawing.Size(96, 17)
        Me.ClearUserInfo.TabIndex = 3
        Me.ClearUserInfo.Text = "Clear User Info"
        Me.ClearUserInfo.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(90, 196)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 38)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(192, 196)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 38)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ClearSearchHistory
        '
        Me.ClearSearchHistory.AutoSize = True
        Me.ClearSearchHistory.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClearSearchHistory.Location = New System.Drawing.Point(59, 155)
        Me.ClearSearchHistory.Name = "ClearSearchHistory"
        Me.ClearSearchHistory.Size = New System.Drawing.Size(122, 17)
        Me.ClearSearchHistory.TabIndex = 6
        Me.ClearSearchHistory.Text = "Clear Search History"
        Me.ClearSearchHistory.UseVisualStyleBackColor = True
        '
        'ClearBrowserHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Desktop
        Me.ClientSize = New System.Drawing.Size(345, 246)
        Me.Controls.Add(Me.ClearSearchHistory)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ClearUserInfo)
        Me.Controls.Add(Me.ClearBookmarks)
        Me.Controls.Add(Me.ClearDownloads)
        Me.Controls.Add(Me.ClearHistory)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClearBrowserHistory"
        Me.Text = "Clear Browser History"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClearHistory As System.Windows.Forms.CheckBox
    Friend WithEvents ClearDownloads As System.Windows.Forms.CheckBox
    Friend WithEvents ClearBookmarks As System.Windows.Forms.CheckBox
    Friend WithEvents ClearUserInfo As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ClearSearchHistory As System.Windows.Forms.CheckBox
End Class
