Public Class Settings

    Private Sub Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Visible = My.Settings.Created 'The login choice only shows once an account exists
        RadioButton2.Visible = My.Settings.Created
        RadioButton1.Checked = My.Settings.Show_Login
        RadioButton2.Checked = Not My.Settings.Show_Login
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        My.Settings.Show_Login = RadioButton1.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Create_a_Username_And_password.Show() 'Shows the form that creates the username and password
    End Sub

End Class
