''' <summary>
''' Checks the start page's title and that raising its label's Click shows the default login form.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ClickMeToStartOpensTheLogin()
        OnUiThread(
            Sub()
                Forms.StartPage.Show()
                Assert.Equal("Welcome To Quiz Maker", Forms.StartPage.Text)
                Click(Forms.StartPage.Label1)
                Assert.True(Forms.LoginForm.Visible)
            End Sub)
    End Sub
End Class
