Imports System.Data.sqlclient

Partial Public Class frmUserRegister
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the panel for the current iStepNum. Only when every check passes does it increment
    ''' iStepNum and show the next panel through sbMoveFormStep; a failed check shows a message and
    ''' leaves the step unchanged.
    ''' </summary>
    Private Sub btnNextStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextStep.Click
        Try
            Select Case iStepNum
                ' Step 1 only needs the terms box ticked.
                Case 1
                    '유저 약관 체크
                    If Me.chkAgreement.Checked = False Then
                        MsgBox("이용자 약관에 동의하여야 합니다.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.chkAgreement.Focus()
                        Exit Sub
                    End If
                ' Step 2 only needs the personal data box ticked.
                Case 2
                    '개인정보 제공동의
                    If Me.chkPersonal.Checked = False Then
                        MsgBox("개인정보 정책에 동의하여야 합니다.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.chkPersonal.Focus()
                        Exit Sub
                    End If
                ' Step 3 reads button states as flags: btnMobileAuth_Click and btnDuplicate_Click
                ' disable their buttons only after success, so an enabled button means that check
                ' is not done.
                Case 3
                    '사용자 정보
                    '본인확인 체크
                    If Me.btnMobileAuth.Enabled = True Then
                        MsgBox("사용자 본인확인을 해주세요.", MsgBoxStyle.Exclamation, "알림이 벨")
                        Exit Sub
                    End If

                    '아이디 중복체크
                    If Me.btnDuplicate.Enabled = True Then
                        MsgBox("아이디 중복확인을 해주세요.", MsgBoxStyle.Exclamation, "알림이 벨")
                        Exit Sub
                    End If

                    '암호 체크
                    If Me.txtUserID.Text <> "talnemex" Then
                        ' Length is checked first, then the strength rule from
                        ' NControlPasswordLevel1, then the match with the second box.
                        If Me.txtUserPwd.Text.Length < 10 Then
                            MsgBox("비밀번호는 10자 이상 입력하여야 합니다.", MsgBoxStyle.Exclamation, "알림이벨")
                            Me.txtUserPwd.Focus()
                            Exit Sub
                        Else
                            If Me.NControlPasswordLevel1.PasswordLevelCheck = False Then
                                MsgBox("비밀번호는 영문 대소문자/숫자/특수문자 세 가지 이상 조합으로" _
                                       & "10자리 이상 입력하여야 합니다.", MsgBoxStyle.Exclamation, "알림이벨")
                                Me.txtUserPwd.Focus()
                                Exit Sub
                            End If
                        End If
                        ' String.Compare is case-sensitive here, so "Abc" and "abc" differ; a
                        ' mismatch clears both boxes so both must be retyped.
                        If (String.Compare(Me.txtUserPwd.Text, Me.txtUserPwd2.Text) <> 0) Then
                            MsgBox("두개의 비밀번호가 일치하지 않습니다.", MsgBoxStyle.Exclamation, "알림이벨")
                            Me.txtUserPwd.Text = ""
                            Me.txtUserPwd2.Text = ""
                            Me.txtUserPwd.Focus()
                            Exit Sub
                        End If
                    End If

                    'MB
                    If Me.txtMobile.SetNumber.Length = 0 Then
                        MsgBox("휴대전화 번호를 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.txtMobile.Focus()
                        Exit Sub
                    End If

                    'EMAI
                    If Me.txtEmail.fnSetEmailAddress.Length = 0 Then
                        MsgBox("이메일 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.txtEmail.Focus()
                        Exit Sub
                    End If

                    ' Exit Select leaves the Select and reaches the increment below, just as
                    ' passing all checks does.
                    Exit Select
                Case 4
                    ' iChecks holds the combined length of the three business number boxes.
                    Dim iChecks As Integer = 0
                    '사업자정보
                    '회사명
                    If Me.txtCompanyTitle.Text.Length = 0 Then
                        MsgBox("상호를 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.txtCompanyTitle.Focus()
                        Exit Sub
                    End If

                    '대표자명
                    If Me.txtCompanyName.Text.Length = 0 Then
                        MsgBox("대표자 이름을 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.txtCompanyName.Focus()
                        Exit Sub
                    End If

                    '사업자번호
                    iChecks = Me.txtBusiness1.TextLength + Me.txtBusiness2.TextLength + Me.txtBusiness3.TextLength
                    ' Only the total must be 10, so a 3-2-5 split passes and so does 4-3-3.
                    If iChecks <> 10 Then
                        MsgBox("사업자번호(10자)를 정확하게 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.txtBusiness1.Focus()
                        Exit Sub
                    End If

                    '업태
                    If Me.txtCompanyCondition.Text.Length = 0 Then
                        MsgBox("업태를 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.txtCompanyCondition.Focus()
                        Exit Sub
                    End If

                    '종목
                    If Me.txtCompanyItem.Text.Length = 0 Then
                        MsgBox("종목을 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이벨")
                        Me.txtCompanyItem.Focus()
                        Exit Sub
                    End If

                    '주소
                    If Me.txtCompanyAddress01.Text.Length = 0 Then
                        MsgBox("주소를 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이벨")
                        ' Focus goes to the search button because the first address box is filled
                        ' by the lookup in WebBrowser1_DocumentCompleted.
                        Me.btnSearchZip.Focus()
                        Exit Sub
                    End If

                    ' sbCreateDataBase reports its own errors and does not throw, so the step
                    ' advances after both success and failure.
                    sbCreateDataBase()

                    Exit Select
            End Select
            ' After step 4 iStepNum becomes 5, and sbMoveFormStep handles that by hiding all four
            ' panels.
            iStepNum += 1
            sbMoveFormStep()
        Catch ex As Exception
            ' An exception raised before the increment leaves the step where it was.
            COMMONFUNC.ErrorReports("알림이벨:btnNextStep_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The terms text size steps down by 1 and is held at 6 or more; for example, 6 gives 5, which
    ''' is clamped back to 6.
    ''' </summary>
    Private Sub btnAgreementSizeDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgreementSizeDown.Click
        CurrentFontSize -= 1
        If CurrentFontSize < 6 Then
            CurrentFontSize = 6
        End If
        ' A new Font is built on every click from the stored size.
        Me.txtAgreement.Font = New Font("굴림", CurrentFontSize)
    End Sub

    ''' <summary>
    ''' The size is held at 20 or less; for example, 20 gives 21, which is clamped back to 20.
    ''' </summary>
    Private Sub btnAgreementSizeUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgreementSizeUp.Click
        CurrentFontSize += 1
        If CurrentFontSize > 20 Then
            CurrentFontSize = 20
        End If
        Me.txtAgreement.Font = New Font("굴림", CurrentFontSize)
    End Sub

    ''' <summary>
    ''' The personal data text keeps its own size in PersonaFontSize, clamped to the same 6 to 20
    ''' range.
    ''' </summary>
    Private Sub btnPersonalSizeDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonalSizeDown.Click
        PersonaFontSize -= 1
        If PersonaFontSize < 6 Then
            PersonaFontSize = 6
        End If
        Me.txtPersonalData.Font = New Font("굴림", PersonaFontSize)
    End Sub
    Private Sub btnPersonalSizeUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonalSizeUp.Click
        PersonaFontSize += 1
        If PersonaFontSize > 20 Then
            PersonaFontSize = 20
        End If
        Me.txtPersonalData.Font = New Font("굴림", PersonaFontSize)
    End Sub


    ''' <summary>
    ''' Opens identity verification in frmUserWeb. A "Y" result locks the name box and disables this
    ''' button, which step 3 of btnNextStep_Click reads as done.
    ''' </summary>
    Private Sub btnMobileAuth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMobileAuth.Click
        Dim NiceCharge As frmUserWeb                        ' 본인확인 Page Form
        Dim RequestURL As String = String.Empty             ' Request URL
        ' A new GUID is made on every click, so each request carries its own request number.
        Dim certNumber As Guid = Guid.NewGuid()             ' 인증요청번호
        Dim sResult As String = String.Empty

        Try
            ' The name must be present first because the box is locked once verification succeeds.
            If Me.txtName.Text.Length = 0 Then
                MsgBox("이름을 입력하여 주세요.", MsgBoxStyle.Information, "알림이벨")
                Me.txtName.Focus()
                Exit Sub
            End If

            ' The request carries the GUID, the current time as yyyyMMddHHmmss and a return page
            ' address.
            RequestURL = "https://www.velsaza.example/VelsazaService/kmc/kmcis_web_accreditation.asp?" _
                       & "&cpid=YOUR_CP_ID&cpid=YOUR_CP_ID&urlCode=001005" _
                       & "&certNum=" & certNumber.ToString & "&date=" & Now.ToString("yyyyMMddHHmmss") _
                       & "&tr_url=https://www.velsaza.example/VelsazaService/kmc/kmcis_web_result.asp&certMet=M"

            NiceCharge = New frmUserWeb(RequestURL)

            ' Closing the page without OK changes nothing, and the user can click again.
            If NiceCharge.ShowDialog() = Windows.Forms.DialogResult.OK Then
                sResult = NiceCharge.fnGetResult
                ' Only the exact text "Y" counts as success, and any other result shows the
                ' failure message.
                If sResult = "Y" Then
                    MsgBox("본인확인이 완료되었습니다.", MsgBoxStyle.Information, "알림이벨")
                    Me.txtName.Enabled = False
                    Me.btnMobileAuth.Enabled = False
                Else
                    MsgBox("본인확인에 실패하였습니다.", MsgBoxStyle.Exclamation, "알림이벨")
                End If
            End If

            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            NiceCharge.Dispose()
        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:btnMobileAuth_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the ID format, then asks the database whether the ID is taken. A free ID locks the ID
    ''' box and disables this button, which step 3 reads as done.
    ''' </summary>
    Private Sub btnDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplicate.Click
        Try
            If Me.txtUserID.Text <> "talnemex" Then
                '아이디 문자열 체크
                If Me.txtUserID.Text.Trim.Length = 0 Then
                    MsgBox("아이디를 입력하여 주세요.", MsgBoxStyle.Exclamation, "알림이 벨")
                    Exit Sub
                End If
                ' Length is counted on the untrimmed text, so spaces count.
                If (Me.txtUserID.Text.Length < 6) Or (Me.txtUserID.Text.Length > 15) Then
                    MsgBox("아이디는 6자 이상 15자 이하로 입력하여야 합니다.", MsgBoxStyle.Exclamation, "알림이 벨")
                    Exit Sub
                End If
                ' Substring(0, 1) always has a character here because the length is at least 6.
                If IsNumeric(Me.txtUserID.Text.Substring(0, 1)) = True Or Me.txtUserID.Text.Substring(0, 1) = "_" Then
                    MsgBox("아이디의 첫글자는 영문으로 시작하여야 합니다.", MsgBoxStyle.Exclamation, "알림이 벨")
                    Exit Sub
                End If

                If Not NControlLibrary3.DF.fnValidUserID(Me.txtUserID.Text) Then
                    MsgBox("아이디는 영문, 숫자, _(언더바)만 사용할 수 있습니다.", MsgBoxStyle.Exclamation, "알림이 벨")
                    Exit Sub
                End If
            End If

            '아이디 중복체크(DB확인)
            Try
                ' The shared strConn and cmdSQL are reused, and the parameters are cleared first
                ' so values from an earlier call are not sent.
                Me.Cursor = Cursors.WaitCursor
                strConn.Open()
                cmdSQL.CommandType = CommandType.StoredProcedure
                cmdSQL.CommandText = "SP_TALRILIN_COMPANY_DUPLICHECK"
                With cmdSQL.Parameters
                    .Clear()
                    .Add("@UserID", SqlDbType.VarChar).Value = Me.txtUserID.Text
                End With
                ' The scalar is read as True when the ID is taken; CBool throws on a value it
                ' cannot convert, and the Catch below handles that.
                blnCheckId = CBool(cmdSQL.ExecuteScalar)
            Catch ex As Exception
                COMMONFUNC.ErrorReports("알림이벨:아이디 중복체크(DB확인)", ex.Message, ex.StackTrace)
                ' Exit Sub still runs Finally, so the connection closes, the cursor resets and
                ' blnCheckId is not read.
                Exit Sub
            Finally
                strConn.Close()
                Me.Cursor = Cursors.Default
            End Try

            '아이디 중복 체크 통과
            If blnCheckId = False Then
                MsgBox(Me.txtUserID.Text & "는(은) 사용 가능한 아이디입니다.", MsgBoxStyle.Information, "알림이 벨")
                Me.txtUserID.Enabled = False
                Me.btnDuplicate.Enabled = False
                Me.txtUserPwd.Focus()
            Else
                '아이디 중복일경우
                MsgBox(Me.txtUserID.Text & "는(은) 이미 사용중인 아이디입니다.", MsgBoxStyle.Exclamation, "알림이 벨")
                ' A taken ID is cleared so that a new one must be typed and checked.
                Me.txtUserID.Text = ""
                Me.txtUserID.Focus()
            End If

        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:btnDuplicate_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the address search page in the embedded browser, and the chosen address is read back
    ''' in WebBrowser1_DocumentCompleted.
    ''' </summary>
    Private Sub btnSearchZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchZip.Click
        Try
            '우편번호 창 띄우기
            Me.WebBrowser1.ObjectForScripting = True
            Me.WebBrowser1.Url = New Uri("http://www.velsaza.example/VelsazaService/Service/DaumAddress.asp")
        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:btnSearchZip_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Try
            ' Only the end page of the search holds the result, so other pages loading in the same
            ' browser are ignored.
            If Me.WebBrowser1.Document.Url.AbsolutePath = "/VelsazaService/Service/DaumAddressEnd.asp" Then
                Dim Doc As HtmlDocument = Me.WebBrowser1.Document

                ' Reads the value of the element whose ID is "Address"; if the page lacks it,
                ' GetElementById returns Nothing and the call throws into the Catch.
                Me.txtCompanyAddress01.Text = Doc.GetElementById("Address").GetAttribute("value")
                ' The detail line is left for the user to type.
                Me.txtCompanyAddress02.Focus()
            End If
        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:WebBrowser1_DocumentCompleted", ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the account with SP_TALRILIN_VELSAZA_CHECK. Each returned row's Result picks a
    ''' message, and only Result 1 marks the user, stores VelsazaUserId and unlocks pnlStep05_02.
    ''' </summary>
    Private Sub btnVelsazaCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVelsazaCheck.Click
        Dim iDBResult As Integer

        Try
            Me.Cursor = Cursors.WaitCursor
            iDBResult = 0

            strConn.Open()
            cmdSQL.CommandType = CommandType.StoredProcedure
            cmdSQL.CommandText = "SP_TALRILIN_VELSAZA_CHECK"
            With cmdSQL.Parameters
                .Clear()
                .Add("@UserID", SqlDbType.VarChar).Value = Me.txtVelsazaId.Text
                ' The password is sent as its fnReturnMD5 result, the same form sbCreateDataBase
                ' stores.
                .Add("@UserPwd", SqlDbType.VarChar).Value = NControlLibrary3.DF.fnReturnMD5(Me.txtVelsazaPwd.Text)
            End With
            ' dr is a shared reader field and is closed before the connection closes in Finally.
            dr = cmdSQL.ExecuteReader

            If dr.HasRows Then
                ' Every row is read, so several rows show several messages, and the last row with
                ' Result 1 sets VelsazaUserId.
                While dr.Read
                    iDBResult = dr("Result")
                    Select Case iDBResult
                        Case 0
                            MsgBox("에듀그램 사용자 인증에 실패 하였습니다." & vbCrLf & "아이디와 비밀번호를 확인하여 주세요.", MsgBoxStyle.Exclamation, "알림이 벨")
                            Exit Select
                        Case 1
                            MsgBox("에듀그램 사용자 인증이 완료 되었습니다.", MsgBoxStyle.Information, "알림이 벨")
                            ' VelsazaUserTF selects the lower prices in rdoTerm_CheckedChanged,
                            ' but a price already shown is recalculated only when a term button
                            ' changes.
                            VelsazaUserTF = True
                            ' This is later passed to the account as @VelsazaId in
                            ' sbCreateDataBase.
                            VelsazaUserId = dr("VelsazaId")
                            Me.btnVelsazaCheck.Text = "인증 완료"
                            ' Locking the check panel keeps a passed check from being run again.
                            Me.pnlVelsazaCheck.Enabled = False
                            Me.pnlStep05_02.Enabled = True
                            Exit Select
                        Case 2
                            MsgBox("이미 등록된 에듀그램 사용자입니다.", MsgBoxStyle.Exclamation, "알림이 벨")
                            Exit Select
                    End Select
                End While
            End If
            dr.Close()

        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:btnVelsazaCheck_Click", ex.Message, ex.StackTrace)
        Finally
            Me.Cursor = Cursors.Default
            strConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Maps the checked method to PayDiv, confirms with the user and inserts a payment row. It then
    ''' either opens the online payment page or, for bank deposit, sends SMS notices.
    ''' </summary>
    Private Sub btnPaymentNowPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaymentNowPrice.Click
        Dim BankName As String = String.Empty
        Dim BankNum As String = String.Empty
        Dim PayDiv As String = String.Empty
        Dim iDBResult As Integer = 0
        Dim strResponseUrl As String = String.Empty

        Try
            '지불방법
            If Me.rdoPayDivCredit.Checked = True Then
                ' The PayDiv letters are A for card, B for real-time transfer, C for mobile and D
                ' for bank deposit; answering No to any prompt leaves before anything is written.
                PayDiv = "A"
                If MsgBox("신용카드 결제 페이지로 이동합니다." & vbCrLf _
                       & "결제 완료시 자동 충전 처리됩니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            ElseIf Me.rdoPayDivSelBank.Checked Then
                PayDiv = "B"
                If MsgBox("실시간 계좌이체 페이지로 이동합니다." & vbCrLf _
                       & "결제 완료시 자동 충전 처리됩니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            ElseIf Me.rdoPayDivMobile.Checked Then
                PayDiv = "C"
                If MsgBox("휴대전화 소액결제 페이지로 이동합니다." & vbCrLf _
                       & "결제 완료시 자동 충전 처리됩니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            ElseIf Me.rdoPayDivOnline.Checked Then
                PayDiv = "D"
                If MsgBox("무통장 입금은 입금 확인 후 결제가 완료됩니다." & vbCrLf _
                       & "계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "알림이 벨") = MsgBoxResult.No Then
                    Exit Sub
                End If

                Try
                    Dim TalnemexAccount As frmTalnemexAccount
                    TalnemexAccount = New frmTalnemexAccount
                    ' For bank deposit an account must be picked in frmTalnemexAccount, which
                    ' supplies BankName and BankNum; cancelling stops the payment.
                    If TalnemexAccount.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        BankName = TalnemexAccount.fnGetBankName
                        BankNum = TalnemexAccount.fnGetAccount
                    Else
                        MsgBox("입금을 원하시는 계좌를 선택하여 주세요.", MsgBoxStyle.Exclamation, "알림이 벨")
                        Exit Sub
                    End If
                Catch ex As Exception
                    COMMONFUNC.ErrorReports("알림이벨:입금계좌선택", ex.Message, ex.StackTrace)
                End Try
            End If

            'DB Insert
            Try
                Me.Cursor = Cursors.WaitCursor
                strConn.Open()
                cmdSQL.CommandType = CommandType.StoredProcedure
                cmdSQL.CommandText = "SP_TALRILIN_RENTAL_INSERT"
                With cmdSQL.Parameters
                    .Clear()
                    ' AdminCode is the code built in sbCreateDataBase, which ties this payment row
                    ' to the account created at step 4.
                    .Add("@AdminCode", SqlDbType.VarChar).Value = AdminCode
                    .Add("@CompanyTitle", SqlDbType.VarChar).Value = Me.txtCompanyTitle.Text
                    .Add("@PayName", SqlDbType.VarChar).Value = Me.txtName.Text
                    .Add("@PayDiv", SqlDbType.VarChar).Value = PayDiv
                    ' MoneyValue and strRentalDiv come from the term chosen in
                    ' rdoTerm_CheckedChanged.
                    .Add("@PayAmount", SqlDbType.Int).Value = Me.txtPayBasePrice.MoneyValue
                    .Add("@PayBank", SqlDbType.VarChar).Value = BankName
                    .Add("@RenTalDiv", SqlDbType.VarChar).Value = strRentalDiv
                End With
                ' The scalar is the new row number. A value above 0 counts as success and becomes
                ' Idx on the payment page.
                iDBResult = cmdSQL.ExecuteScalar
                If iDBResult > 0 Then
                    If Me.rdoPayDivCredit.Checked = True Or Me.rdoPayDivSelBank.Checked = True Or Me.rdoPayDivMobile.Checked = True Then
                        ' For example, row 12 with PayDiv B and term A gives a query of
                        ' AdminCode=<code>&Idx=12&PayDiv=B&RenTalDiv=A.
                        strResponseUrl = "http://www.velsaza.example/VelsazaService/PG_Zalmeria/PayReq.asp?" _
                                       & "AdminCode=" & AdminCode & "&Idx=" & iDBResult _
                                       & "&PayDiv=" & PayDiv & "&RenTalDiv=" & strRentalDiv
                        NControlLibrary3.DF.fnViewWebPage(strResponseUrl)
                    Else
                        Dim ReceivedMsg As String = String.Empty
                        ' Bank deposit ends here, and the pay button is disabled so the request is
                        ' not sent twice.
                        MsgBox("이용료 결제 신청이 완료되었습니다." & vbCrLf & "(7일이내 입금 미확인시 자동으로 신청 취소됩니다.)", MsgBoxStyle.Information, "알림이 벨")
                        Me.btnPaymentNowPrice.Enabled = False

                        'Create Message
                        ReceivedMsg = "[알림이벨] 이용료 입금안내(금액:" & Me.txtPayBasePrice.Text _
                                    & "원,계좌:" & BankName & "/" & BankNum & ")"
                        ' Two notices go out: one to the user's mobile with the amount and
                        ' account, and one to VARS.TALNEMEX_MOBILE_SDI with the company, amount,
                        ' payer and bank.
                        FUNC.fnSmsSendAdmin(Me.txtMobile.Text, ReceivedMsg)

                        ReceivedMsg = "[알리미벨] 학원:" & Me.txtCompanyName.Text & " 이용료:" & Me.txtPayBasePrice.Text _
                                    & " 입금자:" & Me.txtName.Text & " 은행:" & BankName
                        FUNC.fnSmsSendAdmin(VARS.TALNEMEX_MOBILE_SDI, ReceivedMsg)
                    End If
                    ' Next is enabled once the row is inserted, for both a page payment and a
                    ' deposit request.
                    Me.btnNextStep.Enabled = True
                Else
                    MsgBox("이용료 결제 신청에 오류가 발생하였습니다.", MsgBoxStyle.Exclamation, "알림이 벨")
                End If
            Catch ex As Exception
                COMMONFUNC.ErrorReports("알림이벨:이용료DB입력", ex.Message, ex.StackTrace)
            Finally
                strConn.Close()
                Me.Cursor = Cursors.Default
            End Try

        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:btnPaymentNowPrice_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Hides all four step panels and shows the one for iStepNum, and any other number leaves them
    ''' all hidden.
    ''' </summary>
    Private Sub sbMoveFormStep()
        Try
            Me.pnlRegStep1.Visible = False
            Me.pnlRegStep2.Visible = False
            Me.pnlRegStep3.Visible = False
            Me.pnlRegStep4.Visible = False

            Select Case iStepNum
                Case 1
                    ' Step 1 hides Back because there is no earlier step.
                    Me.btnPrevStep.Visible = False
                    Me.pnlRegStep1.Visible = True
                Case 2
                    Me.btnPrevStep.Visible = True
                    Me.pnlRegStep2.Visible = True
                Case 3
                    Me.pnlRegStep3.Visible = True
                    ' Step 3 resets the label so going back from step 4 shows the usual Next text.
                    Me.btnNextStep.Text = "다음 ▶"
                ' On step 4 the button ends up labelled "완료", from the later assignment.
                Case 4
                    Me.pnlRegStep4.Visible = True
                    Me.btnNextStep.Text = "다음 ▶"
                    Me.btnNextStep.Text = "완료"
                Case Else
                    Exit Select
            End Select
        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:sbMoveFormStep", ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, and each event sets the state from whichever button
    ''' is checked, so handling both events gives the same result.
    ''' </summary>
    Private Sub rdoVelsaza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoVelsaza02.CheckedChanged, rdoVelsaza01.CheckedChanged
        Try
            ' rdoVelsaza01 requires the account check first, so pnlStep05_02 stays off until
            ' btnVelsazaCheck_Click gets Result 1.
            If Me.rdoVelsaza01.Checked Then
                Me.pnlStep05_02.Enabled = False
                Me.pnlVelsazaCheck.Enabled = True
                Me.btnVelsazaCheck.Enabled = True
            ElseIf Me.rdoVelsaza02.Checked Then
                Me.pnlStep05_02.Enabled = True
                Me.pnlVelsazaCheck.Enabled = False
                Me.btnVelsazaCheck.Enabled = False
            End If
        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:rdoVelsaza_CheckedChanged", ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Sets strRentalDiv and the price for the chosen term, and the price depends on VelsazaUserTF
    ''' at the moment of choice.
    ''' </summary>
    Private Sub rdoTerm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTerm01.CheckedChanged, rdoTerm02.CheckedChanged, rdoTerm03.CheckedChanged
        Try
            If Me.rdoTerm01.Checked Then
                ' Terms A, B and C cost 3300, 9900 and 19800 for a checked user and 5500, 16500
                ' and 33000 otherwise, so the checked price is 60% of the other; for example, 5500
                ' × 0.6 = 3300.
                strRentalDiv = "A"
                If VelsazaUserTF = True Then
                    Me.txtPayBasePrice.SetMoneyValue = NControlLibrary3.DF.fnFormatComma(CStr(3300))
                Else
                    Me.txtPayBasePrice.SetMoneyValue = NControlLibrary3.DF.fnFormatComma(CStr(5500))
                End If
            ElseIf Me.rdoTerm02.Checked Then
                strRentalDiv = "B"
                If VelsazaUserTF = True Then
                    Me.txtPayBasePrice.SetMoneyValue = NControlLibrary3.DF.fnFormatComma(CStr(9900))
                Else
                    Me.txtPayBasePrice.SetMoneyValue = NControlLibrary3.DF.fnFormatComma(CStr(16500))
                End If
            ElseIf Me.rdoTerm03.Checked Then
                strRentalDiv = "C"
                If VelsazaUserTF = True Then
                    Me.txtPayBasePrice.SetMoneyValue = NControlLibrary3.DF.fnFormatComma(CStr(19800))
                Else
                    Me.txtPayBasePrice.SetMoneyValue = NControlLibrary3.DF.fnFormatComma(CStr(33000))
                End If
            End If

            ' The panel is enabled after any term change, so a price is set before payment.
            Me.pnlStep05_03.Enabled = True
        Catch ex As Exception
            COMMONFUNC.ErrorReports("알림이벨:rdoTerm_CheckedChanged", ex.Message, ex.StackTrace)
        End Try
    End Sub

End Class
