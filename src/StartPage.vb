''' <summary>
''' Start screen where clicking either label shows LoginForm, and clicking the link label asks the
''' shell to open a web address.
''' </summary>
Public Class StartPage

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        LoginForm.Show()
    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        LoginForm.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start passes the string to the shell rather than to a chosen browser.
        Process.Start("www.author-site.example")
    End Sub
End Class
