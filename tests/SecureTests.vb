Imports System.Configuration

''' <summary>FireWeb Secure saves its data behind a login that guards the protected windows.
''' Options, Blocklist and User Info edit and show the settings the browser reads.</summary>
Public Class SecureTests

    ''' <summary>
    ''' Takes a snapshot of every setting's current value by name, so PutBack can undo a test that
    ''' changes several settings.
    ''' </summary>
    Private Shared Function Keep() As Dictionary(Of String, Object)
        Return Program.Settings.Properties.Cast(Of SettingsProperty)().ToDictionary(Function(p) p.Name, Function(p) Program.Settings(p.Name))
    End Function

    ''' <summary>
    ''' Only values are written back. A collection is kept as the same object, so changes made
    ''' inside it are not undone here, which is why tests that edit collections remove their entries
    ''' themselves.
    ''' </summary>
    Private Shared Sub PutBack(kept As Dictionary(Of String, Object))
        For Each setting In kept
            Program.Settings(setting.Key) = setting.Value
        Next
    End Sub

    ' Answers the newest FireWeb Secure login.
    Private Shared Function SignIn(user As String, password As String) As FireWeb_Login
        ' Last picks the most recently opened login, because an earlier one can still be open, as
        ' after a wrong password. It throws if no login is open.
        Dim login As FireWeb_Login = Application.OpenForms.OfType(Of FireWeb_Login)().Last()
        login.Username.Text = user
        login.Password.Text = password
        ' Button1 submits the login. The form is returned so that callers can check whether it
        ' stayed open.
        login.Button1.PerformClick()
        Return login
    End Function

    <Fact>
    Public Sub SecureSettingsSaveTheDataThatFillDataShows()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   Dim kept = Keep()
                   Try
                       ' Turning this on puts the settings window behind a login.
                       Program.Settings.EnableFireWebSecure = True
                       window.FireWebSecureSettingsToolStripMenuItem.PerformClick()
                       ' Signs in with whatever credentials are stored at this moment.
                       SignIn(Program.Settings.SecureUsername, Program.Settings.SecurePassword)
                       Dim secure As FireWebSecureSettings = Program.Forms.FireWebSecureSettings
                       Assert.True(secure.Visible)
                       secure.PhNum.Text = "9876543210"
                       secure.CardAccountNumber.Text = "4111111111111111"
                       secure.CardExpiry.Text = "2030-12-31"
                       secure.Pincode.Text = "411001"
                       secure.City.Text = "Pune"
                       secure.Username.Text = "j18user"
                       secure.Psswrd.Text = "j18pass"
                       ' Saves the fields. The asserts that follow require that neither the card
                       ' number nor the password is stored in settings as the text that was
                       ' entered.
                       secure.Button1.PerformClick()
                       Assert.DoesNotContain("4111111111111111", Program.Settings.CardAccountNumber)
                       Assert.DoesNotContain("j18pass", Program.Settings.SecurePassword)
                       secure.Button2.PerformClick()
                       window.FillDataFromFireWebSecureToolStripMenuItem.PerformClick()
                       ' The username and password saved just above are now the login, so this
                       ' sign-in shows that the saved credentials are the ones checked.
                       SignIn("j18user", "j18pass")
                       Dim fill As FillDataFromSecure = Program.Forms.FillDataFromSecure
                       ' Maps each row's label in the first column to its value in the second
                       ' column.
                       Dim shown = fill.ListView1.Items.Cast(Of ListViewItem)().ToDictionary(Function(i) i.Text, Function(i) i.SubItems(1).Text)
                       ' Each value must read back exactly as it was entered, even though settings
                       ' do not hold it as entered.
                       Assert.Equal({"9876543210", "4111111111111111", "2030-12-31", "Pune", "411001"}, {shown("Phone Number"), shown("Card Account Number"), shown("Card Validation Expiry"), shown("City"), shown("Pin/Zip Code")})
                       fill.Close()
                   Finally
                       ' Restores every setting, including the credentials and card data written
                       ' above.
                       PutBack(kept)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ProtectedWindowOpensOnlyAfterTheRightLogin()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   Dim kept = Keep()
                   Try
                       ' Known credentials are set directly, so the test does not depend on
                       ' whatever was stored before.
                       Program.Settings.EnableFireWebSecure = True
                       Program.Settings.SecureUsername = "j18user"
                       Program.Settings.SecurePassword = "j18pass"
                       window.HistoryToolStripMenuItem1.PerformClick()
                       ' This answer is given before the wrong-password sign-in below, whose
                       ' refusal is expected to show a dialog that would otherwise block the test.
                       Ui.Answer(DialogResult.OK)
                       Dim login As FireWeb_Login = SignIn("j18user", "wrong")
                       ' After a wrong password, History stays hidden and the login stays open for
                       ' another try.
                       Assert.False(Program.Forms.History.Visible)
                       Assert.True(login.Visible)
                       ' Last finds that same login, still open, so the second try goes to the
                       ' same form.
                       SignIn("j18user", "j18pass")
                       Assert.True(Program.Forms.History.Visible)
                       Assert.False(login.Visible)
                       Program.Forms.History.Close()
                   Finally
                       PutBack(kept)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub OptionsShowTheSettingsAndSaveWhatTheBrowserThenUses()
        Using pages As New Pages
            pages("j19home.html") = "<html><head><title>J19 Home</title></head><body>home</body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       Dim kept = Keep()
                       Try
                           window.OptionsToolStripMenuItem1.PerformClick()
                           Dim options As Options = Program.Forms.Options
                           ' The window must show the current settings before anything is changed.
                           Assert.Equal(Program.Settings.searchengine, options.searchengine.Text)
                           Assert.Equal(Program.Settings.OpenLightningStartup, options.OpenLightningStartup.Checked)
                           options.Homepage.Text = pages.Root & "j19home.html"
                           ' Button1 saves the window's fields into settings.
                           options.Button1.PerformClick()
                           Assert.Equal(pages.Root & "j19home.html", Program.Settings.Homepage)
                           Program.Click(window.Addtab)
                           Dim tab As frmBrowser = Program.Selected()
                           ' Home navigates the selected tab, which is the one just added, to the
                           ' homepage that was saved.
                           window.HomeToolStripMenuItem.PerformClick()
                           Assert.Equal("J19 Home", tab.FireWebBrowser.DocumentTitle)
                           tab.Close()
                       Finally
                           ' OK saves the settings, so they are saved again as they were.
                           PutBack(kept)
                           ' Options is reopened so that its fields load the restored values
                           ' before OK saves them.
                           window.OptionsToolStripMenuItem1.PerformClick()
                           Program.Forms.Options.Button1.PerformClick()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub BlocklistAddsAnAddressTheBrowserThenBlocksAndRemovesIt()
        Using pages As New Pages
            pages("j19b.html") = "<html><head><title>J19 Blocked</title></head><body>no</body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       Dim address As String = pages.Root & "j19b.html"
                       Try
                           window.BlocklistToolStripMenuItem.PerformClick()
                           Dim blocklist As Blocklist = Program.Forms.Blocklist
                           blocklist.TextBox1.Text = address
                           ' Adds TextBox1's text to the blocklist as a whole address.
                           blocklist.Button1.PerformClick()
                           Program.Click(window.Addtab)
                           Dim tab As frmBrowser = Program.Selected()
                           tab.Addressbar.Text = address
                           ' Uses the Go menu item as a second way to navigate, alongside Enter.
                           tab.GoToolStripMenuItem.PerformClick()
                           Assert.False(pages.WasAsked("j19b.html"))
                           Assert.Equal("This site is Blocked by Blocklist!", tab.InfoBar1.Label1.Text)
                           tab.Close()
                           ' The entry is selected by its value, and Button2 then removes it from
                           ' the setting.
                           blocklist.ListBox1.SelectedItem = address
                           blocklist.Button2.PerformClick()
                           Assert.DoesNotContain(address, Program.Settings.Blocklist.Cast(Of String)())
                           blocklist.Close()
                       Finally
                           ' StringCollection.Remove does nothing when the value is absent, so
                           ' this is harmless after a successful removal and cleans up after a
                           ' failed one.
                           Program.Settings.Blocklist.Remove(address)
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub UserInfoListsTheSavedLogins()
        Ui.Run(Sub()
                   Dim settings = Program.Settings
                   ' The three collections run in parallel, with entry n of each forming one saved
                   ' login, so they are added together.
                   settings.Usernames.Add("j19user")
                   settings.Passwords.Add("j19pass")
                   settings.UPSAVAEDLINK.Add("http://127.0.0.1/j19")
                   Try
                       Program.Window().UserInfoToolStripMenuItem1.PerformClick()
                       ' The row just added is the last one, because the entries were appended to
                       ' the end of each collection.
                       Dim row As ListViewItem = Program.Forms.UserInfo.ListView1.Items.Cast(Of ListViewItem)().Last()
                       ' The columns are username, password and link, in that order.
                       Assert.Equal({"j19user", "j19pass", "http://127.0.0.1/j19"}, row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
                       Program.Forms.UserInfo.Button1.PerformClick()
                   Finally
                       ' The entries are removed in the Finally, so the saved logins are left as
                       ' they were even when an assert fails.
                       settings.Usernames.Remove("j19user")
                       settings.Passwords.Remove("j19pass")
                       settings.UPSAVAEDLINK.Remove("http://127.0.0.1/j19")
                   End Try
               End Sub)
    End Sub
End Class
