' Runs a practice round of bilingual multiple-choice questions held in parallel list boxes,
' showing one question at a time and checking the picked option against the stored answer. The
' number in txt_QuesNo drives everything. Next, Previous and Submit change that number and then
' call the search click handler, which checks it against txt_QuesTot and, if it is in range, calls
' search_EditQuestion to fill the text boxes from index QuesIndex. The four option buttons share
' txt_ChoiceAns as the current choice, which Submit reads and then clears. Clicks and focus
' changes on the question and option boxes overwrite the clipboard with a fixed message.
Partial Public Class frm_PracticeDemo
    Inherits System.Windows.Forms.Form

    Private Sub frm_PracticeDemo_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the practice form shows the dashboard's default instance again, and the close
        ' itself is not cancelled.
        frm_MCQDashboard.Show()
    End Sub

    Private Sub frm_PracticeDemo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The total comes from the English question list only. search_EditQuestion reads the same
        ' index from every other list, so each list must hold at least as many items.
        txt_QuesTot.Text = List_Ques.Items.Count
        ' Shows whichever number txt_QuesNo holds at load. A blank or out-of-range value falls
        ' back to question 1 through the search handler.
        btn_SearchQues_Click(sender, New System.EventArgs)

    End Sub

    Private Sub btn_SearchQues_Click(sender As System.Object, e As System.EventArgs) Handles btn_SearchQues.Click
        ' Clearing a button that was set raises its CheckedChanged, and that handler writes the
        ' button's text into txt_ChoiceAns, so the choice is cleared after them.
        btn_OptA.Checked = False
        btn_OptB.Checked = False
        btn_OptC.Checked = False
        btn_OptD.Checked = False
        txt_ChoiceAns.Text = ""
        ' QuesIndex is zero-based, so question 1 reads item 0 of every list. It is set before the
        ' range check and keeps its new value even when the check fails.
        QuesIndex = (Val(txt_QuesNo.Text)) - 1

        ' Val returns 0 for blank or non-numeric text, so such input fails the lower bound and
        ' lands in the Else branch. After the message the number resets to 1, and the search runs
        ' again if there is a question 1.
        If Val(txt_QuesNo.Text) <= Val(txt_QuesTot.Text) And Val(txt_QuesNo.Text) >= 1 Then
            ' Reached only for numbers from 1 to the total, so QuesIndex lies between 0 and total
            ' minus 1.
            search_EditQuestion()
        Else
            MsgBox("Enter Correct Numbers ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Ques Number")
            txt_QuesNo.Text = 1
            ' The guard stops the recursion when there are no questions. With a total of 0,
            ' question 1 would fail the check again and repeat the message without end.
            If Val(txt_QuesTot.Text) >= 1 Then btn_SearchQues_Click(sender, New System.EventArgs)
        End If
    End Sub
    Private Sub search_EditQuestion()

        Try 'Search Question
            ' The text is converted to a number for this comparison. The search handler only calls
            ' this method with numbers from 1 upward, so the test holds on that path.
            If txt_QuesNo.Text >= 0 Then
                ' The English box shows the English text followed by the Marathi text on a new
                ' line, while the Mar box holds the Marathi text alone. An index past the end of
                ' any list throws, and the Catch shows that message with the boxes only partly
                ' filled.
                txt_QuesNameEng.Text = List_Ques.Items.Item(QuesIndex) & vbCrLf & List_Ques_Mar.Items.Item(QuesIndex)
                txt_QuesNameMar.Text = List_Ques_Mar.Items.Item(QuesIndex)

                txt_OptAEng.Text = List_OptA.Items.Item(QuesIndex) & vbCrLf & List_OptA_Mar.Items.Item(QuesIndex)
                txt_OptAMar.Text = List_OptA_Mar.Items.Item(QuesIndex)

                txt_OptBEng.Text = List_OptB.Items.Item(QuesIndex) & vbCrLf & List_OptB_Mar.Items.Item(QuesIndex)
                txt_OptBMar.Text = List_OptB_Mar.Items.Item(QuesIndex)

                txt_OptCEng.Text = List_OptC.Items.Item(QuesIndex) & vbCrLf & List_OptC_Mar.Items.Item(QuesIndex)
                txt_OptCMar.Text = List_OptC_Mar.Items.Item(QuesIndex)

                txt_OptDEng.Text = List_OptD.Items.Item(QuesIndex) & vbCrLf & List_OptD_Mar.Items.Item(QuesIndex)
                txt_OptDMar.Text = List_OptD_Mar.Items.Item(QuesIndex)

                txt_QuesAns.Text = List_Ans.Items.Item(QuesIndex)

                txt_QuesImg.Text = List_QuesImg.Items.Item(QuesIndex)

                ' rc marks a loaded record. This method only ever sets it to 1, so the placeholder
                ' branch below runs only if rc was 0 before the call.
                rc = 1

            End If

            '-----Image Checking--------
            If txt_QuesImg.Text = "Null" Or txt_QuesImg.Text = "null" Or txt_QuesImg.Text = "" Then
                img_QuesImg.Visible = False
            Else
                img_QuesImg.Visible = True
            End If

            ' After the fill above, each Eng box contains a line break, so it can never equal any
            ' of the three values. In practice an option is hidden when its Marathi text is empty,
            ' Null or null. Its button is hidden along with it, so a blank option can't be picked.
            If txt_OptAEng.Text = "" Or txt_OptAMar.Text = "" Or txt_OptAEng.Text = "Null" Or txt_OptAMar.Text = "Null" Or txt_OptAEng.Text = "null" Or txt_OptAMar.Text = "null" Then
                txt_OptAEng.Visible = False
                txt_OptAMar.Visible = False
                btn_OptA.Visible = False
                lbl_A.Visible = False
            Else
                txt_OptAEng.Visible = True
                txt_OptAMar.Visible = True
                btn_OptA.Visible = True
                lbl_A.Visible = True
            End If

            If txt_OptBEng.Text = "" Or txt_OptBMar.Text = "" Or txt_OptBEng.Text = "Null" Or txt_OptBMar.Text = "Null" Or txt_OptBEng.Text = "null" Or txt_OptBMar.Text = "null" Then
                txt_OptBEng.Visible = False
                txt_OptBMar.Visible = False
                btn_OptB.Visible = False
                lbl_B.Visible = False
            Else
                txt_OptBEng.Visible = True
                txt_OptBMar.Visible = True
                btn_OptB.Visible = True
                lbl_B.Visible = True
            End If

            If txt_OptCEng.Text = "" Or txt_OptCMar.Text = "" Or txt_OptCEng.Text = "Null" Or txt_OptCMar.Text = "Null" Or txt_OptCEng.Text = "null" Or txt_OptCMar.Text = "null" Then
                txt_OptCEng.Visible = False
                txt_OptCMar.Visible = False
                btn_OptC.Visible = False
                lbl_C.Visible = False
            Else
                txt_OptCEng.Visible = True
                txt_OptCMar.Visible = True
                btn_OptC.Visible = True
                lbl_C.Visible = True
            End If

            If txt_OptDEng.Text = "" Or txt_OptDMar.Text = "" Or txt_OptDEng.Text = "Null" Or txt_OptDMar.Text = "Null" Or txt_OptDEng.Text = "null" Or txt_OptDMar.Text = "null" Then
                txt_OptDEng.Visible = False
                txt_OptDMar.Visible = False
                btn_OptD.Visible = False
                lbl_D.Visible = False
            Else
                txt_OptDEng.Visible = True
                txt_OptDMar.Visible = True
                btn_OptD.Visible = True
                lbl_D.Visible = True
            End If

            ' The placeholder texts restore the form's empty look, and the number is set to 0. A
            ' following Next then goes to question 1, while Previous goes to -1, which the search
            ' handler rejects before returning to question 1.
            If rc = 0 Then
                MsgBox("No such record found to Display !!!", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, "Examination ")
                txt_QuesNameEng.Text = "English Question"
                txt_QuesNameMar.Text = "मराठीत / हिंदीत प्रश्न"
                txt_OptAEng.Text = "Option A"
                txt_OptAMar.Text = "पर्याय अ"
                txt_OptBEng.Text = "Option B"
                txt_OptBMar.Text = "पर्याय ब"
                txt_OptCEng.Text = "Option C"
                txt_OptCMar.Text = "पर्याय क"
                txt_OptDEng.Text = "Option D"
                txt_OptDMar.Text = "पर्याय ड"
                txt_QuesAns.Text = "Ans"
                txt_ChoiceAns.Text = ""

                btn_OptA.Checked = False
                btn_OptB.Checked = False
                btn_OptC.Checked = False
                btn_OptD.Checked = False
                txt_QuesImg.Text = "Null"
                txt_QuesNo.Text = "0"

            End If
        Catch ex As Exception
            ' Any failure while filling, such as an index beyond the end of a list, ends here and
            ' shows the exception's message.
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)

        End Try
    End Sub

    Private Sub btn_OptA_Checked(sender As System.Object, e As System.EventArgs) Handles btn_OptA.CheckedChanged
        ' CheckedChanged fires on both checking and unchecking, so the choice becomes this
        ' button's caption either way. Submit compares that caption with the stored answer text,
        ' so the two must match exactly.
        txt_ChoiceAns.Text = btn_OptA.Text
    End Sub

    Private Sub btn_OptB_Checked(sender As System.Object, e As System.EventArgs) Handles btn_OptB.CheckedChanged
        txt_ChoiceAns.Text = btn_OptB.Text
    End Sub

    Private Sub btn_OptC_Checked(sender As System.Object, e As System.EventArgs) Handles btn_OptC.CheckedChanged
        txt_ChoiceAns.Text = btn_OptC.Text
    End Sub

    Private Sub btn_OptD_Checked(sender As System.Object, e As System.EventArgs) Handles btn_OptD.CheckedChanged
        txt_ChoiceAns.Text = btn_OptD.Text
    End Sub

    Private Sub btn_NextQues_Click(sender As System.Object, e As System.EventArgs) Handles btn_NextQues.Click
        Try
            If IsNumeric(txt_QuesNo.Text) Then
                ' Non-numeric text is left unchanged. Val then reads it as 0, so the search
                ' rejects it and resets to question 1.
                txt_QuesNo.Text = Val(txt_QuesNo.Text) + 1
            End If

            ' With 10 questions, for example, Next from question 10 makes the number 11. That
            ' fails this test, so the message shows and the round wraps back to question 1.
            If Val(txt_QuesNo.Text) <= Val(txt_QuesTot.Text) Then
                btn_SearchQues_Click(sender, New System.EventArgs)

            Else
                MsgBox("No such record found to Display !!!", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, "Search ")
                txt_QuesNo.Text = 1
                btn_SearchQues_Click(sender, New System.EventArgs)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub btn_PreviousQues_Click(sender As System.Object, e As System.EventArgs) Handles btn_PreviousQues.Click

        Try

            If IsNumeric(txt_QuesNo.Text) Then
                ' There is no lower check here. From question 1 the number becomes 0, and the
                ' search handler rejects it, shows its message and returns to question 1.
                txt_QuesNo.Text = Val(txt_QuesNo.Text) - 1

            End If

            btn_SearchQues_Click(sender, New System.EventArgs)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub btn_SubmitQues_Click(sender As System.Object, e As System.EventArgs) Handles btn_SubmitQues.Click

        Try
            ' After a wrong answer the Finally block empties the choice while the button stays
            ' checked. Re-clicking a checked button raises no CheckedChanged, so until a different
            ' button is picked, every Submit stops here.
            If txt_ChoiceAns.Text = "" Then
                MsgBox("Please select Answer Choice !!!", MsgBoxStyle.Critical, "Answer Choice ")
                Exit Sub
            End If

            ' A plain string comparison between the answer from List_Ans and the caption of the
            ' picked button.
            If txt_QuesAns.Text = txt_ChoiceAns.Text Then

                MsgBox("Correct Answer, Well done !!!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Answer ")

                ' A correct answer moves straight on through the Next handler, whose search also
                ' clears the option buttons.
                btn_NextQues_Click(sender, New System.EventArgs)
            Else
                MsgBox("Wrong Answer, Let's Try Again !!!", MsgBoxStyle.Critical, "Answer ")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        Finally
            ' Runs on every path, including the early Exit Sub, so each Submit leaves the choice
            ' empty.
            txt_ChoiceAns.Text = ""
        End Try
    End Sub

    Private Sub txt_QuesNameEng_Click(sender As System.Object, e As System.EventArgs) Handles txt_QuesNameEng.Click
        ' Each click, focus gain and focus loss on the question and option boxes replaces the
        ' clipboard contents with this fixed message. Text copied from a box is therefore
        ' overwritten as soon as focus leaves it.
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_QuesNameEng_GotFocus(sender As System.Object, e As System.EventArgs) Handles txt_QuesNameEng.GotFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_QuesNameEng_LostFocus(sender As System.Object, e As System.EventArgs) Handles txt_QuesNameEng.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_QuesNameMar_Click(sender As System.Object, e As System.EventArgs) Handles txt_QuesNameMar.Click
        Clipboard.SetText("Don't try again , Never done Copy process")
    End Sub

    Private Sub txt_QuesNameMar_GotFocus(sender As System.Object, e As System.EventArgs) Handles txt_QuesNameMar.GotFocus
        Clipboard.SetText("Don't try again , Never done Copy process")
    End Sub

    Private Sub txt_QuesNameMar_LostFocus(sender As System.Object, e As System.EventArgs) Handles txt_QuesNameMar.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptAEng_Click(sender As System.Object, e As System.EventArgs) Handles txt_OptAEng.Click
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptAEng_GotFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptAEng.GotFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptAEng_LostFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptAEng.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptAMar_Click(sender As System.Object, e As System.EventArgs) Handles txt_OptAMar.Click
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptAMar_GotFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptAMar.GotFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptAMar_LostFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptAMar.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptBEng_Click(sender As System.Object, e As System.EventArgs) Handles txt_OptBEng.Click
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptBEng_GotFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptBEng.GotFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptBEng_LostFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptBEng.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptBMar_Click(sender As System.Object, e As System.EventArgs) Handles txt_OptBMar.Click
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptBMar_GotFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptBMar.GotFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptBMar_LostFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptBMar.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptCEng_Click(sender As System.Object, e As System.EventArgs) Handles txt_OptCEng.Click
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptCEng_GotFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptCEng.GotFocus
        Clipboard.SetText("Don't try again , Never done Copy process")
    End Sub

    Private Sub txt_OptCEng_LostFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptCEng.LostFocus
        Clipboard.SetText("Don't try again , Never done Copy process")
    End Sub

    Private Sub txt_OptCMar_Click(sender As System.Object, e As System.EventArgs) Handles txt_OptCMar.Click
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptCMar_GotFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptCMar.GotFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptCMar_LostFocus(sender As System.Object, e As System.EventArgs) Handles txt_OptCMar.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptDEng_Click(sender As System.Object, e As System.EventArgs) Handles txt_OptDEng.Click
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

End Class
