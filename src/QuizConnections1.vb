' Loads every row of the Questions table from an Access database into a form-level DataSet when
' the form loads, and shows fixed cells in text boxes. The admin button copies the edited text
' back into the same rows and saves them through the adapter created at load. That shared DataSet
' and adapter mean the form must load before the button is clicked.
Imports System.Data.OleDb
Public Class QuizConnections1
    Dim LoginAttempts As Integer
    Dim ds As New DataSet
    Dim dbProvider As String
    Dim dbSource As String
    Dim inc As Integer
    Dim con As New OleDbConnection
    Dim da As OleDbDataAdapter
    Dim sql As String
    Dim cmd As Object = New OleDbCommand
    Dim WelcomeName As String
    Dim MaxRows As Integer
    Dim UserTimer As Integer
    Dim UserName As String

    Private Sub QuizConnections1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' The path comes from the application's base directory, so Database1.mdb must sit beside
        ' the executable.
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()

        sql = "SELECT * FROM Questions"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "database1")
        con.Close()
        MaxRows = ds.Tables("database1").Rows.Count

        ' Reads fixed cells by position: row 0 column 4, rows 0–1 column 1, and rows 0–2 column 2.
        ' The query must return at least three rows or the read from row 2 throws.
        Me.TimeAllowed.Text = ds.Tables("Database1").Rows(0)(4)
        Me.Question1.Text = ds.Tables("database1").Rows(0)(1)
        Me.Question2.Text = ds.Tables("database1").Rows(1)(1)
        Me.Answer1.Text = ds.Tables("database1").Rows(0)(2)
        Me.Answer2.Text = ds.Tables("database1").Rows(1)(2)
        Me.Answer3.Text = ds.Tables("database1").Rows(2)(2)

    End Sub

    Private Sub AdminUpdateQuestions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminUpdateQuestions.Click
        ' The builder writes UPDATE commands from the adapter's SELECT, which needs a primary key
        ' or unique column in the table.
        Dim cmdBuilder As New OleDbCommandBuilder(da)
        ds.Tables("database1").Rows(0)(4) = Me.TimeAllowed.Text

        ds.Tables("database1").Rows(0)(1) = Me.Question1.Text
        ds.Tables("database1").Rows(1)(1) = Me.Question2.Text
        ds.Tables("database1").Rows(0)(2) = Me.Answer1.Text
        ds.Tables("database1").Rows(1)(2) = Me.Answer2.Text

        ' Update sends only the rows whose values changed since the fill.
        da.Update(ds, "database1")
        MsgBox("Data updated")
        con.Close()

    End Sub

    Private Sub Answer1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Answer1.TextChanged

    End Sub

    Private Sub Question1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question1.TextChanged

    End Sub

    Private Sub Answer2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Answer2.TextChanged

    End Sub

    Private Sub Question28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question28.TextChanged

    End Sub
End Class
