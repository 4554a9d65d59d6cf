''' <summary>
''' Lets an administrator view and edit 27 quiz questions and answers and a time allowance, all
''' stored in an Access database. On load, the form fills the shared DataSet from the Questions
''' table through the adapter. It then copies column 1 and column 2 of rows 0 to 26 into the
''' Question and Answer boxes, and column 4 of row 0 into the time box. The update button writes the
''' boxes back into the same rows and saves the changes through the same adapter, so it depends on
''' Load having created da and filled ds first. The spinner feeds the time box, which turns its own
''' text into a number with Val.
''' </summary>
Public Class QuizConnections

    Dim LoginAttempts As Integer
    ''' <summary>
    ''' Holds the single table "database1" filled in Load; the update handler edits these same
    ''' in-memory rows before saving them.
    ''' </summary>
    Dim ds As New DataSet
    Dim dbProvider As String
    Dim dbSource As String
    Dim inc As Integer
    ''' <summary>
    ''' Shared by Load and the update handler; the adapter keeps a reference to it for its select
    ''' command.
    ''' </summary>
    Dim con As New System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Created in Load and reused when saving, so the command builder can generate update commands
    ''' from its SELECT.
    ''' </summary>
    Dim da As System.Data.OleDb.OleDbDataAdapter
    Dim sql As String
    Dim WelcomeName As String
    Dim MaxRows As Integer
    Dim UserTimer As Integer
    Dim UserName As String
    Dim cmd As Object = New System.Data.OleDb.OleDbCommand


    Private Sub QuizConnections_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        NumericUpDown1.Text = NumericUpDown1.Text

        ' Only a starting value: the database value assigned further down overwrites the time box.
        If NumericUpDown1.Text <> "" Then
            TimeAllowed.Text = NumericUpDown1.Text
        End If

        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' The database file is expected to sit in the application's base directory, next to the
        ' executable.
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        sql = "SELECT * FROM Questions"
        da = New OleDb.OleDbDataAdapter(sql, con)
        ' Fill copies the rows into ds as a table named "database1", so later lookups use that
        ' name rather than "Questions".
        da.Fill(ds, "database1")
        con.Close()
        ' The row count is stored, but the loads below still index rows 0 to 26 directly, so the
        ' table needs at least 27 rows or Rows(n) throws.
        MaxRows = ds.Tables("database1").Rows.Count()
        ' "Database1" finds the same table as "database1" because DataSet table lookup ignores
        ' case when only one table matches. The time allowance is kept only in row 0, column 4,
        ' and assigning it raises the time box's TextChanged handler.
        TimeAllowed.Text = ds.Tables("Database1").Rows(0).Item(4) 'loads the value in row 0 into TimeAllowed from column 4
        'load the questions into the textbox(questions)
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

        'load the answers into the textbox(answers)
        Answer1.Text = ds.Tables("database1").Rows(0).Item(2)
        Answer2.Text = ds.Tables("database1").Rows(1).Item(2)
        Answer3.Text = ds.Tables("database1").Rows(2).Item(2)
        Answer4.Text = ds.Tables("database1").Rows(3).Item(2)
        Answer5.Text = ds.Tables("database1").Rows(4).Item(2)
        Answer6.Text = ds.Tables("database1").Rows(5).Item(2)
        Answer7.Text = ds.Tables("database1").Rows(6).Item(2)
        Answer8.Text = ds.Tables("database1").Rows(7).Item(2)
        Answer9.Text = ds.Tables("database1").Rows(8).Item(2)
        Answer10.Text = ds.Tables("database1").Rows(9).Item(2)
        Answer11.Text = ds.Tables("database1").Rows(10).Item(2)
        Answer12.Text = ds.Tables("database1").Rows(11).Item(2)
        Answer13.Text = ds.Tables("database1").Rows(12).Item(2)
        Answer14.Text = ds.Tables("database1").Rows(13).Item(2)
        Answer15.Text = ds.Tables("database1").Rows(14).Item(2)
        Answer16.Text = ds.Tables("database1").Rows(15).Item(2)
        Answer17.Text = ds.Tables("database1").Rows(16).Item(2)
        Answer18.Text = ds.Tables("database1").Rows(17).Item(2)
        Answer19.Text = ds.Tables("database1").Rows(18).Item(2)
        Answer20.Text = ds.Tables("database1").Rows(19).Item(2)
        Answer21.Text = ds.Tables("database1").Rows(20).Item(2)
        Answer22.Text = ds.Tables("database1").Rows(21).Item(2)
        Answer23.Text = ds.Tables("database1").Rows(22).Item(2)
        Answer24.Text = ds.Tables("database1").Rows(23).Item(2)
        Answer25.Text = ds.Tables("database1").Rows(24).Item(2)
        Answer26.Text = ds.Tables("database1").Rows(25).Item(2)
        Answer27.Text = ds.Tables("database1").Rows(26).Item(2)
    End Sub
    Private Sub AdminUpdateQuestions_Click(sender As Object, e As EventArgs) Handles AdminUpdateQuestions.Click
        'Update the database with the new questions and answers
        Dim cb As New OleDb.OleDbCommandBuilder(da)
        ' The text is stored in the row and converted to the column's data type; a value that
        ' cannot be converted throws here, before anything is saved.
        ds.Tables("database1").Rows(0).Item(4) = TimeAllowed.Text
        ' Writes back by the same positions used in Load, so row N-1 receives box N.
        ds.Tables("database1").Rows(0).Item(1) = Question1.Text
        ds.Tables("database1").Rows(1).Item(1) = Question2.Text
        ds.Tables("database1").Rows(2).Item(1) = Question3.Text
        ds.Tables("database1").Rows(3).Item(1) = Question4.Text
        ds.Tables("database1").Rows(4).Item(1) = Question5.Text
        ds.Tables("database1").Rows(5).Item(1) = Question6.Text
        ds.Tables("database1").Rows(6).Item(1) = Question7.Text
        ds.Tables("database1").Rows(7).Item(1) = Question8.Text
        ds.Tables("database1").Rows(8).Item(1) = Question9.Text
        ds.Tables("database1").Rows(9).Item(1) = Question10.Text
        ds.Tables("database1").Rows(10).Item(1) = Question11.Text
        ds.Tables("database1").Rows(11).Item(1) = Question12.Text
        ds.Tables("database1").Rows(12).Item(1) = Question13.Text
        ds.Tables("database1").Rows(13).Item(1) = Question14.Text
        ds.Tables("database1").Rows(14).Item(1) = Question15.Text
        ds.Tables("database1").Rows(15).Item(1) = Question16.Text
        ds.Tables("database1").Rows(16).Item(1) = Question17.Text
        ds.Tables("database1").Rows(17).Item(1) = Question18.Text
        ds.Tables("database1").Rows(18).Item(1) = Question19.Text
        ds.Tables("database1").Rows(19).Item(1) = Question20.Text
        ds.Tables("database1").Rows(20).Item(1) = Question21.Text
        ds.Tables("database1").Rows(21).Item(1) = Question22.Text
        ds.Tables("database1").Rows(22).Item(1) = Question23.Text
        ds.Tables("database1").Rows(23).Item(1) = Question24.Text
        ds.Tables("database1").Rows(24).Item(1) = Question25.Text
        ds.Tables("database1").Rows(25).Item(1) = Question26.Text
        ds.Tables("database1").Rows(26).Item(1) = Question27.Text

        ds.Tables("database1").Rows(0).Item(2) = Answer1.Text
        ds.Tables("database1").Rows(1).Item(2) = Answer2.Text
        ds.Tables("database1").Rows(2).Item(2) = Answer3.Text
        ds.Tables("database1").Rows(3).Item(2) = Answer4.Text
        ds.Tables("database1").Rows(4).Item(2) = Answer5.Text
        ds.Tables("database1").Rows(5).Item(2) = Answer6.Text
        ds.Tables("database1").Rows(6).Item(2) = Answer7.Text
        ds.Tables("database1").Rows(7).Item(2) = Answer8.Text
        ds.Tables("database1").Rows(8).Item(2) = Answer9.Text
        ds.Tables("database1").Rows(9).Item(2) = Answer10.Text
        ds.Tables("database1").Rows(10).Item(2) = Answer11.Text
        ds.Tables("database1").Rows(11).Item(2) = Answer12.Text
        ds.Tables("database1").Rows(12).Item(2) = Answer13.Text
        ds.Tables("database1").Rows(13).Item(2) = Answer14.Text
        ds.Tables("database1").Rows(14).Item(2) = Answer15.Text
        ds.Tables("database1").Rows(15).Item(2) = Answer16.Text
        ds.Tables("database1").Rows(16).Item(2) = Answer17.Text
        ds.Tables("database1").Rows(17).Item(2) = Answer18.Text
        ds.Tables("database1").Rows(18).Item(2) = Answer19.Text
        ds.Tables("database1").Rows(19).Item(2) = Answer20.Text
        ds.Tables("database1").Rows(20).Item(2) = Answer21.Text
        ds.Tables("database1").Rows(21).Item(2) = Answer22.Text
        ds.Tables("database1").Rows(22).Item(2) = Answer23.Text
        ds.Tables("database1").Rows(23).Item(2) = Answer24.Text
        ds.Tables("database1").Rows(24).Item(2) = Answer25.Text
        ds.Tables("database1").Rows(25).Item(2) = Answer26.Text
        ds.Tables("database1").Rows(26).Item(2) = Answer27.Text

        ' Only rows whose state changed since Fill are sent. The adapter opens and closes the
        ' connection itself when it is closed.
        da.Update(ds, "database1")
        MsgBox("Data updated")
        con.Close()
    End Sub
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged

        ' With a spinner value of 0 the loop body never runs; any higher value sets the same 0 to
        ' 480 range and step of 1 on each pass.
        For Int As Integer = 1 To Convert.ToInt32(NumericUpDown1.Value)
            NumericUpDown1.Minimum = 0
            NumericUpDown1.Maximum = 480
            NumericUpDown1.Increment = 1
        Next
        ' Setting the text raises TimeAllowed.TextChanged, which converts it with Val.
        TimeAllowed.Text = NumericUpDown1.Text

        If TimeAllowed.Text = NumericUpDown1.Text Then
            ' The spinner's text can still hold its old value while ValueChanged runs, so the box
            ' takes the new Value itself: a spinner value of 5 gives 5.
            TimeAllowed.Text = NumericUpDown1.Value

        Else

        End If

    End Sub

    Private Sub TimeAllowed_TextChanged(sender As Object, e As EventArgs) Handles TimeAllowed.TextChanged
        ' Runs on every change, including each keystroke. Val rewrites the text in canonical
        ' numeric form, so "07" becomes "7" and raises TextChanged once more before it settles.
        ' Empty or non-numeric text reads as 0.
        TimeAllowed.Text = Val(TimeAllowed.Text)
        ' Val of empty or non-numeric text yields 0, so this test catches both an explicit zero
        ' and unreadable input.
        If TimeAllowed.Text = "0" Then
        End If
    End Sub

    Private Sub Answer1_TextChanged(sender As Object, e As EventArgs) Handles Answer1.TextChanged

    End Sub

    Private Sub Question1_TextChanged(sender As Object, e As EventArgs) Handles Question1.TextChanged

    End Sub

    Private Sub Answer2_TextChanged(sender As Object, e As EventArgs) Handles Answer2.TextChanged

    End Sub
    Private Sub Page2_Click(sender As Object, e As EventArgs)

        ' ShowDialog opens that form modally and blocks this handler until the form is closed.
        QuizConnections1.ShowDialog()
    End Sub
End Class
