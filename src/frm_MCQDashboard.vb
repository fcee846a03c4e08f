' Lets the user leave the dashboard for the exam or practice screens, hiding itself once the next
' form is shown. Link labels open web pages with the system's default handler. Practice opens only
' when the primary screen is at least 1024 by 768; otherwise a message box explains the
' requirement. The dashboard is hidden rather than closed, so it stays loaded.
Partial Public Class frm_MCQDashboard
    Inherits System.Windows.Forms.Form

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub btn_ExamDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ExamDemo.Click
        ' Shows the project's default instance of the exam form before hiding, so a window is
        ' visible throughout.
        frm_startExamShow.Show()
        Me.Hide()

    End Sub

    Private Sub btn_PracticeDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PracticeDemo.Click
        Dim scrw, scrH As Integer
        scrw = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        scrH = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height

        ' Both the width and the height gate practice. They are read from the primary screen, not
        ' the one this window is on.
        If scrw >= 1024 And scrH >= 768 Then

            ' Reached only when the size check passes. The practice form opens modeless before
            ' the dashboard hides.
            frm_PracticeDemo.Show()
            Me.Hide()
        Else


            ' The dashboard stays visible and nothing else is opened.
            MsgBox("Please Set your screen resolution at least : 1024 x 768")


        End If

    End Sub

    Private Sub lbl_Client_Website_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl_Client_Website.LinkClicked

        Dim Address As String
        ' The target is the label's displayed text, so changing its caption changes the page
        ' opened.
        Address = lbl_Client_Website.Text
        Process.Start(Address)

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        Dim Address As String = "http://student.nielit.in"
        Process.Start(Address)

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim Address As String = "http://www.nielit.gov.in/Certificate/"
        Process.Start(Address)

    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Dim Address As String = "http://www.vendorsite.example"
        Process.Start(Address)

    End Sub


End Class
