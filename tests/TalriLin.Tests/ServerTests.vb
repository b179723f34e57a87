''' <summary>
''' Exercises the windows that talk to the test server started in the constructor: sign-up, password
''' change, purchase history and payment. A clock sync test is included as well. The constructor
''' fills the shared VARS session fields, so the forms act as an account that is already logged in.
''' That account's mobile number is where the payment message is sent. Dialogs are driven by
''' handlers queued on ui, while Store runs SQL on the server's database to seed rows or to read
''' back what the forms wrote. Where a test renames, empties or rewrites a table that others rely
''' on, a Finally block puts it back.
''' </summary>
Public Class ServerTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so these shared values are set again even after
    ''' a test overwrites the company code.
    ''' </summary>
    Public Sub New()
        StartServer()
        TalriLin.VARS.VARS_COMPANY_CODE = "ALB2601"
        TalriLin.VARS.VARS_USER_ID = "academy01"
        TalriLin.VARS.VARS_USER_NAME = "김선생"
        TalriLin.VARS.VARS_COMPANY_TITLE = "한빛학원"
        ' The bank-transfer test expects its deposit notice to go to this mobile number.
        TalriLin.VARS.VARS_COMPANY_MOBILE = "01011112222"
    End Sub

    <Fact>
    Public Sub SignUpChecksTheIdAndPasswordRulesAndCreatesTheAccount()
        Dim result As DialogResult
        Using ui As New Ui()
            ui.When("frmUserRegister",
                    Sub(f)
                        Dim form As TalriLin.frmUserRegister = CType(f, TalriLin.frmUserRegister)
                        form.chkAgreement.Checked = True
                        ' Each agreement step moves on only after its box is ticked.
                        Ui.Run(form, "btnNextStep_Click")
                        form.chkPersonal.Checked = True
                        Ui.Run(form, "btnNextStep_Click")
                        ' Each pair is an ID and a fragment of the message it should produce: a
                        ' leading digit, too few characters, a hyphen, an ID the server already
                        ' holds, and a free one. The free ID comes last, so it is the one kept.
                        For Each id As String() In {New String() {"12345678", "첫글자는 영문"}, New String() {"abc", "6자 이상"},
                                                    New String() {"abc-def1", "영문, 숫자, _"}, New String() {"academy01", "이미 사용중인 아이디"},
                                                    New String() {"newacad01", "사용 가능한 아이디"}}
                            form.txtUserID.Text = id(0)
                            Ui.Run(form, "btnDuplicate_Click")
                            Assert.Contains(id(1), ui.Messages.Last())
                        Next
                        ' A successful check disables the button, which locks in the free ID.
                        Assert.False(form.btnDuplicate.Enabled)

                        form.txtName.Text = "박원장"
                        ' Entered with hyphens; the read-back below shows it stored as digits
                        ' only.
                        form.txtMobile.SetNumber = "010-1234-5678"
                        form.txtEmail.fnSetEmailAddress = "newacad@example.com"
                        ' Each triple is a password, its confirmation and the expected message
                        ' fragment. An empty confirmation is enough for the first two rows,
                        ' because they already fail the length rule or the rule on three kinds of
                        ' characters.
                        For Each password As String() In {New String() {"Short#1", "", "10자 이상"}, New String() {"abcdefghijk", "", "세 가지 이상"},
                                                          New String() {"Newacad#2026", "Newacad#2027", "일치하지 않습니다"}}
                            form.txtUserPwd.Text = password(0)
                            form.txtUserPwd2.Text = password(1)
                            Ui.Run(form, "btnNextStep_Click")
                            Assert.Contains(password(2), ui.Messages.Last())
                        Next
                        form.txtUserPwd.Text = "Newacad#2026"
                        form.txtUserPwd2.Text = "Newacad#2026"
                        Ui.Run(form, "btnNextStep_Click")
                        ' iStepNum of 4 shows that the password step passed and the company step
                        ' is now shown.
                        Assert.Equal(4, CInt(Ui.Field(form, "iStepNum")))

                        form.txtCompanyTitle.Text = "새빛학원"
                        form.txtCompanyName.Text = "박원장"
                        form.txtBusiness1.Text = "123"
                        form.txtBusiness2.Text = "45"
                        form.txtBusiness3.Text = "67890"
                        form.txtCompanyCondition.Text = "교육서비스"
                        form.txtCompanyItem.Text = "학원"
                        form.txtCompanyAddress01.Text = "서울시 종로구 1"
                        Ui.Run(form, "btnNextStep_Click")
                        Assert.Contains("회원가입이 완료되었습니다", ui.Messages.Last())
                        result = form.DialogResult
                    End Sub)
            ' Opened from a fresh login window; the handler above does the whole sign-up while
            ' this click is running.
            Ui.Run(New TalriLin.frmZalmeriaLogin(), "btnUserRegister_Click")
        End Using
        Assert.Equal(DialogResult.OK, result)
        ' No part of the password is stored as a hint.
        Assert.Equal("새빛학원|01012345678|newacad@example.com|" & DateTime.Today.ToString("yyyy-MM-dd") & "|",
                     Store("SELECT CompanyTitle || '|' || Mobile || '|' || Email || '|' || EndDate || '|' || PwdHint FROM Company WHERE Id = 'newacad01'"))

        ' When the duplicate check fails, the ID is not reported free.
        Store("ALTER TABLE Company RENAME TO SavedCompany")
        ' With Company renamed, the server's ID lookup fails; the Finally block renames the table
        ' back even when an assertion throws.
        Try
            Using ui As New Ui()
                ui.When("frmUserRegister", Sub(f)
                                               CType(f, TalriLin.frmUserRegister).txtUserID.Text = "freshid01"
                                               Ui.Run(f, "btnDuplicate_Click")
                                               ' The button staying enabled shows that the ID was
                                               ' not accepted.
                                               Assert.True(CType(f, TalriLin.frmUserRegister).btnDuplicate.Enabled)
                                               f.DialogResult = DialogResult.Cancel
                                           End Sub)
                Ui.Run(New TalriLin.frmZalmeriaLogin(), "btnUserRegister_Click")
                Assert.DoesNotContain(ui.Messages, Function(m) m.Contains("사용 가능한 아이디"))
            End Using
        Finally
            Store("ALTER TABLE SavedCompany RENAME TO Company")
        End Try
    End Sub

    <Fact>
    Public Sub PasswordChangeChecksTheRulesAndTheServersAnswer()
        Dim result As DialogResult
        Try
            Using ui As New Ui()
                Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
                ui.When("frmPasswordChange",
                        Sub(f)
                            Dim form As TalriLin.frmPasswordChange = CType(f, TalriLin.frmPasswordChange)
                            ' Each row is the old password, the new password typed twice, and the
                            ' expected message fragment. The wrong old password passes the local
                            ' rules and is refused only by the server.
                            For Each attempt As String() In {New String() {"Academy#2026", "Short#1", "10자 이상"},
                                                             New String() {"Academy#2026", "abcdefghijk", "세 가지 이상"},
                                                             New String() {"Wrong#20261", "Changed#2027", "일치하는 정보가 없습니다"},
                                                             New String() {"Academy#2026", "Changed#2027", "비밀번호가 변경되었습니다"}}
                                form.txtOldPwd.Text = attempt(0)
                                form.txtNewPwd.Text = attempt(1)
                                form.txtNewPwd2.Text = attempt(1)
                                Ui.Run(form, "btnOk_Click")
                                Assert.Contains(attempt(2), ui.Messages.Last())
                            Next
                            result = form.DialogResult
                        End Sub)
                Ui.Run(main, "btnPwdChange_Click")
                main.Dispose()
            End Using
            Assert.Equal(DialogResult.OK, result)
            ' The new password is stored as its MD5 hash, with an empty hint.
            Assert.Equal(NControlLibrary3.DF.fnReturnMD5("Changed#2027") & "|", Store("SELECT UserPwd || '|' || PwdHint FROM Company WHERE Id = 'academy01'"))
        Finally
            ' Puts the original hash back, so the account's password is as it was whatever the
            ' test's outcome.
            Store("UPDATE Company SET UserPwd = ? WHERE Id = 'academy01'", NControlLibrary3.DF.fnReturnMD5("Academy#2026"))
        End Try
    End Sub

    <Fact>
    Public Sub PurchaseHistoryShowsEachRequestWithItsStateAndRefreshes()
        ' Inserted under a code of their own, so the history shows only these rows: a bank deposit
        ' with no PayDate yet, and a card purchase that has a PayDate.
        Store("INSERT INTO Rental (AdminCode, PayName, PayDiv, PayAmount, PayBank, RentalDiv, RegDate, PayDate, TaxTF) " &
              "VALUES ('ALB-HIST', '김선생', 'D', 5500, '국민은행', 'A', '2026-11-02 10:00:00', NULL, 0), " &
              "('ALB-HIST', '김선생', 'A', 33000, NULL, 'C', '2026-10-01 09:30:00', '2026-10-01 09:31:00', 0)")
        ' The history window lists rows for the company code in VARS.
        TalriLin.VARS.VARS_COMPANY_CODE = "ALB-HIST"
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            ui.When("frmBillList",
                    Sub(form)
                        Dim list As ListView = CType(Ui.Field(form, "lvList"), ListView)
                        Dim first As String() = list.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text).ToArray()
                        ' The row with the earlier RegDate is listed first even though it was
                        ' inserted second. A set PayDate reads as paid, PayDiv A as credit card,
                        ' RentalDiv C as the 180-day pass, and the amount gets a thousands
                        ' separator.
                        Assert.Equal({"2026-10-01 09:30", "입금완료", "6개월(180일) 이용권", "33,000", "신용카드"}, first.Take(5).ToArray())
                        Assert.Equal({"입금대기", "1개월(30일) 이용권", "5,500", "무통장 입금", "김선생", "국민은행"},
                                     list.Items(1).SubItems.Cast(Of ListViewItem.ListViewSubItem).Skip(1).Take(6).Select(Function(c) c.Text).ToArray())
                        ' TaxTF 0 shows in column 9 as not issued.
                        Assert.Equal("미발급", list.Items(1).SubItems(9).Text)

                        ' Inserted while the window is open, so only the refresh can bring it into
                        ' the list.
                        Store("INSERT INTO Rental (AdminCode, PayName, PayDiv, PayAmount, PayBank, RentalDiv, RegDate, TaxTF) VALUES ('ALB-HIST', '김선생', 'B', 16500, '', 'B', '2026-12-01 08:00:00', 0)")
                        Ui.Run(form, "btnRefresh_Click")
                        Assert.Equal(3, list.Items.Count)

                        ui.When("frmPayAdd", Sub(f) f.DialogResult = DialogResult.Cancel)
                        Ui.Run(form, "btnBill_Click")
                        ' Cancelling the pay window opened from the history adds no row.
                        Assert.Equal(3, list.Items.Count)
                        ' Closing the history window lets the click that opened it return.
                        form.DialogResult = DialogResult.Cancel
                    End Sub)
            Ui.Run(main, "btnBillList_Click")
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub PayingByBankTransferPicksAnAccountAndSendsTheTwoMessages()
        Dim form As New TalriLin.frmPayAdd()
        Using ui As New Ui()
            form.Show()
            ' Column 2 holds the price of each of the three services.
            Assert.Equal({"5,500", "16,500", "33,000"}, form.lvService.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text).ToArray())
            form.txtVelsazaId.Text = "edugram01"
            form.txtVelsazaPwd.Text = "Wrong#2026"
            ' The Velsaza account is checked against the server: a wrong password fails, and the
            ' right one lowers the first service's price.
            Ui.Run(form, "btnVelsazaCheck_Click")
            Assert.Contains("인증에 실패", ui.Messages.Last())
            form.txtVelsazaPwd.Text = "Edugram#2026"
            Ui.Run(form, "btnVelsazaCheck_Click")
            Assert.Contains("인증이 완료", ui.Messages.Last())
            ' After verification, 5,500 becomes 3,300.
            Assert.Equal("3,300", form.lvService.Items(0).SubItems(2).Text)

            form.lvService.Items(0).Selected = True
            ' Selecting a service copies its current, lowered price into the price box.
            Assert.Equal("3,300", form.txtServicePrice.Text)
            form.rdoPayDivOnline.Checked = True
            ' Yes confirms the payment, and the account-picker handler takes the first bank in its
            ' list.
            ui.Answer(DialogResult.Yes)
            ui.When("frmTalnemexAccount", Sub(f)
                                              CType(f, TalriLin.frmTalnemexAccount).lvBankList.Items(0).Selected = True
                                              Ui.Run(f, "btnOk_Click")
                                          End Sub)
            Ui.Run(form, "btnOk_Click")
            Assert.Contains("이용료 결제 신청이 완료", ui.Messages.Last())
        End Using
        Assert.Equal(DialogResult.OK, form.DialogResult)
        ' The newest Rental row for the session's company: PayDiv D for bank transfer, the lowered
        ' 3300, the picked bank, RentalDiv A and no PayDate.
        Assert.Equal("D|3300|국민은행|A|", Store("SELECT PayDiv || '|' || PayAmount || '|' || PayBank || '|' || RentalDiv || '|' || IFNULL(PayDate, '') FROM Rental WHERE AdminCode = 'ALB2601' ORDER BY Idx DESC LIMIT 1"))
        ' Two messages name the bank; the deposit notice that carries the account goes to the
        ' company mobile set in the constructor.
        Assert.Equal(2L, Store("SELECT COUNT(*) FROM SmsOutbox WHERE Message LIKE '%국민은행%'"))
        Assert.Equal("01011112222", Store("SELECT Phone FROM SmsOutbox WHERE Message LIKE '%입금안내%국민은행/123-45-6789-012%'"))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub PayingByCardOpensThePaymentPage()
        ' With no account to pick, the pay window still lists its services.
        Store("CREATE TABLE Saved AS SELECT * FROM BankAccount")
        ' The rows were copied to Saved first, so the Finally block can put them back.
        Store("DELETE FROM BankAccount")
        Try
            Using ui As New Ui()
                Dim noAccount As New TalriLin.frmPayAdd()
                noAccount.Show()
                Assert.Equal(3, noAccount.lvService.Items.Count)
                noAccount.Dispose()
            End Using
        Finally
            Store("INSERT INTO BankAccount SELECT * FROM Saved")
            Store("DROP TABLE Saved")
        End Try

        Dim form As New TalriLin.frmPayAdd()
        Using ui As New Ui()
            form.Show()
            ' The second service paid by card shows up as BillDay=90 in the payment page address.
            form.lvService.Items(1).Selected = True
            form.rdoPayDivCredit.Checked = True
            ui.Answer(DialogResult.Yes)
            ' Ui.StandardError returns what the click writes to standard error, which is where the
            ' payment page address appears.
            Dim printed As String = Ui.StandardError(Sub() Ui.Run(form, "btnOk_Click"))
            ' Idx depends on the rows already in Rental, so any number is accepted.
            Assert.Matches("PayReq\.asp\?AdminCode=ALB2601&Idx=\d+&PayDiv=A&BillDay=90", printed)
        End Using
        Assert.Equal(DialogResult.OK, form.DialogResult)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ClockSyncEndsInTheProgramsOwnMessage()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            Ui.Run(main, "btnSetStandardClock_Click")
            ' Mono cannot set this machine's clock, so the sync ends in the program's own message.
            Assert.Contains("시스템 날짜를 변경할 수 있는 권한이 없습니다", ui.Messages.Last())
            main.Dispose()
        End Using
    End Sub

End Class
