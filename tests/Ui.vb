Imports System.Reflection

' Drives the program's forms as a user does, for the tests.
Friend Module Ui

    ' The program's own default form instances, as its code reaches them.
    ReadOnly Property Forms As Global.TorbeRix.My.MyProject.MyForms
        Get
            Return Global.TorbeRix.My.MyProject.Forms
        End Get
    End Property

    ' Runs the action and returns the text of each message box it showed, closing each one.
    Function Said(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim watch As New Timer With {.Interval = 20}
        AddHandler watch.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                        seen.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    End If
                Next
            End Sub
        watch.Start()
        Try
            action()
        Finally
            watch.Dispose()
        End Try
        Return seen
    End Function

    ' Raises a control's event as a click or focus does, through its protected On... method.
    Sub Raise(target As Control, method As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Sub ClickLink(link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ' Ends every form, so the next test starts from new default instances.
    Sub CloseAll()
        Forms.frm_startExamShow = Nothing
        Forms.frm_PracticeDemo = Nothing
        Forms.frm_MCQDashboard = Nothing
        Forms.frm_Login = Nothing
    End Sub

    ' Logs in through the login form and returns the dashboard it opened.
    Function Dashboard() As frm_MCQDashboard
        Dim login = Forms.frm_Login
        login.Show()
        ClickLink(login.btn_login_link)
        Return Forms.frm_MCQDashboard
    End Function
End Module
