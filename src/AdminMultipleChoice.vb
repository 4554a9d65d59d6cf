' Reads every row of the Questions table from an Access file in the program's folder into a
' DataSet table named "database1", then lets an administrator page through the questions, edit
' them, add new ones and delete them. The fields inc (the row shown) and MaxRows (the row count)
' are shared by all the navigation and edit handlers, and NavigateRecords copies row inc into the
' text boxes. Commit, Update and Delete each attach an OleDbCommandBuilder to the adapter before
' calling its Update, so the adapter can write changed rows back. Load must run first, since every
' other handler expects ds and da to be filled.
Imports System.Data.OleDb

Public Class AdminMultipleChoice
    ''' <summary>
    ''' Number of rows in the table, used as the upper bound for inc; with 5 rows the last valid
    ''' index is 4.
    ''' </summary>
    Dim MaxRows As Integer
    ''' <summary>
    ''' Index of the current row. As an Integer it starts at 0, so row 0 is current before any
    ''' navigation, although the boxes stay empty until NavigateRecords runs.
    ''' </summary>
    Dim inc As Integer
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String

        Private Sub AdminMultipleChoice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
            dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
            ' The base directory is joined directly to the file name, so the database is expected
            ' beside the executable.
            dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
            con.ConnectionString = dbProvider & dbSource
            ' The connection is opened here and closed once the table is filled; the adapter opens
            ' it again itself whenever it updates.
            con.Open()

            sql = "SELECT * FROM Questions"
            da = New OleDbDataAdapter(sql, con)
            ' The first Fill creates the table named "database1" in ds, and every other method
            ' looks the table up by that name.
            da.Fill(ds, "database1")
            con.Close()

            ' Row count taken once at load; the navigation bounds depend on it, and Commit and
            ' Delete change it.
            MaxRows = ds.Tables("database1").Rows.Count
        End Sub

        Private Sub Questions_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Questions.TextChanged

        End Sub

        Private Sub NavigateRecords()
            ' Each box takes a fixed column position, 1 and 5 to 10, so a change in the table's
            ' column order changes what is shown. Rows(inc) needs inc to be from 0 to the row
            ' count minus one.
            Questions.Text = ds.Tables("database1").Rows(inc).Item(1)
            Option1.Text = ds.Tables("database1").Rows(inc).Item(5)
            Option2.Text = ds.Tables("database1").Rows(inc).Item(6)
            Option3.Text = ds.Tables("database1").Rows(inc).Item(7)
            RadioTextBox1TextBox.Text = ds.Tables("database1").Rows(inc).Item(8)
            RadioTextBox2TextBox.Text = ds.Tables("database1").Rows(inc).Item(9)
            RadioTextBox3TextBox.Text = ds.Tables("database1").Rows(inc).Item(10)

        End Sub

        ''' <summary>
        ''' Add New only changes which buttons are enabled and clears no boxes, so Commit saves
        ''' whatever text the boxes hold at that moment.
        ''' </summary>
        Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
            btnCommit.Enabled = True
            btnAddNew.Enabled = True
            btnUpdate.Enabled = True
            btnDelete.Enabled = False
            con.Close()

        End Sub

        Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit.Click

            If inc <> -1 Then


                Dim cb As OleDbCommandBuilder
                ' The builder attaches itself to da, which then generates its insert, update and
                ' delete SQL from the SELECT query when Update runs.
                cb = New OleDbCommandBuilder(da)

                Dim NewRow As DataRow
                ' NewRow takes the table's columns but is not part of the table until Rows.Add.
                NewRow = ds.Tables("database1").NewRow

                NewRow.Item("UserName") = Questions.Text
                NewRow.Item("UserPassword") = Option1.Text
                NewRow.Item("UserTimer") = Option2.Text
                NewRow.Item("UserScore1") = Option3.Text
                NewRow.Item("RadioTextBox1TextBox") = RadioTextBox1TextBox.Text
                NewRow.Item("RadioTextBox2TextBox") = RadioTextBox2TextBox.Text
                NewRow.Item("RadioTextBox3TextBox") = RadioTextBox3TextBox.Text


                ds.Tables("database1").Rows.Add(NewRow)
                ' Update sends only rows whose state is Added, Modified or Deleted, which here is
                ' just the new row.
                da.Update(ds, "database1")
                ' The database gives the new row its key, so the table is read again to hold the
                ' key that later updates and deletes look the row up by, and the count grows by one.
                ds.Tables("database1").Clear()
                da.Fill(ds, "database1")
                MaxRows = ds.Tables("database1").Rows.Count
                MsgBox("New Record added to the Database")

                ' After a save, Commit stays disabled until Add New enables it again.
                btnCommit.Enabled = False
                btnAddNew.Enabled = True
                btnUpdate.Enabled = True
                btnDelete.Enabled = True
                con.Close()
            End If
        End Sub

        Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

            Dim cb As OleDbCommandBuilder
            cb = New OleDbCommandBuilder(da)

            con.Close()

            ' Each checked radio button sets its own flag to "1" and the other two to "0"; with
            ' RadioButton2 checked the boxes read 0, 1, 0. If none is checked, the flag boxes keep
            ' their current text.
            If RadioButton1.Checked Then

                RadioTextBox1TextBox.Text = "1"
                RadioTextBox2TextBox.Text = "0"
                RadioTextBox3TextBox.Text = "0"
            End If


            If RadioButton2.Checked Then

                RadioTextBox2TextBox.Text = "1"
                RadioTextBox1TextBox.Text = "0"
                RadioTextBox3TextBox.Text = "0"


            End If
            If RadioButton3.Checked Then

                RadioTextBox3TextBox.Text = "1"
                RadioTextBox2TextBox.Text = "0"
                RadioTextBox1TextBox.Text = "0"


            End If

            ' The values change in memory first, which marks the row Modified, and da.Update then
            ' writes it with the builder's update command.
            ds.Tables("database1").Rows(inc).Item(1) = Questions.Text
            ds.Tables("database1").Rows(inc).Item(5) = Option1.Text
            ds.Tables("database1").Rows(inc).Item(6) = Option2.Text
            ds.Tables("database1").Rows(inc).Item(7) = Option3.Text
            ds.Tables("database1").Rows(inc).Item(8) = RadioTextBox1TextBox.Text

            ds.Tables("database1").Rows(inc).Item(9) = RadioTextBox2TextBox.Text
            ds.Tables("database1").Rows(inc).Item(10) = RadioTextBox3TextBox.Text
            ' Column 4 takes the time allowed from the TimeAllowed box.
            ds.Tables("database1").Rows(inc).Item(4) = TimeAllowed.Text

            da.Update(ds, "database1")
            MsgBox("Data updated")
            con.Close()

        End Sub

        Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

            If (MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No) Then
                MsgBox("Operation Cancelled")
            Else

                Dim cb As OleDbCommandBuilder
                cb = New OleDbCommandBuilder(da)

                ' Delete only marks the row. Once da.Update sends the delete, the row leaves the
                ' collection and later rows move down one index, so inc is reset to 0 rather than
                ' kept.
                ds.Tables("database1").Rows(inc).Delete()
                MaxRows = MaxRows - 1 ' re-set the MaxRows property
                inc = 0
                da.Update(ds, "database1")
                ' Row 0 is shown, if a row remains.
                If MaxRows > 0 Then NavigateRecords()

                con.Close()

            End If

        End Sub


        Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
            btnCommit.Enabled = False
            btnAddNew.Enabled = True
            btnUpdate.Enabled = True
            btnDelete.Enabled = True

            ' Reloads row 0 into the boxes, which replaces any unsaved edits.
            inc = 0
            NavigateRecords()
            con.Close()

        End Sub

        Private Sub Option1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option1.TextChanged

        End Sub

        Private Sub Instructions_Click(sender As System.Object, e As System.EventArgs)

        End Sub

        Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click

            ' Jumps straight to the last index; with MaxRows 5, inc becomes 4.
            If inc <> MaxRows - 1 Then
                inc = MaxRows - 1
                NavigateRecords()
            Else
                MsgBox("No More Rows")
            End If

        End Sub

        Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

            ' Steps forward until inc reaches MaxRows - 1; with 3 rows it goes 0, 1, 2 and then
            ' reports "No More Rows".
            If inc <> MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
            Else
                MsgBox("No More Rows")
            End If

        End Sub

        Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click

            ' Steps back until inc is 0 and never goes below it.
            If inc > 0 Then
                inc = inc - 1
                NavigateRecords()
            Else
                MsgBox("First Record")
            End If

        End Sub

        Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        End Sub

        Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

            Dim inc As Integer

            ' The local inc hides the field, so this loop leaves the current record index
            ' unchanged while it sets the same bounds on each pass.
            For inc = 1 To CInt(NumericUpDown1.Value)
                NumericUpDown1.Minimum = 0
                NumericUpDown1.Maximum = 400
                NumericUpDown1.Increment = 1
            Next

            ' TimeAllowed is the box whose text Update writes to column 4.
            TimeAllowed.Text = NumericUpDown1.Text
            If TimeAllowed.Text = NumericUpDown1.Text Then
                ' The spinner's text can still hold its old value while ValueChanged runs, so the
                ' box takes the new Value itself.
                TimeAllowed.Text = NumericUpDown1.Value
            End If



        End Sub

        Private Sub TimeAllowed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeAllowed.TextChanged
            ' Val reads empty or non-numeric text as 0, so this box always holds a number.
            TimeAllowed.Text = Val(TimeAllowed.Text)
            If TimeAllowed.Text = "0" Then

            End If
        End Sub

        Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
            ' Shows the admin panel while this form stays open.
            adminPanel.Show()
            con.Close()
        End Sub

        Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

            '"Close this Form" button

            LoginForm.Show()
            ' Close ends this form after the login form is shown, in the same way as the log-out
            ' button.
            Me.Close()

        End Sub

        Private Sub instructionsForAddingQuestions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles instructionsForAddingQuestions.Click
            InstructionsAddQuestions.Show()
        End Sub

        Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

            InstructionsNavigateDatabase.Show()

        End Sub

        Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

            InstructionsForTimer.Show()

        End Sub

        Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click

            ' Unlike the other navigation buttons, First shows no message when row 0 is already
            ' current.
            If inc <> 0 Then
                inc = 0
                NavigateRecords()
            End If

        End Sub

        Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
            ' Process.Start with a web address opens it through the shell, normally in the default
            ' browser.
            System.Diagnostics.Process.Start("http://www.forum.example/index.php")

        End Sub

        Private Sub AdminMultipleChoiceLogOutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminMultipleChoiceLogOutButton.Click

            LoginForm.Show()
            ' Returns the user to the login form and closes this form.
            Me.Close()

        End Sub
    End Class
