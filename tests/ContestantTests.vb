''' <summary>
''' Drives the multiple-choice quiz and the leader board on freshly built databases. The first test
''' logs carol in and opens the quiz as a modal dialog from Form1. The second test uses a bare quiz
''' form to check scoring edge cases.
''' </summary>
Public Class ContestantTests

    <Fact>
    Public Sub MultipleChoiceTestScoresTheRightOptionAndSendsTheScore()
        OnUiThread(
            Sub()
                Dim login = Forms.LoginForm
                login.Show()
                login.txtUserName.Text = "carol"
                login.txtPassword.Text = "cherry"
                Run(AddressOf login.cmdLogin.PerformClick)
                ' Button5 opens the quiz modally. Run hands that dialog once to this handler,
                ' which works through the whole quiz before Run closes it.
                Run(AddressOf Forms.Form1.Button5.PerformClick,
                    Sub(dialog)
                        Dim test = CType(dialog, MultipleChoiceContestantvb)
                        ' Button1 puts the current question and its options on screen, so the
                        ' asserts below can read them.
                        test.Button1.PerformClick()
                        Assert.Equal("What is the capital of France?", test.Question1.Text)
                        Assert.Equal({"Paris", "Lyon", "Marseille"}, {test.Option1.Text, test.Option2.Text, test.Option3.Text})
                        test.RadioButton1.Checked = True
                        test.NextQuestion.PerformClick()
                        Assert.Equal("1", test.Label13.Text)
                        ' Option 1 is wrong for the leap year question
                        test.NextQuestion.PerformClick()
                        Assert.Equal("1", test.Label13.Text)
                        Assert.False(test.SendScoreToDatabase.Enabled)
                        ' Setting the countdown to 2 shortens the wait. WaitUntil pumps the form's
                        ' timers until time runs out, which must show exactly one message and
                        ' enable sending.
                        test.Timer1TextBox.Text = "2"
                        Assert.Equal({"Sorry your time is up"}, Run(Sub() WaitUntil(Function() test.SendScoreToDatabase.Enabled)))
                        Assert.False(test.NextQuestion.Enabled)
                        Assert.Equal({"Data Added!"}, Run(AddressOf test.SendScoreToDatabase.PerformClick))
                    End Sub)
                ' This runs after the dialog has closed, and checks that the single correct answer
                ' was stored as carol's UserScore1.
                Assert.Equal("1", Query("SELECT UserScore1 FROM tblContacts WHERE UserName = 'carol'"))
            End Sub)
    End Sub

    <Fact>
    Public Sub MultipleChoiceTestGivesNoPointForAnUncheckedStaleOrRepeatedAnswer()
        OnUiThread(
            Sub()
                Dim test As New MultipleChoiceContestantvb()
                test.Show()
                ' Clicking Next before any question is shown runs inside Run, so any message box
                ' it raises is closed; those texts are not checked.
                Run(AddressOf test.NextQuestion.PerformClick)
                test.Button1.PerformClick()
                ' Option 2 is wrong for the first question, option 3 for the second
                test.RadioButton2.Checked = True
                test.NextQuestion.PerformClick()
                test.RadioButton3.Checked = True
                test.NextQuestion.PerformClick()
                Assert.Equal("0", test.Label13.Text)
                test.Button1.PerformClick()
                Assert.Equal("Which planet is known as the Red Planet?", test.Question1.Text)

                ' Option 3 is right for the last question, which scores once however often Next is clicked
                Dim messages = Run(Sub()
                                       ' Twenty-five clicks go past the last question, yet the end
                                       ' message is expected only once in Run's list.
                                       For question = 1 To 25
                                           test.NextQuestion.PerformClick()
                                       Next
                                   End Sub)
                Assert.Equal("How many weeks are there in a year?", test.Question1.Text)
                Dim score = test.Label13.Text
                Assert.Equal({"No More Questions"}, messages)
                Assert.Equal({"No More Questions"}, Run(AddressOf test.NextQuestion.PerformClick))
                Assert.Equal(score, test.Label13.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LeaderBoardRanksTheScoresAsNumbers()
        OnUiThread(
            Sub()
                Forms.LeaderBoard.Show()
                ' Numeric order puts 12 ahead of 7 and 3, where text order would give 7, 3, 12.
                ' Each item is the name, four spaces, then the score.
                Assert.Equal({"bob    12", "alice    7", "carol    3"}, Forms.LeaderBoard.ListBox1.Items.Cast(Of String)())
            End Sub)
    End Sub
End Class
