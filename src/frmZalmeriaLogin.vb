''' <summary>
''' Login form for the notifier: it fills the ID and password from user settings and may log in at
''' once on load, checks the credentials through a stored procedure, copies the matching row into
''' shared VARS_ values, and closes with OK only when the account's end date has not yet been
''' reached. sbUserLoginAction drives the flow. It must call sbUserLogin first, because that step
''' sets blnLoginResult and VARS_COMPANY_ENDDATE, which are both read right after. Saved passwords
''' are kept encrypted per Windows user and turned back into text by the two shared helpers.
''' </summary>
Public Class frmZalmeriaLogin
    Private dt As New DataTable
    Private blnLoginResult As Boolean = False

    Private Sub frmZalmeriaLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblVersion.Text = "Ver. " + Application.ProductVersion

            txtUserID.Text = My.Settings.LOGIN_SAVE_ID
            ' A saved value that isn't a protected blob comes back unchanged from
            ' fnUnprotectSavedPwd, so it still fills the box.
            txtUserPwd.Text = fnUnprotectSavedPwd(My.Settings.LOGIN_SAVE_PWD)
            ' Each box starts ticked only when something was saved for it, so the next successful
            ' login keeps the user's earlier choice.
            chkUserIdSaveTF.Checked = (My.Settings.LOGIN_SAVE_ID.Length > 0)
            chkUserPwdSaveTF.Checked = (My.Settings.LOGIN_SAVE_PWD.Length > 0)

            ' Auto-login runs straight from Load, before the user can edit the fields.
            If My.Settings.IS_START_ON_BOOTUP = True Then
                Call sbUserLoginAction()
            End If

        Catch ex As Exception
            ErrorReports("알림이벨:BASIC", ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Call sbUserLoginAction()
    End Sub

    Private Sub lblExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.Click
        Application.Exit()
    End Sub

    Private Sub btnUserRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserRegister.Click
        Try
            Dim frmAddUserReg As New frmUserRegister()

            If frmAddUserReg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            End If
            frmAddUserReg.Dispose()

        Catch ex As Exception
            ErrorReports("알림이벨:btnUserRegister_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub


#Region "Method Area"
    Private Sub sbUserLoginAction()
        Try
            Call sbUserLogin()

            If blnLoginResult = True Then

                ' Both dates are formatted as fixed-width, zero-padded yyyy-MM-dd, so comparing
                ' the strings orders them by date. The strict less-than rejects a login on the end
                ' date itself.
                If Now.ToString("yyyy-MM-dd") < VARS_COMPANY_ENDDATE.ToString("yyyy-MM-dd") Then
                    Call sbUserLoginInfoSave()

                    Call FUNC.WritingSystemLog(VARS_COMPANY_CODE, VARS_USER_ID)

                    ' Setting DialogResult closes the modal form and hands OK to whoever showed
                    ' it. Every other path leaves the form open.
                    DialogResult = Windows.Forms.DialogResult.OK
                Else

                    MsgBox("알리미 벨 이용기간이 끝났습니다." & vbCrLf & _
                           "이용료를 결제하여 주세요.", _
                            vbExclamation, "알림이 벨")
                    ' After the payment dialog the form stays open, so the user can log in again.
                    Dim frmAddPayAdd As New frmPayAdd()

                    If frmAddPayAdd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    End If

                End If

            Else
                MsgBox("잘못된 로그인 아이디 또는 비밀번호입니다." & vbCrLf & _
                       "확인 후 다시 입력하여 주십시요.", vbExclamation, "알림이 벨")
                txtUserID.Focus()
            End If
        Catch ex As Exception
            ErrorReports("알림이벨:sbUserLoginAction", ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub sbUserLogin()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The password is sent as an MD5 hash, so the procedure must compare against hashed
            ' values.
            dt = fnGetZalmeriaExecProcSelect("SP_TALRILIN_COMPANY_LOGIN",
                                          New SqlClient.SqlParameter("@UserID", txtUserID.Text),
                                          New SqlClient.SqlParameter("@UserPwd", NControlLibrary3.DF.fnReturnMD5(txtUserPwd.Text)))

            If dt.Rows.Count > 0 Then
                ' If the procedure returns several rows, the last row's values are the ones that
                ' stay in the shared variables.
                For Each dataR As DataRow In dt.Rows
                    VARS_COMPANY_CODE = dataR.Item("AdminCode")
                    VARS_USER_ID = dataR.Item("Id")
                    VARS_USER_NAME = dataR.Item("Name")

                    VARS_COMPANY_TEL = dataR.Item("Tel")
                    VARS_COMPANY_MOBILE = dataR.Item("Mobile")

                    VARS_COMPANY_TITLE = dataR.Item("CompanyTitle")
                    VARS_COMPANY_NAME = dataR.Item("CompanyName")
                    VARS_COMPANY_NUMBER = dataR.Item("CompanyNumber")

                    VARS_COMPANY_CONDITION = dataR.Item("CompanyCondition")
                    VARS_COMPANY_ITEM = dataR.Item("CompanyItem")
                    VARS_COMPANY_ENDDATE = dataR.Item("EndDate")

                    blnLoginResult = True
                Next

                blnLoginResult = True
            Else
                blnLoginResult = False
            End If

        Catch ex As Exception
            ErrorReports("알림이벨:sbUserLogin", ex.Message, ex.StackTrace)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtUser_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserID.TextChanged, txtUserPwd.TextChanged
        ' Login stays disabled until both boxes hold at least one character.
        btnLogin.Enabled = txtUserID.Text.Length > 0 And txtUserPwd.Text.Length > 0
    End Sub

    Private Sub sbUserLoginInfoSave()
        Try
            ' The ADMIN and GUEST IDs are matched in any letter case and never change the saved
            ' settings.
            If txtUserID.Text.ToUpper <> "ADMIN" And txtUserID.Text.ToUpper <> "GUEST" Then

                If chkUserIdSaveTF.Checked = True Then
                    My.Settings.LOGIN_SAVE_ID = txtUserID.Text
                Else
                    My.Settings.LOGIN_SAVE_ID = ""
                End If

                If chkUserPwdSaveTF.Checked = True Then
                    My.Settings.LOGIN_SAVE_PWD = fnProtectSavedPwd(txtUserPwd.Text)
                Else
                    My.Settings.LOGIN_SAVE_PWD = ""
                End If

                My.Settings.Save()
            End If

        Catch ex As Exception
            ErrorReports("알림이벨:sbUserLoginInfoSave", ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Shared Function fnProtectSavedPwd(ByVal strPwd As String) As String
        If String.IsNullOrEmpty(strPwd) Then Return ""
        Dim bytData As Byte() = System.Text.Encoding.UTF8.GetBytes(strPwd)
        ' DPAPI with CurrentUser scope means only the same Windows account can decrypt the value.
        ' Base64 turns the bytes into text for the string setting.
        Return Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(bytData, Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
    End Function

    Private Shared Function fnUnprotectSavedPwd(ByVal strSaved As String) As String
        If String.IsNullOrEmpty(strSaved) Then Return ""
        Try
            ' A value that isn't valid Base64 throws FormatException, and a blob from another user
            ' or machine throws CryptographicException. Both cases return the stored text as it
            ' is.
            Dim bytData As Byte() = System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(strSaved), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)
            Return System.Text.Encoding.UTF8.GetString(bytData)
        Catch ex As FormatException
            Return strSaved
        Catch ex As System.Security.Cryptography.CryptographicException
            Return strSaved
        End Try
    End Function
#End Region

End Class
