''' <summary>
''' Form that copies the typed contact, address and login fields into My.Settings, passing the card
''' fields and password through Protect first; one button closes the form and another also reports
''' sign-out.
''' </summary>
Public Class FireWebSecureSettings
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button2.Click
        Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button1.Click
        My.Settings.PhoneNumber = PhNum.Text
        My.Settings.EmailAddress = Email.Text
        ' Card number, holder name, expiry and password go through Protect; other fields are
        ' stored as typed.
        My.Settings.CardAccountNumber = Protect(CardAccountNumber.Text)
        My.Settings.CardName = Protect(CardHolderName.Text)
        My.Settings.CardValidation = Protect(CardExpiry.Text)
        My.Settings.Country = Country.Text
        My.Settings.State = State.Text
        My.Settings.City = City.Text
        My.Settings.Pincode = Pincode.Text
        My.Settings.State = State.Text
        My.Settings.Address = Address.Text
        My.Settings.SecurePassword = Protect(Psswrd.Text)
        My.Settings.SecureUsername = Username.Text
    End Sub
    Private Function SignOut()
        ' Close is called before the message box, so the confirmation shows after closing is
        ' requested.
        Close()
        MsgBox("Sign Out Successfully!")
    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        SignOut()
    End Sub
End Class
