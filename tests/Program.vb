''' <summary>The program's windows, reached as the program reaches them: through its default instances.</summary>
Friend Module Program
    ''' <summary>The program's default form instances (Form1, ViewSource, ...).</summary>
    Public Function Forms() As ElreVex.My.MyProject.MyForms
        Return ElreVex.My.MyProject.Forms
    End Function

    ''' <summary>The program's settings (My.Settings).</summary>
    Public Function Settings() As ElreVex.My.MySettings
        Return ElreVex.My.MySettings.Default
    End Function

    ''' <summary>Shows the main window if it is not showing, and returns it.</summary>
    Public Function Window() As Form1
        If Not Forms.Form1.Visible Then Forms.Form1.Show()
        Return Forms.Form1
    End Function

    ''' <summary>Raises the Click event of a control that has no PerformClick, as a user's click does.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>The selected tab's form.</summary>
    Public Function Selected() As Form
        Return Window().TabControl1.SelectedForm
    End Function
End Module
