Public Class AccountTests

    ''' <summary>
    ''' StartServer starts the server only once, so every instance of this class shares one server
    ''' and one store.
    ''' </summary>
    Public Sub New()
        StartServer()
    End Sub

    Private Shared Function LoginForm(ByVal id As String, ByVal password As String) As TalriLin.frmZalmeriaLogin
        Dim login As New TalriLin.frmZalmeriaLogin()
        login.txtUserID.Text = id
        login.txtUserPwd.Text = password
        Return login
    End Function

    <Fact>
    Public Sub LogInWithAPaidAccountKeepsTheIdAndPasswordAndWritesTheSystemLog()
        Store("UPDATE Company SET EndDate = date('now', '+30 days') WHERE Id = 'academy01'")
        Try
            Dim login As TalriLin.frmZalmeriaLogin = LoginForm("academy01", "Academy#2026")
            login.chkUserIdSaveTF.Checked = True
            login.chkUserPwdSaveTF.Checked = True
            ' Counted first, so the check below needs exactly one new SysLog row, whatever the
            ' shared store already holds.
            Dim logRows As Long = CLng(Store("SELECT COUNT(*) FROM SysLog WHERE LoginUserID = 'academy01'"))
            Using ui As New Ui()
                Ui.Run(login, "btnLogin_Click")
                Assert.Empty(ui.Messages)
            End Using
            Assert.Equal(DialogResult.OK, login.DialogResult)
            Assert.Equal("한빛학원", TalriLin.VARS.VARS_COMPANY_TITLE)
            Assert.Equal(logRows + 1, Store("SELECT COUNT(*) FROM SysLog WHERE LoginUserID = 'academy01'"))

            ' A new form's Load fills both boxes from the settings that were saved because both
            ' check boxes were ticked.
            Dim again As New TalriLin.frmZalmeriaLogin()
            Ui.Run(again, "frmZalmeriaLogin_Load")
            Assert.Equal("academy01", again.txtUserID.Text)
            Assert.Equal("Academy#2026", again.txtUserPwd.Text)
        Finally
            Store("UPDATE Company SET EndDate = '2025-12-01' WHERE Id = 'academy01'")
            ' Cleared so that later login forms start empty.
            TalriLin.My.Settings.LOGIN_SAVE_ID = ""
            TalriLin.My.Settings.LOGIN_SAVE_PWD = ""
        End Try
    End Sub

    <Fact>
    Public Sub LogInWithAWrongPasswordIsRefused()
        Dim login As TalriLin.frmZalmeriaLogin = LoginForm("academy01", "Wrong#2026")
        Using ui As New Ui()
            Ui.Run(login, "btnLogin_Click")
            Assert.Contains("잘못된 로그인 아이디 또는 비밀번호", ui.Messages.Single())
        End Using
        Assert.NotEqual(DialogResult.OK, login.DialogResult)
    End Sub

    <Fact>
    Public Sub LogInAfterTheUsagePeriodShowsTheMessageAndThePayWindow()
        Dim login As TalriLin.frmZalmeriaLogin = LoginForm("academy01", "Academy#2026")
        Dim payWindow As Form = Nothing
        Using ui As New Ui()
            ' Cancel closes the modal pay window so that btnLogin_Click can return.
            ui.When("frmPayAdd", Sub(f)
                                     payWindow = f
                                     f.DialogResult = DialogResult.Cancel
                                 End Sub)
            Ui.Run(login, "btnLogin_Click")
            Assert.Contains("이용기간이 끝났습니다", ui.Messages.First())
        End Using
        Assert.NotNull(payWindow)
        Assert.NotEqual(DialogResult.OK, login.DialogResult)
    End Sub

End Class
