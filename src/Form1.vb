Public Class Form1
    Dim LoginAttempts As Integer




    Dim ds As New DataSet
    Dim dbProvider As String
    Dim dbSource As String
    ' Database source and provider
    Dim inc As Integer
    Dim con As New OleDb.OleDbConnection
    ' establishes new connection
    Dim da As OleDb.OleDbDataAdapter
    ' data adapter as connection to database
    Dim sql As String
    ' string to query the database

    Dim WelcomeName As String 'welcome bar
    Dim MaxRows As Integer 'shows amount of Rows 
    Dim UserTimer As Integer 'users timer
    Dim UserName As String
    Dim cmd As Object = New OleDb.OleDbCommand

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'welcome bar to display users name
        If LoginForm.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = LoginForm.txtUserName.Text
        Else

        End If

        MessageBox.Show("Work hard have fun and believe in yourself good luck")
        ' load the database and sort out the protocals to connect to it 
        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" ' telling me how the database is running 
        ' BaseDirectory ends with a path separator, so the file name can be appended directly.
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory() & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource 'full connection line. 

        con.Open()
        sql = "SELECT * FROM tblContacts Where UserName=?" 'query to select things like getting data from access
        da = New OleDb.OleDbDataAdapter(sql, con)
        ' OleDb binds parameters by position and ignores the "?" name, so values must be added in
        ' the order of the "?" marks in the query.
        da.SelectCommand.Parameters.AddWithValue("?", UserNameLoggedInLabel.Text)
        'adapter is used as a connector access > .netvb
        da.Fill(ds, "database1") '^^^USERNAME FROM TABLE^^^ 
        MaxRows = ds.Tables("database1").Rows.Count
        'telling us the amount of rows based on the table
        con.Close()

        'Loading the questions at start
        sql = "SELECT * FROM Questions"
        ' The questions have an adapter and a table of their own, so da and "database1" keep the
        ' user's row for the update button.
        Dim questionsAdapter As New OleDb.OleDbDataAdapter(sql, con)
        questionsAdapter.Fill(ds, "Questions")
        MaxRows = ds.Tables("Questions").Rows.Count
        'telling us the amount of rows based on the table
        con.Close()


    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' update button updates the database using the data adapter.

        Dim cb As New OleDb.OleDbCommandBuilder(da)
        ds.Tables("database1").Rows(inc)("UserScore1") = UserScore1TxtBox.Text

        da.Update(ds, "database1")
        MsgBox("Data updated")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        adminLogIn.ShowDialog()
        Me.WindowState = FormWindowState.Maximized
        ' Runs only after the admin dialog has been closed.
        Me.Hide()
    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("www.pcservice.example")
    End Sub

    Private Sub Question1_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btnUpdate_Click_1(sender As System.Object, e As System.EventArgs) Handles btnUpdate.Click

    End Sub

    Private Sub UserNameLoggedInLabel_Click(sender As System.Object, e As System.EventArgs) Handles UserNameLoggedInLabel.Click

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        Dim frm As New TestersQuestions

        ' The timer starts before the dialog shows. ShowDialog blocks until the test form closes,
        ' and only then does this form close.
        frm.Timer1.Start()
        frm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        LoginForm.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim frm As New MultipleChoiceContestantvb

        frm.Timer1.Start()
        frm.Button1.Enabled = True
        frm.ShowDialog()

        Me.Close()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        AdminMultipleChoice.ShowDialog()
    End Sub


    Private Sub UserScore1TxtBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles UserScore1TxtBox.TextChanged

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("www.pcservice-shop.example")
    End Sub
End Class
