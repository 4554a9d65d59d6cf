<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultipleChoiceContestantvb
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MultipleChoiceContestantvb))
        Me.Question1 = New System.Windows.Forms.TextBox()
        Me.Option1 = New System.Windows.Forms.TextBox()
        Me.Option2 = New System.Windows.Forms.TextBox()
        Me.Option3 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NextQuestion = New System.Windows.Forms.Button()
        Me.RadioButton1TextBox = New System.Windows.Forms.TextBox()
        Me.RadioButton2TextBox = New System.Windows.Forms.TextBox()
        Me.RadioButton3TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UsersAnswerTextBox1 = New System.Windows.Forms.TextBox()
        Me.UsersAnswerTextBox2 = New System.Windows.Forms.TextBox()
        Me.UsersAnswerTextBox3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ResultTextBox = New System.Windows.Forms.TextBox()
        Me.ResultTextBox2 = New System.Windows.Forms.TextBox()
        Me.ResultTextBox3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Timer1TextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SendScoreToDatabase = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LogOutButton = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Question1
        '
        Me.Question1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1.Location = New System.Drawing.Point(124, 112)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(366, 31)
        Me.Question1.TabIndex = 0
        '
        'Option1
        '
        Me.Option1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.Location = New System.Drawing.Point(124, 164)
        Me.Option1.Name = "Option1"
        Me.Option1.Size = New System.Drawing.Size(366, 31)
        Me.Option1.TabIndex = 1
        '
        'Option2
        '
        Me.Option2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.Location = New System.Drawing.Point(124, 208)
        Me.Option2.Name = "Option2"
        Me.Option2.Size = New System.Drawing.Size(366, 31)
        Me.Option2.TabIndex = 2
        '
        'Option3
        '
        Me.Option3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option3.Location = New System.Drawing.Point(124, 255)
        Me.Option3.Name = "Option3"
        Me.Option3.Size = New System.Drawing.Size(366, 31)
        Me.Option3.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(496, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(159, 174)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select your answer "
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 151)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Option3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 106)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Option2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 62)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Option1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(682, 142)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(148, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Start The Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Question1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(46, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Answer A"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(46, 219)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Answer B"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(46, 267)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Answer C"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(893, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(139, 25)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Your score is"
        '
        'NextQuestion
        '
        Me.NextQuestion.Location = New System.Drawing.Point(728, 199)
        Me.NextQuestion.Name = "NextQuestion"
        Me.NextQuestion.Size = New System.Drawing.Size(75, 23)
        Me.NextQuestion.TabIndex = 15
        Me.NextQuestion.Text = "Next"
        Me.NextQuestion.UseVisualStyleBackColor = True
        '
        'RadioButton1TextBox
        '
        Me.RadioButton1TextBox.Location = New System.Drawing.Point(974, 265)
        Me.RadioButton1TextBox.Name = "RadioButton1TextBox"
        Me.RadioButton1TextBox.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton1TextBox.TabIndex = 16
        Me.RadioButton1TextBox.Visible = False
        '
        'RadioButton2TextBox
        '
        Me.RadioButton2TextBox.Location = New System.Drawing.Point(974, 308)
        Me.RadioButton2TextBox.Name = "RadioButton2TextBox"
        Me.RadioButton2TextBox.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton2TextBox.TabIndex = 17
        Me.RadioButton2TextBox.Visible = False
        '
        'RadioButton3TextBox
        '
        Me.RadioButton3TextBox.Location = New System.Drawing.Point(974, 354)
        Me.RadioButton3TextBox.Name = "RadioButton3TextBox"
        Me.RadioButton3TextBox.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton3TextBox.TabIndex = 18
        Me.RadioButton3TextBox.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(953, 239)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Correct Answer"
        Me.Label7.Visible = False
        '
        'UsersAnswerTextBox1
        '
        Me.UsersAnswerTextBox1.Location = New System.Drawing.Point(890, 265)
        Me.UsersAnswerTextBox1.Name = "UsersAnswerTextBox1"
        Me.UsersAnswerTextBox1.Size = New System.Drawing.Size(44, 20)
        Me.UsersAnswerTextBox1.TabIndex = 20
        Me.UsersAnswerTextBox1.Visible = False
        '
        'UsersAnswerTextBox2
        '
        Me.UsersAnswerTextBox2.Location = New System.Drawing.Point(890, 309)
        Me.UsersAnswerTextBox2.Name = "UsersAnswerTextBox2"
        Me.UsersAnswerTextBox2.Size = New System.Drawing.Size(44, 20)
        Me.UsersAnswerTextBox2.TabIndex = 21
        Me.UsersAnswerTextBox2.Visible = False
        '
        'UsersAnswerTextBox3
        '
        Me.UsersAnswerTextBox3.Location = New System.Drawing.Point(890, 354)
        Me.UsersAnswerTextBox3.Name = "UsersAnswerTextBox3"
        Me.UsersAnswerTextBox3.Size = New System.Drawing.Size(44, 20)
        Me.UsersAnswerTextBox3.TabIndex = 22
        Me.UsersAnswerTextBox3.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(875, 239)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Users Answer"
        Me.Label8.Visible = False
        '
        'ResultTextBox
        '
        Me.ResultTextBox.Location = New System.Drawing.Point(1041, 264)
        Me.ResultTextBox.Name = "ResultTextBox"
        Me.ResultTextBox.Size = New System.Drawing.Size(40, 20)
        Me.ResultTextBox.TabIndex = 24
        Me.ResultTextBox.Visible = False
        '
        'ResultTextBox2
        '
        Me.ResultTextBox2.Location = New System.Drawing.Point(1041, 308)
        Me.ResultTextBox2.Name = "ResultTextBox2"
        Me.ResultTextBox2.Size = New System.Drawing.Size(40, 20)
        Me.ResultTextBox2.TabIndex = 25
        Me.ResultTextBox2.Visible = False
        '
        'ResultTextBox3
        '
        Me.ResultTextBox3.Location = New System.Drawing.Point(1041, 353)
        Me.ResultTextBox3.Name = "ResultTextBox3"
        Me.ResultTextBox3.Size = New System.Drawing.Size(40, 20)
        Me.ResultTextBox3.TabIndex = 26
        Me.ResultTextBox3.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1038, 239)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Result"
        Me.Label9.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(951, 142)
        Me.Label13.MinimumSize = New System.Drawing.Size(12, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 25)
        Me.Label13.TabIndex = 281
        Me.Label13.Text = "0"
        '
        'Timer1TextBox
        '
        Me.Timer1TextBox.Location = New System.Drawing.Point(354, 70)
        Me.Timer1TextBox.Name = "Timer1TextBox"
        Me.Timer1TextBox.Size = New System.Drawing.Size(52, 20)
        Me.Timer1TextBox.TabIndex = 282
        Me.Timer1TextBox.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(370, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 24)
        Me.Label6.TabIndex = 283
        Me.Label6.Text = "user name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(340, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 24)
        Me.Label10.TabIndex = 284
        Me.Label10.Text = "Hi"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(354, 48)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(52, 20)
        Me.TextBox1.TabIndex = 285
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(276, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 20)
        Me.Label11.TabIndex = 286
        Me.Label11.Text = "you have"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(412, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 20)
        Me.Label12.TabIndex = 287
        Me.Label12.Text = "seconds remaining"
        '
        'SendScoreToDatabase
        '
        Me.SendScoreToDatabase.Location = New System.Drawing.Point(172, 350)
        Me.SendScoreToDatabase.Name = "SendScoreToDatabase"
        Me.SendScoreToDatabase.Size = New System.Drawing.Size(250, 23)
        Me.SendScoreToDatabase.TabIndex = 288
        Me.SendScoreToDatabase.Text = "Click here to send your score to the database"
        Me.SendScoreToDatabase.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(129, 300)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(349, 13)
        Me.Label14.TabIndex = 289
        Me.Label14.Text = "You will not get the opportunity to go back to a question if you pass on it."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(505, 360)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(120, 13)
        Me.LinkLabel1.TabIndex = 290
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Talk about this software"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 16)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(152, 31)
        Me.LinkLabel2.TabIndex = 291
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Quiz Maker"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.testTime
        Me.PictureBox1.Location = New System.Drawing.Point(728, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(354, 72)
        Me.PictureBox1.TabIndex = 292
        Me.PictureBox1.TabStop = False
        '
        'LogOutButton
        '
        Me.LogOutButton.Location = New System.Drawing.Point(728, 229)
        Me.LogOutButton.Name = "LogOutButton"
        Me.LogOutButton.Size = New System.Drawing.Size(75, 23)
        Me.LogOutButton.TabIndex = 293
        Me.LogOutButton.Text = "Log Out"
        Me.LogOutButton.UseVisualStyleBackColor = True
        '
        'MultipleChoiceContestantvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(1094, 385)
        Me.Controls.Add(Me.LogOutButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.SendScoreToDatabase)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Timer1TextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ResultTextBox3)
        Me.Controls.Add(Me.ResultTextBox2)
        Me.Controls.Add(Me.ResultTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.UsersAnswerTextBox3)
        Me.Controls.Add(Me.UsersAnswerTextBox2)
        Me.Controls.Add(Me.UsersAnswerTextBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.RadioButton3TextBox)
        Me.Controls.Add(Me.RadioButton2TextBox)
        Me.Controls.Add(Me.RadioButton1TextBox)
        Me.Controls.Add(Me.NextQuestion)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Option3)
        Me.Controls.Add(Me.Option2)
        Me.Controls.Add(Me.Option1)
        Me.Controls.Add(Me.Question1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MultipleChoiceContestantvb"
        Me.Text = "Work hard, have fun and get as many right as you can"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Question1 As System.Windows.Forms.TextBox
    Friend WithEvents Option1 As System.Windows.Forms.TextBox
    Friend WithEvents Option2 As System.Windows.Forms.TextBox
    Friend WithEvents Option3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NextQuestion As System.Windows.Forms.Button
    Friend WithEvents RadioButton1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UsersAnswerTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UsersAnswerTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents UsersAnswerTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ResultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ResultTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Timer1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SendScoreToDatabase As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LogOutButton As System.Windows.Forms.Button
End Class
