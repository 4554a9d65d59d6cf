' Declares a Windows Forms form that holds OleDb connection, adapter, command and dataset fields
' alongside integer and string state, and releases its component container when the form is
' disposed.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TestersQuestions
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox

    Dim LoginAttempts As Integer

    Dim ds As New DataSet
    Dim dbProvider As String
    Dim dbSource As String
    Dim inc As Integer

    Dim con As New OleDbConnection
    Dim da As OleDbDataAdapter

    Dim sql As String

    Dim WelcomeName As String
    Dim MaxRows As Integer
    Dim UserTimer As Integer
    Dim UserName As String

    Dim cmd = New OleDbCommand
    Dim score As Integer

    Dim intNum1 As Integer
    Dim intNum2 As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True) and only
            ' when one was created, so finalizer-driven calls skip it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base cleanup still runs even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
