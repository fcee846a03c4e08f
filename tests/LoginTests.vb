''' <summary>
''' Checks the login form's credentials, its messages for blank and wrong entries, its password
''' hint, and the start-up flow of the whole program. TryLogIn fills both boxes on the default login
''' form, clicks the login link and returns the messages shown. The last test runs the real
''' application loop and acts for the user from a timer.
''' </summary>
Public Class LoginTests

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
    End Sub

    Private Function TryLogIn(user As String, password As String) As List(Of String)
        Dim login = Forms.frm_Login
        login.Show()
        login.txt_UserName.Text = user
        login.txt_Password.Text = password
        Return Said(Sub() ClickLink(login.btn_login_link))
    End Function

    ''' <summary>
    ''' The upper-case case expects the same success, so the test requires the credential check to
    ''' ignore letter case.
    ''' </summary>
    <TestCase("ccc", "ccc")>
    <TestCase("CCC", "CCC")>
    Public Sub RightCredentialsOpenTheDashboardAndCloseTheLogin(user As String, password As String)
        Dim login = Forms.frm_Login
        CollectionAssert.IsEmpty(TryLogIn(user, password))
        ' After a success the login form must be disposed, not merely hidden.
        Assert.IsTrue(login.IsDisposed)
        Assert.IsTrue(Forms.frm_MCQDashboard.Visible)
    End Sub

    <TestCase("", "ccc")>
    <TestCase("ccc", "")>
    Public Sub EitherBoxBlankGetsTheBlankMessageAndOpensNothing(user As String, password As String)
        CollectionAssert.AreEqual({"Never Allowed Blank User Name/Password."}, TryLogIn(user, password))
        ' Only the login form may be open, so a blank entry must not create the dashboard.
        Assert.AreEqual(1, Application.OpenForms.Count)
        Assert.IsTrue(Forms.frm_Login.Visible)
    End Sub

    <Test>
    Public Sub AWrongPasswordIsToldToTryAgain()
        Dim shown = TryLogIn("ccc", "cc")
        Assert.AreEqual(1, shown.Count)
        ' Only the opening words of the message are fixed by this test.
        StringAssert.StartsWith("Try again with correct password", shown(0))
        Assert.AreEqual(1, Application.OpenForms.Count)
    End Sub

    <Test>
    Public Sub ForgotPasswordShowsTheHint()
        Dim login = Forms.frm_Login
        login.Show()
        Dim shown = Said(Sub() ClickLink(login.lbl_Suggest_Request))
        Assert.AreEqual(1, shown.Count)
        StringAssert.Contains("User Name : ccc", shown(0))
        StringAssert.Contains("Password : ccc", shown(0))
    End Sub

    <Test, Timeout(30000)>
    Public Sub TheProgramStartsAtTheLoginAndGoesOnUntilTheDashboardCloses()
        Dim seen As New List(Of String)
        ' Every 300 ms the tick records the names of the open forms. It logs in while the login
        ' form is alone and closes the dashboard once it stands alone, which the test expects to
        ' end Run.
        Dim user As New Timer With {.Interval = 300}
        AddHandler user.Tick,
            Sub()
                Dim open = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name).ToList()
                seen.Add(String.Join("+", open))
                If open.SequenceEqual({"frm_Login"}) Then
                    ClickLink(CType(Application.OpenForms(0), frm_Login).btn_login_link)
                ElseIf open.SequenceEqual({"frm_MCQDashboard"}) Then
                    Application.OpenForms(0).Close()
                End If
            End Sub
        user.Start()
        Call New Global.TorbeRix.My.MyApplication().Run({})
        user.Dispose()
        ' Exactly two snapshots are expected, so each screen must be caught on one tick only, and
        ' no tick may find both forms open or none.
        CollectionAssert.AreEqual({"frm_Login", "frm_MCQDashboard"}, seen)
    End Sub
End Class
