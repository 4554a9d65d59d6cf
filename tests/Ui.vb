Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms as a user would meet them, on fresh copies of the databases, and
''' answers the message boxes and dialogs that they open.
''' </summary>
Module Ui

    ''' <summary>The program's default form instances (My.Forms) on the calling thread.</summary>
    ReadOnly Property Forms As Global.Quiz.My.MyProject.MyForms
        Get
            Return Global.Quiz.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs body on a thread of its own, so that it gets its own default form instances and
    ''' message queue, with Database1.mdb and AddressBook.mdb made anew; then closes every form.
    ''' </summary>
    Sub OnUiThread(body As Action)
        For Each name In {"Database1", "AddressBook"}
            IO.File.Delete(Folder & name & ".mdb")
            Sqlite3(name & ".mdb", ".read '" & IO.Path.Combine(Folder, name & ".sql") & "'")
        Next
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
                        openForm.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>
    ''' Runs action and returns the texts of the message boxes that it showed, each closed as
    ''' it opens. Any other window that it shows modally is handed to onDialog, then closed.
    ''' </summary>
    Function Run(action As Action, Optional onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim failure As Exception = Nothing
        Dim timer As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible AndAlso handled.Add(f)).ToList()
                    Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Try
                        If text IsNot Nothing Then
                            messages.Add(CStr(text.GetValue(dialog)))
                            dialog.Close()
                        ElseIf onDialog IsNot Nothing Then
                            onDialog(dialog)
                        End If
                    Catch ex As Exception
                        failure = ex
                    End Try
                    If Not dialog.IsDisposed Then dialog.Close()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
        Return messages
    End Function

    ''' <summary>Lets the form's own timers tick until done is true, or fails after a while.</summary>
    Sub WaitUntil(done As Func(Of Boolean))
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Do Until done()
            If clock.Elapsed.TotalSeconds > 20 Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Raises a control's Click, as a mouse click on a label does.</summary>
    Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>What sqlite3 prints for a query on Database1.mdb.</summary>
    Function Query(sql As String) As String
        Return Sqlite3("Database1.mdb", sql)
    End Function

    ''' <summary>
    ''' What the program puts before a database's name. Under the test host it has no closing
    ''' separator, so the files lie beside the test folder rather than in it.
    ''' </summary>
    ReadOnly Property Folder As String = AppDomain.CurrentDomain.BaseDirectory

    Private Function Sqlite3(database As String, command As String) As String
        Dim start As New ProcessStartInfo("sqlite3", """" & Folder & database & """ """ & command & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using sqlite = Process.Start(start)
            Dim output = sqlite.StandardOutput.ReadToEnd()
            sqlite.WaitForExit()
            Return output.Trim()
        End Using
    End Function
End Module
