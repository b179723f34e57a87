Option Explicit On

Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Data
Imports System.Data.SqlClient
Imports NControlLibrary3

Public Class frmPayAdd
    ''' <summary>
    ''' Initialised to the moment the form instance is created.
    ''' </summary>
    Dim dtBillingDate As Date = Now
    Dim intSeriviceIdx As Integer = 0
    Dim intPayIdx As Integer = 0
    Dim intDetailIdx As Integer = 0
    Dim dt As DataTable
    Dim strPayWay As String = "A"
    Dim intProductPriceSum As Integer = 0
    ''' <summary>
    ''' One connection shared by every method in the form; each database step opens it and closes it
    ''' in its own Finally block, so a step must not start while another still holds it open.
    ''' </summary>
    Private strConn As SqlConnection = New SqlConnection(SqlTalriLinConnectionString)
    Private cmdSQL As SqlCommand = strConn.CreateCommand
    ''' <summary>
    ''' Reader held at form level and reused by the ID check and the verification click; each closes
    ''' it before its Finally closes the connection.
    ''' </summary>
    Private dr As SqlDataReader

    ''' <summary>
    ''' Filled only when verification returns result 1, together with VelsazaUserTF.
    ''' </summary>
    Dim VelsazaUserId As String = String.Empty
    Dim VelsazaUserTF As Boolean = False
    ''' <summary>
    ''' Toggle used by the payment-method handler so its body only acts on every other
    ''' CheckedChanged event.
    ''' </summary>
    Dim CheckedChangeTF As Boolean = False
    ''' <summary>
    ''' Rental division code of the selected service, copied from subitem 4 of the list row;
    ''' btnOk_Click maps it to a billing duration.
    ''' </summary>
    Dim strRentalDiv As String = String.Empty
    Dim dtBillingAddDate As Date = Now
    ''' <summary>
    ''' On load, the payer name defaults to the current user, the bank combo is filled, and the ID
    ''' check decides which price list to load.
    ''' </summary>
    Private Sub frmPayAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtName.Text = VARS_USER_NAME
        fnSetComboTalnemexBackAccout(cboBank, False)
        sbVelsazaIdCheck()
    End Sub
    ''' <summary>
    ''' Reloads the service list from the stored procedure, showing the alternate fee column when
    ''' VelsazaTF is True and the standard fee otherwise. Each row's Tag is the service Idx. Its
    ''' subitems are, in order: formatted day count with a suffix, fee, raw ServiceDay, and
    ''' RenTalDiv. The selection handler reads the fee at index 2 and the division at index 4, so
    ''' this order must be kept.
    ''' </summary>
    Private Sub sbUpdateProduct(ByVal VelsazaTF As Boolean)
        Dim dr As DataRow
        Try
            Cursor = Cursors.WaitCursor
            dt = fnGetZalmeriaExecProcSelect("SP_TALRILIN_SERVICE_FEE_SELECT", New SqlParameter("@NewUser", 1))
            lvService.BeginUpdate()
            lvService.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows
                    With lvService.Items.Add(CStr(dr("ServiceName")), 0)
                        .Tag = dr("Idx")
                        .SubItems.Add(fnFormatComma(CStr(dr("ServiceDay"))) + "일")
                        ' Only the displayed price changes between the two modes; the Idx, day
                        ' count and division are the same in both.
                        If VelsazaTF Then
                            .SubItems.Add(fnFormatComma(CStr(dr("VelsazaFee"))))
                        Else
                            .SubItems.Add(fnFormatComma(CStr(dr("ServiceFee"))))
                        End If
                        .SubItems.Add(dr("ServiceDay"))
                        .SubItems.Add(dr("RenTalDiv"))
                    End With
                Next
            End If
        Catch ex As Exception
            ErrorReports("알리미벨:sbUpdateProduct", ex.Message, ex.StackTrace)
        Finally
            ' EndUpdate sits in Finally so the list is redrawn even when the query or a row
            ' conversion throws partway through the loop.
            lvService.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Looks up whether the company code already has a linked ID. An empty VelsazaId unlocks the
    ''' verification panel and loads standard prices. A non-empty one shows the ID, locks the panel
    ''' and loads the alternate prices. If no row comes back, the service list is never filled. If
    ''' several rows come back, the list is reloaded once per row and the last row decides the
    ''' prices.
    ''' </summary>
    Private Sub sbVelsazaIdCheck()
        Try
            Cursor = Cursors.WaitCursor
            strConn.Open()
            cmdSQL.CommandType = CommandType.StoredProcedure
            cmdSQL.CommandText = "SP_TALRILIN_VELSAZA_ID_CHECK"
            With cmdSQL.Parameters
                .Clear()
                .Add("@AdminCode", SqlDbType.VarChar).Value = VARS_COMPANY_CODE
            End With
            dr = cmdSQL.ExecuteReader()
            If dr.HasRows Then
                Do While dr.Read()
                    If dr("VelsazaId").ToString.Length = 0 Then
                        pnlVelsazaCheck.Enabled = True
                        sbUpdateProduct(False)
                    Else
                        lblVelsaza.Text = "에듀그램 사용자 인증이 된 아이디입니다. 에듀그램 아이디 : " & dr("VelsazaId")
                        btnVelsazaCheck.Text = "인증 완료"
                        pnlVelsazaCheck.Enabled = False
                        sbUpdateProduct(True)
                    End If
                Loop

            End If
            dr.Close()
        Catch ex As Exception
            ErrorReports("알리미벨:sbVelsazaIdCheck", ex.Message, ex.StackTrace)
        Finally
            Cursor = Cursors.Default
            strConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sends the entered ID and the fnReturnMD5 result of the password to the verification
    ''' procedure and acts on each returned Result value. Only result 1 reloads the list with
    ''' alternate prices, records the ID and locks the panel. Results 0 and 2 only show a message,
    ''' so the user can try again.
    ''' </summary>
    Private Sub btnVelsazaCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVelsazaCheck.Click
        Try
            Dim ReturnValue As Integer
            Cursor = Cursors.WaitCursor
            ReturnValue = 0
            strConn.Open()
            cmdSQL.CommandType = CommandType.StoredProcedure
            cmdSQL.CommandText = "SP_TALRILIN_VELSAZA_CHECK"
            With cmdSQL.Parameters
                .Clear()
                .Add("@UserID", SqlDbType.VarChar).Value = txtVelsazaId.Text
                .Add("@UserPwd", SqlDbType.VarChar).Value = fnReturnMD5(txtVelsazaPwd.Text)
            End With
            dr = cmdSQL.ExecuteReader()
            If dr.HasRows Then
                Do While dr.Read()
                    ReturnValue = CInt(dr("Result"))
                    Select Case ReturnValue
                        Case 0 '인증 실패
                            MsgBox("에듀그램 사용자 인증에 실패 하였습니다." & vbCrLf & "아이디와 비밀번호를 확인하여 주세요.", MsgBoxStyle.Exclamation, "알리미벨")
                        Case 1 '인증성공
                            MsgBox("에듀그램 사용자 인증이 완료 되었습니다.", MsgBoxStyle.Information, "알리미벨")
                            sbUpdateProduct(True)
                            VelsazaUserTF = True
                            VelsazaUserId = CStr(dr("VelsazaId"))
                            btnVelsazaCheck.Text = "인증 완료"
                            pnlVelsazaCheck.Enabled = False
                        Case 2 '기존 에듀그램 가입자
                            MsgBox("이미 등록된 에듀그램 사용자입니다.", MsgBoxStyle.Exclamation, "알리미벨")
                    End Select
                Loop

            End If
            dr.Close()
        Catch ex As Exception
            ErrorReports("알리미벨:btnVelsazaCheck_Click", ex.Message, ex.StackTrace)
        Finally
            Cursor = Cursors.Default
            strConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected row into the detail fields. When nothing is selected, intSeriviceIdx
    ''' goes back to 0, which btnOk_Click treats as "no product chosen". strRentalDiv is left as it
    ''' was.
    ''' </summary>
    Private Sub lvService_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvService.SelectedIndexChanged
        If lvService.SelectedItems.Count = 0 Then
            intSeriviceIdx = 0
            txtServiceName.Text = ""
            txtServicePrice.SetMoneyValue = CStr(0)
        Else
            intSeriviceIdx = CInt(lvService.SelectedItems(0).Tag)
            txtServiceName.Text = lvService.SelectedItems(0).Text
            txtServicePrice.SetMoneyValue = lvService.SelectedItems(0).SubItems(2).Text
            strRentalDiv = lvService.SelectedItems(0).SubItems(4).Text
        End If
    End Sub

    ''' <summary>
    ''' Shared by all four payment radio buttons. The flag flips on every event, so the warning
    ''' check runs on one event and is skipped on the next. The warning appears only when the
    ''' online-deposit option is checked at that moment.
    ''' </summary>
    Private Sub rdoPayDivCredit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoPayDivCredit.CheckedChanged, rdoPayDivOnline.CheckedChanged, rdoPayDivSelBank.CheckedChanged, rdoPayDivSelMobile.CheckedChanged
        If Me.CheckedChangeTF = False Then
            If Me.rdoPayDivOnline.Checked = True Then
                MsgBox("무통장 입금은 업무시간 외에는 처리에 어려움이 있을 수 있습니다.", MsgBoxStyle.Exclamation, "알리미벨")
            End If
            Me.CheckedChangeTF = True
        Else
            Me.CheckedChangeTF = False
        End If
    End Sub

    ''' <summary>
    ''' Validates the selection, asks the user to confirm the payment method, inserts the rental
    ''' request, and then either opens the online payment page or, for a bank deposit, reports the
    ''' request and sends notices.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If intSeriviceIdx = 0 Then
            MsgBox("결제할 상품을 선택하여 주세요.", MsgBoxStyle.Exclamation, "알리미벨")
            Exit Sub
        End If
        Dim AccountName As String = String.Empty
        Dim AccountNumber As String = String.Empty
        Dim ReturnUrl As String = String.Empty
        Dim PayDiv As String = String.Empty
        Dim PayDuration As Integer = 0
        ' For example, division "B" gives 90, which is sent as BillDay in the payment URL; any
        ' code other than A, B or C leaves 0.
        Select Case strRentalDiv
            Case "A"
                PayDuration = 30
            Case "B"
                PayDuration = 90
            Case "C"
                PayDuration = 180
        End Select

        Try
            ' Each method sets a one-letter PayDiv code that is stored with the request and passed
            ' to the payment page. Answering No to any prompt leaves before anything is written to
            ' the database.
            If rdoPayDivCredit.Checked Then
                PayDiv = "A"
                If MsgBox("신용카드 결제 페이지로 이동합니다." + vbCrLf + "결제 완료시 자동 충전 처리됩니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            ElseIf rdoPayDivSelBank.Checked Then
                PayDiv = "B"
                If MsgBox("실시간 계좌이체 페이지로 이동합니다." + vbCrLf + "결제 완료시 자동 충전 처리됩니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            ElseIf rdoPayDivSelMobile.Checked Then
                PayDiv = "C"
                If MsgBox("휴대전화 소액결제 페이지로 이동합니다." + vbCrLf + "결제 완료시 자동 충전 처리됩니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            ElseIf rdoPayDivOnline.Checked Then
                PayDiv = "D"
                If MsgBox("무통장 입금은 입금 확인 후 결제가 완료됩니다." + vbCrLf + "계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "알리미벨") = MsgBoxResult.No Then
                    Exit Sub
                End If
                ' The deposit account comes from a separate dialog; cancelling it stops the
                ' payment, while OK supplies the bank name stored as PayBank and the account
                ' number used in the notice text.
                Try
                    Dim frmTalnemexAccount As frmTalnemexAccount = New frmTalnemexAccount
                    If frmTalnemexAccount.ShowDialog() = DialogResult.OK Then
                        AccountName = frmTalnemexAccount.fnGetBankName()
                        AccountNumber = frmTalnemexAccount.fnGetAccount()
                    Else
                        MsgBox("입금을 원하시는 계좌를 선택하여 주세요.", MsgBoxStyle.Exclamation, "알리미벨")
                        Exit Sub
                    End If
                Catch ex As Exception
                    ErrorReports("알리미벨:입금계좌선택", ex.Message, ex.StackTrace)
                End Try
            End If
            ' Inner Try so the connection is closed in Finally even when the insert fails or the
            ' method leaves through Exit Sub after it was opened.
            Dim ReturnValue As Integer = 0
            Try
                Cursor = Cursors.WaitCursor
                strConn.Open()
                cmdSQL.CommandType = CommandType.StoredProcedure
                cmdSQL.CommandText = "SP_TALRILIN_RENTAL_INSERT"
                With cmdSQL.Parameters
                    .Clear()
                    .Add("@AdminCode", SqlDbType.VarChar).Value = VARS_COMPANY_CODE
                    .Add("@CompanyTitle", SqlDbType.VarChar).Value = VARS_COMPANY_TITLE
                    .Add("@PayName", SqlDbType.VarChar).Value = txtName.Text
                    .Add("@PayDiv", SqlDbType.VarChar).Value = PayDiv
                    .Add("@PayAmount", SqlDbType.Int).Value = txtServicePrice.MoneyValue
                    .Add("@PayBank", SqlDbType.VarChar).Value = AccountName
                    .Add("@RenTalDiv", SqlDbType.VarChar).Value = strRentalDiv
                End With
                ' The procedure returns the new request's Idx; any value of 0 or less is treated
                ' as a failed insert.
                ReturnValue = CInt(cmdSQL.ExecuteScalar())
                If ReturnValue > 0 Then
                    ' The three online methods hand off to the external payment page, keyed by the
                    ' returned Idx, PayDiv and billing days, and close the form with OK.
                    If rdoPayDivCredit.Checked Or rdoPayDivSelBank.Checked Or rdoPayDivSelMobile.Checked Then
                        ReturnUrl = "http://www.payment-host.example/PayService/PG_Zalmeria/PayReq.asp?AdminCode=" & VARS_COMPANY_CODE + "&Idx=" + CStr(ReturnValue) + "&PayDiv=" + PayDiv + "&BillDay=" + CStr(PayDuration)
                        fnViewWebPage(ReturnUrl)
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    Else
                        Dim SmsText As String = String.Empty
                        MsgBox("이용료 결제 신청이 완료되었습니다." + vbCrLf + "(7일이내 입금 미확인시 자동으로 신청 취소됩니다.)", MsgBoxStyle.Information, "알리미벨")
                        ' For every company code except this one, two text messages are sent:
                        ' deposit details to the company's mobile number, and a summary of
                        ' company, amount, payer and bank to the TALNEMEX_MOBILE_SDI number.
                        If VARS_COMPANY_CODE <> "ALB1722530" Then
                            SmsText = "[알리미벨] 이용료 입금안내(금액:" + txtServicePrice.Text + "원,계좌:" + AccountName + "/" + AccountNumber + ")"
                            fnSmsSendAdmin(VARS_COMPANY_MOBILE, SmsText)
                            SmsText = "[알리미벨] 학원:" + VARS_COMPANY_TITLE + " 이용료:" + txtServicePrice.Text + " 입금자:" + txtName.Text + " 은행:" + AccountName
                            fnSmsSendAdmin(TALNEMEX_MOBILE_SDI, SmsText)
                        End If
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    End If
                Else
                    MsgBox("이용료 결제 신청에 오류가 발생하였습니다.", MsgBoxStyle.Exclamation, "알리미벨")
                    Exit Sub
                End If

            Catch ex As Exception
                ErrorReports("알리미벨:이용료DB입력", ex.Message, ex.StackTrace)
            Finally
                strConn.Close()
                Cursor = Cursors.Default
            End Try
        Catch ex As Exception
            ErrorReports("알리미벨:btnPaymentNowPrice_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub
End Class
