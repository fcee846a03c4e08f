''' <summary>
''' Steps once through every question in the practice form's lists, in list order, counting right
''' answers and then showing a pass or fail result. Load resets the position and score and shows the
''' first question. show_Question reads item QuesNo from each list and fills the four options
''' through show_Option. Next reads the checked option, scores it against the answer list, advances
''' QuesNo, and then shows either the next question or the result. The question, option and answer
''' lists all belong to the practice form's default instance, so both forms must agree on their
''' order and length.
''' </summary>
Public Class frm_startExamShow

    ''' <summary>
    ''' Zero-based index into every list, so the label shows QuesNo + 1; it reaches the list count
    ''' once the last answer has been scored.
    ''' </summary>
    Dim QuesNo As Integer
    ''' <summary>
    ''' Count of right answers so far; show_Result compares twice this value with the total.
    ''' </summary>
    Dim Score As Integer

    Private Sub frm_startExamShow_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this screen brings the dashboard back into view.
        frm_MCQDashboard.Show()
    End Sub

    Private Sub frm_startExamShow_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The questions are the practice form's own lists; the exam starts at the first one.
        QuesNo = 0
        Score = 0
        show_Question()
    End Sub

    Private Sub show_Question()
        lbl_QuesNo.Text = "Question " & (QuesNo + 1) & " of " & frm_PracticeDemo.List_Ques.Items.Count
        txt_QuesNameEng.Text = frm_PracticeDemo.List_Ques.Items.Item(QuesNo)
        txt_QuesNameMar.Text = frm_PracticeDemo.List_Ques_Mar.Items.Item(QuesNo)

        show_Option(btn_OptA, txt_OptAEng, txt_OptAMar, frm_PracticeDemo.List_OptA, frm_PracticeDemo.List_OptA_Mar)
        show_Option(btn_OptB, txt_OptBEng, txt_OptBMar, frm_PracticeDemo.List_OptB, frm_PracticeDemo.List_OptB_Mar)
        show_Option(btn_OptC, txt_OptCEng, txt_OptCMar, frm_PracticeDemo.List_OptC, frm_PracticeDemo.List_OptC_Mar)
        show_Option(btn_OptD, txt_OptDEng, txt_OptDMar, frm_PracticeDemo.List_OptD, frm_PracticeDemo.List_OptD_Mar)
    End Sub

    Private Sub show_Option(ByVal btn_Opt As RadioButton, ByVal txt_OptEng As TextBox, ByVal txt_OptMar As TextBox, ByVal List_Opt As ListBox, ByVal List_Opt_Mar As ListBox)
        txt_OptEng.Text = List_Opt.Items.Item(QuesNo)
        txt_OptMar.Text = List_Opt_Mar.Items.Item(QuesNo)
        ' Unchecking each button here is what keeps the previous question's choice from carrying
        ' into the next one, hidden buttons included.
        btn_Opt.Checked = False

        ' An option is hidden when either entry is empty or holds "Null" or "null", as in practice.
        If txt_OptEng.Text = "" Or txt_OptMar.Text = "" Or txt_OptEng.Text = "Null" Or txt_OptMar.Text = "Null" Or txt_OptEng.Text = "null" Or txt_OptMar.Text = "null" Then
            btn_Opt.Visible = False
        Else
            btn_Opt.Visible = True
        End If
        ' The two text boxes follow the button, so a hidden option shows none of its parts.
        txt_OptEng.Visible = btn_Opt.Visible
        txt_OptMar.Visible = btn_Opt.Visible
    End Sub

    Private Sub btn_NextQues_Click(sender As System.Object, e As System.EventArgs) Handles btn_NextQues.Click
        Dim ChoiceAns As String = ""
        ' ChoiceAns stays empty when no button is checked, and the check below then stops without
        ' scoring or advancing.
        For Each btn_Opt As RadioButton In New RadioButton() {btn_OptA, btn_OptB, btn_OptC, btn_OptD}
            If btn_Opt.Checked Then ChoiceAns = btn_Opt.Text
        Next

        If ChoiceAns = "" Then
            MsgBox("Please select Answer Choice !!!", MsgBoxStyle.Critical, "Answer Choice ")
            Exit Sub
        End If

        ' A choice is right when it equals the answer list's entry, as Submit judges in practice.
        If ChoiceAns = frm_PracticeDemo.List_Ans.Items.Item(QuesNo) Then
            Score = Score + 1
        End If

        QuesNo = QuesNo + 1
        ' Example: with 5 questions, answering the fifth makes QuesNo 5, which fails this test and
        ' leads to the result.
        If QuesNo < frm_PracticeDemo.List_Ques.Items.Count Then
            show_Question()
        Else
            show_Result()
        End If
    End Sub

    Private Sub show_Result()
        ' With 5 questions, a score of 3 passes because 6 >= 5, and a score of 2 fails because 4 <
        ' 5.
        Dim QuesTot As Integer = frm_PracticeDemo.List_Ques.Items.Count

        pnl_Ques.Visible = False
        btn_NextQues.Visible = False
        lbl_QuesNo.Text = "Examination Result"

        ' At least half of the questions right passes.
        If Score * 2 >= QuesTot Then
            lbl_Result.Text = "Score : " & Score & " / " & QuesTot & vbCrLf & "Result : Pass"
            img_Result.Image = My.Resources.pass1
        Else
            lbl_Result.Text = "Score : " & Score & " / " & QuesTot & vbCrLf & "Result : Fail"
            img_Result.Image = My.Resources.fail1
        End If
        lbl_Result.Visible = True
        img_Result.Visible = True
    End Sub

End Class
