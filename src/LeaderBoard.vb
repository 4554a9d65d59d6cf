Imports System.Data.OleDb

''' <summary>
''' Lists the contestants of tblContacts with their scores, highest first.
''' </summary>
Public Class LeaderBoard
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String

    Private Sub LeaderBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource

        sql = "SELECT UserName, UserScore1 FROM tblContacts"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "tblContacts")

        'UserScore1 is text, so the scores are ranked by their value as numbers; a contestant with no score counts as 0
        ds.Tables("tblContacts").Columns.Add("Score", GetType(Double), "Convert(IsNull(UserScore1, '0'), 'System.Double')")
        For Each row As DataRow In ds.Tables("tblContacts").Select("", "Score DESC")
            ListBox1.Items.Add(row("UserName") & "    " & row("UserScore1"))
        Next
    End Sub
End Class
