''' <summary>
''' Drives Examination Mode from the dashboard and checks its scoring, its refusal to move on
''' without a choice, its hiding of empty options and its return to the dashboard on close. OpenExam
''' reaches the exam form through the dashboard's exam button. It keeps both the exam form and the
''' practice form whose lists supply the questions and answers. AnswerAll chooses each option by
''' comparing button text with the answer list.
''' </summary>
Public Class ExamTests

    Private exam As frm_startExamShow
    Private practice As frm_PracticeDemo

    ' Opens Examination Mode from the dashboard, as the user does after logging in.
    <SetUp>
    Public Sub OpenExam()
        Dim board = Dashboard()
        board.btn_ExamDemo.PerformClick()
        exam = Forms.frm_startExamShow
        practice = Forms.frm_PracticeDemo
    End Sub

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
    End Sub

    ' Answers every question, rightly or wrongly, and returns the messages that Next showed.
    Private Function AnswerAll(rightly As Boolean) As List(Of String)
        Dim shown As New List(Of String)
        For number = 0 To practice.List_Ques.Items.Count - 1
            Dim answer = practice.List_Ans.Items(number)
            ' First throws if no visible button fits; with rightly False it takes the first
            ' visible button whose text differs from the answer, so every question then scores
            ' nothing.
            Dim choice = {exam.btn_OptA, exam.btn_OptB, exam.btn_OptC, exam.btn_OptD}.First(Function(b) b.Visible And (b.Text = answer) = rightly)
            choice.PerformClick()
            ' An empty result means Next raised no prompt, which holds only when the click above
            ' checked a button.
            shown.AddRange(Said(Sub() exam.btn_NextQues.PerformClick()))
        Next
        Return shown
    End Function

    <Test>
    Public Sub AllRightPasses()
        Assert.IsTrue(exam.Visible)
        Assert.IsFalse(Forms.frm_MCQDashboard.Visible)
        ' The fixture lists hold five questions, and the 5 / 5 and 0 / 5 totals below assume the
        ' same.
        Assert.AreEqual("Question 1 of 5", exam.lbl_QuesNo.Text)
        Assert.AreEqual(practice.List_Ques_Mar.Items(0), exam.txt_QuesNameMar.Text)
        CollectionAssert.IsEmpty(AnswerAll(True))
        StringAssert.Contains("5 / 5", exam.lbl_Result.Text)
        StringAssert.Contains("Pass", exam.lbl_Result.Text)
        Assert.IsTrue(exam.img_Result.Visible)
        Assert.IsFalse(exam.btn_NextQues.Visible)
    End Sub

    <Test>
    Public Sub AllWrongFails()
        CollectionAssert.IsEmpty(AnswerAll(False))
        StringAssert.Contains("0 / 5", exam.lbl_Result.Text)
        StringAssert.Contains("Fail", exam.lbl_Result.Text)
    End Sub

    <Test>
    Public Sub NextWithNothingChosenAsksAndStays()
        CollectionAssert.AreEqual({"Please select Answer Choice !!!"}, Said(Sub() exam.btn_NextQues.PerformClick()))
        Assert.AreEqual("Question 1 of 5", exam.lbl_QuesNo.Text)
        exam.btn_OptB.PerformClick()
        exam.btn_NextQues.PerformClick()
        Assert.AreEqual("Question 2 of 5", exam.lbl_QuesNo.Text)
        ' The choice made on question 1 is gone because show_Option unchecks each button when
        ' question 2 is shown.
        Assert.IsFalse(exam.btn_OptB.Checked)
    End Sub

    <Test>
    Public Sub TheTrueFalseQuestionHidesCAndD()
        ' IndexOf gives the zero-based position of the first question whose Marathi option C is
        ' Null, so clicking A and Next that many times reaches it; if none matches it returns -1
        ' and the loop does not run.
        Dim trueFalse = practice.List_OptC_Mar.Items.IndexOf("Null")
        For number = 0 To trueFalse - 1
            Assert.IsTrue(exam.btn_OptC.Visible And exam.txt_OptDMar.Visible)
            exam.btn_OptA.PerformClick()
            exam.btn_NextQues.PerformClick()
        Next
        Assert.IsTrue(exam.btn_OptB.Visible And exam.txt_OptBEng.Visible)
        Assert.IsFalse(exam.btn_OptC.Visible Or exam.txt_OptCEng.Visible Or exam.txt_OptCMar.Visible)
        Assert.IsFalse(exam.btn_OptD.Visible Or exam.txt_OptDEng.Visible Or exam.txt_OptDMar.Visible)
    End Sub

    <Test>
    Public Sub ClosingTheExamShowsTheDashboard()
        exam.Close()
        Assert.IsTrue(Forms.frm_MCQDashboard.Visible)
    End Sub
End Class
