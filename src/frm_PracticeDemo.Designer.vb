Partial Class frm_PracticeDemo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_QuesNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_QuesTot = New System.Windows.Forms.Label()
        Me.btn_SearchQues = New System.Windows.Forms.Button()
        Me.btn_PreviousQues = New System.Windows.Forms.Button()
        Me.btn_NextQues = New System.Windows.Forms.Button()
        Me.btn_SubmitQues = New System.Windows.Forms.Button()
        Me.CheckBox_Ans = New System.Windows.Forms.CheckBox()
        Me.txt_QuesAns = New System.Windows.Forms.TextBox()
        Me.txt_QuesNameEng = New System.Windows.Forms.TextBox()
        Me.txt_QuesNameMar = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_OptA = New System.Windows.Forms.RadioButton()
        Me.lbl_A = New System.Windows.Forms.Label()
        Me.txt_OptAEng = New System.Windows.Forms.TextBox()
        Me.txt_OptAMar = New System.Windows.Forms.TextBox()
        Me.btn_OptB = New System.Windows.Forms.RadioButton()
        Me.lbl_B = New System.Windows.Forms.Label()
        Me.txt_OptBEng = New System.Windows.Forms.TextBox()
        Me.txt_OptBMar = New System.Windows.Forms.TextBox()
        Me.btn_OptC = New System.Windows.Forms.RadioButton()
        Me.lbl_C = New System.Windows.Forms.Label()
        Me.txt_OptCEng = New System.Windows.Forms.TextBox()
        Me.txt_OptCMar = New System.Windows.Forms.TextBox()
        Me.btn_OptD = New System.Windows.Forms.RadioButton()
        Me.lbl_D = New System.Windows.Forms.Label()
        Me.txt_OptDEng = New System.Windows.Forms.TextBox()
        Me.txt_OptDMar = New System.Windows.Forms.TextBox()
        Me.img_QuesImg = New System.Windows.Forms.PictureBox()
        Me.txt_ChoiceAns = New System.Windows.Forms.TextBox()
        Me.txt_QuesImg = New System.Windows.Forms.TextBox()
        Me.List_QSN = New System.Windows.Forms.ListBox()
        Me.List_Ques = New System.Windows.Forms.ListBox()
        Me.List_Ques_Mar = New System.Windows.Forms.ListBox()
        Me.List_OptA = New System.Windows.Forms.ListBox()
        Me.List_OptA_Mar = New System.Windows.Forms.ListBox()
        Me.List_OptB = New System.Windows.Forms.ListBox()
        Me.List_OptB_Mar = New System.Windows.Forms.ListBox()
        Me.List_OptC = New System.Windows.Forms.ListBox()
        Me.List_OptC_Mar = New System.Windows.Forms.ListBox()
        Me.List_OptD = New System.Windows.Forms.ListBox()
        Me.List_OptD_Mar = New System.Windows.Forms.ListBox()
        Me.List_QuesImg = New System.Windows.Forms.ListBox()
        Me.List_Ans = New System.Windows.Forms.ListBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.img_QuesImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Question No."
        '
        'txt_QuesNo
        '
        Me.txt_QuesNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesNo.Location = New System.Drawing.Point(115, 14)
        Me.txt_QuesNo.Name = "txt_QuesNo"
        Me.txt_QuesNo.Size = New System.Drawing.Size(50, 22)
        Me.txt_QuesNo.TabIndex = 1
        Me.txt_QuesNo.Text = "1"
        Me.txt_QuesNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(172, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "of"
        '
        'txt_QuesTot
        '
        Me.txt_QuesTot.AutoSize = True
        Me.txt_QuesTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesTot.Location = New System.Drawing.Point(195, 17)
        Me.txt_QuesTot.Name = "txt_QuesTot"
        Me.txt_QuesTot.Size = New System.Drawing.Size(15, 16)
        Me.txt_QuesTot.TabIndex = 3
        Me.txt_QuesTot.Text = "0"
        '
        'btn_SearchQues
        '
        Me.btn_SearchQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SearchQues.Location = New System.Drawing.Point(240, 10)
        Me.btn_SearchQues.Name = "btn_SearchQues"
        Me.btn_SearchQues.Size = New System.Drawing.Size(90, 30)
        Me.btn_SearchQues.TabIndex = 4
        Me.btn_SearchQues.Text = "&Search"
        Me.btn_SearchQues.UseVisualStyleBackColor = True
        '
        'btn_PreviousQues
        '
        Me.btn_PreviousQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PreviousQues.Location = New System.Drawing.Point(340, 10)
        Me.btn_PreviousQues.Name = "btn_PreviousQues"
        Me.btn_PreviousQues.Size = New System.Drawing.Size(90, 30)
        Me.btn_PreviousQues.TabIndex = 5
        Me.btn_PreviousQues.Text = "&Previous"
        Me.btn_PreviousQues.UseVisualStyleBackColor = True
        '
        'btn_NextQues
        '
        Me.btn_NextQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_NextQues.Location = New System.Drawing.Point(440, 10)
        Me.btn_NextQues.Name = "btn_NextQues"
        Me.btn_NextQues.Size = New System.Drawing.Size(90, 30)
        Me.btn_NextQues.TabIndex = 6
        Me.btn_NextQues.Text = "&Next"
        Me.btn_NextQues.UseVisualStyleBackColor = True
        '
        'btn_SubmitQues
        '
        Me.btn_SubmitQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SubmitQues.Location = New System.Drawing.Point(540, 10)
        Me.btn_SubmitQues.Name = "btn_SubmitQues"
        Me.btn_SubmitQues.Size = New System.Drawing.Size(90, 30)
        Me.btn_SubmitQues.TabIndex = 7
        Me.btn_SubmitQues.Text = "Su&bmit"
        Me.btn_SubmitQues.UseVisualStyleBackColor = True
        '
        'CheckBox_Ans
        '
        Me.CheckBox_Ans.AutoSize = True
        Me.CheckBox_Ans.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Ans.Location = New System.Drawing.Point(650, 15)
        Me.CheckBox_Ans.Name = "CheckBox_Ans"
        Me.CheckBox_Ans.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox_Ans.TabIndex = 8
        Me.CheckBox_Ans.Text = "Show Answer"
        Me.CheckBox_Ans.UseVisualStyleBackColor = True
        '
        'txt_QuesAns
        '
        Me.txt_QuesAns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesAns.Location = New System.Drawing.Point(765, 14)
        Me.txt_QuesAns.Name = "txt_QuesAns"
        Me.txt_QuesAns.ReadOnly = True
        Me.txt_QuesAns.Size = New System.Drawing.Size(50, 22)
        Me.txt_QuesAns.TabIndex = 9
        Me.txt_QuesAns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_QuesAns.Visible = False
        '
        'txt_QuesNameEng
        '
        Me.txt_QuesNameEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesNameEng.Location = New System.Drawing.Point(20, 50)
        Me.txt_QuesNameEng.Multiline = True
        Me.txt_QuesNameEng.Name = "txt_QuesNameEng"
        Me.txt_QuesNameEng.ReadOnly = True
        Me.txt_QuesNameEng.Size = New System.Drawing.Size(470, 90)
        Me.txt_QuesNameEng.TabIndex = 10
        '
        'txt_QuesNameMar
        '
        Me.txt_QuesNameMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesNameMar.Location = New System.Drawing.Point(510, 50)
        Me.txt_QuesNameMar.Multiline = True
        Me.txt_QuesNameMar.Name = "txt_QuesNameMar"
        Me.txt_QuesNameMar.ReadOnly = True
        Me.txt_QuesNameMar.Size = New System.Drawing.Size(470, 90)
        Me.txt_QuesNameMar.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_OptD)
        Me.GroupBox1.Controls.Add(Me.btn_OptC)
        Me.GroupBox1.Controls.Add(Me.btn_OptB)
        Me.GroupBox1.Controls.Add(Me.btn_OptA)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 150)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(50, 300)
        Me.GroupBox1.TabIndex = 12
        '
        'btn_OptA
        '
        Me.btn_OptA.AutoSize = True
        Me.btn_OptA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptA.Location = New System.Drawing.Point(12, 23)
        Me.btn_OptA.Name = "btn_OptA"
        Me.btn_OptA.Size = New System.Drawing.Size(32, 20)
        Me.btn_OptA.TabIndex = 13
        Me.btn_OptA.Text = "A"
        Me.btn_OptA.UseVisualStyleBackColor = True
        '
        'lbl_A
        '
        Me.lbl_A.AutoSize = True
        Me.lbl_A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_A.Location = New System.Drawing.Point(80, 183)
        Me.lbl_A.Name = "lbl_A"
        Me.lbl_A.Size = New System.Drawing.Size(24, 16)
        Me.lbl_A.TabIndex = 14
        Me.lbl_A.Text = "A)"
        '
        'txt_OptAEng
        '
        Me.txt_OptAEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptAEng.Location = New System.Drawing.Point(110, 165)
        Me.txt_OptAEng.Multiline = True
        Me.txt_OptAEng.Name = "txt_OptAEng"
        Me.txt_OptAEng.ReadOnly = True
        Me.txt_OptAEng.Size = New System.Drawing.Size(380, 60)
        Me.txt_OptAEng.TabIndex = 15
        '
        'txt_OptAMar
        '
        Me.txt_OptAMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptAMar.Location = New System.Drawing.Point(510, 165)
        Me.txt_OptAMar.Multiline = True
        Me.txt_OptAMar.Name = "txt_OptAMar"
        Me.txt_OptAMar.ReadOnly = True
        Me.txt_OptAMar.Size = New System.Drawing.Size(470, 60)
        Me.txt_OptAMar.TabIndex = 16
        '
        'btn_OptB
        '
        Me.btn_OptB.AutoSize = True
        Me.btn_OptB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptB.Location = New System.Drawing.Point(12, 95)
        Me.btn_OptB.Name = "btn_OptB"
        Me.btn_OptB.Size = New System.Drawing.Size(32, 20)
        Me.btn_OptB.TabIndex = 17
        Me.btn_OptB.Text = "B"
        Me.btn_OptB.UseVisualStyleBackColor = True
        '
        'lbl_B
        '
        Me.lbl_B.AutoSize = True
        Me.lbl_B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_B.Location = New System.Drawing.Point(80, 255)
        Me.lbl_B.Name = "lbl_B"
        Me.lbl_B.Size = New System.Drawing.Size(24, 16)
        Me.lbl_B.TabIndex = 18
        Me.lbl_B.Text = "B)"
        '
        'txt_OptBEng
        '
        Me.txt_OptBEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptBEng.Location = New System.Drawing.Point(110, 237)
        Me.txt_OptBEng.Multiline = True
        Me.txt_OptBEng.Name = "txt_OptBEng"
        Me.txt_OptBEng.ReadOnly = True
        Me.txt_OptBEng.Size = New System.Drawing.Size(380, 60)
        Me.txt_OptBEng.TabIndex = 19
        '
        'txt_OptBMar
        '
        Me.txt_OptBMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptBMar.Location = New System.Drawing.Point(510, 237)
        Me.txt_OptBMar.Multiline = True
        Me.txt_OptBMar.Name = "txt_OptBMar"
        Me.txt_OptBMar.ReadOnly = True
        Me.txt_OptBMar.Size = New System.Drawing.Size(470, 60)
        Me.txt_OptBMar.TabIndex = 20
        '
        'btn_OptC
        '
        Me.btn_OptC.AutoSize = True
        Me.btn_OptC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptC.Location = New System.Drawing.Point(12, 167)
        Me.btn_OptC.Name = "btn_OptC"
        Me.btn_OptC.Size = New System.Drawing.Size(32, 20)
        Me.btn_OptC.TabIndex = 21
        Me.btn_OptC.Text = "C"
        Me.btn_OptC.UseVisualStyleBackColor = True
        '
        'lbl_C
        '
        Me.lbl_C.AutoSize = True
        Me.lbl_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_C.Location = New System.Drawing.Point(80, 327)
        Me.lbl_C.Name = "lbl_C"
        Me.lbl_C.Size = New System.Drawing.Size(24, 16)
        Me.lbl_C.TabIndex = 22
        Me.lbl_C.Text = "C)"
        '
        'txt_OptCEng
        '
        Me.txt_OptCEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptCEng.Location = New System.Drawing.Point(110, 309)
        Me.txt_OptCEng.Multiline = True
        Me.txt_OptCEng.Name = "txt_OptCEng"
        Me.txt_OptCEng.ReadOnly = True
        Me.txt_OptCEng.Size = New System.Drawing.Size(380, 60)
        Me.txt_OptCEng.TabIndex = 23
        '
        'txt_OptCMar
        '
        Me.txt_OptCMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptCMar.Location = New System.Drawing.Point(510, 309)
        Me.txt_OptCMar.Multiline = True
        Me.txt_OptCMar.Name = "txt_OptCMar"
        Me.txt_OptCMar.ReadOnly = True
        Me.txt_OptCMar.Size = New System.Drawing.Size(470, 60)
        Me.txt_OptCMar.TabIndex = 24
        '
        'btn_OptD
        '
        Me.btn_OptD.AutoSize = True
        Me.btn_OptD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptD.Location = New System.Drawing.Point(12, 239)
        Me.btn_OptD.Name = "btn_OptD"
        Me.btn_OptD.Size = New System.Drawing.Size(32, 20)
        Me.btn_OptD.TabIndex = 25
        Me.btn_OptD.Text = "D"
        Me.btn_OptD.UseVisualStyleBackColor = True
        '
        'lbl_D
        '
        Me.lbl_D.AutoSize = True
        Me.lbl_D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_D.Location = New System.Drawing.Point(80, 399)
        Me.lbl_D.Name = "lbl_D"
        Me.lbl_D.Size = New System.Drawing.Size(24, 16)
        Me.lbl_D.TabIndex = 26
        Me.lbl_D.Text = "D)"
        '
        'txt_OptDEng
        '
        Me.txt_OptDEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptDEng.Location = New System.Drawing.Point(110, 381)
        Me.txt_OptDEng.Multiline = True
        Me.txt_OptDEng.Name = "txt_OptDEng"
        Me.txt_OptDEng.ReadOnly = True
        Me.txt_OptDEng.Size = New System.Drawing.Size(380, 60)
        Me.txt_OptDEng.TabIndex = 27
        '
        'txt_OptDMar
        '
        Me.txt_OptDMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptDMar.Location = New System.Drawing.Point(510, 381)
        Me.txt_OptDMar.Multiline = True
        Me.txt_OptDMar.Name = "txt_OptDMar"
        Me.txt_OptDMar.ReadOnly = True
        Me.txt_OptDMar.Size = New System.Drawing.Size(470, 60)
        Me.txt_OptDMar.TabIndex = 28
        '
        'img_QuesImg
        '
        Me.img_QuesImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.img_QuesImg.Image = Global.TorbeRix.My.Resources.Resources.noPhoto
        Me.img_QuesImg.Location = New System.Drawing.Point(20, 465)
        Me.img_QuesImg.Name = "img_QuesImg"
        Me.img_QuesImg.Size = New System.Drawing.Size(200, 150)
        Me.img_QuesImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img_QuesImg.TabIndex = 29
        Me.img_QuesImg.TabStop = False
        Me.img_QuesImg.Visible = False
        '
        'txt_ChoiceAns
        '
        Me.txt_ChoiceAns.Location = New System.Drawing.Point(240, 470)
        Me.txt_ChoiceAns.Name = "txt_ChoiceAns"
        Me.txt_ChoiceAns.Size = New System.Drawing.Size(50, 20)
        Me.txt_ChoiceAns.TabIndex = 30
        Me.txt_ChoiceAns.Visible = False
        '
        'txt_QuesImg
        '
        Me.txt_QuesImg.Location = New System.Drawing.Point(300, 470)
        Me.txt_QuesImg.Name = "txt_QuesImg"
        Me.txt_QuesImg.Size = New System.Drawing.Size(100, 20)
        Me.txt_QuesImg.TabIndex = 31
        Me.txt_QuesImg.Visible = False
        '
        'List_QSN
        '
        Me.List_QSN.FormattingEnabled = True
        Me.List_QSN.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.List_QSN.Location = New System.Drawing.Point(240, 500)
        Me.List_QSN.Name = "List_QSN"
        Me.List_QSN.Size = New System.Drawing.Size(90, 50)
        Me.List_QSN.TabIndex = 32
        Me.List_QSN.Visible = False
        '
        'List_Ques
        '
        Me.List_Ques.FormattingEnabled = True
        Me.List_Ques.Items.AddRange(New Object() {"What is the full form of CPU?", "Which of the following is an input device?", "Which of the following is an operating system?", "Which storage device is shown in the picture?", "RAM is a volatile memory."})
        Me.List_Ques.Location = New System.Drawing.Point(340, 500)
        Me.List_Ques.Name = "List_Ques"
        Me.List_Ques.Size = New System.Drawing.Size(90, 50)
        Me.List_Ques.TabIndex = 33
        Me.List_Ques.Visible = False
        '
        'List_Ques_Mar
        '
        Me.List_Ques_Mar.FormattingEnabled = True
        Me.List_Ques_Mar.Items.AddRange(New Object() {"CPU चे पूर्ण रूप काय आहे?", "खालीलपैकी कोणते इनपुट डिव्हाइस आहे?", "खालीलपैकी कोणती ऑपरेटिंग सिस्टम आहे?", "चित्रात कोणते स्टोरेज डिव्हाइस दाखवले आहे?", "RAM ही अस्थिर (volatile) मेमरी आहे."})
        Me.List_Ques_Mar.Location = New System.Drawing.Point(440, 500)
        Me.List_Ques_Mar.Name = "List_Ques_Mar"
        Me.List_Ques_Mar.Size = New System.Drawing.Size(90, 50)
        Me.List_Ques_Mar.TabIndex = 34
        Me.List_Ques_Mar.Visible = False
        '
        'List_OptA
        '
        Me.List_OptA.FormattingEnabled = True
        Me.List_OptA.Items.AddRange(New Object() {"Central Processing Unit", "Monitor", "MS Word", "Hard Disk", "True"})
        Me.List_OptA.Location = New System.Drawing.Point(540, 500)
        Me.List_OptA.Name = "List_OptA"
        Me.List_OptA.Size = New System.Drawing.Size(90, 50)
        Me.List_OptA.TabIndex = 35
        Me.List_OptA.Visible = False
        '
        'List_OptA_Mar
        '
        Me.List_OptA_Mar.FormattingEnabled = True
        Me.List_OptA_Mar.Items.AddRange(New Object() {"सेंट्रल प्रोसेसिंग युनिट", "मॉनिटर", "एमएस वर्ड", "हार्ड डिस्क", "बरोबर"})
        Me.List_OptA_Mar.Location = New System.Drawing.Point(640, 500)
        Me.List_OptA_Mar.Name = "List_OptA_Mar"
        Me.List_OptA_Mar.Size = New System.Drawing.Size(90, 50)
        Me.List_OptA_Mar.TabIndex = 36
        Me.List_OptA_Mar.Visible = False
        '
        'List_OptB
        '
        Me.List_OptB.FormattingEnabled = True
        Me.List_OptB.Items.AddRange(New Object() {"Computer Personal Unit", "Printer", "Windows", "CD-ROM", "False"})
        Me.List_OptB.Location = New System.Drawing.Point(740, 500)
        Me.List_OptB.Name = "List_OptB"
        Me.List_OptB.Size = New System.Drawing.Size(90, 50)
        Me.List_OptB.TabIndex = 37
        Me.List_OptB.Visible = False
        '
        'List_OptB_Mar
        '
        Me.List_OptB_Mar.FormattingEnabled = True
        Me.List_OptB_Mar.Items.AddRange(New Object() {"कॉम्प्युटर पर्सनल युनिट", "प्रिंटर", "विंडोज", "सीडी-रॉम", "चूक"})
        Me.List_OptB_Mar.Location = New System.Drawing.Point(840, 500)
        Me.List_OptB_Mar.Name = "List_OptB_Mar"
        Me.List_OptB_Mar.Size = New System.Drawing.Size(90, 50)
        Me.List_OptB_Mar.TabIndex = 38
        Me.List_OptB_Mar.Visible = False
        '
        'List_OptC
        '
        Me.List_OptC.FormattingEnabled = True
        Me.List_OptC.Items.AddRange(New Object() {"Central Program Utility", "Keyboard", "MS Excel", "Floppy Disk", "Null"})
        Me.List_OptC.Location = New System.Drawing.Point(240, 560)
        Me.List_OptC.Name = "List_OptC"
        Me.List_OptC.Size = New System.Drawing.Size(90, 50)
        Me.List_OptC.TabIndex = 39
        Me.List_OptC.Visible = False
        '
        'List_OptC_Mar
        '
        Me.List_OptC_Mar.FormattingEnabled = True
        Me.List_OptC_Mar.Items.AddRange(New Object() {"सेंट्रल प्रोग्राम युटिलिटी", "कीबोर्ड", "एमएस एक्सेल", "फ्लॉपी डिस्क", "Null"})
        Me.List_OptC_Mar.Location = New System.Drawing.Point(340, 560)
        Me.List_OptC_Mar.Name = "List_OptC_Mar"
        Me.List_OptC_Mar.Size = New System.Drawing.Size(90, 50)
        Me.List_OptC_Mar.TabIndex = 40
        Me.List_OptC_Mar.Visible = False
        '
        'List_OptD
        '
        Me.List_OptD.FormattingEnabled = True
        Me.List_OptD.Items.AddRange(New Object() {"Control Processing Unit", "Speaker", "Google Chrome", "Pen Drive", "Null"})
        Me.List_OptD.Location = New System.Drawing.Point(440, 560)
        Me.List_OptD.Name = "List_OptD"
        Me.List_OptD.Size = New System.Drawing.Size(90, 50)
        Me.List_OptD.TabIndex = 41
        Me.List_OptD.Visible = False
        '
        'List_OptD_Mar
        '
        Me.List_OptD_Mar.FormattingEnabled = True
        Me.List_OptD_Mar.Items.AddRange(New Object() {"कंट्रोल प्रोसेसिंग युनिट", "स्पीकर", "गूगल क्रोम", "पेन ड्राइव्ह", "Null"})
        Me.List_OptD_Mar.Location = New System.Drawing.Point(540, 560)
        Me.List_OptD_Mar.Name = "List_OptD_Mar"
        Me.List_OptD_Mar.Size = New System.Drawing.Size(90, 50)
        Me.List_OptD_Mar.TabIndex = 42
        Me.List_OptD_Mar.Visible = False
        '
        'List_QuesImg
        '
        Me.List_QuesImg.FormattingEnabled = True
        Me.List_QuesImg.Items.AddRange(New Object() {"Null", "Null", "Null", "pendrive.jpg", "Null"})
        Me.List_QuesImg.Location = New System.Drawing.Point(640, 560)
        Me.List_QuesImg.Name = "List_QuesImg"
        Me.List_QuesImg.Size = New System.Drawing.Size(90, 50)
        Me.List_QuesImg.TabIndex = 43
        Me.List_QuesImg.Visible = False
        '
        'List_Ans
        '
        Me.List_Ans.FormattingEnabled = True
        Me.List_Ans.Items.AddRange(New Object() {"A", "C", "B", "D", "A"})
        Me.List_Ans.Location = New System.Drawing.Point(740, 560)
        Me.List_Ans.Name = "List_Ans"
        Me.List_Ans.Size = New System.Drawing.Size(90, 50)
        Me.List_Ans.TabIndex = 44
        Me.List_Ans.Visible = False
        '
        'frm_PracticeDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 630)
        Me.Controls.Add(Me.List_Ans)
        Me.Controls.Add(Me.List_QuesImg)
        Me.Controls.Add(Me.List_OptD_Mar)
        Me.Controls.Add(Me.List_OptD)
        Me.Controls.Add(Me.List_OptC_Mar)
        Me.Controls.Add(Me.List_OptC)
        Me.Controls.Add(Me.List_OptB_Mar)
        Me.Controls.Add(Me.List_OptB)
        Me.Controls.Add(Me.List_OptA_Mar)
        Me.Controls.Add(Me.List_OptA)
        Me.Controls.Add(Me.List_Ques_Mar)
        Me.Controls.Add(Me.List_Ques)
        Me.Controls.Add(Me.List_QSN)
        Me.Controls.Add(Me.txt_QuesImg)
        Me.Controls.Add(Me.txt_ChoiceAns)
        Me.Controls.Add(Me.img_QuesImg)
        Me.Controls.Add(Me.txt_OptDMar)
        Me.Controls.Add(Me.txt_OptDEng)
        Me.Controls.Add(Me.lbl_D)
        Me.Controls.Add(Me.txt_OptCMar)
        Me.Controls.Add(Me.txt_OptCEng)
        Me.Controls.Add(Me.lbl_C)
        Me.Controls.Add(Me.txt_OptBMar)
        Me.Controls.Add(Me.txt_OptBEng)
        Me.Controls.Add(Me.lbl_B)
        Me.Controls.Add(Me.txt_OptAMar)
        Me.Controls.Add(Me.txt_OptAEng)
        Me.Controls.Add(Me.lbl_A)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txt_QuesNameMar)
        Me.Controls.Add(Me.txt_QuesNameEng)
        Me.Controls.Add(Me.txt_QuesAns)
        Me.Controls.Add(Me.CheckBox_Ans)
        Me.Controls.Add(Me.btn_SubmitQues)
        Me.Controls.Add(Me.btn_NextQues)
        Me.Controls.Add(Me.btn_PreviousQues)
        Me.Controls.Add(Me.btn_SearchQues)
        Me.Controls.Add(Me.txt_QuesTot)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_QuesNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frm_PracticeDemo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Practice Mode : CCC Practice Test Demo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.img_QuesImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txt_QuesAns As System.Windows.Forms.TextBox
    Friend WithEvents lbl_D As System.Windows.Forms.Label
    Friend WithEvents lbl_Chap7_Ques As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Ans As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_Chap3_Ques As System.Windows.Forms.Label
    Friend WithEvents txt_ChoiceAns As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Chap6_Ques As System.Windows.Forms.Label
    Friend WithEvents lbl_Chap2_Ques As System.Windows.Forms.Label
    Friend WithEvents txt_DBPathALL As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Chap8_Ques As System.Windows.Forms.Label
    Friend WithEvents lbl_Chap4_Ques As System.Windows.Forms.Label
    Friend WithEvents btn_PreviousQues As System.Windows.Forms.Button
    Friend WithEvents lbl_Chap5_Ques As System.Windows.Forms.Label
    Friend WithEvents btn_NextQues As System.Windows.Forms.Button
    Friend WithEvents btn_SubmitQues As System.Windows.Forms.Button
    Friend WithEvents btn_OptD As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Chap1_Ques As System.Windows.Forms.Label
    Friend WithEvents img_QuesImg As System.Windows.Forms.PictureBox
    Friend WithEvents btn_AddQuesTask As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_QuesImg As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Chap8 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Chap4 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Chap7 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_Chap3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Chap6 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Chap2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Chap5 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Chap1 As System.Windows.Forms.LinkLabel
    Friend WithEvents txt_QuesNameMar As System.Windows.Forms.TextBox
    Friend WithEvents txt_QuesNameEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptDEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptCEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptBEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptAEng As System.Windows.Forms.TextBox
    Friend WithEvents lbl_OSver As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_OptC As System.Windows.Forms.RadioButton
    Friend WithEvents btn_OptB As System.Windows.Forms.RadioButton
    Friend WithEvents btn_OptA As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_C As System.Windows.Forms.Label
    Friend WithEvents lbl_B As System.Windows.Forms.Label
    Friend WithEvents lbl_A As System.Windows.Forms.Label
    Friend WithEvents txt_OptDMar As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptCMar As System.Windows.Forms.TextBox
End Class
