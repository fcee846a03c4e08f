' Links each answer option's clickable parts to its option button, lets a checkbox show or hide
' the answer box, and overwrites the clipboard when the D option boxes get focus, lose focus or
' are clicked. Clicking either language text box of an option, or its letter label, sets the
' matching btn_Opt button's Checked, so the whole row selects one option. The handlers keep no
' state of their own beyond the form's controls, and none depends on another having run first.
Partial Public Class frm_PracticeDemo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clipboard.SetText replaces whatever the user copied, so anything copied from this box is
    ''' overwritten again when focus leaves it.
    ''' </summary>
    Private Sub txt_OptDEng_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_OptDEng.GotFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptDEng_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_OptDEng.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    ''' <summary>
    ''' Click is handled as well as focus changes, so even clicking an already focused Marathi D box
    ''' resets the clipboard.
    ''' </summary>
    Private Sub txt_OptDMar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_OptDMar.Click
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptDMar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_OptDMar.GotFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub txt_OptDMar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_OptDMar.LostFocus
        Clipboard.SetText("Don't try again, Never done Copy process")
    End Sub

    Private Sub img_QuesImg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles img_QuesImg.Click

    End Sub

    Private Sub btn_AddQuesTask_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_AddQuesTask.Click

    End Sub

    ''' <summary>
    ''' MouseClick fires only for mouse clicks, so tabbing into an option box does not select its
    ''' option.
    ''' </summary>
    Private Sub txt_OptAEng_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_OptAEng.MouseClick
        btn_OptA.Checked = True
    End Sub

    Private Sub txt_OptAMar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_OptAMar.MouseClick
        btn_OptA.Checked = True
    End Sub

    Private Sub txt_OptBEng_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_OptBEng.MouseClick
        btn_OptB.Checked = True
    End Sub

    Private Sub txt_OptBMar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_OptBMar.MouseClick
        btn_OptB.Checked = True
    End Sub

    Private Sub txt_OptCEng_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_OptCEng.MouseClick
        btn_OptC.Checked = True
    End Sub

    Private Sub txt_OptCMar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_OptCMar.MouseClick
        btn_OptC.Checked = True
    End Sub

    ''' <summary>
    ''' A mouse click on an unfocused D box raises GotFocus before MouseClick, so the clipboard is
    ''' replaced and option D checked.
    ''' </summary>
    Private Sub txt_OptDEng_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_OptDEng.MouseClick
        btn_OptD.Checked = True
    End Sub

    Private Sub txt_OptDMar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_OptDMar.MouseClick
        btn_OptD.Checked = True
    End Sub

    Private Sub lbl_A_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_A.Click
        btn_OptA.Checked = True
    End Sub

    Private Sub lbl_B_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_B.Click
        btn_OptB.Checked = True
    End Sub

    Private Sub lbl_C_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_C.Click
        btn_OptC.Checked = True
    End Sub

    Private Sub lbl_D_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_D.Click
        btn_OptD.Checked = True
    End Sub

    ''' <summary>
    ''' Click fires after the checkbox has toggled itself, so Checked already holds the new state:
    ''' ticking it shows txt_QuesAns and unticking hides it. Setting Checked from code does not
    ''' raise Click, so the answer box will not follow such changes.
    ''' </summary>
    Private Sub CheckBox_Ans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Ans.Click
        If CheckBox_Ans.Checked = True Then
            txt_QuesAns.Visible = True
        Else
            txt_QuesAns.Visible = False
        End If
    End Sub
End Class
