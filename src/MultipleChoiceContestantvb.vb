' Runs a timed multiple-choice quiz for a logged-in contestant on a Windows form. The start button
' loads every row of the Questions table into a shared DataSet from a Jet database beside the
' executable, shows the first row and starts a countdown. Each NextQuestion click scores the
' checked option and moves the shared row index on through NavigateRecords. When the countdown
' ends the form enables saving, and the score in Label13 is written to tblContacts for the name in
' Label6. The start button must run before the next or save buttons, because it sets the
' connection string and fills the table they read.
Imports System.Data.OleDb

Public Class MultipleChoiceContestantvb
    Dim LoginAttempts As Integer

    ''' <summary>
    ''' Holds the loaded questions as the table "database1". Column 1 is the question, 4 the time, 5
    ''' to 7 the option labels and 8 to 10 the per-option flags.
    ''' </summary>
    Dim ds As New DataSet
    Dim dbProvider As String
    Dim dbSource As String
    ''' <summary>
    ''' Zero-based index of the question on screen; setting it to MaxRows marks the test as finished
    ''' once past the last row.
    ''' </summary>
    Dim inc As Integer
    ''' <summary>
    ''' One connection shared by loading and saving; its connection string is set only when the test
    ''' starts.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim da As OleDbDataAdapter
    Dim sql As String
    Dim WelcomeName As String
    Dim MaxRows As Integer
    Dim UserTimer As Integer
    Dim UserName As String
    Dim cmd As Object = New OleDbCommand()
    Dim ChosenSitCom As String

    ''' <summary>
    ''' Refreshes the question, option labels and flags from row inc. Column 4 is not read again, so
    ''' the time limit comes from the first row alone.
    ''' </summary>
    Private Sub NavigateRecords()
        Question1.Text = ds.Tables("database1").Rows(inc).Item(1)
        Option1.Text = ds.Tables("database1").Rows(inc).Item(5)
        Option2.Text = ds.Tables("database1").Rows(inc).Item(6)
        Option3.Text = ds.Tables("database1").Rows(inc).Item(7)

        RadioButton1TextBox.Text = ds.Tables("database1").Rows(inc).Item(8)
        RadioButton2TextBox.Text = ds.Tables("database1").Rows(inc).Item(9)
        RadioButton3TextBox.Text = ds.Tables("database1").Rows(inc).Item(10)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form1.Close()
        con.Close()

        ' The test starts once: a second start would load the questions again and restart the time.
        Button1.Enabled = False
        Timer1.Start()

        ' These checks run before the first row's time is copied in, so they only react to values
        ' already in the boxes.
        If TextBox1.Text = "0" Then Timer1.Stop()
        If Timer1TextBox.Text = "0" Then Timer1.Stop()

        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"

        'open the connection to the database
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        'Hold all the relevant information in the table

        sql = "SELECT * FROM Questions"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "database1")

        ' An empty Questions table leaves MaxRows at 0, and the row 0 reads below then throw.
        MaxRows = ds.Tables("database1").Rows.Count

        ' The time limit is read from the first row only, before the timer's first tick.
        Timer1TextBox.Text = ds.Tables("database1").Rows(0).Item(4)
        Question1.Text = ds.Tables("database1").Rows(0).Item(1)
        Option1.Text = ds.Tables("database1").Rows(0).Item(5)
        Option2.Text = ds.Tables("database1").Rows(0).Item(6)
        Option3.Text = ds.Tables("database1").Rows(0).Item(7)

        RadioButton1TextBox.Text = ds.Tables("database1").Rows(0).Item(8)
        RadioButton2TextBox.Text = ds.Tables("database1").Rows(0).Item(9)
        RadioButton3TextBox.Text = ds.Tables("database1").Rows(0).Item(10)

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub
    Private Sub NextQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextQuestion.Click

        If RadioButton1.Checked = True Then
            UsersAnswerTextBox1.Text = "1"
            UsersAnswerTextBox2.Text = ""
            UsersAnswerTextBox3.Text = ""
        End If
        ' An answer box becomes "1" only for the checked option, and the other two are cleared. A
        ' match of the checked option with its "1" flag adds one point, once a question is on
        ' screen and not yet scored.
        If inc < MaxRows AndAlso RadioButton1.Checked AndAlso UsersAnswerTextBox1.Text = RadioButton1TextBox.Text Then
            ResultTextBox.Text = "1"
        End If
        ' Val turns an empty score label into 0, so the first correct answer makes it 1, and a
        ' score of 2 becomes 3.
        If ResultTextBox.Text = "1" Then
            Label13.Text = Val(ResultTextBox.Text) + Val(Label13.Text)
            ResultTextBox.Text = ""
            UsersAnswerTextBox1.Text = ""

            If ResultTextBox.Text = "" Then UsersAnswerTextBox1.Text = ""

        End If
        If RadioButton2.Checked = True Then
            UsersAnswerTextBox2.Text = "1"
            UsersAnswerTextBox1.Text = ""
            UsersAnswerTextBox3.Text = ""

        End If
        If inc < MaxRows AndAlso RadioButton2.Checked AndAlso UsersAnswerTextBox2.Text = RadioButton2TextBox.Text Then
            ResultTextBox2.Text = "1"
        End If
        If ResultTextBox2.Text = "1" Then
            Label13.Text = Val(ResultTextBox2.Text) + Val(Label13.Text)
            ResultTextBox2.Text = ""
            UsersAnswerTextBox2.Text = ""
            If ResultTextBox2.Text = "" Then UsersAnswerTextBox2.Text = ""

        End If
        If RadioButton3.Checked = True Then
            UsersAnswerTextBox3.Text = "1"
            UsersAnswerTextBox2.Text = ""
            UsersAnswerTextBox1.Text = ""
        End If
        If inc < MaxRows AndAlso RadioButton3.Checked AndAlso UsersAnswerTextBox3.Text = RadioButton3TextBox.Text Then
            ResultTextBox3.Text = "1"
        End If
        If ResultTextBox3.Text = "1" Then
            Label13.Text = Val(ResultTextBox3.Text) + Val(Label13.Text)
            ResultTextBox3.Text = ""
            UsersAnswerTextBox3.Text = ""

            If ResultTextBox3.Text = "" Then UsersAnswerTextBox3.Text = ""

        End If

        ' The index advances only while a further row exists. Past the last question it marks
        ' that question as scored.
        If inc < MaxRows - 1 Then

            inc = inc + 1
            NavigateRecords()
        Else
            MsgBox("No More Questions")
            inc = MaxRows

        End If
        con.Close()
    End Sub

    Private Sub MultipleChoiceContestantvb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Button1 is still enabled when the form opens, so saving stays off until the time runs
        ' out.
        If Button1.Enabled = True Then
            SendScoreToDatabase.Enabled = False
            NextQuestion.Enabled = True
        End If
        ' Label6 carries the login name, which later selects the row the score is saved to.
        If Not LoginForm.txtUserName.Text = "" Then Me.Label6.Text = LoginForm.txtUserName.Text
    End Sub

    Private Sub Total_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AnswerBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1TextBox.TextChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The text is converted to numbers implicitly, and TextBox1 ends up one below the
        ' decremented time. From "5", a tick leaves Timer1TextBox at "4" and TextBox1 at "3", so
        ' TextBox1 reaches "0" when the time shows "1".
        If Not Timer1TextBox.Text = "" Then

            TextBox1.Text = Timer1TextBox.Text - 1
            TextBox1.Text = TextBox1.Text - 1

            Timer1TextBox.Text = Timer1TextBox.Text - 1

        End If

        If TextBox1.Text = "0" Then Timer1.Stop()
        If Timer1TextBox.Text = "0" Then Timer1.Stop()
        If TextBox1.Text = "0" Then MsgBox("Sorry your time is up")

        ' When time is up, answering ends: saving and log-out become available, and the next and
        ' start buttons are locked.
        If TextBox1.Text = "0" Then

            SendScoreToDatabase.Enabled = True
            LogOutButton.Enabled = True

            NextQuestion.Enabled = False
            Button1.Enabled = False

        End If

        If TextBox1.Text = "-3" Then
            Timer1.Stop()
            If TextBox1.Text <= "-2" Then Timer1.Stop()
        End If

        con.Close()

    End Sub
    Private Sub SendScoreToDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendScoreToDatabase.Click
        ' A local command, separate from the cmd field.
        Dim cmd As New OleDbCommand()

        cmd.CommandType = CommandType.Text

        ' OleDb parameters bind by position, not by name, so the score must be added before the
        ' user name to match the two placeholders.
        cmd.CommandText = "UPDATE tblContacts SET UserScore1=? WHERE UserName=?"

        cmd.Parameters.AddWithValue("@score", Label13.Text)
        cmd.Parameters.AddWithValue("@username", Label6.Text)
        ' Uses the connection string set at test start. The Finally block closes the connection
        ' whether the update succeeds or fails.
        cmd.Connection = con

        Try
            con.Open()
            cmd.ExecuteNonQuery()

            MessageBox.Show("Data Added!")
        Catch ex As Exception
            MessageBox.Show("Failed because " & ex.Message)

        Finally
            con.Close()
        End Try

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LeaderBoard.Show()

    End Sub

    Private Sub RadioButton3TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3TextBox.TextChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Both link labels open the same forum page with the system's default handler.
        System.Diagnostics.Process.Start("http://www.quizforum.example/computer-help-forum/showthread.php?tid=25")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.quizforum.example/computer-help-forum/showthread.php?tid=25")
    End Sub

    Private Sub LogOutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogOutButton.Click
        ' Shows the login form again before this form closes.
        LoginForm.Show()
        Me.Close()
    End Sub

    Public Class MultipleChoiceContestant
    End Class
End Class
