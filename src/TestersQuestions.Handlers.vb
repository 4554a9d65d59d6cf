' Runs a timed 27-question quiz on one form, backed by an Access database file in the application
' folder. Loading pulls the Questions table into the shared dataset table "database1" and shows
' the question text. Submitting writes the typed answers back through the shared adapter, and the
' reveal button reads the expected answers, marks each question and sums a score. The score button
' then stores that score against the logged-in user. The handlers share the connection, adapter
' and dataset fields, and the buttons' Enabled flags force the order load, submit, reveal, store
' score, while a timer counts the time box down and locks the answer boxes at zero.
Imports System.Data.OleDb
Partial Public Class TestersQuestions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the question labels and sets the button states before the user can act: only
    ''' SubmitButton starts enabled, so answers must be submitted before the reveal, and the reveal
    ''' must happen before the score can be stored.
    ''' </summary>
    Private Sub TestersQuestions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The user name is copied from the login form only when it is nonblank; otherwise the
        ' label keeps its designer text, and SubmitScore later matches on that text.
        If Not LoginForm.txtUserName.Text = "" Then
            UserNameLabel.Text = LoginForm.txtUserName.Text
        End If
        SubmitButton.Enabled = True
        CorrectAnswersAre.Enabled = False
        If SubmitButton.Enabled = True Then
            CorrectAnswersAre.Enabled = False
            SubmitScore.Enabled = False
        End If
        Timer1TextBox.Text = Timer1TextBox.Text
        If Timer1TextBox.Text = Timer1TextBox.Text Then
            Timer1TextBox.Text = QuizConnections.TimeAllowed.Text
        End If

        'connection to database without the wizard
        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' The path is built from the application base directory, so Database1.mdb must sit beside
        ' the executable; every handler below rebuilds the same string.
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource

        ' Opening first keeps the connection open through Fill; Fill would otherwise open and
        ' close it itself.
        con.Open()
        sql = "SELECT * FROM Questions"
        da = New OleDbDataAdapter(sql, con)
        ' The table name "database1" is the key every other handler uses to reach these rows, so
        ' it must stay the same in all of them.
        da.Fill(ds, "database1")


        MaxRows = ds.Tables("database1").Rows.Count

        ' The row layout assumed throughout is column 1 question text, 2 expected answer, 3 the
        ' user's answer, and 4 the time limit, read from the first row only. Rows(n) throws if the
        ' query returns fewer than 27 rows, so the table needs at least 27 rows in a stable order.
        Timer1TextBox.Text = ds.Tables("database1").Rows(0).Item(4)
        Question1.Text = ds.Tables("database1").Rows(0).Item(1)
        Question2.Text = ds.Tables("database1").Rows(1).Item(1)
        Question3.Text = ds.Tables("database1").Rows(2).Item(1)
        Question4.Text = ds.Tables("database1").Rows(3).Item(1)
        Question5.Text = ds.Tables("database1").Rows(4).Item(1)
        Question6.Text = ds.Tables("database1").Rows(5).Item(1)
        Question7.Text = ds.Tables("database1").Rows(6).Item(1)
        Question8.Text = ds.Tables("database1").Rows(7).Item(1)
        Question9.Text = ds.Tables("database1").Rows(8).Item(1)
        Question10.Text = ds.Tables("database1").Rows(9).Item(1)
        Question11.Text = ds.Tables("database1").Rows(10).Item(1)
        Question12.Text = ds.Tables("database1").Rows(11).Item(1)
        Question13.Text = ds.Tables("database1").Rows(12).Item(1)
        Question14.Text = ds.Tables("database1").Rows(13).Item(1)
        Question15.Text = ds.Tables("database1").Rows(14).Item(1)
        Question16.Text = ds.Tables("database1").Rows(15).Item(1)
        Question17.Text = ds.Tables("database1").Rows(16).Item(1)
        Question18.Text = ds.Tables("database1").Rows(17).Item(1)
        Question19.Text = ds.Tables("database1").Rows(18).Item(1)
        Question20.Text = ds.Tables("database1").Rows(19).Item(1)
        Question21.Text = ds.Tables("database1").Rows(20).Item(1)
        Question22.Text = ds.Tables("database1").Rows(21).Item(1)
        Question23.Text = ds.Tables("database1").Rows(22).Item(1)
        Question24.Text = ds.Tables("database1").Rows(23).Item(1)
        Question25.Text = ds.Tables("database1").Rows(24).Item(1)
        Question26.Text = ds.Tables("database1").Rows(25).Item(1)
        Question27.Text = ds.Tables("database1").Rows(26).Item(1)


        con.Close()

    End Sub

    Private Sub UserNameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserNameLabel.Click


    End Sub

    ''' <summary>
    ''' Saves the typed answers into the loaded rows and pushes them to the database, then locks the
    ''' form so answers cannot change after submission.
    ''' </summary>
    Private Sub SubmitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton.Click

        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource
        'this is for update of data on the database
        con.Open()
        ' The builder derives the UPDATE statement from the adapter's SELECT * command, which
        ' needs the query to return a primary key column; this relies on da being the adapter
        ' filled at load.
        Dim cb As New OleDb.OleDbCommandBuilder(da)

        ' Row n receives answer box n+1 in column 3, so the row order from load must match the
        ' question order shown.
        ds.Tables("database1").Rows(0).Item(3) = AnswerQuestion1.Text
        ds.Tables("database1").Rows(1).Item(3) = AnswerQuestion2.Text
        ds.Tables("database1").Rows(2).Item(3) = AnswerQuestion3.Text
        ds.Tables("database1").Rows(3).Item(3) = AnswerQuestion4.Text
        ds.Tables("database1").Rows(4).Item(3) = AnswerQuestion5.Text
        ds.Tables("database1").Rows(5).Item(3) = AnswerQuestion6.Text
        ds.Tables("database1").Rows(6).Item(3) = AnswerQuestion7.Text
        ds.Tables("database1").Rows(7).Item(3) = AnswerQuestion8.Text
        ds.Tables("database1").Rows(8).Item(3) = AnswerQuestion9.Text
        ds.Tables("database1").Rows(9).Item(3) = AnswerQuestion10.Text
        ds.Tables("database1").Rows(10).Item(3) = AnswerQuestion11.Text
        ds.Tables("database1").Rows(11).Item(3) = AnswerQuestion12.Text
        ds.Tables("database1").Rows(12).Item(3) = AnswerQuestion13.Text
        ds.Tables("database1").Rows(13).Item(3) = AnswerQuestion14.Text
        ds.Tables("database1").Rows(14).Item(3) = AnswerQuestion15.Text
        ds.Tables("database1").Rows(15).Item(3) = AnswerQuestion16.Text
        ds.Tables("database1").Rows(16).Item(3) = AnswerQuestion17.Text
        ds.Tables("database1").Rows(17).Item(3) = AnswerQuestion18.Text
        ds.Tables("database1").Rows(18).Item(3) = AnswerQuestion19.Text
        ds.Tables("database1").Rows(19).Item(3) = AnswerQuestion20.Text
        ds.Tables("database1").Rows(20).Item(3) = AnswerQuestion21.Text
        ds.Tables("database1").Rows(21).Item(3) = AnswerQuestion22.Text
        ds.Tables("database1").Rows(22).Item(3) = AnswerQuestion23.Text
        ds.Tables("database1").Rows(23).Item(3) = AnswerQuestion24.Text
        ds.Tables("database1").Rows(24).Item(3) = AnswerQuestion25.Text
        ds.Tables("database1").Rows(25).Item(3) = AnswerQuestion26.Text
        ds.Tables("database1").Rows(26).Item(3) = AnswerQuestion27.Text

        ' Update sends an UPDATE only for rows whose values changed since the fill, and accepts
        ' those changes in the dataset afterwards.
        da.Update(ds, "database1")
        con.Close()
        ' Stopping here freezes the countdown at its current value once the answers are saved.
        Timer1.Stop()

        If Timer1TextBox.Text = "0" Then
            Timer1.Stop()
            SubmitButton.Enabled = False
        End If
        MsgBox("Data updated")
        CorrectAnswersAre.Enabled = True
        SubmitButton.Enabled = False
        If Timer1TextBox.Text = "0" Then
            Timer1.Stop()
            AnswerQuestion1.Enabled = False
        End If
        ' All 27 answer boxes are disabled whether or not time ran out, so the marking below
        ' compares exactly what was submitted.
        AnswerQuestion1.Enabled = False
        AnswerQuestion2.Enabled = False
        AnswerQuestion3.Enabled = False
        AnswerQuestion4.Enabled = False
        AnswerQuestion5.Enabled = False
        AnswerQuestion6.Enabled = False
        AnswerQuestion7.Enabled = False
        AnswerQuestion8.Enabled = False
        AnswerQuestion9.Enabled = False
        AnswerQuestion10.Enabled = False
        AnswerQuestion11.Enabled = False
        AnswerQuestion12.Enabled = False
        AnswerQuestion13.Enabled = False
        AnswerQuestion14.Enabled = False
        AnswerQuestion15.Enabled = False
        AnswerQuestion16.Enabled = False
        AnswerQuestion17.Enabled = False
        AnswerQuestion18.Enabled = False
        AnswerQuestion19.Enabled = False
        AnswerQuestion20.Enabled = False
        AnswerQuestion21.Enabled = False
        AnswerQuestion22.Enabled = False
        AnswerQuestion23.Enabled = False
        AnswerQuestion24.Enabled = False
        AnswerQuestion25.Enabled = False
        AnswerQuestion26.Enabled = False
        AnswerQuestion27.Enabled = False
    End Sub
    ''' <summary>
    ''' Loads the expected answers, marks each question 1 or 0 and sums the score into Total. It
    ''' also shows the score dialog the first time and then enables storing the score.
    ''' </summary>
    Private Sub CorrectAnswersAre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrectAnswersAre.Click

        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource


        ' The connection is closed at this point after SubmitButton, and Fill opens and closes it
        ' on its own. The new adapter replaces da for later use.
        sql = "SELECT * FROM Questions"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "database1")


        MaxRows = ds.Tables("database1").Rows.Count

        ' Column 2 holds the expected answer for each row, and each value is placed beside the
        ' matching answer box.
        CorrectAnswer1.Text = ds.Tables("database1").Rows(0).Item(2)
        CorrectAnswer2.Text = ds.Tables("database1").Rows(1).Item(2)
        CorrectAnswer3.Text = ds.Tables("database1").Rows(2).Item(2)
        CorrectAnswer4.Text = ds.Tables("database1").Rows(3).Item(2)
        CorrectAnswer5.Text = ds.Tables("database1").Rows(4).Item(2)
        CorrectAnswer6.Text = ds.Tables("database1").Rows(5).Item(2)
        CorrectAnswer7.Text = ds.Tables("database1").Rows(6).Item(2)
        CorrectAnswer8.Text = ds.Tables("database1").Rows(7).Item(2)
        CorrectAnswer9.Text = ds.Tables("database1").Rows(8).Item(2)
        CorrectAnswer10.Text = ds.Tables("database1").Rows(9).Item(2)
        CorrectAnswer11.Text = ds.Tables("database1").Rows(10).Item(2)
        CorrectAnswer12.Text = ds.Tables("database1").Rows(11).Item(2)
        CorrectAnswer13.Text = ds.Tables("database1").Rows(12).Item(2)
        CorrectAnswer14.Text = ds.Tables("database1").Rows(13).Item(2)
        CorrectAnswer15.Text = ds.Tables("database1").Rows(14).Item(2)
        CorrectAnswer16.Text = ds.Tables("database1").Rows(15).Item(2)
        CorrectAnswer17.Text = ds.Tables("database1").Rows(16).Item(2)
        CorrectAnswer18.Text = ds.Tables("database1").Rows(17).Item(2)
        CorrectAnswer19.Text = ds.Tables("database1").Rows(18).Item(2)
        CorrectAnswer20.Text = ds.Tables("database1").Rows(19).Item(2)
        CorrectAnswer21.Text = ds.Tables("database1").Rows(20).Item(2)
        CorrectAnswer22.Text = ds.Tables("database1").Rows(21).Item(2)
        CorrectAnswer23.Text = ds.Tables("database1").Rows(22).Item(2)
        CorrectAnswer24.Text = ds.Tables("database1").Rows(23).Item(2)
        CorrectAnswer25.Text = ds.Tables("database1").Rows(24).Item(2)
        CorrectAnswer26.Text = ds.Tables("database1").Rows(25).Item(2)
        CorrectAnswer27.Text = ds.Tables("database1").Rows(26).Item(2)

        ' The comparison is a plain string equality, so under the default Option Compare Binary,
        ' case and spaces count. For example, "paris" or "Paris " does not match "Paris" and
        ' scores 0.
        If AnswerQuestion1.Text = CorrectAnswer1.Text Then RightOrWrong1.Text = "1" Else RightOrWrong1.Text = "0"

        If AnswerQuestion2.Text = CorrectAnswer2.Text Then RightOrWrong2.Text = "1" Else RightOrWrong2.Text = "0"
        If AnswerQuestion3.Text = CorrectAnswer3.Text Then RightOrWrong3.Text = "1" Else RightOrWrong3.Text = "0"
        If AnswerQuestion4.Text = CorrectAnswer4.Text Then RightOrWrong4.Text = "1" Else RightOrWrong4.Text = "0"
        If AnswerQuestion5.Text = CorrectAnswer5.Text Then RightOrWrong5.Text = "1" Else RightOrWrong5.Text = "0"
        If AnswerQuestion6.Text = CorrectAnswer6.Text Then RightOrWrong6.Text = "1" Else RightOrWrong6.Text = "0"
        If AnswerQuestion7.Text = CorrectAnswer7.Text Then RightOrWrong7.Text = "1" Else RightOrWrong7.Text = "0"
        If AnswerQuestion8.Text = CorrectAnswer8.Text Then RightOrWrong8.Text = "1" Else RightOrWrong8.Text = "0"
        If AnswerQuestion9.Text = CorrectAnswer9.Text Then RightOrWrong9.Text = "1" Else RightOrWrong9.Text = "0"
        If AnswerQuestion10.Text = CorrectAnswer10.Text Then RightOrWrong10.Text = "1" Else RightOrWrong10.Text = "0"
        If AnswerQuestion11.Text = CorrectAnswer11.Text Then RightOrWrong11.Text = "1" Else RightOrWrong11.Text = "0"
        If AnswerQuestion12.Text = CorrectAnswer12.Text Then RightOrWrong12.Text = "1" Else RightOrWrong12.Text = "0"
        If AnswerQuestion13.Text = CorrectAnswer13.Text Then RightOrWrong13.Text = "1" Else RightOrWrong13.Text = "0"
        If AnswerQuestion14.Text = CorrectAnswer14.Text Then RightOrWrong14.Text = "1" Else RightOrWrong14.Text = "0"
        If AnswerQuestion15.Text = CorrectAnswer15.Text Then RightOrWrong15.Text = "1" Else RightOrWrong15.Text = "0"
        If AnswerQuestion16.Text = CorrectAnswer16.Text Then RightOrWrong16.Text = "1" Else RightOrWrong16.Text = "0"
        If AnswerQuestion17.Text = CorrectAnswer17.Text Then RightOrWrong17.Text = "1" Else RightOrWrong17.Text = "0"
        If AnswerQuestion18.Text = CorrectAnswer18.Text Then RightOrWrong18.Text = "1" Else RightOrWrong18.Text = "0"
        If AnswerQuestion19.Text = CorrectAnswer19.Text Then RightOrWrong19.Text = "1" Else RightOrWrong19.Text = "0"
        If AnswerQuestion20.Text = CorrectAnswer20.Text Then RightOrWrong20.Text = "1" Else RightOrWrong20.Text = "0"
        If AnswerQuestion21.Text = CorrectAnswer21.Text Then RightOrWrong21.Text = "1" Else RightOrWrong21.Text = "0"
        If AnswerQuestion22.Text = CorrectAnswer22.Text Then RightOrWrong22.Text = "1" Else RightOrWrong22.Text = "0"
        If AnswerQuestion23.Text = CorrectAnswer23.Text Then RightOrWrong23.Text = "1" Else RightOrWrong23.Text = "0"
        If AnswerQuestion24.Text = CorrectAnswer24.Text Then RightOrWrong24.Text = "1" Else RightOrWrong24.Text = "0"
        If AnswerQuestion25.Text = CorrectAnswer25.Text Then RightOrWrong25.Text = "1" Else RightOrWrong25.Text = "0"
        If AnswerQuestion26.Text = CorrectAnswer26.Text Then RightOrWrong26.Text = "1" Else RightOrWrong26.Text = "0"
        If AnswerQuestion27.Text = CorrectAnswer27.Text Then RightOrWrong27.Text = "1" Else RightOrWrong27.Text = "0"

        ' Val turns each "1" or "0" into a number and the sum is written back as text. For
        ' example, 20 matches and 7 misses give 20 × 1 + 7 × 0 = 20, shown as "20".
        Total.Text = Val(RightOrWrong1.Text) + _
        Val(RightOrWrong2.Text) + _
        Val(RightOrWrong3.Text) + _
        Val(RightOrWrong4.Text) + _
        Val(RightOrWrong5.Text) + _
        Val(RightOrWrong6.Text) + _
        Val(RightOrWrong7.Text) + _
        Val(RightOrWrong8.Text) + _
        Val(RightOrWrong9.Text) + _
        Val(RightOrWrong10.Text) + _
        Val(RightOrWrong11.Text) + _
        Val(RightOrWrong12.Text) + _
        Val(RightOrWrong13.Text) + _
        Val(RightOrWrong14.Text) + _
        Val(RightOrWrong15.Text) + _
        Val(RightOrWrong16.Text) + _
        Val(RightOrWrong17.Text) + _
        Val(RightOrWrong18.Text) + _
        Val(RightOrWrong19.Text) + _
        Val(RightOrWrong20.Text) + _
        Val(RightOrWrong21.Text) + _
        Val(RightOrWrong22.Text) + _
        Val(RightOrWrong23.Text) + _
        Val(RightOrWrong24.Text) + _
        Val(RightOrWrong25.Text) + _
        Val(RightOrWrong26.Text) + _
        Val(RightOrWrong27.Text)


        ' ShowDialog blocks until the score dialog closes. It opens only while TotalLabel still
        ' differs from the total, which is the first reveal, because the next line fills TotalLabel.
        If TotalLabel.Text <> Total.Text Then
            ' The dialog's result label is filled before ShowDialog, so the score is already in
            ' place when it appears.
            YourScoreTodayIs.YourResultTodayIs.Text = Total.Text
            YourScoreTodayIs.ShowDialog()
        End If
        ' Total always holds a number string after the sum above, so TotalLabel takes the total
        ' here. A repeat click then finds them equal and skips the dialog.
        If Not Total.Text = "" Then TotalLabel.Text = Total.Text
        If Not TotalLabel.Text = "" Then
        End If
        If TotalLabel.Text = "" Then YourScoreTodayIs.YourResultTodayIs.Text = TotalLabel.Text

        ' Close is harmless whether or not the connection is open, so it runs after the
        ' Fill-managed open and close.
        con.Close()

        ' Storing the score only becomes possible after marking has produced a value in Total.
        SubmitScore.Enabled = True


    End Sub

    Private Sub AnswerQuestion2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerQuestion2.TextChanged

    End Sub

    ''' <summary>
    ''' Fires on every change to the time box, including the decrement in Timer1_Tick, so the
    ''' time-up message appears as soon as the text becomes "0".
    ''' </summary>
    Private Sub Timer1TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1TextBox.TextChanged

        If Timer1TextBox.Text = "0" Then
            Timer1.Stop()
            MessageBox.Show("Sorry your time is up please submit your answers for marking using the button on your right")
        End If
    End Sub

    ''' <summary>
    ''' Each tick subtracts 1 from the time box: the text is converted to a number, reduced and
    ''' converted back. For example, "5" becomes "4". Setting the text raises TextChanged
    ''' synchronously, so the stop and message there run before the answer boxes are disabled below.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' A non-numeric time box would make this conversion throw, so the value loaded from column
        ' 4 must be a number.
        Timer1TextBox.Text = Timer1TextBox.Text - 1
        If Timer1TextBox.Text = "0" Then
            AnswerQuestion1.Enabled = False
            AnswerQuestion2.Enabled = False
            AnswerQuestion3.Enabled = False
            AnswerQuestion4.Enabled = False
            AnswerQuestion5.Enabled = False
            AnswerQuestion6.Enabled = False
            AnswerQuestion7.Enabled = False
            AnswerQuestion8.Enabled = False
            AnswerQuestion9.Enabled = False
            AnswerQuestion10.Enabled = False
            AnswerQuestion11.Enabled = False
            AnswerQuestion12.Enabled = False
            AnswerQuestion13.Enabled = False
            AnswerQuestion14.Enabled = False
            AnswerQuestion15.Enabled = False
            AnswerQuestion16.Enabled = False
            AnswerQuestion17.Enabled = False
            AnswerQuestion18.Enabled = False
            AnswerQuestion19.Enabled = False
            AnswerQuestion20.Enabled = False
            AnswerQuestion21.Enabled = False
            AnswerQuestion22.Enabled = False
            AnswerQuestion23.Enabled = False
            AnswerQuestion24.Enabled = False
            AnswerQuestion25.Enabled = False
            AnswerQuestion26.Enabled = False
            AnswerQuestion27.Enabled = False
        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AnswerQuestion1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerQuestion1.TextChanged

    End Sub

    Private Sub RightOrWrong1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightOrWrong1.TextChanged

    End Sub

    Private Sub CorrectAnswer1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrectAnswer1.TextChanged

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Total_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Total.TextChanged

    End Sub

    ''' <summary>
    ''' Writes the marked total into the user's record and then returns to the login form; the form
    ''' closes whether the write succeeds or fails.
    ''' </summary>
    Private Sub SubmitScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitScore.Click

        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        ' OLE DB binds ? placeholders by position and ignores parameter names, so the score must
        ' be added before the user name.
        cmd.CommandText = "UPDATE tblContacts SET UserScore1=? WHERE UserName=?"
        cmd.Parameters.AddWithValue("@score", Total.Text)
        ' The row is chosen by matching UserName to the label text set at load. If no row matches,
        ' the command affects nothing and still reports success.
        cmd.Parameters.AddWithValue("@username", UserNameLabel.Text)
        cmd.Connection = con

        Try
            con.Open()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Data Added!")
            ' ShowDialog blocks here until the login form closes, and only then does Finally close
            ' this form.
            LoginForm.ShowDialog()


        Catch ex As Exception
            ' On any failure, the message shows the provider's error text before the form is
            ' closed.
            MessageBox.Show("Failed because " & ex.Message)
            Me.Close()
            Me.Dispose()
        Finally
            ' Finally runs on both paths, so the connection is released and the reveal button is
            ' disabled before the form closes.
            con.Close()
            CorrectAnswersAre.Enabled = False
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the shell, which opens it with the system's default
    ''' handler for it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("www.tutorsite.example")
    End Sub

    Private Sub TextBox1_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
