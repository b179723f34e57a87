Partial Public Class frmUserRegister
    Inherits System.Windows.Forms.Form

#Region "결제 라디오버튼 변화 이벤트 처리"
    ''' <summary>
    ''' All four payment radio buttons share this handler; it turns the pay button on when a method
    ''' is checked and warns about bank deposit timing.
    ''' </summary>
    Private Sub rdoPayMent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rdoPayDivMobile.CheckedChanged, rdoPayDivOnline.CheckedChanged, rdoPayDivSelBank.CheckedChanged, rdoPayDivCredit.CheckedChanged

        ' CheckedChangeTF alternates between calls: one call does the work and sets it, and the
        ' next call only clears it, because moving the choice between two buttons raises two
        ' events.
        If Me.CheckedChangeTF = False Then
            Try
                If Me.rdoPayDivCredit.Checked = True Then
                    Me.btnPaymentNowPrice.Enabled = True
                ElseIf Me.rdoPayDivSelBank.Checked Then
                    Me.btnPaymentNowPrice.Enabled = True
                ElseIf Me.rdoPayDivMobile.Checked Then
                    Me.btnPaymentNowPrice.Enabled = True
                ElseIf Me.rdoPayDivOnline.Checked Then
                    Me.btnPaymentNowPrice.Enabled = True
                    ' Only the bank deposit choice shows this notice, and only on a call that does
                    ' the work.
                    MsgBox("무통장 입금은 업무시간 외에는 처리에 어려움이 있을 수 있습니다.", MsgBoxStyle.Exclamation, "알림이벨")
                Else
                    ' With no method checked the pay button stays off, so payment cannot start
                    ' without a method.
                    Me.btnPaymentNowPrice.Enabled = False
                End If
            Catch ex As Exception
                Call ErrorReports("알림이벨:rdoPayMent_CheckedChanged", ex.Message, ex.StackTrace)
            Finally
                ' This is set in Finally so the flag flips even when the body fails, which keeps
                ' the alternation in step.
                Me.CheckedChangeTF = True
            End Try
        Else
            Me.CheckedChangeTF = False
        End If
    End Sub
#End Region

#Region "회원정보 데이터베이스 입력"
    ''' <summary>
    ''' Builds AdminCode for the account, then creates the company account through a stored
    ''' procedure; the outcome is shown to the user and set as DialogResult, and nothing is thrown.
    ''' </summary>
    Private Sub sbCreateDataBase()
        Dim rand As New Random

        Try
            '광고코드를 생성한다.
            AdminCode = "ALB"
            AdminCode &= Strings.Right(Now.Year.ToString, 2)
            ' Next(0, 99) gives 0 to 98, padded to two digits; for example, day 5, random 7 and an
            ' ID starting with "k" add "0507k". If the ID is empty, Substring throws before the
            ' assignment, so AdminCode keeps only "ALB" and the two year digits.
            AdminCode &= Now.Day.ToString.PadLeft(2, "0") & rand.Next(0, 99).ToString.PadLeft(2, "0") & txtUserID.Text.Substring(0, 1)
        Catch ex As Exception
            Call ErrorReports("알림이벨:AdminCode생성", ex.Message, ex.StackTrace)
        End Try

        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()
            cmdSQL.CommandType = CommandType.StoredProcedure
            cmdSQL.CommandText = "SP_TALRILIN_COMPANY_CREATE"
            With cmdSQL.Parameters
                .Clear()
                .Add("@AdminCode", SqlDbType.VarChar).Value = AdminCode
                .Add("@UserId", SqlDbType.VarChar).Value = txtUserID.Text
                ' The stored value is the fnReturnMD5 result, not the typed password.
                .Add("@UserPwd", SqlDbType.VarChar).Value = NControlLibrary3.DF.fnReturnMD5(txtUserPwd.Text)
                .Add("@PwdHint", SqlDbType.VarChar).Value = String.Empty
                .Add("@UserName", SqlDbType.VarChar).Value = txtName.Text
                .Add("@Tel", SqlDbType.VarChar).Value = txtTel.SetNumber
                .Add("@Mobile", SqlDbType.VarChar).Value = txtMobile.SetNumber
                .Add("@Email", SqlDbType.VarChar).Value = txtEmail.fnSetEmailAddress
                .Add("@SmsTF", SqlDbType.Bit).Value = chkSms.Checked
                .Add("@CompanyTitle", SqlDbType.VarChar).Value = txtCompanyTitle.Text
                .Add("@CorporationTF", SqlDbType.Bit).Value = rdoCorporation2.Checked
                .Add("@CompanyName", SqlDbType.VarChar).Value = txtCompanyName.Text
                ' The three boxes are joined with dashes, so "123", "45" and "67890" give
                ' "123-45-67890"; step 4 only checks that the lengths add up to 10.
                .Add("@CompanyNumber", SqlDbType.VarChar).Value = txtBusiness1.Text & "-" & txtBusiness2.Text & "-" & txtBusiness3.Text
                .Add("@CompanyCondition", SqlDbType.VarChar).Value = txtCompanyCondition.Text
                .Add("@CompanyItem", SqlDbType.VarChar).Value = txtCompanyItem.Text
                .Add("@CompanyAddress1", SqlDbType.VarChar).Value = txtCompanyAddress01.Text
                .Add("@CompanyAddress2", SqlDbType.VarChar).Value = txtCompanyAddress02.Text
                ' VelsazaUserId is filled by btnVelsazaCheck_Click when the check returns 1.
                .Add("@VelsazaId", SqlDbType.VarChar).Value = VelsazaUserId
            End With
            cmdSQL.ExecuteNonQuery()

            MsgBox("회원가입이 완료되었습니다.", MsgBoxStyle.Information, "알림이 벨")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Call ErrorReports("알림이벨:DB생성", ex.Message, ex.StackTrace)
            MsgBox("회원가입에 실패하였습니다.", MsgBoxStyle.Exclamation, "알림이 벨")
            ' Failure is reported and DialogResult is set to No, but nothing is rethrown, so
            ' btnNextStep_Click still moves on.
            Me.DialogResult = Windows.Forms.DialogResult.No
        Finally
            Me.Cursor = Cursors.Default
            ' The connection is closed in Finally on every path, and closing an already closed
            ' SqlConnection does nothing.
            strConn.Close()
        End Try
    End Sub
#End Region

End Class
