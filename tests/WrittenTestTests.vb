''' <summary>
''' Exercises the written test form and both question editors on fresh databases. TestersQuestions
''' takes the name from the default LoginForm, saves and scores typed answers, opens a score dialog,
''' then saves the score and shows the login again. The editors load the Questions table and write
''' edits back.
''' </summary>
Public Class WrittenTestTests

    <Fact>
    Public Sub WrittenTestSavesTheAnswersAndScoresExactMatchesOnly()
        OnUiThread(
            Sub()
                ' The name is set on the default login form before the test form is built, because
                ' the form reads it from there.
                Forms.LoginForm.txtUserName.Text = "alice"
                Dim test As New TestersQuestions()
                test.Show()
                Assert.Equal("alice", test.UserNameLabel.Text)
                Assert.Equal("How many weeks are there in a year?", test.Question27.Text)
                test.Timer1.Start()
                ' Seeing 119, one below the 120 allowed in a fresh database, shows the countdown
                ' has ticked.
                WaitUntil(Function() test.Timer1TextBox.Text = "119")

                test.AnswerQuestion1.Text = "Paris"
                test.AnswerQuestion2.Text = "366 "
                test.AnswerQuestion3.Text = "mars"
                test.AnswerQuestion27.Text = "52"
                Assert.Equal({"Data updated"}, Run(AddressOf test.SubmitButton.PerformClick))
                ' The trailing bar shows the fourth row holds an empty answer rather than the one
                ' typed for question 27, and the space in '366 ' is kept.
                Assert.Equal("Paris|366 |mars|", Query("SELECT group_concat(UsersAnswer, '|') FROM (SELECT UsersAnswer FROM Questions WHERE ID <= 4 ORDER BY ID)"))

                Dim score As Form = Nothing
                Run(AddressOf test.CorrectAnswersAre.PerformClick, Sub(dialog) score = dialog)
                ' Two of the four answers count under exact matching, so '366 ' with its space and
                ' the lower-case 'mars' are expected to miss.
                Assert.Equal("2", test.Total.Text)
                Assert.Equal("2", CType(score, YourScoreTodayIs).YourResultTodayIs.Text)

                Dim login As Form = Nothing
                ' Saving shows one message and then opens the default LoginForm modally, which Run
                ' hands to this handler.
                Assert.Equal({"Data Added!"}, Run(AddressOf test.SubmitScore.PerformClick, Sub(dialog) login = dialog))
                Assert.Same(Forms.LoginForm, login)
                Assert.Equal("2", Query("SELECT UserScore1 FROM tblContacts WHERE UserName = 'alice'"))
            End Sub)
    End Sub

    <Fact>
    Public Sub QuizConnectionsSavesAnEditedQuestionAndAnswer()
        OnUiThread(
            Sub()
                Dim editor As New QuizConnections()
                editor.Show()
                Assert.Equal("What is the capital of France?", editor.Question1.Text)
                Assert.Equal("120", editor.TimeAllowed.Text)
                editor.Question27.Text = "How many days are there in a fortnight?"
                editor.Answer27.Text = "14"
                ' The box is cleared first, so the 90 checked next can only have come from the
                ' spinner's change.
                editor.TimeAllowed.Text = ""
                editor.NumericUpDown1.Value = 90
                Assert.Equal("90", editor.TimeAllowed.Text)
                Assert.Equal({"Data updated"}, Run(AddressOf editor.AdminUpdateQuestions.PerformClick))
                Assert.Equal("How many days are there in a fortnight?|14", Query("SELECT UserName, Answer FROM Questions WHERE ID = 27"))
                Assert.Equal("90", Query("SELECT TimeAllowed FROM Questions WHERE ID = 1"))
            End Sub)
    End Sub

    <Fact>
    Public Sub QuizConnections1ShowsAndSavesItsBoxes()
        OnUiThread(
            Sub()
                Dim editor As New QuizConnections1()
                editor.Show()
                Assert.Equal("How many days are there in a leap year?", editor.Question2.Text)
                editor.AutoScrollPosition = Drawing.Point.Empty
                ' With scrolling back at the origin, no box may sit above or to the left of the
                ' client area.
                Assert.DoesNotContain(editor.Controls.Cast(Of Control)(), Function(box) box.Left < 0 OrElse box.Top < 0)
                editor.Answer2.Text = "366 days"
                Assert.Equal({"Data updated"}, Run(AddressOf editor.AdminUpdateQuestions.PerformClick))
                Assert.Equal("366 days", Query("SELECT Answer FROM Questions WHERE ID = 2"))
            End Sub)
    End Sub
End Class
