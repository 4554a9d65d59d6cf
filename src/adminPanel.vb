Imports System.Data.OleDb

''' <summary>
''' The admin's "Edit User Accounts" window: the contestants of tblContacts in a grid, saved back
''' through the adapter.
''' </summary>
Public Class adminPanel
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New Database1DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String

    Private Sub adminPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource

        sql = "SELECT * FROM tblContacts"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "tblContacts")
        DataGrid1.DataSource = ds.tblContacts
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'The builder makes the INSERT, UPDATE and DELETE commands for the rows added, edited and deleted in the grid
        Dim cb As New OleDbCommandBuilder(da)
        da.Update(ds, "tblContacts")
        MsgBox("Data updated")
    End Sub
End Class
