''' <summary>
''' Logs in through the default LoginForm, once with a right password and once with a wrong one. A
''' right password greets the user, hides the login and shows Form1 with their name, and Form1's
''' update button then saves a score. A wrong password leaves only the login open.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub KnownContestantOpensForm1WithTheirName()
        OnUiThread(
            Sub()
                Dim login = Forms.LoginForm
                login.Show()
                login.txtUserName.Text = "alice"
                login.txtPassword.Text = "apple"
                Dim messages = Run(AddressOf login.cmdLogin.PerformClick)
                Assert.Equal({"Work hard have fun and believe in yourself good luck"}, messages)
                Assert.False(login.Visible)
                Assert.True(Forms.Form1.Visible)
                Assert.Equal("alice", Forms.Form1.UserNameLoggedInLabel.Text)

                Forms.Form1.UserScore1TxtBox.Text = "9"
                Assert.Equal({"Data updated"}, Run(Sub() Click(Forms.Form1.btnUpdate)))
                ' Picking the row by its new score shows that the 9 landed on alice's row; sqlite3
                ' joins the two columns with a bar.
                Assert.Equal("alice|9", Query("SELECT UserName, UserScore1 FROM tblContacts WHERE UserScore1 = '9'"))
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordSaysLoginFailedAndOpensNothing()
        OnUiThread(
            Sub()
                Dim login = Forms.LoginForm
                login.Show()
                login.txtUserName.Text = "alice"
                login.txtPassword.Text = "banana"
                Assert.Equal({"Login failed"}, Run(AddressOf login.cmdLogin.PerformClick))
                Assert.True(login.Visible)
                Assert.Equal({"LoginForm"}, Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name))
            End Sub)
    End Sub
End Class
