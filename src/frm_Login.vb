''' <summary>
''' Login form: the link handler lowercases both boxes, then checkLogin compares them with one fixed
''' pair, opening the dashboard on a match and otherwise showing an error.
''' </summary>
Public Class frm_Login


    Private Sub btn_login_link_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btn_login_link.LinkClicked

        ' Lowercasing first makes the match case-insensitive, e.g. "CCC" becomes "ccc" and passes;
        ' the boxes keep the lowered text.
        txt_UserName.Text = LCase(txt_UserName.Text)
        txt_Password.Text = LCase(txt_Password.Text)

        checkLogin()

    End Sub
    ''' <summary>
    ''' Returns 0 in every branch, so callers learn nothing of success.
    ''' </summary>
    Function checkLogin()

        ' Either box blank gets this error.
        If txt_UserName.Text = "" Or txt_Password.Text = "" Then

            MsgBox("Never Allowed Blank User Name/Password.", MsgBoxStyle.Critical, "Login error")
            txt_UserName.Focus()

        ElseIf txt_UserName.Text = "ccc" And txt_Password.Text = "ccc" Then

            ' The dashboard is shown before this form closes.
            Call frm_MCQDashboard.Show()
            Me.Close()

        Else
            MsgBox("Try again with correct password" _
                   & vbCrLf & "           OR" _
                   & vbCrLf & " Contact Administrator for correct credential.", MsgBoxStyle.Critical, "Login error")
        End If

        Return 0

    End Function


    Private Sub lbl_Suggest_Request_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl_Suggest_Request.LinkClicked

        ' Shows the same pair checkLogin accepts.
        MsgBox("User Name : ccc" _
               & vbCrLf & "           And" _
               & vbCrLf & " Password : ccc", MsgBoxStyle.Information, "Password")

    End Sub
End Class
