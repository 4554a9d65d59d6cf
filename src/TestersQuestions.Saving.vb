' Saves a tester's 27 typed answers back to the local Access database, then records their total
' score. The save handler opens the form's shared connection and copies each answer box into the
' fourth column of the matching row of the form's dataset. A command builder generates the UPDATE
' that the adapter runs. The handler then stops the timer, locks the answer boxes and enables
' CorrectAnswersAre. The score handler writes Total to UserScore1 for the row matching the shown
' user name. Both handlers share con, so each opens and closes it itself.
Imports System.Data.OleDb

Partial Public Class TestersQuestions
    Inherits System.Windows.Forms.Form

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()

        ' The builder attaches to da and generates the UPDATE command from da's select query,
        ' which da.Update uses below.
        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

        ' Answer box n goes to row n-1, column index 3; for example, AnswerQuestion5 goes to
        ' Rows(4).Item(3). The table must already hold at least 27 rows, or Rows(26) throws before
        ' anything is saved.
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


        ' Only rows whose values changed since loading are written back.
        da.Update(ds, "database1")

        con.Close()

        ''TO STOP THE TIMER
        Timer1.Stop()
        If Timer1TextBox.Text = "0" Then Timer1.Stop() : SubmitButton.Enabled = False

        MsgBox("Data updated")

        ' Once answers are saved, the correct answers can be revealed and submitting again is
        ' blocked.
        CorrectAnswersAre.Enabled = True
        SubmitButton.Enabled = False

        '''TO STOP THE ANSWER BOX
        If Timer1TextBox.Text = "0" Then Timer1.Stop() : AnswerQuestion1.Enabled = False

        ' Locks every answer box so the saved answers can no longer be edited on screen.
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
    ''' Opens the linked page with the shell's default handler for web addresses.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        System.Diagnostics.Process.Start("http://vendor-site.example/QuizMakingSoftware/QuizSoftware52Questions.html")

    End Sub

    Private Sub AnswerQuestion28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        ' OleDb binds "?" placeholders by position, not by name, so the score parameter must be
        ' added before the user name.
        cmd.CommandText = "UPDATE tblContacts SET UserScore1=? WHERE UserName=?"

        ' For example, if Total shows 18, UserScore1 becomes 18 in each tblContacts row whose
        ' UserName equals the label text.
        cmd.Parameters.AddWithValue("@score", Total.Text)
        cmd.Parameters.AddWithValue("@username", UserNameLabel.Text)

        cmd.Connection = con
        Try
            con.Open()
            cmd.ExecuteNonQuery()

            MessageBox.Show("Data Added!")
        Catch ex As Exception
            MessageBox.Show("Failed because " & ex.Message)

        Finally
            ' Runs whether or not the update succeeded, so CorrectAnswersAre is disabled even
            ' after a failed save.
            con.Close()
            CorrectAnswersAre.Enabled = False ''Used and answer shown so cannot be used again
        End Try
    End Sub

    Private Sub Question1_TextChanged(sender As Object, e As EventArgs) Handles Question1.TextChanged

    End Sub

    ''' <summary>
    ''' Has an empty body, so clicking Label5 does nothing.
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub
End Class
