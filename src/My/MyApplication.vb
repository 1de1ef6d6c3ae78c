Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Opens the display before the single-instance check: after its failed connect to the
        ''' pipe that a killed or ended run leaves behind, Mono at times cannot open the display.
        ''' </summary>
        Shared Sub New()
            Dim display As Screen = Screen.PrimaryScreen
        End Sub

        ''' <summary>
        ''' Runs in the open instance on relaunch; each command-line address gets a new tab.
        ''' </summary>
        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance

            For Each url In e.CommandLine
                Dim lightning As New frmLightningBrowser
                For Each entry In My.Settings.tabcount
                    If Form1.TabControl1.TabPages.Count <> entry Then
                        Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 0, Form1.Addtab.Location.Y + 0)


                    Else

                        ' Shifts the add-tab button 200 pixels right per tabcount entry matching
                        ' the tab count.
                        Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)



                    End If

                Next
                Form1.TabControl1.TabPages.Add(lightning)

                lightning.GeckoWebBrowser1.Navigate(url)
            Next

        End Sub


        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException

            ' Without this the program closes once the handler returns; the crash report opens
            ' instead.
            e.ExitApplication = False

            Crashreporter.Show()
            Crashreporter.TextBox1.Text = "Type the Bug or Problem."
            Crashreporter.CrashReport(e.Exception)


        End Sub

    End Class

    Partial Friend NotInheritable Class MySettings

        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving

            ' Mono saves a setting only once it has been set, so a list that was only added to
            ' would be lost: each setting is set to its own value before every save.
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next

        End Sub

    End Class

End Namespace
