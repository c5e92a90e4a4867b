''' <summary>
''' Tests the account dialog, the Settings form and the Whats_Changed window by clicking their
''' buttons on a fresh UI thread in each test, then checks what they leave in My.Settings. The forms
''' are reached through My.Forms default instances inside OnUiThread. Settings are asserted only
''' after that thread has ended and closed its forms. Stored secrets are checked with IsHashOf.
''' </summary>
Public Class FormsTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from the settings' default
    ''' values.
    ''' </summary>
    Public Sub New()
        Media_Player_X10.My.Settings.Reset()
    End Sub

    <Fact>
    Public Sub CreateSavesValidEntriesShowsTheLoginChoiceAndCloses()
        ' Starts true so the last assertion can show that a successful create clears it.
        Media_Player_X10.My.Settings.Recovery_Invalid = True
        OnUiThread(Sub()
                       Dim dialog = Media_Player_X10.My.Forms.Create_a_Username_And_password
                       ' Settings must be open during the create, because the test expects the
                       ' create to make Settings' login choice visible.
                       Media_Player_X10.My.Forms.Settings.Show()
                       dialog.Show()
                       Assert.True(dialog.TextBox5.UseSystemPasswordChar AndAlso dialog.TextBox6.UseSystemPasswordChar)
                       Fill(dialog, "alice", "pw12", "pw12", "AB12")

                       Assert.Equal({"Created Successfully"}, ClickAndAnswer(dialog.Button1))

                       Assert.True(dialog.IsDisposed)
                       Assert.True(Media_Player_X10.My.Forms.Settings.RadioButton1.Visible AndAlso Media_Player_X10.My.Forms.Settings.RadioButton2.Visible)
                   End Sub)
        ' These are read on the test thread after the UI thread has ended. The password and
        ' recovery code must be stored as salted hashes, not as typed.
        Assert.Equal("alice", Media_Player_X10.My.Settings.UserName)
        Assert.True(IsHashOf("pw12", Media_Player_X10.My.Settings.Password) AndAlso IsHashOf("AB12", Media_Player_X10.My.Settings.Recovery_Code))
        Assert.True(Media_Player_X10.My.Settings.Created)
        Assert.False(Media_Player_X10.My.Settings.Recovery_Invalid)
    End Sub

    ''' <summary>
    ''' Expects stored to be two Base64 parts joined by a colon, the salt and then the key. It
    ''' derives a 32-byte PBKDF2 SHA-256 key from text and that salt over 100000 iterations.
    ''' </summary>
    Private Shared Function IsHashOf(ByVal text As String, ByVal stored As String) As Boolean
        Dim parts = stored.Split(":"c)
        Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(text, Convert.FromBase64String(parts(0)), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            ' Matches only when the salt part is non-empty and the Base64 of the derived key
            ' equals the second part exactly.
            Return parts(0).Length > 0 AndAlso Convert.ToBase64String(pbkdf2.GetBytes(32)) = parts(1)
        End Using
    End Function

    ''' <summary>
    ''' Each row has one bad field and its message. A five-character code and empty but matching
    ''' passwords are refused, as well as an empty code and mismatched passwords.
    ''' </summary>
    <Theory>
    <InlineData("alice", "pw12", "pw12", "", "Please Enter a Four Digit Number Or Letter For the Recovery Code.")>
    <InlineData("alice", "pw12", "pw12", "ABCDE", "Please Enter a Four Digit Number Or Letter For the Recovery Code.")>
    <InlineData("alice", "pw12", "pw13", "AB12", "Both Passwords Do Not Match")>
    <InlineData("alice", "", "", "AB12", "Both Passwords Do Not Match")>
    <InlineData("", "pw12", "pw12", "AB12", "Please Enter A Username")>
    Public Sub CreateRefusesAMissingOrWrongEntryWithItsMessageAndSavesNothing(ByVal userName As String, ByVal password As String, ByVal again As String, ByVal recoveryCode As String, ByVal message As String)
        OnUiThread(Sub()
                       Dim dialog = Media_Player_X10.My.Forms.Create_a_Username_And_password
                       dialog.Show()
                       Fill(dialog, userName, password, again, recoveryCode)

                       ' The message for the bad field comes first and the general reminder
                       ' second, in the order ClickAndAnswer collected the boxes.
                       Assert.Equal({message, "Please Ensure All The Required Information Has Been Entered."}, ClickAndAnswer(dialog.Button1))

                       Assert.True(dialog.Visible)
                   End Sub)
        ' Reset leaves UserName empty, so an empty UserName and a false Created show that nothing
        ' was saved.
        Assert.Equal("", Media_Player_X10.My.Settings.UserName)
        Assert.False(Media_Player_X10.My.Settings.Created)
    End Sub

    <Fact>
    Public Sub CreateCancelHidesTheLoginChoiceAndClearsTheAccount()
        Media_Player_X10.My.Settings.Created = True
        Media_Player_X10.My.Settings.Show_Login = True
        OnUiThread(Sub()
                       Media_Player_X10.My.Forms.Settings.Show()
                       Media_Player_X10.My.Forms.Create_a_Username_And_password.Show()

                       Media_Player_X10.My.Forms.Create_a_Username_And_password.Button2.PerformClick()

                       Assert.False(Media_Player_X10.My.Forms.Settings.RadioButton1.Visible OrElse Media_Player_X10.My.Forms.Settings.RadioButton2.Visible)
                       ' Counting open forms of the dialog's type shows it was closed, not only
                       ' hidden.
                       Assert.Equal(0, Application.OpenForms.OfType(Of Create_a_Username_And_password).Count())
                   End Sub)
        Assert.False(Media_Player_X10.My.Settings.Created)
        Assert.False(Media_Player_X10.My.Settings.Show_Login)
    End Sub

    <Fact>
    Public Sub SettingsHidesTheLoginChoiceWithoutAnAccountAndItsButtonOpensTheCreateDialog()
        OnUiThread(Sub()
                       Media_Player_X10.My.Forms.Settings.Show()
                       Assert.False(Media_Player_X10.My.Forms.Settings.RadioButton1.Visible OrElse Media_Player_X10.My.Forms.Settings.RadioButton2.Visible)

                       Media_Player_X10.My.Forms.Settings.Button1.PerformClick()

                       Assert.True(Media_Player_X10.My.Forms.Create_a_Username_And_password.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SettingsLoginChoiceShowsOnceAnAccountExistsAndIsWhatShowLoginHolds()
        Media_Player_X10.My.Settings.Created = True
        Media_Player_X10.My.Settings.Show_Login = True
        OnUiThread(Sub()
                       Media_Player_X10.My.Forms.Settings.Show()
                       Assert.True(Media_Player_X10.My.Forms.Settings.RadioButton1.Visible AndAlso Media_Player_X10.My.Forms.Settings.RadioButton1.Checked)

                       ' Only RadioButton1 has a handler that writes Show_Login. The test
                       ' therefore relies on the two buttons sharing a group: checking
                       ' RadioButton2 unchecks RadioButton1, whose CheckedChanged handler then
                       ' stores false.
                       Media_Player_X10.My.Forms.Settings.RadioButton2.PerformClick()
                   End Sub)
        Assert.False(Media_Player_X10.My.Settings.Show_Login)
    End Sub

    <Fact>
    Public Sub WhatsChangedOpensFromTheMainWindowAndFinishedClosesIt()
        OnUiThread(Sub()
                       Media_Player_X10.My.Forms.frmMain.Show()
                       Media_Player_X10.My.Forms.frmMain.Button2.PerformClick()
                       Dim window = Media_Player_X10.My.Forms.Whats_Changed
                       Assert.True(window.Visible)

                       ' IsDisposed, rather than only hidden, shows the button closed the window.
                       window.Button1.PerformClick()

                       Assert.True(window.IsDisposed)
                   End Sub)
    End Sub

End Class
