Imports System.Data.OleDb


Public Class adminLogIn

    Private Sub Initialize()

    End Sub

    'First we are going to set out a connection string to connect to the database
    Dim con As New Data.OleDb.OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    'Variable to count the number of times the user has incorrectly entered the password
    Dim LoginAttempts As Integer

    Private Sub adminLogIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Hides the characters as a default
        txtPassword.PasswordChar = Convert.ToChar(Convert.ToUInt32("6c", 16))
    End Sub


    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click
        Dim cmd As Data.OleDb.OleDbCommand, sql As String
        Dim Reader As Data.OleDb.OleDbDataReader
        'Close the database just in case it is open
        con.Close()
    'Then we are going to set out the database connections.
        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
    dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "AddressBook.mdb"
        con.ConnectionString = dbProvider & dbSource

        'The SQL (Structured Query Language) Selects the Password and Username fields from the database. The parameters used here are the values in the 
        'textboxes
    sql = <SQL>
                    SELECT 
                        adminName, 
                        adminPassword
                    FROM tblContacts
                    WHERE (((adminName)=@adminName) AND ((adminPassword)=@adminPassword));                    
                </SQL>.Value

    cmd = New Data.OleDb.OleDbCommand(sql, con)

    Using cmd
        'The Parameters are being set here
        With cmd.Parameters
            .AddRange(New Data.OleDb.OleDbParameter() _
                {New Data.OleDb.OleDbParameter() With {.ParameterName = "@adminName", .DbType = DbType.String}, _
                New Data.OleDb.OleDbParameter() With {.ParameterName = "@adminPassword", .DbType = DbType.String}})
        End With
        'Then the values of those parameters are set with what is entered in the textboxes
        cmd.Parameters(0).Value = txtUserName.Text
        cmd.Parameters(1).Value = txtPassword.Text

        'Open the database and set the Reader
        con.Open()
        Reader = cmd.ExecuteReader
        Dim found As Boolean = Reader.HasRows
        Reader.Close()
        con.Close()

        'If no records are retrieved by the SQL then the login is incorrect and the form will remain open.
        'If a result is retrieved then the login is successful and the login form is closed and the main MDI form is opened.
        'The username textbox is selected ready for another try
        If found = False Then
            LoginAttempts = LoginAttempts + 1
            'The user is given three attempts after which the application is forced to quit.
            If LoginAttempts >= 3 Then
                MessageBox.Show("Too many attempts")
                Application.ExitThread()
                Exit Sub
            End If

            MessageBox.Show("Login failed")
        Else
            Me.Hide()
            Dim aMC As New AdminMultipleChoice()
            aMC.ShowDialog()
            Application.ExitThread()
        End If
    End Using
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("www.pchelp.example")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("www.pchelp.example")
    End Sub
End Class
