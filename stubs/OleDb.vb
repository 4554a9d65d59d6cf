' Stand-in for the System.Data.OleDb classes that the forms call. Mono has no OLE DB and there is
' no Jet here, so this opens the connection string's Data Source file as an SQLite database
' through Mono.Data.Sqlite, and binds parameters by position, as OLE DB does.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection()
        Private text As String

        Public Property ConnectionString As String
            Get
                Return text
            End Get
            Set(value As String)
                text = value
                Dim parts As New DbConnectionStringBuilder() With {.ConnectionString = value}
                Sqlite.ConnectionString = New SqliteConnectionStringBuilder() With {.DataSource = parts("Data Source")}.ToString()
            End Set
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property DbType As DbType = DbType.Object
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter() With {.ParameterName = name, .Value = value}
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property CommandType As CommandType
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(sql As String, con As OleDbConnection)
            CommandText = sql
            Connection = con
        End Sub

        ' Every marker, "?" or "@name", takes the next parameter, whatever the parameter's name.
        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(Regex.Replace(CommandText, "@\w+", "?"), Connection.Sqlite)
            For Each parameter In Parameters
                command.Parameters.Add(New SqliteParameter(parameter.DbType, parameter.Value))
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Using command = ToSqlite(), reader = command.ExecuteReader()
                Return New OleDbDataReader() With {.HasRows = reader.HasRows}
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' Only HasRows is read, so the rows themselves are not kept and Close has nothing to release.
    Public Class OleDbDataReader
        Public Property HasRows As Boolean

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As New SqliteDataAdapter()
        Public Property SelectCommand As OleDbCommand

        Public Sub New(sql As String, con As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, con)
        End Sub

        Public Function Fill(ds As DataSet, table As String) As Integer
            Sqlite.SelectCommand = SelectCommand.ToSqlite()
            Return Sqlite.Fill(ds, table)
        End Function

        Public Function Update(ds As DataSet, table As String) As Integer
            Return Sqlite.Update(ds, table)
        End Function
    End Class

    ' Makes the adapter's INSERT, UPDATE and DELETE commands from its SELECT when Update runs.
    Public Class OleDbCommandBuilder
        Public Sub New(adapter As OleDbDataAdapter)
            If adapter IsNot Nothing Then
                Dim builder As New SqliteCommandBuilder(adapter.Sqlite)
            End If
        End Sub
    End Class
End Namespace
