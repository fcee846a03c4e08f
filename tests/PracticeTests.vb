Imports System.Reflection

Public Class PracticeTests

    ''' <summary>
    ''' Most copy-guard handlers set this exact text, but some Marathi question box and option C
    ''' handlers put a space before the comma, so only the English question box is checked against
    ''' it.
    ''' </summary>
    Const CopyNotice As String = "Don't try again, Never done Copy process"

    Private practice As frm_PracticeDemo

    ' Opens Practice Mode from the dashboard, as the user does after logging in.
    <SetUp>
    Public Sub OpenPractice()
        Dim board = Dashboard()
        ' Opening must raise no message, which also shows that Load found question 1 in range.
        CollectionAssert.IsEmpty(Said(Sub() board.btn_PracticeDemo.PerformClick()))
        practice = Forms.frm_PracticeDemo
    End Sub

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
    End Sub

    ''' <summary>
    ''' Out-of-range text makes the search show its message and then run again from 1, so the
    ''' returned list holds the messages of both passes.
    ''' </summary>
    Private Function Question(text As String) As List(Of String)
        practice.txt_QuesNo.Text = text
        Return Said(Sub() practice.btn_SearchQues.PerformClick())
    End Function

    Private Function Submit() As List(Of String)
        Return Said(Sub() practice.btn_SubmitQues.PerformClick())
    End Function

    ''' <summary>
    ''' Only the Marathi boxes are compared because they hold the list entries alone, while the
    ''' English boxes also carry the Marathi text after a line break.
    ''' </summary>
    Private Sub AssertShows(number As Integer)
        Assert.AreEqual(number.ToString(), practice.txt_QuesNo.Text)
        Assert.AreEqual(practice.List_Ques_Mar.Items(number - 1), practice.txt_QuesNameMar.Text)
        Assert.AreEqual(practice.List_OptA_Mar.Items(number - 1), practice.txt_OptAMar.Text)
    End Sub

    Private Function Answer(number As Integer) As String
        Return practice.List_Ans.Items(number - 1)
    End Function

    Private Function OptionButton(letter As String) As RadioButton
        ' Single fails unless exactly one button has the letter as its Text, and Submit's string
        ' comparison relies on the same match.
        Return {practice.btn_OptA, practice.btn_OptB, practice.btn_OptC, practice.btn_OptD}.Single(Function(b) b.Text = letter)
    End Function

    <Test>
    Public Sub OpensAtQuestionOneOfAllTheListedQuestions()
        Assert.IsTrue(practice.Visible)
        Assert.IsFalse(Forms.frm_MCQDashboard.Visible)
        Assert.AreEqual(practice.List_Ques.Items.Count.ToString(), practice.txt_QuesTot.Text)
        Assert.AreEqual(5, practice.List_Ques.Items.Count)
        AssertShows(1)
        StringAssert.StartsWith(practice.List_Ques.Items(0) & vbCrLf, practice.txt_QuesNameEng.Text)
    End Sub

    <Test>
    Public Sub NextPreviousAndSearchMove()
        CollectionAssert.IsEmpty(Said(Sub() practice.btn_NextQues.PerformClick()))
        AssertShows(2)
        CollectionAssert.IsEmpty(Said(Sub() practice.btn_PreviousQues.PerformClick()))
        AssertShows(1)
        CollectionAssert.IsEmpty(Question("3"))
        AssertShows(3)
    End Sub

    <Test>
    Public Sub OutOfRangeNumbersGoBackToQuestionOne()
        ' Each case starts from question 3 so that a reset to 1 can be seen; abc gives Val 0 and
        ' fails the lower bound just as 0 does.
        For Each number In {"0", (practice.List_Ques.Items.Count + 1).ToString(), "abc"}
            Question("3")
            CollectionAssert.AreEqual({"Enter Correct Numbers "}, Question(number), number)
            AssertShows(1)
        Next
        ' From question 1, Previous makes 0, which Search rejects with the same message before
        ' returning to 1.
        CollectionAssert.AreEqual({"Enter Correct Numbers "}, Said(Sub() practice.btn_PreviousQues.PerformClick()))
        AssertShows(1)
    End Sub

    <Test, Timeout(10000)>
    Public Sub WithNoQuestionsListedTheNumberMessageShowsOnce()
        ' Setting the default instance to Nothing makes the next access build a fresh form, whose
        ' lists can be emptied before Load runs.
        practice.Close()
        Forms.frm_PracticeDemo = Nothing
        practice = Forms.frm_PracticeDemo
        practice.List_Ques.Items.Clear()
        ' With a total of 0, Load's search fails the range check; the repeat search is skipped
        ' because the total is below 1, so the message appears once.
        CollectionAssert.AreEqual({"Enter Correct Numbers "}, Said(Sub() practice.Show()))
        ' Trace: Next turns 1 into 2, which exceeds 0, so the wrap message shows; the forced
        ' search on 1 then fails the range check and shows the number message, and nothing
        ' follows.
        CollectionAssert.AreEqual({"No such record found to Display !!!", "Enter Correct Numbers "}, Said(Sub() practice.btn_NextQues.PerformClick()))
    End Sub

    <Test>
    Public Sub NextOnTheLastQuestionWrapsToTheFirst()
        Question(practice.List_Ques.Items.Count.ToString())
        CollectionAssert.AreEqual({"No such record found to Display !!!"}, Said(Sub() practice.btn_NextQues.PerformClick()))
        AssertShows(1)
    End Sub

    <Test>
    Public Sub SubmitJudgesTheChosenOption()
        CollectionAssert.AreEqual({"Please select Answer Choice !!!"}, Submit())

        ' Takes the first letter that is not question 1's answer, so the first Submit must report
        ' a wrong answer.
        Dim wrong = {"A", "B", "C", "D"}.First(Function(l) l <> Answer(1))
        OptionButton(wrong).PerformClick()
        CollectionAssert.AreEqual({"Wrong Answer, Let's Try Again !!!"}, Submit())
        AssertShows(1)

        ' Submit's Finally has cleared the choice text, but the wrong button is still checked, so
        ' a fresh choice is made before the next Submit.
        OptionButton(wrong).PerformClick()
        OptionButton(Answer(1)).PerformClick()
        CollectionAssert.AreEqual({"Correct Answer, Well done !!!"}, Submit())
        ' A correct answer moves on to question 2, whose search unchecks every option.
        AssertShows(2)
        Assert.IsFalse(OptionButton(Answer(1)).Checked)
    End Sub

    <Test>
    Public Sub AChoiceDoesNotCarryOverToTheNextQuestion()
        practice.btn_OptA.PerformClick()
        ' Next unchecks every option and clears the choice, so Submit on question 2 finds nothing
        ' chosen.
        Said(Sub() practice.btn_NextQues.PerformClick())
        CollectionAssert.AreEqual({"Please select Answer Choice !!!"}, Submit())
    End Sub

    <Test>
    Public Sub ClickingAnOptionsTextOrLetterChoosesIt()
        Raise(practice.txt_OptBEng, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.IsTrue(practice.btn_OptB.Checked)
        Raise(practice.txt_OptCMar, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.IsTrue(practice.btn_OptC.Checked)
        ' The handlers only set the new button, so B being cleared shows that the option buttons
        ' share one parent.
        Assert.IsFalse(practice.btn_OptB.Checked)
        Raise(practice.lbl_D, "OnClick")
        Assert.IsTrue(practice.btn_OptD.Checked)
        Assert.IsFalse(practice.btn_OptC.Checked)
        ' The D button's Text is D, and its CheckedChanged handler copied that text into the
        ' choice box.
        Assert.AreEqual("D", practice.txt_ChoiceAns.Text)
    End Sub

    <Test>
    Public Sub NullOptionsAndImagesAreHidden()
        ' IndexOf is zero-based, so adding 1 gives the question number; when no entry is Null the
        ' result is 0, which the next assert rejects.
        Dim trueFalse = practice.List_OptC_Mar.Items.IndexOf("Null") + 1
        Assert.Greater(trueFalse, 0)
        Question(trueFalse.ToString())
        Assert.IsTrue(practice.btn_OptB.Visible)
        Assert.IsFalse(practice.btn_OptC.Visible Or practice.txt_OptCEng.Visible Or practice.lbl_C.Visible)
        Assert.IsFalse(practice.btn_OptD.Visible Or practice.txt_OptDMar.Visible Or practice.lbl_D.Visible)

        For number = 1 To practice.List_Ques.Items.Count
            Question(number.ToString())
            ' The expected value tests only for Null, while the form also hides the picture on
            ' null or empty, so the fixture must use that exact spelling.
            Assert.AreEqual(practice.List_QuesImg.Items(number - 1) <> "Null", practice.img_QuesImg.Visible, number.ToString())
            Assert.AreEqual(number <> trueFalse, practice.btn_OptC.Visible, number.ToString())
        Next
        ' Exactly one question in the fixture has a picture.
        Assert.AreEqual(1, practice.List_QuesImg.Items.Cast(Of String)().Count(Function(i) i <> "Null"))
    End Sub

    <Test>
    Public Sub ShowAnswerShowsTheAnswer()
        Assert.IsFalse(practice.txt_QuesAns.Visible)
        ' The answer box starts hidden, and each click toggles it because the handler follows the
        ' new Checked state.
        Raise(practice.CheckBox_Ans, "OnClick")
        Assert.IsTrue(practice.txt_QuesAns.Visible)
        Assert.AreEqual(Answer(1), practice.txt_QuesAns.Text)
        Raise(practice.CheckBox_Ans, "OnClick")
        Assert.IsFalse(practice.txt_QuesAns.Visible)
    End Sub

    <Test>
    Public Sub AQuestionBoxsFocusPutsTheCopyNoticeOnTheClipboard()
        ' The clipboard is filled with other text first, so the assert shows that the focus
        ' handler replaced it.
        Clipboard.SetText("copied")
        Raise(practice.txt_QuesNameEng, "OnGotFocus")
        Assert.AreEqual(CopyNotice, Clipboard.GetText())
    End Sub

    <Test>
    Public Sub ClosingPracticeShowsTheDashboard()
        practice.Close()
        Assert.IsTrue(Forms.frm_MCQDashboard.Visible)
    End Sub

    ''' <summary>
    ''' Each case is short in only one dimension, so the dashboard must require both a width of 1024
    ''' and a height of 768.
    ''' </summary>
    <TestCase(1000, 768)>
    <TestCase(1280, 600)>
    Public Sub ASmallScreenGetsTheResolutionMessage(width As Integer, height As Integer)
        practice.Close()
        Dim board = Forms.frm_MCQDashboard
        ' Screen keeps its bounds in a private field, and overwriting it makes the dashboard see a
        ' smaller primary display; the Finally block restores it so that later tests see the real
        ' size.
        Dim bounds = GetType(Screen).GetField("bounds", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim real = Screen.PrimaryScreen.Bounds
        bounds.SetValue(Screen.PrimaryScreen, New Drawing.Rectangle(0, 0, width, height))
        Try
            CollectionAssert.AreEqual({"Please Set your screen resolution at least : 1024 x 768"}, Said(Sub() board.btn_PracticeDemo.PerformClick()))
        Finally
            bounds.SetValue(Screen.PrimaryScreen, real)
        End Try
        Assert.IsTrue(board.Visible)
        ' Either a disposed form or one left hidden passes.
        Assert.IsTrue(Forms.frm_PracticeDemo.IsDisposed Or Not Forms.frm_PracticeDemo.Visible)
    End Sub
End Class
