''' <summary>
''' Drives the admin and contestant forms by clicking their buttons, one scenario per test. Each
''' click is checked in two ways: by the message box texts that Run returns, compared in order as an
''' array, and by reading the result back through Query or through the form the click opens. The
''' tests start from question and contestant rows already in the database. Later steps in a test
''' depend on changes made by earlier ones.
''' </summary>
Public Class AdminTests

    <Fact>
    Public Sub AdminLoginOpensTheQuestionEditorForTheRightPairOnly()
        OnUiThread(
            Sub()
                Dim login = Forms.adminLogIn
                login.Show()
                login.txtUserName.Text = "admin"
                login.txtPassword.Text = "quizmaker"
                ' The near-miss password shows the match is exact: only the pair admin and
                ' quizmaster gets past the single Login failed message.
                Assert.Equal({"Login failed"}, Run(AddressOf login.cmdLogin.PerformClick))
                login.txtPassword.Text = "quizmaster"
                Dim opened As Form = Nothing
                ' The callback receives the dialog the click opens, which must be the question
                ' editor.
                Run(AddressOf login.cmdLogin.PerformClick, Sub(dialog) opened = dialog)
                Assert.IsType(Of AdminMultipleChoice)(opened)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateQuestionInDatabaseSavesTheQuestionOnScreen()
        OnUiThread(
            Sub()
                Dim editor As New AdminMultipleChoice()
                editor.Show()
                ' One Next step from the opening question lands on the leap-year question, the row
                ' that the final query reads back as ID 2.
                editor.btnNext.PerformClick()
                Assert.Equal("How many days are there in a leap year?", editor.Questions.Text)
                editor.Questions.Text = "How many days are there in a common year?"
                editor.Option1.Text = "365"
                editor.Option2.Text = "366"
                editor.RadioButton1.Checked = True
                ' TimeAllowed is cleared first, so the 45 asserted next can only come from the
                ' NumericUpDown change.
                editor.TimeAllowed.Text = ""
                editor.NumericUpDown1.Value = 45
                Assert.Equal("45", editor.TimeAllowed.Text)
                Assert.Equal({"Data updated"}, Run(AddressOf editor.btnUpdate.PerformClick))
                ' Query joins the columns with |. The question text is stored in UserName and the
                ' time in TimeAllowed, with the options in UserPassword, UserTimer and UserScore1.
                ' Checking RadioButton1 gives 1, 0, 0 in the three RadioTextBox columns.
                Assert.Equal("How many days are there in a common year?|45|365|366|364|1|0|0",
                             Query("SELECT UserName, TimeAllowed, UserPassword, UserTimer, UserScore1, RadioTextBox1TextBox, RadioTextBox2TextBox, RadioTextBox3TextBox FROM Questions WHERE ID = 2"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CommittedQuestionIsReachedAndTheLastQuestionCanBeDeleted()
        OnUiThread(
            Sub()
                ' With only ID 1 left, the committed question is the last row, so btnLast must
                ' reach it without any message.
                Query("DELETE FROM Questions WHERE ID > 1")
                Dim editor As New AdminMultipleChoice()
                editor.Show()
                editor.Questions.Text = "What is 2 plus 2?"
                editor.Option1.Text = "4"
                Assert.Equal({"New Record added to the Database"}, Run(Sub() Click(editor.btnCommit)))
                Assert.Empty(Run(AddressOf editor.btnLast.PerformClick))
                Assert.Equal("What is 2 plus 2?", editor.Questions.Text)

                editor.btnFirst.PerformClick()
                ' Two deletes from the first row remove both the remaining question and the
                ' committed one, leaving a count of 0.
                Run(Sub() Click(editor.btnDelete))
                Run(Sub() Click(editor.btnDelete))
                Assert.Equal("0", Query("SELECT count(*) FROM Questions"))
            End Sub)
    End Sub

    <Fact>
    Public Sub NavigationStopsAtTheFirstAndLastQuestions()
        OnUiThread(
            Sub()
                Dim editor As New AdminMultipleChoice()
                editor.Show()
                ' Previous from the opening row gives exactly one First Record message.
                Assert.Equal({"First Record"}, Run(AddressOf editor.btnPrevious.PerformClick))
                editor.btnLast.PerformClick()
                Assert.Equal("How many weeks are there in a year?", editor.Questions.Text)
                ' At the last row, Next and Last each report No More Rows once. btnFirst
                ' afterwards still returns to the first question.
                Assert.Equal({"No More Rows", "No More Rows"}, Run(Sub()
                                                                      editor.btnNext.PerformClick()
                                                                      editor.btnLast.PerformClick()
                                                                  End Sub))
                editor.btnFirst.PerformClick()
                Assert.Equal("What is the capital of France?", editor.Questions.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InstructionButtonsOpenTheirWindows()
        OnUiThread(
            Sub()
                Dim editor As New AdminMultipleChoice()
                editor.Show()
                editor.instructionsForAddingQuestions.PerformClick()
                ' Together the three buttons open the three instructions windows, which must all
                ' be visible at once.
                editor.Button3.PerformClick()
                editor.Button5.PerformClick()
                Assert.Contains("Update Question In Database", Forms.InstructionsAddQuestions.Label1.Text)
                Assert.Contains("Next Record", Forms.InstructionsNavigateDatabase.Label1.Text)
                Assert.Contains("Set Quiz Timer", Forms.InstructionsForTimer.Label1.Text)
                Assert.True(Forms.InstructionsAddQuestions.Visible AndAlso Forms.InstructionsNavigateDatabase.Visible AndAlso Forms.InstructionsForTimer.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditUserAccountsSavesAddedAndChangedContestants()
        OnUiThread(
            Sub()
                Dim editor As New AdminMultipleChoice()
                editor.Show()
                editor.Button1.PerformClick()
                Dim panel = Forms.adminPanel
                Dim contacts = CType(panel.DataGrid1.DataSource, Database1DataSet.tblContactsDataTable)
                ' The grid is bound to the typed tblContacts table, so the rows added or edited
                ' here are what btnSave writes back.
                contacts.AddtblContactsRow("dave", "damson", "120")
                contacts.Single(Function(row) row.UserName = "bob").UserPassword = "blueberry"
                Assert.Equal({"Data updated"}, Run(AddressOf panel.btnSave.PerformClick))

                Dim login = Forms.LoginForm
                login.Show()
                login.txtUserName.Text = "bob"
                login.txtPassword.Text = "banana"
                ' bob's old password must now fail, which shows the edit reached the database and
                ' not only the grid.
                Assert.Equal({"Login failed"}, Run(AddressOf login.cmdLogin.PerformClick))
                login.txtUserName.Text = "dave"
                login.txtPassword.Text = "damson"
                Run(AddressOf login.cmdLogin.PerformClick)
                ' dave exists only through the save above. His login hides the login form and
                ' shows Form1 with his name.
                Assert.Equal("dave", Forms.Form1.UserNameLoggedInLabel.Text)
            End Sub)
    End Sub
End Class
