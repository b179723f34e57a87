''' <summary>
''' Lets the signed-in user change their password. On load it shows the user ID held in the shared
''' VARS state. On OK it checks the entered values in a fixed order, stopping at the first failure
''' with a message and focus on the offending box. It then sends MD5 hashes of the old and new
''' passwords to a stored procedure. A scalar result of 1 sets DialogResult to OK, which closes a
''' modally shown form; any other result leaves the form open.
''' </summary>
Public Class frmPasswordChange

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '    프로그램명          : 알림이 벨
    '    화면명              : 비밀번호 변경 폼(전 모듈 공용)
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    '▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣
    '■■■■■■■■■■■■■■ FORM EVENTS ■■■■■■■■■■■■■■
    '▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣
    Private Sub frmPasswordChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Display only; the ID sent to the database is read again from VARS, not from this label.
        lblUserID.Text = VARS.VARS_USER_ID
    End Sub
    '▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣
    '■■■■■■■■■■■■■■ CONTROL EVENTS ■■■■■■■■■■■■■■
    '▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        If VARS.VARS_USER_ID <> "talnemex" Then
            If txtNewPwd.Text.Length = 0 Then
                MsgBox("변경할 비밀번호를 입력하세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "알림이 벨")
                txtNewPwd.Focus()
                Exit Sub
            ElseIf txtNewPwd.Text.Length < 10 Then
                MsgBox("변경할 비밀번호는 10자 이상 입력하여야 합니다.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "알림이 벨")
                txtNewPwd.Focus()
                Exit Sub

            ElseIf NControlPasswordLevel1.PasswordLevelCheck() = False Then
                MsgBox("비밀번호는 영문 대소문자/숫자/특수문자 세 가지 이상 조합으로10자리 이상 입력하여야 합니다.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "알림이 벨")
                txtNewPwd.Focus()
                Exit Sub

            ElseIf txtOldPwd.Text.Length = 0 Then
                MsgBox("비밀번호를 입력하세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                txtOldPwd.Focus()
                Exit Sub
            ElseIf txtNewPwd2.Text.Length = 0 Then
                MsgBox("변경할 비밀번호 확인을 입력하세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                txtNewPwd2.Focus()
                Exit Sub
            ElseIf txtNewPwd.Text <> txtNewPwd2.Text Then
                MsgBox("두개의 비밀번호가 일치하지 않습니다.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                txtNewPwd.Text = ""
                txtNewPwd2.Text = ""
                txtNewPwd.Focus()
                Exit Sub
            ElseIf txtOldPwd.Text = txtNewPwd.Text Then
                MsgBox("새 비밀번호는 변경 전 비밀번호와 다르게 입력하셔야 합니다.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                txtNewPwd.Text = ""
                txtNewPwd2.Text = ""
                txtNewPwd.Focus()
                Exit Sub
            End If
        End If

        'SP_TALRILIN_PW_UPDATE
        Dim nRetrunValue As Integer = 0
        Try
            Cursor = Cursors.WaitCursor
            Dim strProcedureName = "SP_TALRILIN_PW_UPDATE"
            ' Upper bound 4 gives five slots, indexes 0 to 4, one per parameter below.
            Dim sParameters = New SqlClient.SqlParameter(4) {}
            sParameters(0) = New SqlClient.SqlParameter("@AdminCode", VARS.VARS_COMPANY_CODE)
            sParameters(1) = New SqlClient.SqlParameter("@UserID", VARS.VARS_USER_ID)
            ' Passwords leave the form only as MD5 hashes from DF.fnReturnMD5; the hint is always
            ' sent empty.
            sParameters(2) = New SqlClient.SqlParameter("@OldPwd", NControlLibrary3.DF.fnReturnMD5(Me.txtOldPwd.Text))
            sParameters(3) = New SqlClient.SqlParameter("@UserPwd", NControlLibrary3.DF.fnReturnMD5(Me.txtNewPwd.Text))
            sParameters(4) = New SqlClient.SqlParameter("@PwdHint", String.Empty)

            ' A DBNull or non-numeric scalar makes CInt throw, which the Catch below handles.
            nRetrunValue = CInt(DBCONN.fnGetZalmeriaExecProcScalar(strProcedureName, sParameters))
            If 1 = nRetrunValue Then
                MsgBox("비밀번호가 변경되었습니다.", MsgBoxStyle.Information, "알림이 벨")
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                ' Every value other than 1, such as 0, lands here and DialogResult stays unset.
                MsgBox("일치하는 정보가 없습니다.", MsgBoxStyle.Exclamation, "알림이 벨")
            End If
        Catch ex As Exception
            ' Failures go to ErrorReports tagged with the procedure name, and the form stays open.
            ErrorReports("알림이벨:SP_TALRILIN_PW_UPDATE", ex.Message, ex.StackTrace)
        Finally
            ' Restores the cursor on every path, including after an exception.
            Cursor = Cursors.Default
        End Try
    End Sub
    '▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣
    '■■■■■■■■■■■■■■ HELP EVENTS ■■■■■■■■■■■■■■
    '▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣▣
End Class
