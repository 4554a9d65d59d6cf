Imports System.Data.OleDb

Public Class YourScoreTodayIs

    Private LoginAttempts As Integer
    Dim ds As New DataSet
    Dim dbProvider As String
    Dim dbSource As String
    Dim inc As Integer
    Dim con As New OleDbConnection
    Dim da As OleDbDataAdapter
    Dim sql As String
    Private WelcomeName As String
    Private MaxRows As Integer
    Private UserTimer As Integer
    Private UserName As String
    Private cmd As Object = New OleDbCommand
    Private score As Integer
    Private intNum1, intNum2 As Integer

    ''' <summary>
    ''' Opens a connection to Database1.mdb beside the executable when the form loads, and closes it
    ''' again, so that it does not stay open after the form closes.
    ''' </summary>
    Private Sub YourScoreTodayIs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()

        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        con.Close()

    End Sub


    Private Sub YourResultTodayIs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YourResultTodayIs.TextChanged

    End Sub
End Class
