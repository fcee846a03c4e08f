<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_startExamShow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_QuesNo = New System.Windows.Forms.Label()
        Me.btn_NextQues = New System.Windows.Forms.Button()
        Me.pnl_Ques = New System.Windows.Forms.Panel()
        Me.txt_QuesNameEng = New System.Windows.Forms.TextBox()
        Me.txt_QuesNameMar = New System.Windows.Forms.TextBox()
        Me.btn_OptA = New System.Windows.Forms.RadioButton()
        Me.txt_OptAEng = New System.Windows.Forms.TextBox()
        Me.txt_OptAMar = New System.Windows.Forms.TextBox()
        Me.btn_OptB = New System.Windows.Forms.RadioButton()
        Me.txt_OptBEng = New System.Windows.Forms.TextBox()
        Me.txt_OptBMar = New System.Windows.Forms.TextBox()
        Me.btn_OptC = New System.Windows.Forms.RadioButton()
        Me.txt_OptCEng = New System.Windows.Forms.TextBox()
        Me.txt_OptCMar = New System.Windows.Forms.TextBox()
        Me.btn_OptD = New System.Windows.Forms.RadioButton()
        Me.txt_OptDEng = New System.Windows.Forms.TextBox()
        Me.txt_OptDMar = New System.Windows.Forms.TextBox()
        Me.lbl_Result = New System.Windows.Forms.Label()
        Me.img_Result = New System.Windows.Forms.PictureBox()
        Me.pnl_Ques.SuspendLayout()
        CType(Me.img_Result, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_QuesNo
        '
        Me.lbl_QuesNo.AutoSize = True
        Me.lbl_QuesNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_QuesNo.Location = New System.Drawing.Point(20, 17)
        Me.lbl_QuesNo.Name = "lbl_QuesNo"
        Me.lbl_QuesNo.Size = New System.Drawing.Size(110, 16)
        Me.lbl_QuesNo.TabIndex = 0
        Me.lbl_QuesNo.Text = "Question 1 of 1"
        '
        'btn_NextQues
        '
        Me.btn_NextQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_NextQues.Location = New System.Drawing.Point(880, 10)
        Me.btn_NextQues.Name = "btn_NextQues"
        Me.btn_NextQues.Size = New System.Drawing.Size(90, 30)
        Me.btn_NextQues.TabIndex = 1
        Me.btn_NextQues.Text = "&Next"
        Me.btn_NextQues.UseVisualStyleBackColor = True
        '
        'pnl_Ques
        '
        Me.pnl_Ques.Controls.Add(Me.txt_OptDMar)
        Me.pnl_Ques.Controls.Add(Me.txt_OptDEng)
        Me.pnl_Ques.Controls.Add(Me.btn_OptD)
        Me.pnl_Ques.Controls.Add(Me.txt_OptCMar)
        Me.pnl_Ques.Controls.Add(Me.txt_OptCEng)
        Me.pnl_Ques.Controls.Add(Me.btn_OptC)
        Me.pnl_Ques.Controls.Add(Me.txt_OptBMar)
        Me.pnl_Ques.Controls.Add(Me.txt_OptBEng)
        Me.pnl_Ques.Controls.Add(Me.btn_OptB)
        Me.pnl_Ques.Controls.Add(Me.txt_OptAMar)
        Me.pnl_Ques.Controls.Add(Me.txt_OptAEng)
        Me.pnl_Ques.Controls.Add(Me.btn_OptA)
        Me.pnl_Ques.Controls.Add(Me.txt_QuesNameMar)
        Me.pnl_Ques.Controls.Add(Me.txt_QuesNameEng)
        Me.pnl_Ques.Location = New System.Drawing.Point(10, 45)
        Me.pnl_Ques.Name = "pnl_Ques"
        Me.pnl_Ques.Size = New System.Drawing.Size(980, 370)
        Me.pnl_Ques.TabIndex = 2
        '
        'txt_QuesNameEng
        '
        Me.txt_QuesNameEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesNameEng.Location = New System.Drawing.Point(10, 5)
        Me.txt_QuesNameEng.Multiline = True
        Me.txt_QuesNameEng.Name = "txt_QuesNameEng"
        Me.txt_QuesNameEng.ReadOnly = True
        Me.txt_QuesNameEng.Size = New System.Drawing.Size(470, 80)
        Me.txt_QuesNameEng.TabIndex = 3
        '
        'txt_QuesNameMar
        '
        Me.txt_QuesNameMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesNameMar.Location = New System.Drawing.Point(500, 5)
        Me.txt_QuesNameMar.Multiline = True
        Me.txt_QuesNameMar.Name = "txt_QuesNameMar"
        Me.txt_QuesNameMar.ReadOnly = True
        Me.txt_QuesNameMar.Size = New System.Drawing.Size(470, 80)
        Me.txt_QuesNameMar.TabIndex = 4
        '
        'btn_OptA
        '
        Me.btn_OptA.AutoSize = True
        Me.btn_OptA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptA.Location = New System.Drawing.Point(10, 118)
        Me.btn_OptA.Name = "btn_OptA"
        Me.btn_OptA.Size = New System.Drawing.Size(40, 20)
        Me.btn_OptA.TabIndex = 5
        Me.btn_OptA.Text = "A"
        Me.btn_OptA.UseVisualStyleBackColor = True
        '
        'txt_OptAEng
        '
        Me.txt_OptAEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptAEng.Location = New System.Drawing.Point(60, 100)
        Me.txt_OptAEng.Multiline = True
        Me.txt_OptAEng.Name = "txt_OptAEng"
        Me.txt_OptAEng.ReadOnly = True
        Me.txt_OptAEng.Size = New System.Drawing.Size(420, 58)
        Me.txt_OptAEng.TabIndex = 6
        '
        'txt_OptAMar
        '
        Me.txt_OptAMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptAMar.Location = New System.Drawing.Point(500, 100)
        Me.txt_OptAMar.Multiline = True
        Me.txt_OptAMar.Name = "txt_OptAMar"
        Me.txt_OptAMar.ReadOnly = True
        Me.txt_OptAMar.Size = New System.Drawing.Size(470, 58)
        Me.txt_OptAMar.TabIndex = 7
        '
        'btn_OptB
        '
        Me.btn_OptB.AutoSize = True
        Me.btn_OptB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptB.Location = New System.Drawing.Point(10, 186)
        Me.btn_OptB.Name = "btn_OptB"
        Me.btn_OptB.Size = New System.Drawing.Size(40, 20)
        Me.btn_OptB.TabIndex = 8
        Me.btn_OptB.Text = "B"
        Me.btn_OptB.UseVisualStyleBackColor = True
        '
        'txt_OptBEng
        '
        Me.txt_OptBEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptBEng.Location = New System.Drawing.Point(60, 168)
        Me.txt_OptBEng.Multiline = True
        Me.txt_OptBEng.Name = "txt_OptBEng"
        Me.txt_OptBEng.ReadOnly = True
        Me.txt_OptBEng.Size = New System.Drawing.Size(420, 58)
        Me.txt_OptBEng.TabIndex = 9
        '
        'txt_OptBMar
        '
        Me.txt_OptBMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptBMar.Location = New System.Drawing.Point(500, 168)
        Me.txt_OptBMar.Multiline = True
        Me.txt_OptBMar.Name = "txt_OptBMar"
        Me.txt_OptBMar.ReadOnly = True
        Me.txt_OptBMar.Size = New System.Drawing.Size(470, 58)
        Me.txt_OptBMar.TabIndex = 10
        '
        'btn_OptC
        '
        Me.btn_OptC.AutoSize = True
        Me.btn_OptC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptC.Location = New System.Drawing.Point(10, 254)
        Me.btn_OptC.Name = "btn_OptC"
        Me.btn_OptC.Size = New System.Drawing.Size(40, 20)
        Me.btn_OptC.TabIndex = 11
        Me.btn_OptC.Text = "C"
        Me.btn_OptC.UseVisualStyleBackColor = True
        '
        'txt_OptCEng
        '
        Me.txt_OptCEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptCEng.Location = New System.Drawing.Point(60, 236)
        Me.txt_OptCEng.Multiline = True
        Me.txt_OptCEng.Name = "txt_OptCEng"
        Me.txt_OptCEng.ReadOnly = True
        Me.txt_OptCEng.Size = New System.Drawing.Size(420, 58)
        Me.txt_OptCEng.TabIndex = 12
        '
        'txt_OptCMar
        '
        Me.txt_OptCMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptCMar.Location = New System.Drawing.Point(500, 236)
        Me.txt_OptCMar.Multiline = True
        Me.txt_OptCMar.Name = "txt_OptCMar"
        Me.txt_OptCMar.ReadOnly = True
        Me.txt_OptCMar.Size = New System.Drawing.Size(470, 58)
        Me.txt_OptCMar.TabIndex = 13
        '
        'btn_OptD
        '
        Me.btn_OptD.AutoSize = True
        Me.btn_OptD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptD.Location = New System.Drawing.Point(10, 322)
        Me.btn_OptD.Name = "btn_OptD"
        Me.btn_OptD.Size = New System.Drawing.Size(40, 20)
        Me.btn_OptD.TabIndex = 14
        Me.btn_OptD.Text = "D"
        Me.btn_OptD.UseVisualStyleBackColor = True
        '
        'txt_OptDEng
        '
        Me.txt_OptDEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptDEng.Location = New System.Drawing.Point(60, 304)
        Me.txt_OptDEng.Multiline = True
        Me.txt_OptDEng.Name = "txt_OptDEng"
        Me.txt_OptDEng.ReadOnly = True
        Me.txt_OptDEng.Size = New System.Drawing.Size(420, 58)
        Me.txt_OptDEng.TabIndex = 15
        '
        'txt_OptDMar
        '
        Me.txt_OptDMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptDMar.Location = New System.Drawing.Point(500, 304)
        Me.txt_OptDMar.Multiline = True
        Me.txt_OptDMar.Name = "txt_OptDMar"
        Me.txt_OptDMar.ReadOnly = True
        Me.txt_OptDMar.Size = New System.Drawing.Size(470, 58)
        Me.txt_OptDMar.TabIndex = 16
        '
        'lbl_Result
        '
        Me.lbl_Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Result.Location = New System.Drawing.Point(20, 60)
        Me.lbl_Result.Name = "lbl_Result"
        Me.lbl_Result.Size = New System.Drawing.Size(400, 60)
        Me.lbl_Result.TabIndex = 17
        Me.lbl_Result.Text = "Result"
        Me.lbl_Result.Visible = False
        '
        'img_Result
        '
        Me.img_Result.Location = New System.Drawing.Point(20, 130)
        Me.img_Result.Name = "img_Result"
        Me.img_Result.Size = New System.Drawing.Size(300, 220)
        Me.img_Result.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img_Result.TabIndex = 18
        Me.img_Result.TabStop = False
        Me.img_Result.Visible = False
        '
        'frm_startExamShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 430)
        Me.Controls.Add(Me.img_Result)
        Me.Controls.Add(Me.lbl_Result)
        Me.Controls.Add(Me.pnl_Ques)
        Me.Controls.Add(Me.btn_NextQues)
        Me.Controls.Add(Me.lbl_QuesNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frm_startExamShow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Examination Mode : CCC Practice Test Demo"
        Me.pnl_Ques.ResumeLayout(False)
        Me.pnl_Ques.PerformLayout()
        CType(Me.img_Result, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_QuesNo As System.Windows.Forms.Label
    Friend WithEvents btn_NextQues As System.Windows.Forms.Button
    Friend WithEvents pnl_Ques As System.Windows.Forms.Panel
    Friend WithEvents txt_QuesNameEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_QuesNameMar As System.Windows.Forms.TextBox
    Friend WithEvents btn_OptA As System.Windows.Forms.RadioButton
    Friend WithEvents txt_OptAEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptAMar As System.Windows.Forms.TextBox
    Friend WithEvents btn_OptB As System.Windows.Forms.RadioButton
    Friend WithEvents txt_OptBEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptBMar As System.Windows.Forms.TextBox
    Friend WithEvents btn_OptC As System.Windows.Forms.RadioButton
    Friend WithEvents txt_OptCEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptCMar As System.Windows.Forms.TextBox
    Friend WithEvents btn_OptD As System.Windows.Forms.RadioButton
    Friend WithEvents txt_OptDEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptDMar As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Result As System.Windows.Forms.Label
    Friend WithEvents img_Result As System.Windows.Forms.PictureBox

End Class
