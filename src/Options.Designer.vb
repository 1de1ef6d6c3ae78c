<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Homepage = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.searchengine = New System.Windows.Forms.TextBox()
        Me.HomeStart = New System.Windows.Forms.CheckBox()
        Me.OpenLightningStartup = New System.Windows.Forms.CheckBox()
        Me.PopupBlocker = New System.Windows.Forms.CheckBox()
        Me.EnableFireWebSecure = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Homepage :"
        '
        'Homepage
        '
        Me.Homepage.Location = New System.Drawing.Point(110, 12)
        Me.Homepage.Name = "Homepage"
        Me.Homepage.Size = New System.Drawing.Size(300, 20)
        Me.Homepage.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Search engine :"
        '
        'searchengine
        '
        Me.searchengine.Location = New System.Drawing.Point(110, 41)
        Me.searchengine.Name = "searchengine"
        Me.searchengine.Size = New System.Drawing.Size(300, 20)
        Me.searchengine.TabIndex = 3
        '
        'HomeStart
        '
        Me.HomeStart.AutoSize = True
        Me.HomeStart.Location = New System.Drawing.Point(15, 75)
        Me.HomeStart.Name = "HomeStart"
        Me.HomeStart.Size = New System.Drawing.Size(200, 17)
        Me.HomeStart.TabIndex = 4
        Me.HomeStart.Text = "Open the homepage in new tabs"
        Me.HomeStart.UseVisualStyleBackColor = True
        '
        'OpenLightningStartup
        '
        Me.OpenLightningStartup.AutoSize = True
        Me.OpenLightningStartup.Location = New System.Drawing.Point(15, 100)
        Me.OpenLightningStartup.Name = "OpenLightningStartup"
        Me.OpenLightningStartup.Size = New System.Drawing.Size(200, 17)
        Me.OpenLightningStartup.TabIndex = 5
        Me.OpenLightningStartup.Text = "Open Lightning tabs at startup"
        Me.OpenLightningStartup.UseVisualStyleBackColor = True
        '
        'PopupBlocker
        '
        Me.PopupBlocker.AutoSize = True
        Me.PopupBlocker.Location = New System.Drawing.Point(15, 125)
        Me.PopupBlocker.Name = "PopupBlocker"
        Me.PopupBlocker.Size = New System.Drawing.Size(200, 17)
        Me.PopupBlocker.TabIndex = 6
        Me.PopupBlocker.Text = "Block popups"
        Me.PopupBlocker.UseVisualStyleBackColor = True
        '
        'EnableFireWebSecure
        '
        Me.EnableFireWebSecure.AutoSize = True
        Me.EnableFireWebSecure.Location = New System.Drawing.Point(15, 150)
        Me.EnableFireWebSecure.Name = "EnableFireWebSecure"
        Me.EnableFireWebSecure.Size = New System.Drawing.Size(200, 17)
        Me.EnableFireWebSecure.TabIndex = 7
        Me.EnableFireWebSecure.Text = "Enable FireWeb Secure"
        Me.EnableFireWebSecure.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(254, 180)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(335, 180)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(424, 215)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.EnableFireWebSecure)
        Me.Controls.Add(Me.PopupBlocker)
        Me.Controls.Add(Me.OpenLightningStartup)
        Me.Controls.Add(Me.HomeStart)
        Me.Controls.Add(Me.searchengine)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Homepage)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.Text = "Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Homepage As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents searchengine As System.Windows.Forms.TextBox
    Friend WithEvents HomeStart As System.Windows.Forms.CheckBox
    Friend WithEvents OpenLightningStartup As System.Windows.Forms.CheckBox
    Friend WithEvents PopupBlocker As System.Windows.Forms.CheckBox
    Friend WithEvents EnableFireWebSecure As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
