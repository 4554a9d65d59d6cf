Partial Class TestersQuestions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestersQuestions))
        Me.Question1 = New System.Windows.Forms.TextBox()
        Me.UserNameLabel = New System.Windows.Forms.Label()
        Me.Question2 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AnswerQuestion2 = New System.Windows.Forms.TextBox()
        Me.SubmitButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CorrectAnswer1 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer2 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswersAre = New System.Windows.Forms.Button()
        Me.Timer1TextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RightOrWrong1 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong2 = New System.Windows.Forms.TextBox()
        Me.Total = New System.Windows.Forms.TextBox()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.SubmitScore = New System.Windows.Forms.Button()
        Me.Question3 = New System.Windows.Forms.TextBox()
        Me.Question4 = New System.Windows.Forms.TextBox()
        Me.Question5 = New System.Windows.Forms.TextBox()
        Me.Question6 = New System.Windows.Forms.TextBox()
        Me.Question7 = New System.Windows.Forms.TextBox()
        Me.Question8 = New System.Windows.Forms.TextBox()
        Me.Question9 = New System.Windows.Forms.TextBox()
        Me.Question12 = New System.Windows.Forms.TextBox()
        Me.Question11 = New System.Windows.Forms.TextBox()
        Me.Question10 = New System.Windows.Forms.TextBox()
        Me.Question27 = New System.Windows.Forms.TextBox()
        Me.Question26 = New System.Windows.Forms.TextBox()
        Me.Question25 = New System.Windows.Forms.TextBox()
        Me.Question24 = New System.Windows.Forms.TextBox()
        Me.Question23 = New System.Windows.Forms.TextBox()
        Me.Question22 = New System.Windows.Forms.TextBox()
        Me.Question21 = New System.Windows.Forms.TextBox()
        Me.Question20 = New System.Windows.Forms.TextBox()
        Me.Question19 = New System.Windows.Forms.TextBox()
        Me.Question18 = New System.Windows.Forms.TextBox()
        Me.Question17 = New System.Windows.Forms.TextBox()
        Me.Question16 = New System.Windows.Forms.TextBox()
        Me.Question15 = New System.Windows.Forms.TextBox()
        Me.Question14 = New System.Windows.Forms.TextBox()
        Me.Question13 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion4 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion3 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion5 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion11 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion10 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion9 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion8 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion7 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion6 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion15 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion14 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion12 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion13 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion21 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion16 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion20 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion19 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion18 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion17 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion27 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion26 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion25 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion22 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion24 = New System.Windows.Forms.TextBox()
        Me.AnswerQuestion23 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer7 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer6 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer5 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer4 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer3 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer9 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer8 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer12 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer11 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer10 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer14 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer13 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer15 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer21 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer17 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer18 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer19 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer23 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer22 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer25 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer24 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer27 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer26 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer20 = New System.Windows.Forms.TextBox()
        Me.CorrectAnswer16 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong4 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong3 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong8 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong7 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong6 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong5 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong10 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong9 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong12 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong11 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong14 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong13 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong16 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong15 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong18 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong17 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong20 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong19 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong22 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong21 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong24 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong23 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong26 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong25 = New System.Windows.Forms.TextBox()
        Me.RightOrWrong27 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Question1
        '
        Me.Question1.Enabled = False
        Me.Question1.Location = New System.Drawing.Point(44, 106)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(313, 20)
        Me.Question1.TabIndex = 0
        '
        'UserNameLabel
        '
        Me.UserNameLabel.AutoSize = True
        Me.UserNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.UserNameLabel.Location = New System.Drawing.Point(26, 58)
        Me.UserNameLabel.Name = "UserNameLabel"
        Me.UserNameLabel.Size = New System.Drawing.Size(90, 16)
        Me.UserNameLabel.TabIndex = 1
        Me.UserNameLabel.Text = "UsersName"
        Me.UserNameLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Question2
        '
        Me.Question2.Enabled = False
        Me.Question2.Location = New System.Drawing.Point(44, 132)
        Me.Question2.Name = "Question2"
        Me.Question2.Size = New System.Drawing.Size(313, 20)
        Me.Question2.TabIndex = 2
        '
        'AnswerQuestion1
        '
        Me.AnswerQuestion1.Location = New System.Drawing.Point(386, 106)
        Me.AnswerQuestion1.Name = "AnswerQuestion1"
        Me.AnswerQuestion1.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(160, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Questions"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(422, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Type your answers here"
        '
        'AnswerQuestion2
        '
        Me.AnswerQuestion2.Location = New System.Drawing.Point(386, 132)
        Me.AnswerQuestion2.Name = "AnswerQuestion2"
        Me.AnswerQuestion2.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion2.TabIndex = 1
        '
        'SubmitButton
        '
        Me.SubmitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitButton.Location = New System.Drawing.Point(1135, 106)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Size = New System.Drawing.Size(117, 98)
        Me.SubmitButton.TabIndex = 55
        Me.SubmitButton.Text = "Submit Your Answers " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Marking"
        Me.SubmitButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(828, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Correct Answer is"
        '
        'CorrectAnswer1
        '
        Me.CorrectAnswer1.Location = New System.Drawing.Point(720, 106)
        Me.CorrectAnswer1.Name = "CorrectAnswer1"
        Me.CorrectAnswer1.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer1.TabIndex = 11
        '
        'CorrectAnswer2
        '
        Me.CorrectAnswer2.Location = New System.Drawing.Point(720, 132)
        Me.CorrectAnswer2.Name = "CorrectAnswer2"
        Me.CorrectAnswer2.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer2.TabIndex = 12
        '
        'CorrectAnswersAre
        '
        Me.CorrectAnswersAre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrectAnswersAre.Location = New System.Drawing.Point(1135, 288)
        Me.CorrectAnswersAre.Name = "CorrectAnswersAre"
        Me.CorrectAnswersAre.Size = New System.Drawing.Size(119, 98)
        Me.CorrectAnswersAre.TabIndex = 56
        Me.CorrectAnswersAre.Text = "Now Click Here For" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Your Results"
        Me.CorrectAnswersAre.UseVisualStyleBackColor = True
        '
        'Timer1TextBox
        '
        Me.Timer1TextBox.Enabled = False
        Me.Timer1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timer1TextBox.Location = New System.Drawing.Point(1096, 12)
        Me.Timer1TextBox.Name = "Timer1TextBox"
        Me.Timer1TextBox.Size = New System.Drawing.Size(100, 62)
        Me.Timer1TextBox.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label5.Location = New System.Drawing.Point(26, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Hi"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1024, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 16)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Right Or Wrong"
        '
        'RightOrWrong1
        '
        Me.RightOrWrong1.Enabled = False
        Me.RightOrWrong1.Location = New System.Drawing.Point(1057, 106)
        Me.RightOrWrong1.Name = "RightOrWrong1"
        Me.RightOrWrong1.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong1.TabIndex = 20
        '
        'RightOrWrong2
        '
        Me.RightOrWrong2.Enabled = False
        Me.RightOrWrong2.Location = New System.Drawing.Point(1057, 132)
        Me.RightOrWrong2.Name = "RightOrWrong2"
        Me.RightOrWrong2.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong2.TabIndex = 21
        '
        'Total
        '
        Me.Total.Enabled = False
        Me.Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.Location = New System.Drawing.Point(595, 828)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(113, 29)
        Me.Total.TabIndex = 23
        Me.Total.Text = "Your Total"
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(937, 49)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(114, 13)
        Me.TotalLabel.TabIndex = 24
        Me.TotalLabel.Text = "Your score will be here"
        '
        'SubmitScore
        '
        Me.SubmitScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitScore.Location = New System.Drawing.Point(1135, 474)
        Me.SubmitScore.Name = "SubmitScore"
        Me.SubmitScore.Size = New System.Drawing.Size(119, 98)
        Me.SubmitScore.TabIndex = 57
        Me.SubmitScore.Text = "Submit Your Score To The ScoreBoard"
        Me.SubmitScore.UseVisualStyleBackColor = True
        '
        'Question3
        '
        Me.Question3.Enabled = False
        Me.Question3.Location = New System.Drawing.Point(44, 158)
        Me.Question3.Name = "Question3"
        Me.Question3.Size = New System.Drawing.Size(313, 20)
        Me.Question3.TabIndex = 27
        '
        'Question4
        '
        Me.Question4.Enabled = False
        Me.Question4.Location = New System.Drawing.Point(44, 184)
        Me.Question4.Name = "Question4"
        Me.Question4.Size = New System.Drawing.Size(313, 20)
        Me.Question4.TabIndex = 28
        '
        'Question5
        '
        Me.Question5.Enabled = False
        Me.Question5.Location = New System.Drawing.Point(44, 210)
        Me.Question5.Name = "Question5"
        Me.Question5.Size = New System.Drawing.Size(313, 20)
        Me.Question5.TabIndex = 29
        '
        'Question6
        '
        Me.Question6.Enabled = False
        Me.Question6.Location = New System.Drawing.Point(44, 236)
        Me.Question6.Name = "Question6"
        Me.Question6.Size = New System.Drawing.Size(313, 20)
        Me.Question6.TabIndex = 30
        '
        'Question7
        '
        Me.Question7.Enabled = False
        Me.Question7.Location = New System.Drawing.Point(44, 262)
        Me.Question7.Name = "Question7"
        Me.Question7.Size = New System.Drawing.Size(313, 20)
        Me.Question7.TabIndex = 31
        '
        'Question8
        '
        Me.Question8.Enabled = False
        Me.Question8.Location = New System.Drawing.Point(44, 288)
        Me.Question8.Name = "Question8"
        Me.Question8.Size = New System.Drawing.Size(313, 20)
        Me.Question8.TabIndex = 32
        '
        'Question9
        '
        Me.Question9.Enabled = False
        Me.Question9.Location = New System.Drawing.Point(44, 314)
        Me.Question9.Name = "Question9"
        Me.Question9.Size = New System.Drawing.Size(313, 20)
        Me.Question9.TabIndex = 33
        '
        'Question12
        '
        Me.Question12.Enabled = False
        Me.Question12.Location = New System.Drawing.Point(44, 397)
        Me.Question12.Name = "Question12"
        Me.Question12.Size = New System.Drawing.Size(313, 20)
        Me.Question12.TabIndex = 34
        '
        'Question11
        '
        Me.Question11.Enabled = False
        Me.Question11.Location = New System.Drawing.Point(44, 366)
        Me.Question11.Name = "Question11"
        Me.Question11.Size = New System.Drawing.Size(313, 20)
        Me.Question11.TabIndex = 35
        '
        'Question10
        '
        Me.Question10.Enabled = False
        Me.Question10.Location = New System.Drawing.Point(44, 340)
        Me.Question10.Name = "Question10"
        Me.Question10.Size = New System.Drawing.Size(313, 20)
        Me.Question10.TabIndex = 36
        '
        'Question27
        '
        Me.Question27.Enabled = False
        Me.Question27.Location = New System.Drawing.Point(44, 787)
        Me.Question27.Name = "Question27"
        Me.Question27.Size = New System.Drawing.Size(313, 20)
        Me.Question27.TabIndex = 37
        '
        'Question26
        '
        Me.Question26.Enabled = False
        Me.Question26.Location = New System.Drawing.Point(44, 761)
        Me.Question26.Name = "Question26"
        Me.Question26.Size = New System.Drawing.Size(313, 20)
        Me.Question26.TabIndex = 38
        '
        'Question25
        '
        Me.Question25.Enabled = False
        Me.Question25.Location = New System.Drawing.Point(44, 735)
        Me.Question25.Name = "Question25"
        Me.Question25.Size = New System.Drawing.Size(313, 20)
        Me.Question25.TabIndex = 39
        '
        'Question24
        '
        Me.Question24.Enabled = False
        Me.Question24.Location = New System.Drawing.Point(44, 709)
        Me.Question24.Name = "Question24"
        Me.Question24.Size = New System.Drawing.Size(313, 20)
        Me.Question24.TabIndex = 40
        '
        'Question23
        '
        Me.Question23.Enabled = False
        Me.Question23.Location = New System.Drawing.Point(44, 683)
        Me.Question23.Name = "Question23"
        Me.Question23.Size = New System.Drawing.Size(313, 20)
        Me.Question23.TabIndex = 41
        '
        'Question22
        '
        Me.Question22.Enabled = False
        Me.Question22.Location = New System.Drawing.Point(44, 657)
        Me.Question22.Name = "Question22"
        Me.Question22.Size = New System.Drawing.Size(313, 20)
        Me.Question22.TabIndex = 42
        '
        'Question21
        '
        Me.Question21.Enabled = False
        Me.Question21.Location = New System.Drawing.Point(44, 631)
        Me.Question21.Name = "Question21"
        Me.Question21.Size = New System.Drawing.Size(313, 20)
        Me.Question21.TabIndex = 43
        '
        'Question20
        '
        Me.Question20.Enabled = False
        Me.Question20.Location = New System.Drawing.Point(44, 605)
        Me.Question20.Name = "Question20"
        Me.Question20.Size = New System.Drawing.Size(313, 20)
        Me.Question20.TabIndex = 44
        '
        'Question19
        '
        Me.Question19.Enabled = False
        Me.Question19.Location = New System.Drawing.Point(44, 579)
        Me.Question19.Name = "Question19"
        Me.Question19.Size = New System.Drawing.Size(313, 20)
        Me.Question19.TabIndex = 45
        '
        'Question18
        '
        Me.Question18.Enabled = False
        Me.Question18.Location = New System.Drawing.Point(44, 553)
        Me.Question18.Name = "Question18"
        Me.Question18.Size = New System.Drawing.Size(313, 20)
        Me.Question18.TabIndex = 46
        '
        'Question17
        '
        Me.Question17.Enabled = False
        Me.Question17.Location = New System.Drawing.Point(44, 527)
        Me.Question17.Name = "Question17"
        Me.Question17.Size = New System.Drawing.Size(313, 20)
        Me.Question17.TabIndex = 47
        '
        'Question16
        '
        Me.Question16.Enabled = False
        Me.Question16.Location = New System.Drawing.Point(44, 501)
        Me.Question16.Name = "Question16"
        Me.Question16.Size = New System.Drawing.Size(313, 20)
        Me.Question16.TabIndex = 48
        '
        'Question15
        '
        Me.Question15.Enabled = False
        Me.Question15.Location = New System.Drawing.Point(44, 475)
        Me.Question15.Name = "Question15"
        Me.Question15.Size = New System.Drawing.Size(313, 20)
        Me.Question15.TabIndex = 49
        '
        'Question14
        '
        Me.Question14.Enabled = False
        Me.Question14.Location = New System.Drawing.Point(44, 449)
        Me.Question14.Name = "Question14"
        Me.Question14.Size = New System.Drawing.Size(313, 20)
        Me.Question14.TabIndex = 50
        '
        'Question13
        '
        Me.Question13.Enabled = False
        Me.Question13.Location = New System.Drawing.Point(44, 423)
        Me.Question13.Name = "Question13"
        Me.Question13.Size = New System.Drawing.Size(313, 20)
        Me.Question13.TabIndex = 51
        '
        'AnswerQuestion4
        '
        Me.AnswerQuestion4.Location = New System.Drawing.Point(386, 184)
        Me.AnswerQuestion4.Name = "AnswerQuestion4"
        Me.AnswerQuestion4.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion4.TabIndex = 3
        '
        'AnswerQuestion3
        '
        Me.AnswerQuestion3.Location = New System.Drawing.Point(386, 158)
        Me.AnswerQuestion3.Name = "AnswerQuestion3"
        Me.AnswerQuestion3.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion3.TabIndex = 2
        '
        'AnswerQuestion5
        '
        Me.AnswerQuestion5.Location = New System.Drawing.Point(386, 210)
        Me.AnswerQuestion5.Name = "AnswerQuestion5"
        Me.AnswerQuestion5.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion5.TabIndex = 4
        '
        'AnswerQuestion11
        '
        Me.AnswerQuestion11.Location = New System.Drawing.Point(386, 366)
        Me.AnswerQuestion11.Name = "AnswerQuestion11"
        Me.AnswerQuestion11.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion11.TabIndex = 10
        '
        'AnswerQuestion10
        '
        Me.AnswerQuestion10.Location = New System.Drawing.Point(386, 340)
        Me.AnswerQuestion10.Name = "AnswerQuestion10"
        Me.AnswerQuestion10.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion10.TabIndex = 9
        '
        'AnswerQuestion9
        '
        Me.AnswerQuestion9.Location = New System.Drawing.Point(386, 314)
        Me.AnswerQuestion9.Name = "AnswerQuestion9"
        Me.AnswerQuestion9.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion9.TabIndex = 8
        '
        'AnswerQuestion8
        '
        Me.AnswerQuestion8.Location = New System.Drawing.Point(386, 288)
        Me.AnswerQuestion8.Name = "AnswerQuestion8"
        Me.AnswerQuestion8.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion8.TabIndex = 7
        '
        'AnswerQuestion7
        '
        Me.AnswerQuestion7.Location = New System.Drawing.Point(386, 262)
        Me.AnswerQuestion7.Name = "AnswerQuestion7"
        Me.AnswerQuestion7.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion7.TabIndex = 6
        '
        'AnswerQuestion6
        '
        Me.AnswerQuestion6.Location = New System.Drawing.Point(386, 236)
        Me.AnswerQuestion6.Name = "AnswerQuestion6"
        Me.AnswerQuestion6.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion6.TabIndex = 5
        '
        'AnswerQuestion15
        '
        Me.AnswerQuestion15.Location = New System.Drawing.Point(386, 475)
        Me.AnswerQuestion15.Name = "AnswerQuestion15"
        Me.AnswerQuestion15.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion15.TabIndex = 14
        '
        'AnswerQuestion14
        '
        Me.AnswerQuestion14.Location = New System.Drawing.Point(386, 449)
        Me.AnswerQuestion14.Name = "AnswerQuestion14"
        Me.AnswerQuestion14.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion14.TabIndex = 13
        '
        'AnswerQuestion12
        '
        Me.AnswerQuestion12.Location = New System.Drawing.Point(386, 397)
        Me.AnswerQuestion12.Name = "AnswerQuestion12"
        Me.AnswerQuestion12.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion12.TabIndex = 11
        '
        'AnswerQuestion13
        '
        Me.AnswerQuestion13.Location = New System.Drawing.Point(386, 423)
        Me.AnswerQuestion13.Name = "AnswerQuestion13"
        Me.AnswerQuestion13.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion13.TabIndex = 12
        '
        'AnswerQuestion21
        '
        Me.AnswerQuestion21.Location = New System.Drawing.Point(386, 631)
        Me.AnswerQuestion21.Name = "AnswerQuestion21"
        Me.AnswerQuestion21.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion21.TabIndex = 20
        '
        'AnswerQuestion16
        '
        Me.AnswerQuestion16.Location = New System.Drawing.Point(386, 501)
        Me.AnswerQuestion16.Name = "AnswerQuestion16"
        Me.AnswerQuestion16.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion16.TabIndex = 15
        '
        'AnswerQuestion20
        '
        Me.AnswerQuestion20.Location = New System.Drawing.Point(386, 605)
        Me.AnswerQuestion20.Name = "AnswerQuestion20"
        Me.AnswerQuestion20.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion20.TabIndex = 19
        '
        'AnswerQuestion19
        '
        Me.AnswerQuestion19.Location = New System.Drawing.Point(386, 579)
        Me.AnswerQuestion19.Name = "AnswerQuestion19"
        Me.AnswerQuestion19.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion19.TabIndex = 18
        '
        'AnswerQuestion18
        '
        Me.AnswerQuestion18.Location = New System.Drawing.Point(386, 553)
        Me.AnswerQuestion18.Name = "AnswerQuestion18"
        Me.AnswerQuestion18.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion18.TabIndex = 17
        '
        'AnswerQuestion17
        '
        Me.AnswerQuestion17.Location = New System.Drawing.Point(386, 527)
        Me.AnswerQuestion17.Name = "AnswerQuestion17"
        Me.AnswerQuestion17.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion17.TabIndex = 16
        '
        'AnswerQuestion27
        '
        Me.AnswerQuestion27.Location = New System.Drawing.Point(386, 787)
        Me.AnswerQuestion27.Name = "AnswerQuestion27"
        Me.AnswerQuestion27.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion27.TabIndex = 26
        '
        'AnswerQuestion26
        '
        Me.AnswerQuestion26.Location = New System.Drawing.Point(386, 761)
        Me.AnswerQuestion26.Name = "AnswerQuestion26"
        Me.AnswerQuestion26.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion26.TabIndex = 25
        '
        'AnswerQuestion25
        '
        Me.AnswerQuestion25.Location = New System.Drawing.Point(386, 735)
        Me.AnswerQuestion25.Name = "AnswerQuestion25"
        Me.AnswerQuestion25.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion25.TabIndex = 24
        '
        'AnswerQuestion22
        '
        Me.AnswerQuestion22.Location = New System.Drawing.Point(386, 657)
        Me.AnswerQuestion22.Name = "AnswerQuestion22"
        Me.AnswerQuestion22.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion22.TabIndex = 21
        '
        'AnswerQuestion24
        '
        Me.AnswerQuestion24.Location = New System.Drawing.Point(386, 709)
        Me.AnswerQuestion24.Name = "AnswerQuestion24"
        Me.AnswerQuestion24.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion24.TabIndex = 23
        '
        'AnswerQuestion23
        '
        Me.AnswerQuestion23.Location = New System.Drawing.Point(386, 683)
        Me.AnswerQuestion23.Name = "AnswerQuestion23"
        Me.AnswerQuestion23.Size = New System.Drawing.Size(313, 20)
        Me.AnswerQuestion23.TabIndex = 22
        '
        'CorrectAnswer7
        '
        Me.CorrectAnswer7.Location = New System.Drawing.Point(720, 262)
        Me.CorrectAnswer7.Name = "CorrectAnswer7"
        Me.CorrectAnswer7.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer7.TabIndex = 77
        '
        'CorrectAnswer6
        '
        Me.CorrectAnswer6.Location = New System.Drawing.Point(720, 236)
        Me.CorrectAnswer6.Name = "CorrectAnswer6"
        Me.CorrectAnswer6.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer6.TabIndex = 78
        '
        'CorrectAnswer5
        '
        Me.CorrectAnswer5.Location = New System.Drawing.Point(720, 210)
        Me.CorrectAnswer5.Name = "CorrectAnswer5"
        Me.CorrectAnswer5.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer5.TabIndex = 79
        '
        'CorrectAnswer4
        '
        Me.CorrectAnswer4.Location = New System.Drawing.Point(720, 184)
        Me.CorrectAnswer4.Name = "CorrectAnswer4"
        Me.CorrectAnswer4.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer4.TabIndex = 80
        '
        'CorrectAnswer3
        '
        Me.CorrectAnswer3.Location = New System.Drawing.Point(720, 158)
        Me.CorrectAnswer3.Name = "CorrectAnswer3"
        Me.CorrectAnswer3.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer3.TabIndex = 81
        '
        'CorrectAnswer9
        '
        Me.CorrectAnswer9.Location = New System.Drawing.Point(720, 314)
        Me.CorrectAnswer9.Name = "CorrectAnswer9"
        Me.CorrectAnswer9.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer9.TabIndex = 82
        '
        'CorrectAnswer8
        '
        Me.CorrectAnswer8.Location = New System.Drawing.Point(720, 288)
        Me.CorrectAnswer8.Name = "CorrectAnswer8"
        Me.CorrectAnswer8.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer8.TabIndex = 83
        '
        'CorrectAnswer12
        '
        Me.CorrectAnswer12.Location = New System.Drawing.Point(720, 397)
        Me.CorrectAnswer12.Name = "CorrectAnswer12"
        Me.CorrectAnswer12.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer12.TabIndex = 84
        '
        'CorrectAnswer11
        '
        Me.CorrectAnswer11.Location = New System.Drawing.Point(720, 366)
        Me.CorrectAnswer11.Name = "CorrectAnswer11"
        Me.CorrectAnswer11.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer11.TabIndex = 85
        '
        'CorrectAnswer10
        '
        Me.CorrectAnswer10.Location = New System.Drawing.Point(720, 340)
        Me.CorrectAnswer10.Name = "CorrectAnswer10"
        Me.CorrectAnswer10.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer10.TabIndex = 86
        '
        'CorrectAnswer14
        '
        Me.CorrectAnswer14.Location = New System.Drawing.Point(720, 449)
        Me.CorrectAnswer14.Name = "CorrectAnswer14"
        Me.CorrectAnswer14.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer14.TabIndex = 87
        '
        'CorrectAnswer13
        '
        Me.CorrectAnswer13.Location = New System.Drawing.Point(720, 423)
        Me.CorrectAnswer13.Name = "CorrectAnswer13"
        Me.CorrectAnswer13.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer13.TabIndex = 88
        '
        'CorrectAnswer15
        '
        Me.CorrectAnswer15.Location = New System.Drawing.Point(720, 475)
        Me.CorrectAnswer15.Name = "CorrectAnswer15"
        Me.CorrectAnswer15.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer15.TabIndex = 89
        '
        'CorrectAnswer21
        '
        Me.CorrectAnswer21.Location = New System.Drawing.Point(720, 633)
        Me.CorrectAnswer21.Name = "CorrectAnswer21"
        Me.CorrectAnswer21.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer21.TabIndex = 90
        '
        'CorrectAnswer17
        '
        Me.CorrectAnswer17.Location = New System.Drawing.Point(720, 527)
        Me.CorrectAnswer17.Name = "CorrectAnswer17"
        Me.CorrectAnswer17.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer17.TabIndex = 91
        '
        'CorrectAnswer18
        '
        Me.CorrectAnswer18.Location = New System.Drawing.Point(720, 552)
        Me.CorrectAnswer18.Name = "CorrectAnswer18"
        Me.CorrectAnswer18.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer18.TabIndex = 92
        '
        'CorrectAnswer19
        '
        Me.CorrectAnswer19.Location = New System.Drawing.Point(720, 578)
        Me.CorrectAnswer19.Name = "CorrectAnswer19"
        Me.CorrectAnswer19.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer19.TabIndex = 93
        '
        'CorrectAnswer23
        '
        Me.CorrectAnswer23.Location = New System.Drawing.Point(720, 683)
        Me.CorrectAnswer23.Name = "CorrectAnswer23"
        Me.CorrectAnswer23.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer23.TabIndex = 94
        '
        'CorrectAnswer22
        '
        Me.CorrectAnswer22.Location = New System.Drawing.Point(720, 657)
        Me.CorrectAnswer22.Name = "CorrectAnswer22"
        Me.CorrectAnswer22.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer22.TabIndex = 95
        '
        'CorrectAnswer25
        '
        Me.CorrectAnswer25.Location = New System.Drawing.Point(719, 735)
        Me.CorrectAnswer25.Name = "CorrectAnswer25"
        Me.CorrectAnswer25.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer25.TabIndex = 96
        '
        'CorrectAnswer24
        '
        Me.CorrectAnswer24.Location = New System.Drawing.Point(719, 709)
        Me.CorrectAnswer24.Name = "CorrectAnswer24"
        Me.CorrectAnswer24.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer24.TabIndex = 97
        '
        'CorrectAnswer27
        '
        Me.CorrectAnswer27.Location = New System.Drawing.Point(719, 787)
        Me.CorrectAnswer27.Name = "CorrectAnswer27"
        Me.CorrectAnswer27.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer27.TabIndex = 98
        '
        'CorrectAnswer26
        '
        Me.CorrectAnswer26.Location = New System.Drawing.Point(720, 761)
        Me.CorrectAnswer26.Name = "CorrectAnswer26"
        Me.CorrectAnswer26.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer26.TabIndex = 99
        '
        'CorrectAnswer20
        '
        Me.CorrectAnswer20.Location = New System.Drawing.Point(720, 607)
        Me.CorrectAnswer20.Name = "CorrectAnswer20"
        Me.CorrectAnswer20.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer20.TabIndex = 100
        '
        'CorrectAnswer16
        '
        Me.CorrectAnswer16.Location = New System.Drawing.Point(720, 501)
        Me.CorrectAnswer16.Name = "CorrectAnswer16"
        Me.CorrectAnswer16.Size = New System.Drawing.Size(313, 20)
        Me.CorrectAnswer16.TabIndex = 101
        '
        'RightOrWrong4
        '
        Me.RightOrWrong4.Enabled = False
        Me.RightOrWrong4.Location = New System.Drawing.Point(1057, 184)
        Me.RightOrWrong4.Name = "RightOrWrong4"
        Me.RightOrWrong4.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong4.TabIndex = 103
        '
        'RightOrWrong3
        '
        Me.RightOrWrong3.Enabled = False
        Me.RightOrWrong3.Location = New System.Drawing.Point(1057, 158)
        Me.RightOrWrong3.Name = "RightOrWrong3"
        Me.RightOrWrong3.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong3.TabIndex = 102
        '
        'RightOrWrong8
        '
        Me.RightOrWrong8.Enabled = False
        Me.RightOrWrong8.Location = New System.Drawing.Point(1057, 288)
        Me.RightOrWrong8.Name = "RightOrWrong8"
        Me.RightOrWrong8.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong8.TabIndex = 105
        '
        'RightOrWrong7
        '
        Me.RightOrWrong7.Enabled = False
        Me.RightOrWrong7.Location = New System.Drawing.Point(1057, 262)
        Me.RightOrWrong7.Name = "RightOrWrong7"
        Me.RightOrWrong7.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong7.TabIndex = 104
        '
        'RightOrWrong6
        '
        Me.RightOrWrong6.Enabled = False
        Me.RightOrWrong6.Location = New System.Drawing.Point(1057, 236)
        Me.RightOrWrong6.Name = "RightOrWrong6"
        Me.RightOrWrong6.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong6.TabIndex = 107
        '
        'RightOrWrong5
        '
        Me.RightOrWrong5.Enabled = False
        Me.RightOrWrong5.Location = New System.Drawing.Point(1057, 210)
        Me.RightOrWrong5.Name = "RightOrWrong5"
        Me.RightOrWrong5.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong5.TabIndex = 106
        '
        'RightOrWrong10
        '
        Me.RightOrWrong10.Enabled = False
        Me.RightOrWrong10.Location = New System.Drawing.Point(1057, 340)
        Me.RightOrWrong10.Name = "RightOrWrong10"
        Me.RightOrWrong10.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong10.TabIndex = 109
        '
        'RightOrWrong9
        '
        Me.RightOrWrong9.Enabled = False
        Me.RightOrWrong9.Location = New System.Drawing.Point(1057, 314)
        Me.RightOrWrong9.Name = "RightOrWrong9"
        Me.RightOrWrong9.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong9.TabIndex = 108
        '
        'RightOrWrong12
        '
        Me.RightOrWrong12.Enabled = False
        Me.RightOrWrong12.Location = New System.Drawing.Point(1057, 392)
        Me.RightOrWrong12.Name = "RightOrWrong12"
        Me.RightOrWrong12.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong12.TabIndex = 111
        '
        'RightOrWrong11
        '
        Me.RightOrWrong11.Enabled = False
        Me.RightOrWrong11.Location = New System.Drawing.Point(1057, 366)
        Me.RightOrWrong11.Name = "RightOrWrong11"
        Me.RightOrWrong11.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong11.TabIndex = 110
        '
        'RightOrWrong14
        '
        Me.RightOrWrong14.Enabled = False
        Me.RightOrWrong14.Location = New System.Drawing.Point(1057, 449)
        Me.RightOrWrong14.Name = "RightOrWrong14"
        Me.RightOrWrong14.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong14.TabIndex = 113
        '
        'RightOrWrong13
        '
        Me.RightOrWrong13.Enabled = False
        Me.RightOrWrong13.Location = New System.Drawing.Point(1057, 423)
        Me.RightOrWrong13.Name = "RightOrWrong13"
        Me.RightOrWrong13.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong13.TabIndex = 112
        '
        'RightOrWrong16
        '
        Me.RightOrWrong16.Enabled = False
        Me.RightOrWrong16.Location = New System.Drawing.Point(1057, 501)
        Me.RightOrWrong16.Name = "RightOrWrong16"
        Me.RightOrWrong16.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong16.TabIndex = 115
        '
        'RightOrWrong15
        '
        Me.RightOrWrong15.Enabled = False
        Me.RightOrWrong15.Location = New System.Drawing.Point(1057, 475)
        Me.RightOrWrong15.Name = "RightOrWrong15"
        Me.RightOrWrong15.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong15.TabIndex = 114
        '
        'RightOrWrong18
        '
        Me.RightOrWrong18.Enabled = False
        Me.RightOrWrong18.Location = New System.Drawing.Point(1057, 553)
        Me.RightOrWrong18.Name = "RightOrWrong18"
        Me.RightOrWrong18.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong18.TabIndex = 117
        '
        'RightOrWrong17
        '
        Me.RightOrWrong17.Enabled = False
        Me.RightOrWrong17.Location = New System.Drawing.Point(1057, 527)
        Me.RightOrWrong17.Name = "RightOrWrong17"
        Me.RightOrWrong17.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong17.TabIndex = 116
        '
        'RightOrWrong20
        '
        Me.RightOrWrong20.Enabled = False
        Me.RightOrWrong20.Location = New System.Drawing.Point(1057, 605)
        Me.RightOrWrong20.Name = "RightOrWrong20"
        Me.RightOrWrong20.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong20.TabIndex = 119
        '
        'RightOrWrong19
        '
        Me.RightOrWrong19.Enabled = False
        Me.RightOrWrong19.Location = New System.Drawing.Point(1057, 579)
        Me.RightOrWrong19.Name = "RightOrWrong19"
        Me.RightOrWrong19.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong19.TabIndex = 118
        '
        'RightOrWrong22
        '
        Me.RightOrWrong22.Enabled = False
        Me.RightOrWrong22.Location = New System.Drawing.Point(1057, 657)
        Me.RightOrWrong22.Name = "RightOrWrong22"
        Me.RightOrWrong22.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong22.TabIndex = 121
        '
        'RightOrWrong21
        '
        Me.RightOrWrong21.Enabled = False
        Me.RightOrWrong21.Location = New System.Drawing.Point(1057, 631)
        Me.RightOrWrong21.Name = "RightOrWrong21"
        Me.RightOrWrong21.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong21.TabIndex = 120
        '
        'RightOrWrong24
        '
        Me.RightOrWrong24.Enabled = False
        Me.RightOrWrong24.Location = New System.Drawing.Point(1057, 709)
        Me.RightOrWrong24.Name = "RightOrWrong24"
        Me.RightOrWrong24.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong24.TabIndex = 123
        '
        'RightOrWrong23
        '
        Me.RightOrWrong23.Enabled = False
        Me.RightOrWrong23.Location = New System.Drawing.Point(1057, 683)
        Me.RightOrWrong23.Name = "RightOrWrong23"
        Me.RightOrWrong23.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong23.TabIndex = 122
        '
        'RightOrWrong26
        '
        Me.RightOrWrong26.Enabled = False
        Me.RightOrWrong26.Location = New System.Drawing.Point(1057, 761)
        Me.RightOrWrong26.Name = "RightOrWrong26"
        Me.RightOrWrong26.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong26.TabIndex = 125
        '
        'RightOrWrong25
        '
        Me.RightOrWrong25.Enabled = False
        Me.RightOrWrong25.Location = New System.Drawing.Point(1057, 735)
        Me.RightOrWrong25.Name = "RightOrWrong25"
        Me.RightOrWrong25.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong25.TabIndex = 124
        '
        'RightOrWrong27
        '
        Me.RightOrWrong27.Enabled = False
        Me.RightOrWrong27.Location = New System.Drawing.Point(1057, 787)
        Me.RightOrWrong27.Name = "RightOrWrong27"
        Me.RightOrWrong27.Size = New System.Drawing.Size(50, 20)
        Me.RightOrWrong27.TabIndex = 126
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(1159, 638)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(73, 13)
        Me.LinkLabel1.TabIndex = 127
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "pc help online"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(387, 828)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 24)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "Your score today is"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(923, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 15)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Your score today is"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(779, 842)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(197, 15)
        Me.LinkLabel2.TabIndex = 233
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Buy the 52 question version for £25"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 106)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1.TabIndex = 234
        Me.TextBox1.Text = "1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(0, 132)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 20)
        Me.TextBox2.TabIndex = 235
        Me.TextBox2.Text = "2"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(0, 184)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(32, 20)
        Me.TextBox3.TabIndex = 237
        Me.TextBox3.Text = "4"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(0, 158)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4.TabIndex = 236
        Me.TextBox4.Text = "3"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(0, 288)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(32, 20)
        Me.TextBox5.TabIndex = 241
        Me.TextBox5.Text = "8"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(0, 262)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(32, 20)
        Me.TextBox6.TabIndex = 240
        Me.TextBox6.Text = "7"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(0, 236)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(32, 20)
        Me.TextBox7.TabIndex = 239
        Me.TextBox7.Text = "6"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(0, 210)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(32, 20)
        Me.TextBox8.TabIndex = 238
        Me.TextBox8.Text = "5"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(0, 501)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(32, 20)
        Me.TextBox9.TabIndex = 249
        Me.TextBox9.Text = "16"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(0, 475)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(32, 20)
        Me.TextBox10.TabIndex = 248
        Me.TextBox10.Text = "15"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(0, 448)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(32, 20)
        Me.TextBox11.TabIndex = 247
        Me.TextBox11.Text = "14"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(0, 422)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(32, 20)
        Me.TextBox12.TabIndex = 246
        Me.TextBox12.Text = "13"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(0, 392)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(32, 20)
        Me.TextBox13.TabIndex = 245
        Me.TextBox13.Text = "12"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(0, 366)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(32, 20)
        Me.TextBox14.TabIndex = 244
        Me.TextBox14.Text = "11"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(0, 340)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(32, 20)
        Me.TextBox15.TabIndex = 243
        Me.TextBox15.Text = "10"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(0, 314)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(32, 20)
        Me.TextBox16.TabIndex = 242
        Me.TextBox16.Text = "9"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(0, 553)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(32, 20)
        Me.TextBox17.TabIndex = 251
        Me.TextBox17.Text = "18"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(0, 527)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(32, 20)
        Me.TextBox18.TabIndex = 250
        Me.TextBox18.Text = "17"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(0, 709)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(32, 20)
        Me.TextBox19.TabIndex = 253
        Me.TextBox19.Text = "24"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(0, 683)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(32, 20)
        Me.TextBox20.TabIndex = 252
        Me.TextBox20.Text = "23"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(0, 657)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(32, 20)
        Me.TextBox21.TabIndex = 255
        Me.TextBox21.Text = "22"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(0, 631)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(32, 20)
        Me.TextBox22.TabIndex = 254
        Me.TextBox22.Text = "21"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(0, 605)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(32, 20)
        Me.TextBox23.TabIndex = 257
        Me.TextBox23.Text = "20"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(0, 579)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(32, 20)
        Me.TextBox24.TabIndex = 256
        Me.TextBox24.Text = "19"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(0, 761)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(32, 20)
        Me.TextBox25.TabIndex = 259
        Me.TextBox25.Text = "26"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(0, 735)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(32, 20)
        Me.TextBox26.TabIndex = 258
        Me.TextBox26.Text = "25"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(0, 787)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(32, 20)
        Me.TextBox28.TabIndex = 260
        Me.TextBox28.Text = "27"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(292, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(467, 62)
        Me.PictureBox1.TabIndex = 128
        Me.PictureBox1.TabStop = False
        '
        'TestersQuestions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 100)
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(1330, 728)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.RightOrWrong27)
        Me.Controls.Add(Me.RightOrWrong26)
        Me.Controls.Add(Me.RightOrWrong25)
        Me.Controls.Add(Me.RightOrWrong24)
        Me.Controls.Add(Me.RightOrWrong23)
        Me.Controls.Add(Me.RightOrWrong22)
        Me.Controls.Add(Me.RightOrWrong21)
        Me.Controls.Add(Me.RightOrWrong20)
        Me.Controls.Add(Me.RightOrWrong19)
        Me.Controls.Add(Me.RightOrWrong18)
        Me.Controls.Add(Me.RightOrWrong17)
        Me.Controls.Add(Me.RightOrWrong16)
        Me.Controls.Add(Me.RightOrWrong15)
        Me.Controls.Add(Me.RightOrWrong14)
        Me.Controls.Add(Me.RightOrWrong13)
        Me.Controls.Add(Me.RightOrWrong12)
        Me.Controls.Add(Me.RightOrWrong11)
        Me.Controls.Add(Me.RightOrWrong10)
        Me.Controls.Add(Me.RightOrWrong9)
        Me.Controls.Add(Me.RightOrWrong6)
        Me.Controls.Add(Me.RightOrWrong5)
        Me.Controls.Add(Me.RightOrWrong8)
        Me.Controls.Add(Me.RightOrWrong7)
        Me.Controls.Add(Me.RightOrWrong4)
        Me.Controls.Add(Me.RightOrWrong3)
        Me.Controls.Add(Me.CorrectAnswer16)
        Me.Controls.Add(Me.CorrectAnswer20)
        Me.Controls.Add(Me.CorrectAnswer26)
        Me.Controls.Add(Me.CorrectAnswer27)
        Me.Controls.Add(Me.CorrectAnswer24)
        Me.Controls.Add(Me.CorrectAnswer25)
        Me.Controls.Add(Me.CorrectAnswer22)
        Me.Controls.Add(Me.CorrectAnswer23)
        Me.Controls.Add(Me.CorrectAnswer19)
        Me.Controls.Add(Me.CorrectAnswer18)
        Me.Controls.Add(Me.CorrectAnswer17)
        Me.Controls.Add(Me.CorrectAnswer21)
        Me.Controls.Add(Me.CorrectAnswer15)
        Me.Controls.Add(Me.CorrectAnswer13)
        Me.Controls.Add(Me.CorrectAnswer14)
        Me.Controls.Add(Me.CorrectAnswer10)
        Me.Controls.Add(Me.CorrectAnswer11)
        Me.Controls.Add(Me.CorrectAnswer12)
        Me.Controls.Add(Me.CorrectAnswer8)
        Me.Controls.Add(Me.CorrectAnswer9)
        Me.Controls.Add(Me.CorrectAnswer3)
        Me.Controls.Add(Me.CorrectAnswer4)
        Me.Controls.Add(Me.CorrectAnswer5)
        Me.Controls.Add(Me.CorrectAnswer6)
        Me.Controls.Add(Me.CorrectAnswer7)
        Me.Controls.Add(Me.AnswerQuestion23)
        Me.Controls.Add(Me.AnswerQuestion24)
        Me.Controls.Add(Me.AnswerQuestion22)
        Me.Controls.Add(Me.AnswerQuestion25)
        Me.Controls.Add(Me.AnswerQuestion26)
        Me.Controls.Add(Me.AnswerQuestion27)
        Me.Controls.Add(Me.AnswerQuestion17)
        Me.Controls.Add(Me.AnswerQuestion18)
        Me.Controls.Add(Me.AnswerQuestion19)
        Me.Controls.Add(Me.AnswerQuestion20)
        Me.Controls.Add(Me.AnswerQuestion16)
        Me.Controls.Add(Me.AnswerQuestion21)
        Me.Controls.Add(Me.AnswerQuestion13)
        Me.Controls.Add(Me.AnswerQuestion12)
        Me.Controls.Add(Me.AnswerQuestion14)
        Me.Controls.Add(Me.AnswerQuestion15)
        Me.Controls.Add(Me.AnswerQuestion6)
        Me.Controls.Add(Me.AnswerQuestion7)
        Me.Controls.Add(Me.AnswerQuestion8)
        Me.Controls.Add(Me.AnswerQuestion9)
        Me.Controls.Add(Me.AnswerQuestion10)
        Me.Controls.Add(Me.AnswerQuestion11)
        Me.Controls.Add(Me.AnswerQuestion5)
        Me.Controls.Add(Me.AnswerQuestion3)
        Me.Controls.Add(Me.AnswerQuestion4)
        Me.Controls.Add(Me.Question13)
        Me.Controls.Add(Me.Question14)
        Me.Controls.Add(Me.Question15)
        Me.Controls.Add(Me.Question16)
        Me.Controls.Add(Me.Question17)
        Me.Controls.Add(Me.Question18)
        Me.Controls.Add(Me.Question19)
        Me.Controls.Add(Me.Question20)
        Me.Controls.Add(Me.Question21)
        Me.Controls.Add(Me.Question22)
        Me.Controls.Add(Me.Question23)
        Me.Controls.Add(Me.Question24)
        Me.Controls.Add(Me.Question25)
        Me.Controls.Add(Me.Question26)
        Me.Controls.Add(Me.Question27)
        Me.Controls.Add(Me.Question10)
        Me.Controls.Add(Me.Question11)
        Me.Controls.Add(Me.Question12)
        Me.Controls.Add(Me.Question9)
        Me.Controls.Add(Me.Question8)
        Me.Controls.Add(Me.Question7)
        Me.Controls.Add(Me.Question6)
        Me.Controls.Add(Me.Question5)
        Me.Controls.Add(Me.Question4)
        Me.Controls.Add(Me.Question3)
        Me.Controls.Add(Me.SubmitScore)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.Total)
        Me.Controls.Add(Me.RightOrWrong2)
        Me.Controls.Add(Me.RightOrWrong1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Timer1TextBox)
        Me.Controls.Add(Me.CorrectAnswersAre)
        Me.Controls.Add(Me.CorrectAnswer2)
        Me.Controls.Add(Me.CorrectAnswer1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.AnswerQuestion2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AnswerQuestion1)
        Me.Controls.Add(Me.Question2)
        Me.Controls.Add(Me.UserNameLabel)
        Me.Controls.Add(Me.Question1)
        Me.Name = "TestersQuestions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "27 Question Test"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
