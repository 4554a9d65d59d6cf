<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuizConnections1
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
        Me.Question22 = New System.Windows.Forms.TextBox()
        Me.Question21 = New System.Windows.Forms.TextBox()
        Me.Question20 = New System.Windows.Forms.TextBox()
        Me.Question19 = New System.Windows.Forms.TextBox()
        Me.Question18 = New System.Windows.Forms.TextBox()
        Me.Answer3 = New System.Windows.Forms.TextBox()
        Me.Answer4 = New System.Windows.Forms.TextBox()
        Me.Answer5 = New System.Windows.Forms.TextBox()
        Me.Answer6 = New System.Windows.Forms.TextBox()
        Me.Question13 = New System.Windows.Forms.TextBox()
        Me.Question14 = New System.Windows.Forms.TextBox()
        Me.Question15 = New System.Windows.Forms.TextBox()
        Me.Question16 = New System.Windows.Forms.TextBox()
        Me.Question17 = New System.Windows.Forms.TextBox()
        Me.Question3 = New System.Windows.Forms.TextBox()
        Me.Question4 = New System.Windows.Forms.TextBox()
        Me.Question5 = New System.Windows.Forms.TextBox()
        Me.Question6 = New System.Windows.Forms.TextBox()
        Me.Question7 = New System.Windows.Forms.TextBox()
        Me.Question8 = New System.Windows.Forms.TextBox()
        Me.Question9 = New System.Windows.Forms.TextBox()
        Me.Question10 = New System.Windows.Forms.TextBox()
        Me.Question11 = New System.Windows.Forms.TextBox()
        Me.Question12 = New System.Windows.Forms.TextBox()
        Me.Answer2 = New System.Windows.Forms.TextBox()
        Me.Answer1 = New System.Windows.Forms.TextBox()
        Me.Question1 = New System.Windows.Forms.TextBox()
        Me.Question2 = New System.Windows.Forms.TextBox()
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
        Me.Question30 = New System.Windows.Forms.TextBox()
        Me.Question31 = New System.Windows.Forms.TextBox()
        Me.Question32 = New System.Windows.Forms.TextBox()
        Me.Question33 = New System.Windows.Forms.TextBox()
        Me.Question34 = New System.Windows.Forms.TextBox()
        Me.Question35 = New System.Windows.Forms.TextBox()
        Me.Question36 = New System.Windows.Forms.TextBox()
        Me.Question37 = New System.Windows.Forms.TextBox()
        Me.Question38 = New System.Windows.Forms.TextBox()
        Me.Question39 = New System.Windows.Forms.TextBox()
        Me.Question28 = New System.Windows.Forms.TextBox()
        Me.Question29 = New System.Windows.Forms.TextBox()
        Me.Answer45 = New System.Windows.Forms.TextBox()
        Me.Answer46 = New System.Windows.Forms.TextBox()
        Me.Answer30 = New System.Windows.Forms.TextBox()
        Me.Answer31 = New System.Windows.Forms.TextBox()
        Me.Answer32 = New System.Windows.Forms.TextBox()
        Me.Answer33 = New System.Windows.Forms.TextBox()
        Me.Answer34 = New System.Windows.Forms.TextBox()
        Me.Answer35 = New System.Windows.Forms.TextBox()
        Me.Answer44 = New System.Windows.Forms.TextBox()
        Me.Answer37 = New System.Windows.Forms.TextBox()
        Me.Answer41 = New System.Windows.Forms.TextBox()
        Me.Answer42 = New System.Windows.Forms.TextBox()
        Me.Answer43 = New System.Windows.Forms.TextBox()
        Me.Answer40 = New System.Windows.Forms.TextBox()
        Me.Answer38 = New System.Windows.Forms.TextBox()
        Me.Answer39 = New System.Windows.Forms.TextBox()
        Me.Answer36 = New System.Windows.Forms.TextBox()
        Me.Answer29 = New System.Windows.Forms.TextBox()
        Me.Answer28 = New System.Windows.Forms.TextBox()
        Me.Answer51 = New System.Windows.Forms.TextBox()
        Me.Answer52 = New System.Windows.Forms.TextBox()
        Me.Answer47 = New System.Windows.Forms.TextBox()
        Me.Answer48 = New System.Windows.Forms.TextBox()
        Me.Answer49 = New System.Windows.Forms.TextBox()
        Me.Answer50 = New System.Windows.Forms.TextBox()
        Me.Question50 = New System.Windows.Forms.TextBox()
        Me.Question51 = New System.Windows.Forms.TextBox()
        Me.Question52 = New System.Windows.Forms.TextBox()
        Me.AdminUpdateQuestions = New System.Windows.Forms.Button()
        Me.TimeAllowed = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Question22
        '
        Me.Question22.Location = New System.Drawing.Point(12, 1252)
        Me.Question22.Name = "Question22"
        Me.Question22.Size = New System.Drawing.Size(313, 20)
        Me.Question22.TabIndex = 96
        '
        'Question21
        '
        Me.Question21.Location = New System.Drawing.Point(12, 1226)
        Me.Question21.Name = "Question21"
        Me.Question21.Size = New System.Drawing.Size(313, 20)
        Me.Question21.TabIndex = 95
        '
        'Question20
        '
        Me.Question20.Location = New System.Drawing.Point(12, 1200)
        Me.Question20.Name = "Question20"
        Me.Question20.Size = New System.Drawing.Size(313, 20)
        Me.Question20.TabIndex = 94
        '
        'Question19
        '
        Me.Question19.Location = New System.Drawing.Point(12, 1174)
        Me.Question19.Name = "Question19"
        Me.Question19.Size = New System.Drawing.Size(313, 20)
        Me.Question19.TabIndex = 93
        '
        'Question18
        '
        Me.Question18.Location = New System.Drawing.Point(12, 1148)
        Me.Question18.Name = "Question18"
        Me.Question18.Size = New System.Drawing.Size(313, 20)
        Me.Question18.TabIndex = 92
        '
        'Answer3
        '
        Me.Answer3.Location = New System.Drawing.Point(389, 758)
        Me.Answer3.Name = "Answer3"
        Me.Answer3.Size = New System.Drawing.Size(393, 20)
        Me.Answer3.TabIndex = 91
        '
        'Answer4
        '
        Me.Answer4.Location = New System.Drawing.Point(389, 784)
        Me.Answer4.Name = "Answer4"
        Me.Answer4.Size = New System.Drawing.Size(393, 20)
        Me.Answer4.TabIndex = 90
        '
        'Answer5
        '
        Me.Answer5.Location = New System.Drawing.Point(389, 810)
        Me.Answer5.Name = "Answer5"
        Me.Answer5.Size = New System.Drawing.Size(393, 20)
        Me.Answer5.TabIndex = 89
        '
        'Answer6
        '
        Me.Answer6.Location = New System.Drawing.Point(389, 836)
        Me.Answer6.Name = "Answer6"
        Me.Answer6.Size = New System.Drawing.Size(393, 20)
        Me.Answer6.TabIndex = 88
        '
        'Question13
        '
        Me.Question13.Location = New System.Drawing.Point(12, 1018)
        Me.Question13.Name = "Question13"
        Me.Question13.Size = New System.Drawing.Size(313, 20)
        Me.Question13.TabIndex = 76
        '
        'Question14
        '
        Me.Question14.Location = New System.Drawing.Point(12, 1044)
        Me.Question14.Name = "Question14"
        Me.Question14.Size = New System.Drawing.Size(313, 20)
        Me.Question14.TabIndex = 75
        '
        'Question15
        '
        Me.Question15.Location = New System.Drawing.Point(12, 1070)
        Me.Question15.Name = "Question15"
        Me.Question15.Size = New System.Drawing.Size(313, 20)
        Me.Question15.TabIndex = 74
        '
        'Question16
        '
        Me.Question16.Location = New System.Drawing.Point(12, 1096)
        Me.Question16.Name = "Question16"
        Me.Question16.Size = New System.Drawing.Size(313, 20)
        Me.Question16.TabIndex = 73
        '
        'Question17
        '
        Me.Question17.Location = New System.Drawing.Point(12, 1122)
        Me.Question17.Name = "Question17"
        Me.Question17.Size = New System.Drawing.Size(313, 20)
        Me.Question17.TabIndex = 72
        '
        'Question3
        '
        Me.Question3.Location = New System.Drawing.Point(12, 758)
        Me.Question3.Name = "Question3"
        Me.Question3.Size = New System.Drawing.Size(313, 20)
        Me.Question3.TabIndex = 71
        '
        'Question4
        '
        Me.Question4.Location = New System.Drawing.Point(12, 784)
        Me.Question4.Name = "Question4"
        Me.Question4.Size = New System.Drawing.Size(313, 20)
        Me.Question4.TabIndex = 70
        '
        'Question5
        '
        Me.Question5.Location = New System.Drawing.Point(12, 810)
        Me.Question5.Name = "Question5"
        Me.Question5.Size = New System.Drawing.Size(313, 20)
        Me.Question5.TabIndex = 69
        '
        'Question6
        '
        Me.Question6.Location = New System.Drawing.Point(12, 836)
        Me.Question6.Name = "Question6"
        Me.Question6.Size = New System.Drawing.Size(313, 20)
        Me.Question6.TabIndex = 68
        '
        'Question7
        '
        Me.Question7.Location = New System.Drawing.Point(12, 862)
        Me.Question7.Name = "Question7"
        Me.Question7.Size = New System.Drawing.Size(313, 20)
        Me.Question7.TabIndex = 67
        '
        'Question8
        '
        Me.Question8.Location = New System.Drawing.Point(12, 888)
        Me.Question8.Name = "Question8"
        Me.Question8.Size = New System.Drawing.Size(313, 20)
        Me.Question8.TabIndex = 66
        '
        'Question9
        '
        Me.Question9.Location = New System.Drawing.Point(12, 914)
        Me.Question9.Name = "Question9"
        Me.Question9.Size = New System.Drawing.Size(313, 20)
        Me.Question9.TabIndex = 65
        '
        'Question10
        '
        Me.Question10.Location = New System.Drawing.Point(12, 940)
        Me.Question10.Name = "Question10"
        Me.Question10.Size = New System.Drawing.Size(313, 20)
        Me.Question10.TabIndex = 64
        '
        'Question11
        '
        Me.Question11.Location = New System.Drawing.Point(12, 966)
        Me.Question11.Name = "Question11"
        Me.Question11.Size = New System.Drawing.Size(313, 20)
        Me.Question11.TabIndex = 63
        '
        'Question12
        '
        Me.Question12.Location = New System.Drawing.Point(12, 992)
        Me.Question12.Name = "Question12"
        Me.Question12.Size = New System.Drawing.Size(313, 20)
        Me.Question12.TabIndex = 62
        '
        'Answer2
        '
        Me.Answer2.Location = New System.Drawing.Point(389, 732)
        Me.Answer2.Name = "Answer2"
        Me.Answer2.Size = New System.Drawing.Size(393, 20)
        Me.Answer2.TabIndex = 61
        '
        'Answer1
        '
        Me.Answer1.Location = New System.Drawing.Point(389, 706)
        Me.Answer1.Name = "Answer1"
        Me.Answer1.Size = New System.Drawing.Size(393, 20)
        Me.Answer1.TabIndex = 60
        '
        'Question1
        '
        Me.Question1.Location = New System.Drawing.Point(12, 706)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(313, 20)
        Me.Question1.TabIndex = 59
        '
        'Question2
        '
        Me.Question2.Location = New System.Drawing.Point(12, 732)
        Me.Question2.Name = "Question2"
        Me.Question2.Size = New System.Drawing.Size(313, 20)
        Me.Question2.TabIndex = 58
        '
        'Question49
        '
        Me.Question49.Location = New System.Drawing.Point(12, 602)
        Me.Question49.Name = "Question49"
        Me.Question49.Size = New System.Drawing.Size(313, 20)
        Me.Question49.TabIndex = 123
        '
        'Question48
        '
        Me.Question48.Location = New System.Drawing.Point(12, 576)
        Me.Question48.Name = "Question48"
        Me.Question48.Size = New System.Drawing.Size(313, 20)
        Me.Question48.TabIndex = 122
        '
        'Question47
        '
        Me.Question47.Location = New System.Drawing.Point(12, 550)
        Me.Question47.Name = "Question47"
        Me.Question47.Size = New System.Drawing.Size(313, 20)
        Me.Question47.TabIndex = 121
        '
        'Question46
        '
        Me.Question46.Location = New System.Drawing.Point(12, 524)
        Me.Question46.Name = "Question46"
        Me.Question46.Size = New System.Drawing.Size(313, 20)
        Me.Question46.TabIndex = 120
        '
        'Question45
        '
        Me.Question45.Location = New System.Drawing.Point(12, 498)
        Me.Question45.Name = "Question45"
        Me.Question45.Size = New System.Drawing.Size(313, 20)
        Me.Question45.TabIndex = 119
        '
        'Question40
        '
        Me.Question40.Location = New System.Drawing.Point(12, 368)
        Me.Question40.Name = "Question40"
        Me.Question40.Size = New System.Drawing.Size(313, 20)
        Me.Question40.TabIndex = 118
        '
        'Question41
        '
        Me.Question41.Location = New System.Drawing.Point(12, 394)
        Me.Question41.Name = "Question41"
        Me.Question41.Size = New System.Drawing.Size(313, 20)
        Me.Question41.TabIndex = 117
        '
        'Question42
        '
        Me.Question42.Location = New System.Drawing.Point(12, 420)
        Me.Question42.Name = "Question42"
        Me.Question42.Size = New System.Drawing.Size(313, 20)
        Me.Question42.TabIndex = 116
        '
        'Question43
        '
        Me.Question43.Location = New System.Drawing.Point(12, 446)
        Me.Question43.Name = "Question43"
        Me.Question43.Size = New System.Drawing.Size(313, 20)
        Me.Question43.TabIndex = 115
        '
        'Question44
        '
        Me.Question44.Location = New System.Drawing.Point(12, 472)
        Me.Question44.Name = "Question44"
        Me.Question44.Size = New System.Drawing.Size(313, 20)
        Me.Question44.TabIndex = 114
        '
        'Question30
        '
        Me.Question30.Location = New System.Drawing.Point(12, 108)
        Me.Question30.Name = "Question30"
        Me.Question30.Size = New System.Drawing.Size(313, 20)
        Me.Question30.TabIndex = 113
        '
        'Question31
        '
        Me.Question31.Location = New System.Drawing.Point(12, 134)
        Me.Question31.Name = "Question31"
        Me.Question31.Size = New System.Drawing.Size(313, 20)
        Me.Question31.TabIndex = 112
        '
        'Question32
        '
        Me.Question32.Location = New System.Drawing.Point(12, 160)
        Me.Question32.Name = "Question32"
        Me.Question32.Size = New System.Drawing.Size(313, 20)
        Me.Question32.TabIndex = 111
        '
        'Question33
        '
        Me.Question33.Location = New System.Drawing.Point(12, 186)
        Me.Question33.Name = "Question33"
        Me.Question33.Size = New System.Drawing.Size(313, 20)
        Me.Question33.TabIndex = 110
        '
        'Question34
        '
        Me.Question34.Location = New System.Drawing.Point(12, 212)
        Me.Question34.Name = "Question34"
        Me.Question34.Size = New System.Drawing.Size(313, 20)
        Me.Question34.TabIndex = 109
        '
        'Question35
        '
        Me.Question35.Location = New System.Drawing.Point(12, 238)
        Me.Question35.Name = "Question35"
        Me.Question35.Size = New System.Drawing.Size(313, 20)
        Me.Question35.TabIndex = 108
        '
        'Question36
        '
        Me.Question36.Location = New System.Drawing.Point(12, 264)
        Me.Question36.Name = "Question36"
        Me.Question36.Size = New System.Drawing.Size(313, 20)
        Me.Question36.TabIndex = 107
        '
        'Question37
        '
        Me.Question37.Location = New System.Drawing.Point(12, 290)
        Me.Question37.Name = "Question37"
        Me.Question37.Size = New System.Drawing.Size(313, 20)
        Me.Question37.TabIndex = 106
        '
        'Question38
        '
        Me.Question38.Location = New System.Drawing.Point(12, 316)
        Me.Question38.Name = "Question38"
        Me.Question38.Size = New System.Drawing.Size(313, 20)
        Me.Question38.TabIndex = 105
        '
        'Question39
        '
        Me.Question39.Location = New System.Drawing.Point(12, 342)
        Me.Question39.Name = "Question39"
        Me.Question39.Size = New System.Drawing.Size(313, 20)
        Me.Question39.TabIndex = 104
        '
        'Question28
        '
        Me.Question28.Location = New System.Drawing.Point(12, 56)
        Me.Question28.Name = "Question28"
        Me.Question28.Size = New System.Drawing.Size(313, 20)
        Me.Question28.TabIndex = 103
        '
        'Question29
        '
        Me.Question29.Location = New System.Drawing.Point(12, 82)
        Me.Question29.Name = "Question29"
        Me.Question29.Size = New System.Drawing.Size(313, 20)
        Me.Question29.TabIndex = 102
        '
        'Answer45
        '
        Me.Answer45.Location = New System.Drawing.Point(389, 498)
        Me.Answer45.Name = "Answer45"
        Me.Answer45.Size = New System.Drawing.Size(393, 20)
        Me.Answer45.TabIndex = 142
        '
        'Answer46
        '
        Me.Answer46.Location = New System.Drawing.Point(389, 524)
        Me.Answer46.Name = "Answer46"
        Me.Answer46.Size = New System.Drawing.Size(393, 20)
        Me.Answer46.TabIndex = 141
        '
        'Answer30
        '
        Me.Answer30.Location = New System.Drawing.Point(389, 108)
        Me.Answer30.Name = "Answer30"
        Me.Answer30.Size = New System.Drawing.Size(393, 20)
        Me.Answer30.TabIndex = 140
        '
        'Answer31
        '
        Me.Answer31.Location = New System.Drawing.Point(389, 134)
        Me.Answer31.Name = "Answer31"
        Me.Answer31.Size = New System.Drawing.Size(393, 20)
        Me.Answer31.TabIndex = 139
        '
        'Answer32
        '
        Me.Answer32.Location = New System.Drawing.Point(389, 160)
        Me.Answer32.Name = "Answer32"
        Me.Answer32.Size = New System.Drawing.Size(393, 20)
        Me.Answer32.TabIndex = 138
        '
        'Answer33
        '
        Me.Answer33.Location = New System.Drawing.Point(389, 186)
        Me.Answer33.Name = "Answer33"
        Me.Answer33.Size = New System.Drawing.Size(393, 20)
        Me.Answer33.TabIndex = 137
        '
        'Answer34
        '
        Me.Answer34.Location = New System.Drawing.Point(389, 212)
        Me.Answer34.Name = "Answer34"
        Me.Answer34.Size = New System.Drawing.Size(393, 20)
        Me.Answer34.TabIndex = 136
        '
        'Answer35
        '
        Me.Answer35.Location = New System.Drawing.Point(389, 238)
        Me.Answer35.Name = "Answer35"
        Me.Answer35.Size = New System.Drawing.Size(393, 20)
        Me.Answer35.TabIndex = 135
        '
        'Answer44
        '
        Me.Answer44.Location = New System.Drawing.Point(389, 472)
        Me.Answer44.Name = "Answer44"
        Me.Answer44.Size = New System.Drawing.Size(393, 20)
        Me.Answer44.TabIndex = 134
        '
        'Answer37
        '
        Me.Answer37.Location = New System.Drawing.Point(389, 290)
        Me.Answer37.Name = "Answer37"
        Me.Answer37.Size = New System.Drawing.Size(393, 20)
        Me.Answer37.TabIndex = 133
        '
        'Answer41
        '
        Me.Answer41.Location = New System.Drawing.Point(389, 394)
        Me.Answer41.Name = "Answer41"
        Me.Answer41.Size = New System.Drawing.Size(393, 20)
        Me.Answer41.TabIndex = 132
        '
        'Answer42
        '
        Me.Answer42.Location = New System.Drawing.Point(389, 420)
        Me.Answer42.Name = "Answer42"
        Me.Answer42.Size = New System.Drawing.Size(393, 20)
        Me.Answer42.TabIndex = 131
        '
        'Answer43
        '
        Me.Answer43.Location = New System.Drawing.Point(389, 446)
        Me.Answer43.Name = "Answer43"
        Me.Answer43.Size = New System.Drawing.Size(393, 20)
        Me.Answer43.TabIndex = 130
        '
        'Answer40
        '
        Me.Answer40.Location = New System.Drawing.Point(389, 368)
        Me.Answer40.Name = "Answer40"
        Me.Answer40.Size = New System.Drawing.Size(393, 20)
        Me.Answer40.TabIndex = 129
        '
        'Answer38
        '
        Me.Answer38.Location = New System.Drawing.Point(389, 316)
        Me.Answer38.Name = "Answer38"
        Me.Answer38.Size = New System.Drawing.Size(393, 20)
        Me.Answer38.TabIndex = 128
        '
        'Answer39
        '
        Me.Answer39.Location = New System.Drawing.Point(389, 342)
        Me.Answer39.Name = "Answer39"
        Me.Answer39.Size = New System.Drawing.Size(393, 20)
        Me.Answer39.TabIndex = 127
        '
        'Answer36
        '
        Me.Answer36.Location = New System.Drawing.Point(389, 264)
        Me.Answer36.Name = "Answer36"
        Me.Answer36.Size = New System.Drawing.Size(393, 20)
        Me.Answer36.TabIndex = 126
        '
        'Answer29
        '
        Me.Answer29.Location = New System.Drawing.Point(389, 82)
        Me.Answer29.Name = "Answer29"
        Me.Answer29.Size = New System.Drawing.Size(393, 20)
        Me.Answer29.TabIndex = 125
        '
        'Answer28
        '
        Me.Answer28.Location = New System.Drawing.Point(389, 56)
        Me.Answer28.Name = "Answer28"
        Me.Answer28.Size = New System.Drawing.Size(393, 20)
        Me.Answer28.TabIndex = 124
        '
        'Answer51
        '
        Me.Answer51.Location = New System.Drawing.Point(389, 654)
        Me.Answer51.Name = "Answer51"
        Me.Answer51.Size = New System.Drawing.Size(393, 20)
        Me.Answer51.TabIndex = 148
        '
        'Answer52
        '
        Me.Answer52.Location = New System.Drawing.Point(389, 680)
        Me.Answer52.Name = "Answer52"
        Me.Answer52.Size = New System.Drawing.Size(393, 20)
        Me.Answer52.TabIndex = 147
        '
        'Answer47
        '
        Me.Answer47.Location = New System.Drawing.Point(389, 550)
        Me.Answer47.Name = "Answer47"
        Me.Answer47.Size = New System.Drawing.Size(393, 20)
        Me.Answer47.TabIndex = 146
        '
        'Answer48
        '
        Me.Answer48.Location = New System.Drawing.Point(389, 576)
        Me.Answer48.Name = "Answer48"
        Me.Answer48.Size = New System.Drawing.Size(393, 20)
        Me.Answer48.TabIndex = 145
        '
        'Answer49
        '
        Me.Answer49.Location = New System.Drawing.Point(389, 602)
        Me.Answer49.Name = "Answer49"
        Me.Answer49.Size = New System.Drawing.Size(393, 20)
        Me.Answer49.TabIndex = 144
        '
        'Answer50
        '
        Me.Answer50.Location = New System.Drawing.Point(389, 628)
        Me.Answer50.Name = "Answer50"
        Me.Answer50.Size = New System.Drawing.Size(393, 20)
        Me.Answer50.TabIndex = 143
        '
        'Question50
        '
        Me.Question50.Location = New System.Drawing.Point(12, 628)
        Me.Question50.Name = "Question50"
        Me.Question50.Size = New System.Drawing.Size(313, 20)
        Me.Question50.TabIndex = 149
        '
        'Question51
        '
        Me.Question51.Location = New System.Drawing.Point(12, 654)
        Me.Question51.Name = "Question51"
        Me.Question51.Size = New System.Drawing.Size(313, 20)
        Me.Question51.TabIndex = 150
        '
        'Question52
        '
        Me.Question52.Location = New System.Drawing.Point(12, 680)
        Me.Question52.Name = "Question52"
        Me.Question52.Size = New System.Drawing.Size(313, 20)
        Me.Question52.TabIndex = 151
        '
        'AdminUpdateQuestions
        '
        Me.AdminUpdateQuestions.Location = New System.Drawing.Point(81, 12)
        Me.AdminUpdateQuestions.Name = "AdminUpdateQuestions"
        Me.AdminUpdateQuestions.Size = New System.Drawing.Size(163, 23)
        Me.AdminUpdateQuestions.TabIndex = 152
        Me.AdminUpdateQuestions.Text = "Admin Update Questions"
        Me.AdminUpdateQuestions.UseVisualStyleBackColor = True
        '
        'TimeAllowed
        '
        Me.TimeAllowed.Location = New System.Drawing.Point(836, 12)
        Me.TimeAllowed.Name = "TimeAllowed"
        Me.TimeAllowed.Size = New System.Drawing.Size(100, 20)
        Me.TimeAllowed.TabIndex = 153
        '
        'QuizConnections1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1193, 350)
        Me.Controls.Add(Me.TimeAllowed)
        Me.Controls.Add(Me.AdminUpdateQuestions)
        Me.Controls.Add(Me.Question52)
        Me.Controls.Add(Me.Question51)
        Me.Controls.Add(Me.Question50)
        Me.Controls.Add(Me.Answer51)
        Me.Controls.Add(Me.Answer52)
        Me.Controls.Add(Me.Answer47)
        Me.Controls.Add(Me.Answer48)
        Me.Controls.Add(Me.Answer49)
        Me.Controls.Add(Me.Answer50)
        Me.Controls.Add(Me.Answer45)
        Me.Controls.Add(Me.Answer46)
        Me.Controls.Add(Me.Answer30)
        Me.Controls.Add(Me.Answer31)
        Me.Controls.Add(Me.Answer32)
        Me.Controls.Add(Me.Answer33)
        Me.Controls.Add(Me.Answer34)
        Me.Controls.Add(Me.Answer35)
        Me.Controls.Add(Me.Answer44)
        Me.Controls.Add(Me.Answer37)
        Me.Controls.Add(Me.Answer41)
        Me.Controls.Add(Me.Answer42)
        Me.Controls.Add(Me.Answer43)
        Me.Controls.Add(Me.Answer40)
        Me.Controls.Add(Me.Answer38)
        Me.Controls.Add(Me.Answer39)
        Me.Controls.Add(Me.Answer36)
        Me.Controls.Add(Me.Answer29)
        Me.Controls.Add(Me.Answer28)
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
        Me.Controls.Add(Me.Question30)
        Me.Controls.Add(Me.Question31)
        Me.Controls.Add(Me.Question32)
        Me.Controls.Add(Me.Question33)
        Me.Controls.Add(Me.Question34)
        Me.Controls.Add(Me.Question35)
        Me.Controls.Add(Me.Question36)
        Me.Controls.Add(Me.Question37)
        Me.Controls.Add(Me.Question38)
        Me.Controls.Add(Me.Question39)
        Me.Controls.Add(Me.Question28)
        Me.Controls.Add(Me.Question29)
        Me.Controls.Add(Me.Question22)
        Me.Controls.Add(Me.Question21)
        Me.Controls.Add(Me.Question20)
        Me.Controls.Add(Me.Question19)
        Me.Controls.Add(Me.Question18)
        Me.Controls.Add(Me.Answer3)
        Me.Controls.Add(Me.Answer4)
        Me.Controls.Add(Me.Answer5)
        Me.Controls.Add(Me.Answer6)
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
        Me.Controls.Add(Me.Answer2)
        Me.Controls.Add(Me.Answer1)
        Me.Controls.Add(Me.Question1)
        Me.Controls.Add(Me.Question2)
        Me.Name = "QuizConnections1"
        Me.Text = "Admin Write Your Questions Here"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Question22 As System.Windows.Forms.TextBox
    Friend WithEvents Question21 As System.Windows.Forms.TextBox
    Friend WithEvents Question20 As System.Windows.Forms.TextBox
    Friend WithEvents Question19 As System.Windows.Forms.TextBox
    Friend WithEvents Question18 As System.Windows.Forms.TextBox
    Friend WithEvents Answer3 As System.Windows.Forms.TextBox
    Friend WithEvents Answer4 As System.Windows.Forms.TextBox
    Friend WithEvents Answer5 As System.Windows.Forms.TextBox
    Friend WithEvents Answer6 As System.Windows.Forms.TextBox
    Friend WithEvents Question13 As System.Windows.Forms.TextBox
    Friend WithEvents Question14 As System.Windows.Forms.TextBox
    Friend WithEvents Question15 As System.Windows.Forms.TextBox
    Friend WithEvents Question16 As System.Windows.Forms.TextBox
    Friend WithEvents Question17 As System.Windows.Forms.TextBox
    Friend WithEvents Question3 As System.Windows.Forms.TextBox
    Friend WithEvents Question4 As System.Windows.Forms.TextBox
    Friend WithEvents Question5 As System.Windows.Forms.TextBox
    Friend WithEvents Question6 As System.Windows.Forms.TextBox
    Friend WithEvents Question7 As System.Windows.Forms.TextBox
    Friend WithEvents Question8 As System.Windows.Forms.TextBox
    Friend WithEvents Question9 As System.Windows.Forms.TextBox
    Friend WithEvents Question10 As System.Windows.Forms.TextBox
    Friend WithEvents Question11 As System.Windows.Forms.TextBox
    Friend WithEvents Question12 As System.Windows.Forms.TextBox
    Friend WithEvents Answer2 As System.Windows.Forms.TextBox
    Friend WithEvents Answer1 As System.Windows.Forms.TextBox
    Friend WithEvents Question1 As System.Windows.Forms.TextBox
    Friend WithEvents Question2 As System.Windows.Forms.TextBox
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
    Friend WithEvents Question30 As System.Windows.Forms.TextBox
    Friend WithEvents Question31 As System.Windows.Forms.TextBox
    Friend WithEvents Question32 As System.Windows.Forms.TextBox
    Friend WithEvents Question33 As System.Windows.Forms.TextBox
    Friend WithEvents Question34 As System.Windows.Forms.TextBox
    Friend WithEvents Question35 As System.Windows.Forms.TextBox
    Friend WithEvents Question36 As System.Windows.Forms.TextBox
    Friend WithEvents Question37 As System.Windows.Forms.TextBox
    Friend WithEvents Question38 As System.Windows.Forms.TextBox
    Friend WithEvents Question39 As System.Windows.Forms.TextBox
    Friend WithEvents Question28 As System.Windows.Forms.TextBox
    Friend WithEvents Question29 As System.Windows.Forms.TextBox
    Friend WithEvents Answer45 As System.Windows.Forms.TextBox
    Friend WithEvents Answer46 As System.Windows.Forms.TextBox
    Friend WithEvents Answer30 As System.Windows.Forms.TextBox
    Friend WithEvents Answer31 As System.Windows.Forms.TextBox
    Friend WithEvents Answer32 As System.Windows.Forms.TextBox
    Friend WithEvents Answer33 As System.Windows.Forms.TextBox
    Friend WithEvents Answer34 As System.Windows.Forms.TextBox
    Friend WithEvents Answer35 As System.Windows.Forms.TextBox
    Friend WithEvents Answer44 As System.Windows.Forms.TextBox
    Friend WithEvents Answer37 As System.Windows.Forms.TextBox
    Friend WithEvents Answer41 As System.Windows.Forms.TextBox
    Friend WithEvents Answer42 As System.Windows.Forms.TextBox
    Friend WithEvents Answer43 As System.Windows.Forms.TextBox
    Friend WithEvents Answer40 As System.Windows.Forms.TextBox
    Friend WithEvents Answer38 As System.Windows.Forms.TextBox
    Friend WithEvents Answer39 As System.Windows.Forms.TextBox
    Friend WithEvents Answer36 As System.Windows.Forms.TextBox
    Friend WithEvents Answer29 As System.Windows.Forms.TextBox
    Friend WithEvents Answer28 As System.Windows.Forms.TextBox
    Friend WithEvents Answer51 As System.Windows.Forms.TextBox
    Friend WithEvents Answer52 As System.Windows.Forms.TextBox
    Friend WithEvents Answer47 As System.Windows.Forms.TextBox
    Friend WithEvents Answer48 As System.Windows.Forms.TextBox
    Friend WithEvents Answer49 As System.Windows.Forms.TextBox
    Friend WithEvents Answer50 As System.Windows.Forms.TextBox
    Friend WithEvents Question50 As System.Windows.Forms.TextBox
    Friend WithEvents Question51 As System.Windows.Forms.TextBox
    Friend WithEvents Question52 As System.Windows.Forms.TextBox
    Friend WithEvents AdminUpdateQuestions As System.Windows.Forms.Button
    Friend WithEvents TimeAllowed As System.Windows.Forms.TextBox
End Class
