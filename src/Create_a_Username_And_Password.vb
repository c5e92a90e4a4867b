''' <summary>
''' Validates a new username, matching password pair and four-character recovery code, then stores
''' them in user settings, with the password and code hashed. Button1 runs every check, shows a
''' message for each one that fails, and saves only when all three pass. Button2 cancels by clearing
''' Created and Show_Login. Both paths change the Settings form's two radio buttons before closing.
''' </summary>
Public Class Create_a_Username_And_password

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim Can_Continue As String = ""
        Dim PassWord As String = ""
        Dim UserName As String = ""


        ' Only the length is checked, so any four characters pass, for example "ab!2".
        If TextBox8.Text.Length <> 4 Then
            MsgBox("Please Enter a Four Digit Number Or Letter For the Recovery Code.")
            Can_Continue = "False"
        Else
            Can_Continue = "True"
        End If


        ' Two empty boxes match but still fail here; the next test is the exact opposite, so
        ' PassWord always ends as "True" or "False".
        If TextBox6.Text <> TextBox5.Text Or TextBox6.Text.Length = 0 Then
            MsgBox("Both Passwords Do Not Match")
            PassWord = "False"
        End If
        If TextBox6.Text = TextBox5.Text And TextBox6.Text.Length >= 1 Then
            PassWord = "True"
        End If

        If TextBox2.Text.Length = 0 Then
            UserName = "False"
            MsgBox("Please Enter A Username")
        Else
            UserName = "True"
        End If


        ' CBool is given only "True" or "False". A single failed field gives two messages: its own
        ' and the one below.
        If UserName = "True" And PassWord = "True" And CBool(Can_Continue) Then
            My.Settings.UserName = TextBox2.Text
            My.Settings.Password = Hash(TextBox5.Text)
            My.Settings.Recovery_Code = Hash(TextBox8.Text)
            MsgBox("Created Successfully")

            My.Settings.Created = True
            Settings.RadioButton1.Visible = True
            Settings.RadioButton2.Visible = True
            My.Settings.Recovery_Invalid = False
            Me.Close()
        Else
            MsgBox("Please Ensure All The Required Information Has Been Entered.")
        End If

    End Sub

    ''' <summary>
    ''' Returns a salted PBKDF2 hash of the text as Base64 salt and hash joined by ":", so that the
    ''' user settings hold no plain password or recovery code.
    ''' </summary>
    Private Function Hash(ByVal Text As String) As String
        ' Each call draws a fresh random 16-byte salt, so the same text hashes differently every
        ' time. Checking a value means re-deriving with the stored salt, 100000 iterations and
        ' SHA256.
        Using Pbkdf2 As New System.Security.Cryptography.Rfc2898DeriveBytes(Text, 16, 100000, System.Security.Cryptography.HashAlgorithmName.SHA256)
            ' Base64 turns the 16-byte salt into 24 characters and the 32-byte hash into 44,
            ' giving 69 with the colon.
            Return Convert.ToBase64String(Pbkdf2.Salt) & ":" & Convert.ToBase64String(Pbkdf2.GetBytes(32))
        End Using
    End Function

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Settings.RadioButton1.Visible = False
        Settings.RadioButton2.Visible = False
        My.Settings.Created = False
        My.Settings.Show_Login = False
        Me.Close()
    End Sub

    Private Sub Create_a_Username_And_password_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox6_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox6.TextChanged

    End Sub

    Private Sub TextBox6_VisibleChanged(sender As Object, e As System.EventArgs) Handles TextBox6.VisibleChanged
        ' The password boxes are masked whenever their visibility changes, rather than at load.
        TextBox6.UseSystemPasswordChar = True
    End Sub

    Private Sub TextBox5_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub TextBox5_VisibleChanged(sender As Object, e As System.EventArgs) Handles TextBox5.VisibleChanged
        TextBox5.UseSystemPasswordChar = True
    End Sub
End Class
