<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuizConnections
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
        Me.AdminUpdateQuestions = New System.Windows.Forms.Button()
        Me.Question2 = New System.Windows.Forms.TextBox()
        Me.Question1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Answer1 = New System.Windows.Forms.TextBox()
        Me.Answer2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TimeAllowed = New System.Windows.Forms.TextBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Question12 = New System.Windows.Forms.TextBox()
        Me.Question11 = New System.Windows.Forms.TextBox()
        Me.Question10 = New System.Windows.Forms.TextBox()
        Me.Question9 = New System.Windows.Forms.TextBox()
        Me.Question8 = New System.Windows.Forms.TextBox()
        Me.Question7 = New System.Windows.Forms.TextBox()
        Me.Question6 = New System.Windows.Forms.TextBox()
        Me.Question5 = New System.Windows.Forms.TextBox()
        Me.Question4 = New System.Windows.Forms.TextBox()
        Me.Question3 = New System.Windows.Forms.TextBox()
        Me.Question17 = New System.Windows.Forms.TextBox()
        Me.Question16 = New System.Windows.Forms.TextBox()
        Me.Question15 = New System.Windows.Forms.TextBox()
        Me.Question14 = New System.Windows.Forms.TextBox()
        Me.Question13 = New System.Windows.Forms.TextBox()
        Me.Answer9 = New System.Windows.Forms.TextBox()
        Me.Answer12 = New System.Windows.Forms.TextBox()
        Me.Answer11 = New System.Windows.Forms.TextBox()
        Me.Answer13 = New System.Windows.Forms.TextBox()
        Me.Answer16 = New System.Windows.Forms.TextBox()
        Me.Answer15 = New System.Windows.Forms.TextBox()
        Me.Answer14 = New System.Windows.Forms.TextBox()
        Me.Answer10 = New System.Windows.Forms.TextBox()
        Me.Answer17 = New System.Windows.Forms.TextBox()
        Me.Answer8 = New System.Windows.Forms.TextBox()
        Me.Answer7 = New System.Windows.Forms.TextBox()
        Me.Answer6 = New System.Windows.Forms.TextBox()
        Me.Answer5 = New System.Windows.Forms.TextBox()
        Me.Answer4 = New System.Windows.Forms.TextBox()
        Me.Answer3 = New System.Windows.Forms.TextBox()
        Me.Question18 = New System.Windows.Forms.TextBox()
        Me.Question19 = New System.Windows.Forms.TextBox()
        Me.Question20 = New System.Windows.Forms.TextBox()
        Me.Question21 = New System.Windows.Forms.TextBox()
        Me.Question22 = New System.Windows.Forms.TextBox()
        Me.Question23 = New System.Windows.Forms.TextBox()
        Me.Question24 = New System.Windows.Forms.TextBox()
        Me.Question25 = New System.Windows.Forms.TextBox()
        Me.Question26 = New System.Windows.Forms.TextBox()
        Me.Question27 = New System.Windows.Forms.TextBox()
        Me.Answer23 = New System.Windows.Forms.TextBox()
        Me.Answer22 = New System.Windows.Forms.TextBox()
        Me.Answer21 = New System.Windows.Forms.TextBox()
        Me.Answer20 = New System.Windows.Forms.TextBox()
        Me.Answer19 = New System.Windows.Forms.TextBox()
        Me.Answer18 = New System.Windows.Forms.TextBox()
        Me.Answer27 = New System.Windows.Forms.TextBox()
        Me.Answer26 = New System.Windows.Forms.TextBox()
        Me.Answer25 = New System.Windows.Forms.TextBox()
        Me.Answer24 = New System.Windows.Forms.TextBox()
        Me.Question30 = New System.Windows.Forms.TextBox()
        Me.Question31 = New System.Windows.Forms.TextBox()
        Me.Question32 = New System.Windows.Forms.TextBox()
        Me.Question33 = New System.Windows.Forms.TextBox()
        Me.Question34 = New System.Windows.Forms.TextBox()
        Me.Question35 = New System.Windows.Forms.TextBox()
        Me.Question36 = New System.Windows.Forms.TextBox()
        Me.Question37 = New System.Windows.Forms.TextBox()
        Me.Question38 = New System.Windows.Forms.TextBox()
        Me.Question28 = New System.Windows.Forms.TextBox()
        Me.Question29 = New System.Windows.Forms.TextBox()
        Me.Answer30 = New System.Windows.Forms.TextBox()
        Me.Answer31 = New System.Windows.Forms.TextBox()
        Me.Answer32 = New System.Windows.Forms.TextBox()
        Me.Answer33 = New System.Windows.Forms.TextBox()
        Me.Answer34 = New System.Windows.Forms.TextBox()
        Me.Answer35 = New System.Windows.Forms.TextBox()
        Me.Answer37 = New System.Windows.Forms.TextBox()
        Me.Answer38 = New System.Windows.Forms.TextBox()
        Me.Answer36 = New System.Windows.Forms.TextBox()
        Me.Answer29 = New System.Windows.Forms.TextBox()
        Me.Answer28 = New System.Windows.Forms.TextBox()
        Me.Question51 = New System.Windows.Forms.TextBox()
        Me.Question50 = New System.Windows.Forms.TextBox()
        Me.Answer51 = New System.Windows.Forms.TextBox()
        Me.Answer47 = New System.Windows.Forms.TextBox()
        Me.Answer48 = New System.Windows.Forms.TextBox()
        Me.Answer49 = New System.Windows.Forms.TextBox()
        Me.Answer50 = New System.Windows.Forms.TextBox()
        Me.Answer45 = New System.Windows.Forms.TextBox()
        Me.Answer46 = New System.Windows.Forms.TextBox()
        Me.Answer44 = New System.Windows.Forms.TextBox()
        Me.Answer41 = New System.Windows.Forms.TextBox()
        Me.Answer42 = New System.Windows.Forms.TextBox()
        Me.Answer43 = New System.Windows.Forms.TextBox()
        Me.Answer40 = New System.Windows.Forms.TextBox()
        Me.Answer39 = New System.Windows.Forms.TextBox()
        Me.Question49 = New System.Windows.Forms.TextBox()
        Me.Question48 = New System.Windows.Forms.TextBox()
        Me.Question47 = New System.Windows.Forms.TextBox()
        Me.Question46 = New System.Windows.Forms.TextBox()
        Me.Question45 = New System.Windows.Forms.TextBox()
        Me.Question40 = New System.Windows.Forms.TextBox()
        Me.Question41 = New System.Windows.Forms.TextBox()
        Me.Question42 = New System.Windows.Forms.TextBox()
        Me.Question43 = New System.Windows.Forms.TextBox()
        Me.Question44 = New System.Windows.Forms.TextBox()
        Me.Question39 = New System.Windows.Forms.TextBox()
        Me.Question52 = New System.Windows.Forms.TextBox()
        Me.Answer52 = New System.Windows.Forms.TextBox()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdminUpdateQuestions
        '
        Me.AdminUpdateQuestions.Location = New System.Drawing.Point(182, 9)
        Me.AdminUpdateQuestions.Name = "AdminUpdateQuestions"
        Me.AdminUpdateQuestions.Size = New System.Drawing.Size(163, 23)
        Me.AdminUpdateQuestions.TabIndex = 104
        Me.AdminUpdateQuestions.Text = "Admin Update Questions"
        Me.AdminUpdateQuestions.UseVisualStyleBackColor = True
        '
        'Question2
        '
        Me.Question2.Location = New System.Drawing.Point(12, 73)
        Me.Question2.Name = "Question2"
        Me.Question2.Size = New System.Drawing.Size(313, 20)
        Me.Question2.TabIndex = 2
        '
        'Question1
        '
        Me.Question1.Location = New System.Drawing.Point(12, 47)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(313, 20)
        Me.Question1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(61, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Write questions here"
        '
        'Answer1
        '
        Me.Answer1.Location = New System.Drawing.Point(544, 47)
        Me.Answer1.Name = "Answer1"
        Me.Answer1.Size = New System.Drawing.Size(393, 20)
        Me.Answer1.TabIndex = 1
        '
        'Answer2
        '
        Me.Answer2.Location = New System.Drawing.Point(544, 73)
        Me.Answer2.Name = "Answer2"
        Me.Answer2.Size = New System.Drawing.Size(393, 20)
        Me.Answer2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(541, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Answer questions here"
        '
        'TimeAllowed
        '
        Me.TimeAllowed.Location = New System.Drawing.Point(757, 7)
        Me.TimeAllowed.Name = "TimeAllowed"
        Me.TimeAllowed.Size = New System.Drawing.Size(139, 20)
        Me.TimeAllowed.TabIndex = 7
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(902, 5)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 20)
        Me.NumericUpDown1.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(681, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Time Allowed"
        '
        'Question12
        '
        Me.Question12.Location = New System.Drawing.Point(12, 333)
        Me.Question12.Name = "Question12"
        Me.Question12.Size = New System.Drawing.Size(313, 20)
        Me.Question12.TabIndex = 22
        '
        'Question11
        '
        Me.Question11.Location = New System.Drawing.Point(12, 307)
        Me.Question11.Name = "Question11"
        Me.Question11.Size = New System.Drawing.Size(313, 20)
        Me.Question11.TabIndex = 20
        '
        'Question10
        '
        Me.Question10.Location = New System.Drawing.Point(12, 281)
        Me.Question10.Name = "Question10"
        Me.Question10.Size = New System.Drawing.Size(313, 20)
        Me.Question10.TabIndex = 18
        '
        'Question9
        '
        Me.Question9.Location = New System.Drawing.Point(12, 255)
        Me.Question9.Name = "Question9"
        Me.Question9.Size = New System.Drawing.Size(313, 20)
        Me.Question9.TabIndex = 16
        '
        'Question8
        '
        Me.Question8.Location = New System.Drawing.Point(12, 229)
        Me.Question8.Name = "Question8"
        Me.Question8.Size = New System.Drawing.Size(313, 20)
        Me.Question8.TabIndex = 14
        '
        'Question7
        '
        Me.Question7.Location = New System.Drawing.Point(12, 203)
        Me.Question7.Name = "Question7"
        Me.Question7.Size = New System.Drawing.Size(313, 20)
        Me.Question7.TabIndex = 12
        '
        'Question6
        '
        Me.Question6.Location = New System.Drawing.Point(12, 177)
        Me.Question6.Name = "Question6"
        Me.Question6.Size = New System.Drawing.Size(313, 20)
        Me.Question6.TabIndex = 10
        '
        'Question5
        '
        Me.Question5.Location = New System.Drawing.Point(12, 151)
        Me.Question5.Name = "Question5"
        Me.Question5.Size = New System.Drawing.Size(313, 20)
        Me.Question5.TabIndex = 8
        '
        'Question4
        '
        Me.Question4.Location = New System.Drawing.Point(12, 125)
        Me.Question4.Name = "Question4"
        Me.Question4.Size = New System.Drawing.Size(313, 20)
        Me.Question4.TabIndex = 6
        '
        'Question3
        '
        Me.Question3.Location = New System.Drawing.Point(12, 99)
        Me.Question3.Name = "Question3"
        Me.Question3.Size = New System.Drawing.Size(313, 20)
        Me.Question3.TabIndex = 4
        '
        'Question17
        '
        Me.Question17.Location = New System.Drawing.Point(12, 463)
        Me.Question17.Name = "Question17"
        Me.Question17.Size = New System.Drawing.Size(313, 20)
        Me.Question17.TabIndex = 32
        '
        'Question16
        '
        Me.Question16.Location = New System.Drawing.Point(12, 437)
        Me.Question16.Name = "Question16"
        Me.Question16.Size = New System.Drawing.Size(313, 20)
        Me.Question16.TabIndex = 30
        '
        'Question15
        '
        Me.Question15.Location = New System.Drawing.Point(12, 411)
        Me.Question15.Name = "Question15"
        Me.Question15.Size = New System.Drawing.Size(313, 20)
        Me.Question15.TabIndex = 28
        '
        'Question14
        '
        Me.Question14.Location = New System.Drawing.Point(12, 385)
        Me.Question14.Name = "Question14"
        Me.Question14.Size = New System.Drawing.Size(313, 20)
        Me.Question14.TabIndex = 26
        '
        'Question13
        '
        Me.Question13.Location = New System.Drawing.Point(12, 359)
        Me.Question13.Name = "Question13"
        Me.Question13.Size = New System.Drawing.Size(313, 20)
        Me.Question13.TabIndex = 24
        '
        'Answer9
        '
        Me.Answer9.Location = New System.Drawing.Point(544, 255)
        Me.Answer9.Name = "Answer9"
        Me.Answer9.Size = New System.Drawing.Size(393, 20)
        Me.Answer9.TabIndex = 17
        '
        'Answer12
        '
        Me.Answer12.Location = New System.Drawing.Point(544, 333)
        Me.Answer12.Name = "Answer12"
        Me.Answer12.Size = New System.Drawing.Size(393, 20)
        Me.Answer12.TabIndex = 23
        '
        'Answer11
        '
        Me.Answer11.Location = New System.Drawing.Point(544, 307)
        Me.Answer11.Name = "Answer11"
        Me.Answer11.Size = New System.Drawing.Size(393, 20)
        Me.Answer11.TabIndex = 21
        '
        'Answer13
        '
        Me.Answer13.Location = New System.Drawing.Point(544, 359)
        Me.Answer13.Name = "Answer13"
        Me.Answer13.Size = New System.Drawing.Size(393, 20)
        Me.Answer13.TabIndex = 25
        '
        'Answer16
        '
        Me.Answer16.Location = New System.Drawing.Point(544, 437)
        Me.Answer16.Name = "Answer16"
        Me.Answer16.Size = New System.Drawing.Size(393, 20)
        Me.Answer16.TabIndex = 31
        '
        'Answer15
        '
        Me.Answer15.Location = New System.Drawing.Point(544, 411)
        Me.Answer15.Name = "Answer15"
        Me.Answer15.Size = New System.Drawing.Size(393, 20)
        Me.Answer15.TabIndex = 29
        '
        'Answer14
        '
        Me.Answer14.Location = New System.Drawing.Point(544, 385)
        Me.Answer14.Name = "Answer14"
        Me.Answer14.Size = New System.Drawing.Size(393, 20)
        Me.Answer14.TabIndex = 27
        '
        'Answer10
        '
        Me.Answer10.Location = New System.Drawing.Point(544, 281)
        Me.Answer10.Name = "Answer10"
        Me.Answer10.Size = New System.Drawing.Size(393, 20)
        Me.Answer10.TabIndex = 19
        '
        'Answer17
        '
        Me.Answer17.Location = New System.Drawing.Point(544, 463)
        Me.Answer17.Name = "Answer17"
        Me.Answer17.Size = New System.Drawing.Size(393, 20)
        Me.Answer17.TabIndex = 33
        '
        'Answer8
        '
        Me.Answer8.Location = New System.Drawing.Point(544, 229)
        Me.Answer8.Name = "Answer8"
        Me.Answer8.Size = New System.Drawing.Size(393, 20)
        Me.Answer8.TabIndex = 15
        '
        'Answer7
        '
        Me.Answer7.Location = New System.Drawing.Point(544, 203)
        Me.Answer7.Name = "Answer7"
        Me.Answer7.Size = New System.Drawing.Size(393, 20)
        Me.Answer7.TabIndex = 13
        '
        'Answer6
        '
        Me.Answer6.Location = New System.Drawing.Point(544, 177)
        Me.Answer6.Name = "Answer6"
        Me.Answer6.Size = New System.Drawing.Size(393, 20)
        Me.Answer6.TabIndex = 11
        '
        'Answer5
        '
        Me.Answer5.Location = New System.Drawing.Point(544, 151)
        Me.Answer5.Name = "Answer5"
        Me.Answer5.Size = New System.Drawing.Size(393, 20)
        Me.Answer5.TabIndex = 9
        '
        'Answer4
        '
        Me.Answer4.Location = New System.Drawing.Point(544, 125)
        Me.Answer4.Name = "Answer4"
        Me.Answer4.Size = New System.Drawing.Size(393, 20)
        Me.Answer4.TabIndex = 7
        '
        'Answer3
        '
        Me.Answer3.Location = New System.Drawing.Point(544, 99)
        Me.Answer3.Name = "Answer3"
        Me.Answer3.Size = New System.Drawing.Size(393, 20)
        Me.Answer3.TabIndex = 5
        '
        'Question18
        '
        Me.Question18.Location = New System.Drawing.Point(12, 489)
        Me.Question18.Name = "Question18"
        Me.Question18.Size = New System.Drawing.Size(313, 20)
        Me.Question18.TabIndex = 34
        '
        'Question19
        '
        Me.Question19.Location = New System.Drawing.Point(12, 515)
        Me.Question19.Name = "Question19"
        Me.Question19.Size = New System.Drawing.Size(313, 20)
        Me.Question19.TabIndex = 36
        '
        'Question20
        '
        Me.Question20.Location = New System.Drawing.Point(12, 541)
        Me.Question20.Name = "Question20"
        Me.Question20.Size = New System.Drawing.Size(313, 20)
        Me.Question20.TabIndex = 38
        '
        'Question21
        '
        Me.Question21.Location = New System.Drawing.Point(12, 567)
        Me.Question21.Name = "Question21"
        Me.Question21.Size = New System.Drawing.Size(313, 20)
        Me.Question21.TabIndex = 40
        '
        'Question22
        '
        Me.Question22.Location = New System.Drawing.Point(12, 593)
        Me.Question22.Name = "Question22"
        Me.Question22.Size = New System.Drawing.Size(313, 20)
        Me.Question22.TabIndex = 42
        '
        'Question23
        '
        Me.Question23.Location = New System.Drawing.Point(12, 619)
        Me.Question23.Name = "Question23"
        Me.Question23.Size = New System.Drawing.Size(313, 20)
        Me.Question23.TabIndex = 44
        '
        'Question24
        '
        Me.Question24.Location = New System.Drawing.Point(12, 645)
        Me.Question24.Name = "Question24"
        Me.Question24.Size = New System.Drawing.Size(313, 20)
        Me.Question24.TabIndex = 46
        '
        'Question25
        '
        Me.Question25.Location = New System.Drawing.Point(12, 671)
        Me.Question25.Name = "Question25"
        Me.Question25.Size = New System.Drawing.Size(313, 20)
        Me.Question25.TabIndex = 48
        '
        'Question26
        '
        Me.Question26.Location = New System.Drawing.Point(12, 697)
        Me.Question26.Name = "Question26"
        Me.Question26.Size = New System.Drawing.Size(313, 20)
        Me.Question26.TabIndex = 50
        '
        'Question27
        '
        Me.Question27.Location = New System.Drawing.Point(12, 723)
        Me.Question27.Name = "Question27"
        Me.Question27.Size = New System.Drawing.Size(313, 20)
        Me.Question27.TabIndex = 52
        '
        'Answer23
        '
        Me.Answer23.Location = New System.Drawing.Point(544, 619)
        Me.Answer23.Name = "Answer23"
        Me.Answer23.Size = New System.Drawing.Size(393, 20)
        Me.Answer23.TabIndex = 45
        '
        'Answer22
        '
        Me.Answer22.Location = New System.Drawing.Point(544, 593)
        Me.Answer22.Name = "Answer22"
        Me.Answer22.Size = New System.Drawing.Size(393, 20)
        Me.Answer22.TabIndex = 43
        '
        'Answer21
        '
        Me.Answer21.Location = New System.Drawing.Point(544, 567)
        Me.Answer21.Name = "Answer21"
        Me.Answer21.Size = New System.Drawing.Size(393, 20)
        Me.Answer21.TabIndex = 41
        '
        'Answer20
        '
        Me.Answer20.Location = New System.Drawing.Point(544, 541)
        Me.Answer20.Name = "Answer20"
        Me.Answer20.Size = New System.Drawing.Size(393, 20)
        Me.Answer20.TabIndex = 39
        '
        'Answer19
        '
        Me.Answer19.Location = New System.Drawing.Point(544, 515)
        Me.Answer19.Name = "Answer19"
        Me.Answer19.Size = New System.Drawing.Size(393, 20)
        Me.Answer19.TabIndex = 37
        '
        'Answer18
        '
        Me.Answer18.Location = New System.Drawing.Point(544, 489)
        Me.Answer18.Name = "Answer18"
        Me.Answer18.Size = New System.Drawing.Size(393, 20)
        Me.Answer18.TabIndex = 35
        '
        'Answer27
        '
        Me.Answer27.Location = New System.Drawing.Point(544, 723)
        Me.Answer27.Name = "Answer27"
        Me.Answer27.Size = New System.Drawing.Size(393, 20)
        Me.Answer27.TabIndex = 53
        '
        'Answer26
        '
        Me.Answer26.Location = New System.Drawing.Point(544, 697)
        Me.Answer26.Name = "Answer26"
        Me.Answer26.Size = New System.Drawing.Size(393, 20)
        Me.Answer26.TabIndex = 51
        '
        'Answer25
        '
        Me.Answer25.Location = New System.Drawing.Point(544, 671)
        Me.Answer25.Name = "Answer25"
        Me.Answer25.Size = New System.Drawing.Size(393, 20)
        Me.Answer25.TabIndex = 49
        '
        'Answer24
        '
        Me.Answer24.Location = New System.Drawing.Point(544, 645)
        Me.Answer24.Name = "Answer24"
        Me.Answer24.Size = New System.Drawing.Size(393, 20)
        Me.Answer24.TabIndex = 47
        '
        'Question30
        '
        Me.Question30.Enabled = False
        Me.Question30.Location = New System.Drawing.Point(12, 801)
        Me.Question30.Name = "Question30"
        Me.Question30.Size = New System.Drawing.Size(313, 20)
        Me.Question30.TabIndex = 58
        '
        'Question31
        '
        Me.Question31.Enabled = False
        Me.Question31.Location = New System.Drawing.Point(12, 827)
        Me.Question31.Name = "Question31"
        Me.Question31.Size = New System.Drawing.Size(313, 20)
        Me.Question31.TabIndex = 60
        '
        'Question32
        '
        Me.Question32.Enabled = False
        Me.Question32.Location = New System.Drawing.Point(12, 853)
        Me.Question32.Name = "Question32"
        Me.Question32.Size = New System.Drawing.Size(313, 20)
        Me.Question32.TabIndex = 62
        '
        'Question33
        '
        Me.Question33.Enabled = False
        Me.Question33.Location = New System.Drawing.Point(12, 879)
        Me.Question33.Name = "Question33"
        Me.Question33.Size = New System.Drawing.Size(313, 20)
        Me.Question33.TabIndex = 64
        '
        'Question34
        '
        Me.Question34.Enabled = False
        Me.Question34.Location = New System.Drawing.Point(12, 905)
        Me.Question34.Name = "Question34"
        Me.Question34.Size = New System.Drawing.Size(313, 20)
        Me.Question34.TabIndex = 66
        '
        'Question35
        '
        Me.Question35.Enabled = False
        Me.Question35.Location = New System.Drawing.Point(12, 931)
        Me.Question35.Name = "Question35"
        Me.Question35.Size = New System.Drawing.Size(313, 20)
        Me.Question35.TabIndex = 68
        '
        'Question36
        '
        Me.Question36.Enabled = False
        Me.Question36.Location = New System.Drawing.Point(12, 957)
        Me.Question36.Name = "Question36"
        Me.Question36.Size = New System.Drawing.Size(313, 20)
        Me.Question36.TabIndex = 70
        '
        'Question37
        '
        Me.Question37.Enabled = False
        Me.Question37.Location = New System.Drawing.Point(12, 983)
        Me.Question37.Name = "Question37"
        Me.Question37.Size = New System.Drawing.Size(313, 20)
        Me.Question37.TabIndex = 72
        '
        'Question38
        '
        Me.Question38.Enabled = False
        Me.Question38.Location = New System.Drawing.Point(12, 1009)
        Me.Question38.Name = "Question38"
        Me.Question38.Size = New System.Drawing.Size(313, 20)
        Me.Question38.TabIndex = 74
        '
        'Question28
        '
        Me.Question28.Enabled = False
        Me.Question28.Location = New System.Drawing.Point(12, 749)
        Me.Question28.Name = "Question28"
        Me.Question28.Size = New System.Drawing.Size(313, 20)
        Me.Question28.TabIndex = 54
        '
        'Question29
        '
        Me.Question29.Enabled = False
        Me.Question29.Location = New System.Drawing.Point(12, 775)
        Me.Question29.Name = "Question29"
        Me.Question29.Size = New System.Drawing.Size(313, 20)
        Me.Question29.TabIndex = 56
        '
        'Answer30
        '
        Me.Answer30.Enabled = False
        Me.Answer30.Location = New System.Drawing.Point(544, 801)
        Me.Answer30.Name = "Answer30"
        Me.Answer30.Size = New System.Drawing.Size(393, 20)
        Me.Answer30.TabIndex = 59
        '
        'Answer31
        '
        Me.Answer31.Enabled = False
        Me.Answer31.Location = New System.Drawing.Point(544, 827)
        Me.Answer31.Name = "Answer31"
        Me.Answer31.Size = New System.Drawing.Size(393, 20)
        Me.Answer31.TabIndex = 61
        '
        'Answer32
        '
        Me.Answer32.Enabled = False
        Me.Answer32.Location = New System.Drawing.Point(544, 853)
        Me.Answer32.Name = "Answer32"
        Me.Answer32.Size = New System.Drawing.Size(393, 20)
        Me.Answer32.TabIndex = 63
        '
        'Answer33
        '
        Me.Answer33.Enabled = False
        Me.Answer33.Location = New System.Drawing.Point(544, 879)
        Me.Answer33.Name = "Answer33"
        Me.Answer33.Size = New System.Drawing.Size(393, 20)
        Me.Answer33.TabIndex = 65
        '
        'Answer34
        '
        Me.Answer34.Enabled = False
        Me.Answer34.Location = New System.Drawing.Point(544, 905)
        Me.Answer34.Name = "Answer34"
        Me.Answer34.Size = New System.Drawing.Size(393, 20)
        Me.Answer34.TabIndex = 67
        '
        'Answer35
        '
        Me.Answer35.Enabled = False
        Me.Answer35.Location = New System.Drawing.Point(544, 931)
        Me.Answer35.Name = "Answer35"
        Me.Answer35.Size = New System.Drawing.Size(393, 20)
        Me.Answer35.TabIndex = 69
        '
        'Answer37
        '
        Me.Answer37.Enabled = False
        Me.Answer37.Location = New System.Drawing.Point(544, 983)
        Me.Answer37.Name = "Answer37"
        Me.Answer37.Size = New System.Drawing.Size(393, 20)
        Me.Answer37.TabIndex = 73
        '
        'Answer38
        '
        Me.Answer38.Enabled = False
        Me.Answer38.Location = New System.Drawing.Point(544, 1009)
        Me.Answer38.Name = "Answer38"
        Me.Answer38.Size = New System.Drawing.Size(393, 20)
        Me.Answer38.TabIndex = 75
        '
        'Answer36
        '
        Me.Answer36.Enabled = False
        Me.Answer36.Location = New System.Drawing.Point(544, 957)
        Me.Answer36.Name = "Answer36"
        Me.Answer36.Size = New System.Drawing.Size(393, 20)
        Me.Answer36.TabIndex = 71
        '
        'Answer29
        '
        Me.Answer29.Enabled = False
        Me.Answer29.Location = New System.Drawing.Point(544, 775)
        Me.Answer29.Name = "Answer29"
        Me.Answer29.Size = New System.Drawing.Size(393, 20)
        Me.Answer29.TabIndex = 57
        '
        'Answer28
        '
        Me.Answer28.Enabled = False
        Me.Answer28.Location = New System.Drawing.Point(544, 749)
        Me.Answer28.Name = "Answer28"
        Me.Answer28.Size = New System.Drawing.Size(393, 20)
        Me.Answer28.TabIndex = 55
        '
        'Question51
        '
        Me.Question51.Enabled = False
        Me.Question51.Location = New System.Drawing.Point(12, 1347)
        Me.Question51.Name = "Question51"
        Me.Question51.Size = New System.Drawing.Size(313, 20)
        Me.Question51.TabIndex = 100
        '
        'Question50
        '
        Me.Question50.Enabled = False
        Me.Question50.Location = New System.Drawing.Point(12, 1321)
        Me.Question50.Name = "Question50"
        Me.Question50.Size = New System.Drawing.Size(313, 20)
        Me.Question50.TabIndex = 98
        '
        'Answer51
        '
        Me.Answer51.Enabled = False
        Me.Answer51.Location = New System.Drawing.Point(544, 1347)
        Me.Answer51.Name = "Answer51"
        Me.Answer51.Size = New System.Drawing.Size(393, 20)
        Me.Answer51.TabIndex = 101
        '
        'Answer47
        '
        Me.Answer47.Enabled = False
        Me.Answer47.Location = New System.Drawing.Point(544, 1243)
        Me.Answer47.Name = "Answer47"
        Me.Answer47.Size = New System.Drawing.Size(393, 20)
        Me.Answer47.TabIndex = 93
        '
        'Answer48
        '
        Me.Answer48.Enabled = False
        Me.Answer48.Location = New System.Drawing.Point(544, 1269)
        Me.Answer48.Name = "Answer48"
        Me.Answer48.Size = New System.Drawing.Size(393, 20)
        Me.Answer48.TabIndex = 95
        '
        'Answer49
        '
        Me.Answer49.Enabled = False
        Me.Answer49.Location = New System.Drawing.Point(544, 1295)
        Me.Answer49.Name = "Answer49"
        Me.Answer49.Size = New System.Drawing.Size(393, 20)
        Me.Answer49.TabIndex = 97
        '
        'Answer50
        '
        Me.Answer50.Enabled = False
        Me.Answer50.Location = New System.Drawing.Point(544, 1321)
        Me.Answer50.Name = "Answer50"
        Me.Answer50.Size = New System.Drawing.Size(393, 20)
        Me.Answer50.TabIndex = 99
        '
        'Answer45
        '
        Me.Answer45.Enabled = False
        Me.Answer45.Location = New System.Drawing.Point(544, 1191)
        Me.Answer45.Name = "Answer45"
        Me.Answer45.Size = New System.Drawing.Size(393, 20)
        Me.Answer45.TabIndex = 89
        '
        'Answer46
        '
        Me.Answer46.Enabled = False
        Me.Answer46.Location = New System.Drawing.Point(544, 1217)
        Me.Answer46.Name = "Answer46"
        Me.Answer46.Size = New System.Drawing.Size(393, 20)
        Me.Answer46.TabIndex = 91
        '
        'Answer44
        '
        Me.Answer44.Enabled = False
        Me.Answer44.Location = New System.Drawing.Point(544, 1165)
        Me.Answer44.Name = "Answer44"
        Me.Answer44.Size = New System.Drawing.Size(393, 20)
        Me.Answer44.TabIndex = 87
        '
        'Answer41
        '
        Me.Answer41.Enabled = False
        Me.Answer41.Location = New System.Drawing.Point(544, 1087)
        Me.Answer41.Name = "Answer41"
        Me.Answer41.Size = New System.Drawing.Size(393, 20)
        Me.Answer41.TabIndex = 81
        '
        'Answer42
        '
        Me.Answer42.Enabled = False
        Me.Answer42.Location = New System.Drawing.Point(544, 1113)
        Me.Answer42.Name = "Answer42"
        Me.Answer42.Size = New System.Drawing.Size(393, 20)
        Me.Answer42.TabIndex = 83
        '
        'Answer43
        '
        Me.Answer43.Enabled = False
        Me.Answer43.Location = New System.Drawing.Point(544, 1139)
        Me.Answer43.Name = "Answer43"
        Me.Answer43.Size = New System.Drawing.Size(393, 20)
        Me.Answer43.TabIndex = 85
        '
        'Answer40
        '
        Me.Answer40.Enabled = False
        Me.Answer40.Location = New System.Drawing.Point(544, 1061)
        Me.Answer40.Name = "Answer40"
        Me.Answer40.Size = New System.Drawing.Size(393, 20)
        Me.Answer40.TabIndex = 79
        '
        'Answer39
        '
        Me.Answer39.Enabled = False
        Me.Answer39.Location = New System.Drawing.Point(544, 1035)
        Me.Answer39.Name = "Answer39"
        Me.Answer39.Size = New System.Drawing.Size(393, 20)
        Me.Answer39.TabIndex = 77
        '
        'Question49
        '
        Me.Question49.Enabled = False
        Me.Question49.Location = New System.Drawing.Point(12, 1295)
        Me.Question49.Name = "Question49"
        Me.Question49.Size = New System.Drawing.Size(313, 20)
        Me.Question49.TabIndex = 96
        '
        'Question48
        '
        Me.Question48.Enabled = False
        Me.Question48.Location = New System.Drawing.Point(12, 1269)
        Me.Question48.Name = "Question48"
        Me.Question48.Size = New System.Drawing.Size(313, 20)
        Me.Question48.TabIndex = 94
        '
        'Question47
        '
        Me.Question47.Enabled = False
        Me.Question47.Location = New System.Drawing.Point(12, 1243)
        Me.Question47.Name = "Question47"
        Me.Question47.Size = New System.Drawing.Size(313, 20)
        Me.Question47.TabIndex = 92
        '
        'Question46
        '
        Me.Question46.Enabled = False
        Me.Question46.Location = New System.Drawing.Point(12, 1217)
        Me.Question46.Name = "Question46"
        Me.Question46.Size = New System.Drawing.Size(313, 20)
        Me.Question46.TabIndex = 90
        '
        'Question45
        '
        Me.Question45.Enabled = False
        Me.Question45.Location = New System.Drawing.Point(12, 1191)
        Me.Question45.Name = "Question45"
        Me.Question45.Size = New System.Drawing.Size(313, 20)
        Me.Question45.TabIndex = 88
        '
        'Question40
        '
        Me.Question40.Enabled = False
        Me.Question40.Location = New System.Drawing.Point(12, 1061)
        Me.Question40.Name = "Question40"
        Me.Question40.Size = New System.Drawing.Size(313, 20)
        Me.Question40.TabIndex = 78
        '
        'Question41
        '
        Me.Question41.Enabled = False
        Me.Question41.Location = New System.Drawing.Point(12, 1087)
        Me.Question41.Name = "Question41"
        Me.Question41.Size = New System.Drawing.Size(313, 20)
        Me.Question41.TabIndex = 80
        '
        'Question42
        '
        Me.Question42.Enabled = False
        Me.Question42.Location = New System.Drawing.Point(12, 1113)
        Me.Question42.Name = "Question42"
        Me.Question42.Size = New System.Drawing.Size(313, 20)
        Me.Question42.TabIndex = 82
        '
        'Question43
        '
        Me.Question43.Enabled = False
        Me.Question43.Location = New System.Drawing.Point(12, 1139)
        Me.Question43.Name = "Question43"
        Me.Question43.Size = New System.Drawing.Size(313, 20)
        Me.Question43.TabIndex = 84
        '
        'Question44
        '
        Me.Question44.Enabled = False
        Me.Question44.Location = New System.Drawing.Point(12, 1165)
        Me.Question44.Name = "Question44"
        Me.Question44.Size = New System.Drawing.Size(313, 20)
        Me.Question44.TabIndex = 86
        '
        'Question39
        '
        Me.Question39.Enabled = False
        Me.Question39.Location = New System.Drawing.Point(12, 1035)
        Me.Question39.Name = "Question39"
        Me.Question39.Size = New System.Drawing.Size(313, 20)
        Me.Question39.TabIndex = 76
        '
        'Question52
        '
        Me.Question52.Enabled = False
        Me.Question52.Location = New System.Drawing.Point(12, 1373)
        Me.Question52.Name = "Question52"
        Me.Question52.Size = New System.Drawing.Size(313, 20)
        Me.Question52.TabIndex = 102
        '
        'Answer52
        '
        Me.Answer52.Enabled = False
        Me.Answer52.Location = New System.Drawing.Point(544, 1373)
        Me.Answer52.Name = "Answer52"
        Me.Answer52.Size = New System.Drawing.Size(393, 20)
        Me.Answer52.TabIndex = 103
        '
        'QuizConnections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 100)
        Me.AutoScrollMinSize = New System.Drawing.Size(5, 5)
        Me.ClientSize = New System.Drawing.Size(984, 506)
        Me.Controls.Add(Me.Answer52)
        Me.Controls.Add(Me.Question52)
        Me.Controls.Add(Me.Question51)
        Me.Controls.Add(Me.Question50)
        Me.Controls.Add(Me.Answer51)
        Me.Controls.Add(Me.Answer47)
        Me.Controls.Add(Me.Answer48)
        Me.Controls.Add(Me.Answer49)
        Me.Controls.Add(Me.Answer50)
        Me.Controls.Add(Me.Answer45)
        Me.Controls.Add(Me.Answer46)
        Me.Controls.Add(Me.Answer44)
        Me.Controls.Add(Me.Answer41)
        Me.Controls.Add(Me.Answer42)
        Me.Controls.Add(Me.Answer43)
        Me.Controls.Add(Me.Answer40)
        Me.Controls.Add(Me.Answer39)
        Me.Controls.Add(Me.Question49)
        Me.Controls.Add(Me.Question48)
        Me.Controls.Add(Me.Question47)
        Me.Controls.Add(Me.Question46)
        Me.Controls.Add(Me.Question45)
        Me.Controls.Add(Me.Question40)
        Me.Controls.Add(Me.Question41)
        Me.Controls.Add(Me.Question42)
        Me.Controls.Add(Me.Question43)
        Me.Controls.Add(Me.Question44)
        Me.Controls.Add(Me.Question39)
        Me.Controls.Add(Me.Answer30)
        Me.Controls.Add(Me.Answer31)
        Me.Controls.Add(Me.Answer32)
        Me.Controls.Add(Me.Answer33)
        Me.Controls.Add(Me.Answer34)
        Me.Controls.Add(Me.Answer35)
        Me.Controls.Add(Me.Answer37)
        Me.Controls.Add(Me.Answer38)
        Me.Controls.Add(Me.Answer36)
        Me.Controls.Add(Me.Answer29)
        Me.Controls.Add(Me.Answer28)
        Me.Controls.Add(Me.Question30)
        Me.Controls.Add(Me.Question31)
        Me.Controls.Add(Me.Question32)
        Me.Controls.Add(Me.Question33)
        Me.Controls.Add(Me.Question34)
        Me.Controls.Add(Me.Question35)
        Me.Controls.Add(Me.Question36)
        Me.Controls.Add(Me.Question37)
        Me.Controls.Add(Me.Question38)
        Me.Controls.Add(Me.Question28)
        Me.Controls.Add(Me.Question29)
        Me.Controls.Add(Me.Answer24)
        Me.Controls.Add(Me.Answer25)
        Me.Controls.Add(Me.Answer26)
        Me.Controls.Add(Me.Answer27)
        Me.Controls.Add(Me.Answer18)
        Me.Controls.Add(Me.Answer19)
        Me.Controls.Add(Me.Answer20)
        Me.Controls.Add(Me.Answer21)
        Me.Controls.Add(Me.Answer22)
        Me.Controls.Add(Me.Answer23)
        Me.Controls.Add(Me.Question27)
        Me.Controls.Add(Me.Question26)
        Me.Controls.Add(Me.Question25)
        Me.Controls.Add(Me.Question24)
        Me.Controls.Add(Me.Question23)
        Me.Controls.Add(Me.Question22)
        Me.Controls.Add(Me.Question21)
        Me.Controls.Add(Me.Question20)
        Me.Controls.Add(Me.Question19)
        Me.Controls.Add(Me.Question18)
        Me.Controls.Add(Me.Answer3)
        Me.Controls.Add(Me.Answer4)
        Me.Controls.Add(Me.Answer5)
        Me.Controls.Add(Me.Answer6)
        Me.Controls.Add(Me.Answer7)
        Me.Controls.Add(Me.Answer8)
        Me.Controls.Add(Me.Answer17)
        Me.Controls.Add(Me.Answer10)
        Me.Controls.Add(Me.Answer14)
        Me.Controls.Add(Me.Answer15)
        Me.Controls.Add(Me.Answer16)
        Me.Controls.Add(Me.Answer13)
        Me.Controls.Add(Me.Answer11)
        Me.Controls.Add(Me.Answer12)
        Me.Controls.Add(Me.Answer9)
        Me.Controls.Add(Me.Question13)
        Me.Controls.Add(Me.Question14)
        Me.Controls.Add(Me.Question15)
        Me.Controls.Add(Me.Question16)
        Me.Controls.Add(Me.Question17)
        Me.Controls.Add(Me.Question3)
        Me.Controls.Add(Me.Question4)
        Me.Controls.Add(Me.Question5)
        Me.Controls.Add(Me.Question6)
        Me.Controls.Add(Me.Question7)
        Me.Controls.Add(Me.Question8)
        Me.Controls.Add(Me.Question9)
        Me.Controls.Add(Me.Question10)
        Me.Controls.Add(Me.Question11)
        Me.Controls.Add(Me.Question12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.TimeAllowed)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Answer2)
        Me.Controls.Add(Me.Answer1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Question1)
        Me.Controls.Add(Me.Question2)
        Me.Controls.Add(Me.AdminUpdateQuestions)
        Me.MaximumSize = New System.Drawing.Size(1000, 1000)
        Me.MinimumSize = New System.Drawing.Size(116, 38)
        Me.Name = "QuizConnections"
        Me.Text = "QuizConnections"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AdminUpdateQuestions As System.Windows.Forms.Button
    Friend WithEvents Question2 As System.Windows.Forms.TextBox
    Friend WithEvents Question1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Answer1 As System.Windows.Forms.TextBox
    Friend WithEvents Answer2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TimeAllowed As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Question12 As System.Windows.Forms.TextBox
    Friend WithEvents Question11 As System.Windows.Forms.TextBox
    Friend WithEvents Question10 As System.Windows.Forms.TextBox
    Friend WithEvents Question9 As System.Windows.Forms.TextBox
    Friend WithEvents Question8 As System.Windows.Forms.TextBox
    Friend WithEvents Question7 As System.Windows.Forms.TextBox
    Friend WithEvents Question6 As System.Windows.Forms.TextBox
    Friend WithEvents Question5 As System.Windows.Forms.TextBox
    Friend WithEvents Question4 As System.Windows.Forms.TextBox
    Friend WithEvents Question3 As System.Windows.Forms.TextBox
    Friend WithEvents Question17 As System.Windows.Forms.TextBox
    Friend WithEvents Question16 As System.Windows.Forms.TextBox
    Friend WithEvents Question15 As System.Windows.Forms.TextBox
    Friend WithEvents Question14 As System.Windows.Forms.TextBox
    Friend WithEvents Question13 As System.Windows.Forms.TextBox
    Friend WithEvents Answer9 As System.Windows.Forms.TextBox
    Friend WithEvents Answer12 As System.Windows.Forms.TextBox
    Friend WithEvents Answer11 As System.Windows.Forms.TextBox
    Friend WithEvents Answer13 As System.Windows.Forms.TextBox
    Friend WithEvents Answer16 As System.Windows.Forms.TextBox
    Friend WithEvents Answer15 As System.Windows.Forms.TextBox
    Friend WithEvents Answer14 As System.Windows.Forms.TextBox
    Friend WithEvents Answer10 As System.Windows.Forms.TextBox
    Friend WithEvents Answer17 As System.Windows.Forms.TextBox
    Friend WithEvents Answer8 As System.Windows.Forms.TextBox
    Friend WithEvents Answer7 As System.Windows.Forms.TextBox
    Friend WithEvents Answer6 As System.Windows.Forms.TextBox
    Friend WithEvents Answer5 As System.Windows.Forms.TextBox
    Friend WithEvents Answer4 As System.Windows.Forms.TextBox
    Friend WithEvents Answer3 As System.Windows.Forms.TextBox
    Friend WithEvents Question18 As System.Windows.Forms.TextBox
    Friend WithEvents Question19 As System.Windows.Forms.TextBox
    Friend WithEvents Question20 As System.Windows.Forms.TextBox
    Friend WithEvents Question21 As System.Windows.Forms.TextBox
    Friend WithEvents Question22 As System.Windows.Forms.TextBox
    Friend WithEvents Question23 As System.Windows.Forms.TextBox
    Friend WithEvents Question24 As System.Windows.Forms.TextBox
    Friend WithEvents Question25 As System.Windows.Forms.TextBox
    Friend WithEvents Question26 As System.Windows.Forms.TextBox
    Friend WithEvents Question27 As System.Windows.Forms.TextBox
    Friend WithEvents Answer23 As System.Windows.Forms.TextBox
    Friend WithEvents Answer22 As System.Windows.Forms.TextBox
    Friend WithEvents Answer21 As System.Windows.Forms.TextBox
    Friend WithEvents Answer20 As System.Windows.Forms.TextBox
    Friend WithEvents Answer19 As System.Windows.Forms.TextBox
    Friend WithEvents Answer18 As System.Windows.Forms.TextBox
    Friend WithEvents Answer27 As System.Windows.Forms.TextBox
    Friend WithEvents Answer26 As System.Windows.Forms.TextBox
    Friend WithEvents Answer25 As System.Windows.Forms.TextBox
    Friend WithEvents Answer24 As System.Windows.Forms.TextBox
    Friend WithEvents Question30 As System.Windows.Forms.TextBox
    Friend WithEvents Question31 As System.Windows.Forms.TextBox
    Friend WithEvents Question32 As System.Windows.Forms.TextBox
    Friend WithEvents Question33 As System.Windows.Forms.TextBox
    Friend WithEvents Question34 As System.Windows.Forms.TextBox
    Friend WithEvents Question35 As System.Windows.Forms.TextBox
    Friend WithEvents Question36 As System.Windows.Forms.TextBox
    Friend WithEvents Question37 As System.Windows.Forms.TextBox
    Friend WithEvents Question38 As System.Windows.Forms.TextBox
    Friend WithEvents Question28 As System.Windows.Forms.TextBox
    Friend WithEvents Question29 As System.Windows.Forms.TextBox
    Friend WithEvents Answer30 As System.Windows.Forms.TextBox
    Friend WithEvents Answer31 As System.Windows.Forms.TextBox
    Friend WithEvents Answer32 As System.Windows.Forms.TextBox
    Friend WithEvents Answer33 As System.Windows.Forms.TextBox
    Friend WithEvents Answer34 As System.Windows.Forms.TextBox
    Friend WithEvents Answer35 As System.Windows.Forms.TextBox
    Friend WithEvents Answer37 As System.Windows.Forms.TextBox
    Friend WithEvents Answer38 As System.Windows.Forms.TextBox
    Friend WithEvents Answer36 As System.Windows.Forms.TextBox
    Friend WithEvents Answer29 As System.Windows.Forms.TextBox
    Friend WithEvents Answer28 As System.Windows.Forms.TextBox
    Friend WithEvents Question51 As System.Windows.Forms.TextBox
    Friend WithEvents Question50 As System.Windows.Forms.TextBox
    Friend WithEvents Answer51 As System.Windows.Forms.TextBox
    Friend WithEvents Answer47 As System.Windows.Forms.TextBox
    Friend WithEvents Answer48 As System.Windows.Forms.TextBox
    Friend WithEvents Answer49 As System.Windows.Forms.TextBox
    Friend WithEvents Answer50 As System.Windows.Forms.TextBox
    Friend WithEvents Answer45 As System.Windows.Forms.TextBox
    Friend WithEvents Answer46 As System.Windows.Forms.TextBox
    Friend WithEvents Answer44 As System.Windows.Forms.TextBox
    Friend WithEvents Answer41 As System.Windows.Forms.TextBox
    Friend WithEvents Answer42 As System.Windows.Forms.TextBox
    Friend WithEvents Answer43 As System.Windows.Forms.TextBox
    Friend WithEvents Answer40 As System.Windows.Forms.TextBox
    Friend WithEvents Answer39 As System.Windows.Forms.TextBox
    Friend WithEvents Question49 As System.Windows.Forms.TextBox
    Friend WithEvents Question48 As System.Windows.Forms.TextBox
    Friend WithEvents Question47 As System.Windows.Forms.TextBox
    Friend WithEvents Question46 As System.Windows.Forms.TextBox
    Friend WithEvents Question45 As System.Windows.Forms.TextBox
    Friend WithEvents Question40 As System.Windows.Forms.TextBox
    Friend WithEvents Question41 As System.Windows.Forms.TextBox
    Friend WithEvents Question42 As System.Windows.Forms.TextBox
    Friend WithEvents Question43 As System.Windows.Forms.TextBox
    Friend WithEvents Question44 As System.Windows.Forms.TextBox
    Friend WithEvents Question39 As System.Windows.Forms.TextBox
    Friend WithEvents Question52 As System.Windows.Forms.TextBox
    Friend WithEvents Answer52 As System.Windows.Forms.TextBox
End Class
