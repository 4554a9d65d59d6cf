<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdminMultipleChoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdminMultipleChoice))
        Me.Option3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Option2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnCommit = New System.Windows.Forms.Button()
        Me.btnAddNew = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnFirst = New System.Windows.Forms.Button()
        Me.Option1 = New System.Windows.Forms.TextBox()
        Me.Questions = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioTextBox1TextBox = New System.Windows.Forms.TextBox()
        Me.RadioTextBox2TextBox = New System.Windows.Forms.TextBox()
        Me.RadioTextBox3TextBox = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.TimeAllowed = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.MinuteConverter = New System.Windows.Forms.TextBox()
        Me.instructionsForAddingQuestions = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.AdminMultipleChoiceLogOutButton = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Option3
        '
        Me.Option3.Location = New System.Drawing.Point(83, 175)
        Me.Option3.Name = "Option3"
        Me.Option3.Size = New System.Drawing.Size(412, 20)
        Me.Option3.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Option3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Option2"
        '
        'Option2
        '
        Me.Option2.Location = New System.Drawing.Point(83, 146)
        Me.Option2.Name = "Option2"
        Me.Option2.Size = New System.Drawing.Size(412, 20)
        Me.Option2.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Option1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Question"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(808, 253)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(207, 23)
        Me.btnClear.TabIndex = 44
        Me.btnClear.Text = "Cancel Question In Database"
        Me.btnClear.UseVisualStyleBackColor = True
        Me.btnClear.Visible = False
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(808, 195)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(207, 23)
        Me.btnDelete.TabIndex = 43
        Me.btnDelete.Text = "Delete Question In Database"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(808, 51)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(207, 23)
        Me.btnUpdate.TabIndex = 42
        Me.btnUpdate.Text = "Update Question In Database"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnCommit
        '
        Me.btnCommit.Enabled = False
        Me.btnCommit.Location = New System.Drawing.Point(808, 166)
        Me.btnCommit.Name = "btnCommit"
        Me.btnCommit.Size = New System.Drawing.Size(207, 23)
        Me.btnCommit.TabIndex = 41
        Me.btnCommit.Text = "Commit Question To Database"
        Me.btnCommit.UseVisualStyleBackColor = True
        Me.btnCommit.Visible = False
        '
        'btnAddNew
        '
        Me.btnAddNew.Enabled = False
        Me.btnAddNew.Location = New System.Drawing.Point(808, 224)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(207, 23)
        Me.btnAddNew.TabIndex = 40
        Me.btnAddNew.Text = "Add New Question"
        Me.btnAddNew.UseVisualStyleBackColor = True
        Me.btnAddNew.Visible = False
        '
        'btnLast
        '
        Me.btnLast.Location = New System.Drawing.Point(314, 275)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(98, 23)
        Me.btnLast.TabIndex = 36
        Me.btnLast.Text = "Last Record"
        Me.btnLast.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(213, 275)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(98, 23)
        Me.btnNext.TabIndex = 35
        Me.btnNext.Text = "Next Record"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(109, 275)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(98, 23)
        Me.btnPrevious.TabIndex = 34
        Me.btnPrevious.Text = "Previous Record"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnFirst
        '
        Me.btnFirst.Location = New System.Drawing.Point(5, 275)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(98, 23)
        Me.btnFirst.TabIndex = 33
        Me.btnFirst.Text = "First Record"
        Me.btnFirst.UseVisualStyleBackColor = True
        '
        'Option1
        '
        Me.Option1.Location = New System.Drawing.Point(83, 119)
        Me.Option1.Name = "Option1"
        Me.Option1.Size = New System.Drawing.Size(412, 20)
        Me.Option1.TabIndex = 29
        '
        'Questions
        '
        Me.Questions.Location = New System.Drawing.Point(83, 93)
        Me.Questions.Name = "Questions"
        Me.Questions.Size = New System.Drawing.Size(412, 20)
        Me.Questions.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(162, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 24)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Add new questions here"
        '
        'RadioTextBox1TextBox
        '
        Me.RadioTextBox1TextBox.Location = New System.Drawing.Point(620, 119)
        Me.RadioTextBox1TextBox.Name = "RadioTextBox1TextBox"
        Me.RadioTextBox1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.RadioTextBox1TextBox.TabIndex = 51
        Me.RadioTextBox1TextBox.Text = "0"
        '
        'RadioTextBox2TextBox
        '
        Me.RadioTextBox2TextBox.Location = New System.Drawing.Point(620, 147)
        Me.RadioTextBox2TextBox.Name = "RadioTextBox2TextBox"
        Me.RadioTextBox2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.RadioTextBox2TextBox.TabIndex = 52
        Me.RadioTextBox2TextBox.Text = "0"
        '
        'RadioTextBox3TextBox
        '
        Me.RadioTextBox3TextBox.Location = New System.Drawing.Point(620, 173)
        Me.RadioTextBox3TextBox.Name = "RadioTextBox3TextBox"
        Me.RadioTextBox3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.RadioTextBox3TextBox.TabIndex = 53
        Me.RadioTextBox3TextBox.Text = "0"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(524, 118)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton1.TabIndex = 54
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(524, 147)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton2.TabIndex = 55
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(524, 179)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton3.TabIndex = 56
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(476, 317)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 20)
        Me.NumericUpDown1.TabIndex = 57
        '
        'TimeAllowed
        '
        Me.TimeAllowed.Location = New System.Drawing.Point(361, 316)
        Me.TimeAllowed.Name = "TimeAllowed"
        Me.TimeAllowed.Size = New System.Drawing.Size(100, 20)
        Me.TimeAllowed.TabIndex = 58
        Me.TimeAllowed.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(808, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(207, 23)
        Me.Button1.TabIndex = 59
        Me.Button1.Text = "Edit User Accounts"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(134, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(166, 24)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Navigate Database"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(808, 109)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(207, 23)
        Me.Button2.TabIndex = 62
        Me.Button2.Text = "Close This Window"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(872, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 24)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "Options"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(447, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 29)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Admin Panel"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(418, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(135, 24)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Set Quiz Timer"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(68, 352)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(161, 39)
        Me.Button3.TabIndex = 66
        Me.Button3.Text = "Navigate Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Instructions"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(386, 340)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(193, 39)
        Me.Button5.TabIndex = 68
        Me.Button5.Text = "Instructions For Timer"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'MinuteConverter
        '
        Me.MinuteConverter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MinuteConverter.Location = New System.Drawing.Point(606, 275)
        Me.MinuteConverter.Multiline = True
        Me.MinuteConverter.Name = "MinuteConverter"
        Me.MinuteConverter.Size = New System.Drawing.Size(138, 107)
        Me.MinuteConverter.TabIndex = 70
        Me.MinuteConverter.Text = "60        = 1 Minute" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "120      = 2 Minutes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "300      = 5 Minutes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "600      = 1" & _
    "0 Minutes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "900      = 15 Minutes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1200    = 20 Minutes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1800    = 30 Minutes"
        '
        'instructionsForAddingQuestions
        '
        Me.instructionsForAddingQuestions.BackColor = System.Drawing.SystemColors.Control
        Me.instructionsForAddingQuestions.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.instructionsForAddingQuestions.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.instructionsForAddingQuestions.Location = New System.Drawing.Point(150, 201)
        Me.instructionsForAddingQuestions.Name = "instructionsForAddingQuestions"
        Me.instructionsForAddingQuestions.Size = New System.Drawing.Size(293, 23)
        Me.instructionsForAddingQuestions.TabIndex = 67
        Me.instructionsForAddingQuestions.Text = "Instructions For Adding Questions To The Database"
        Me.instructionsForAddingQuestions.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(759, 317)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 16)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "Tip"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(759, 344)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(296, 32)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "To get the best out of this software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "read the instructions. They are there f" & _
    "or a reason."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(805, 378)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(120, 13)
        Me.LinkLabel1.TabIndex = 73
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Talk about this software"
        '
        'AdminMultipleChoiceLogOutButton
        '
        Me.AdminMultipleChoiceLogOutButton.Location = New System.Drawing.Point(808, 138)
        Me.AdminMultipleChoiceLogOutButton.Name = "AdminMultipleChoiceLogOutButton"
        Me.AdminMultipleChoiceLogOutButton.Size = New System.Drawing.Size(207, 23)
        Me.AdminMultipleChoiceLogOutButton.TabIndex = 74
        Me.AdminMultipleChoiceLogOutButton.Text = "Log Out"
        Me.AdminMultipleChoiceLogOutButton.UseVisualStyleBackColor = True
        '
        'AdminMultipleChoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(1095, 400)
        Me.Controls.Add(Me.AdminMultipleChoiceLogOutButton)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.MinuteConverter)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.instructionsForAddingQuestions)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TimeAllowed)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioTextBox3TextBox)
        Me.Controls.Add(Me.RadioTextBox2TextBox)
        Me.Controls.Add(Me.RadioTextBox1TextBox)
        Me.Controls.Add(Me.Option3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Option2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCommit)
        Me.Controls.Add(Me.btnAddNew)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnFirst)
        Me.Controls.Add(Me.Option1)
        Me.Controls.Add(Me.Questions)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AdminMultipleChoice"
        Me.Text = "Admin Create Your Questions Here"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Option3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Option2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnCommit As System.Windows.Forms.Button
    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents Option1 As System.Windows.Forms.TextBox
    Friend WithEvents Questions As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioTextBox1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioTextBox2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioTextBox3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TimeAllowed As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents instructionsForAddingQuestions As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents MinuteConverter As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents AdminMultipleChoiceLogOutButton As System.Windows.Forms.Button

End Class
