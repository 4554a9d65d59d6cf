<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class YourScoreTodayIs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.YourResultTodayIs = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'YourResultTodayIs
        '
        Me.YourResultTodayIs.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YourResultTodayIs.Location = New System.Drawing.Point(399, 145)
        Me.YourResultTodayIs.Name = "YourResultTodayIs"
        Me.YourResultTodayIs.Size = New System.Drawing.Size(100, 31)
        Me.YourResultTodayIs.TabIndex = 0
        '
        'YourScoreTodayIs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 384)
        Me.Controls.Add(Me.YourResultTodayIs)
        Me.Name = "YourScoreTodayIs"
        Me.Text = "YourScoreTodayIs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents YourResultTodayIs As System.Windows.Forms.TextBox
End Class
