Imports System.Data.OleDb

Public Class LoginForm

    'The contestants and their passwords are in tblContacts of Database1.mdb
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String

    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click
        Dim cmd As OleDbCommand, sql As String
        Dim Reader As OleDbDataReader
        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource

        'The parameters are the values in the textboxes, in the order of the ? marks
        sql = "SELECT UserName FROM tblContacts WHERE UserName=? AND UserPassword=?"
        cmd = New OleDbCommand(sql, con)

        Using cmd
            cmd.Parameters.AddWithValue("@username", txtUserName.Text)
            cmd.Parameters.AddWithValue("@password", txtPassword.Text)
            con.Open()
            Reader = cmd.ExecuteReader
            con.Close()

            If Reader.HasRows = False Then
                MessageBox.Show("Login failed")
            Else
                'Hidden rather than closed: Form1 and the test forms read txtUserName from this form
                Me.Hide()
                Form1.Show()
            End If
        End Using
    End Sub
End Class
