-- Stored procedures of the SQL Server stand-in: one entry a procedure, run on the store with the
-- RPC's parameters bound by name. A procedure answers with the rows of its SELECT statements.

-- PROCEDURE SP_TALRILIN_COMPANY_LOGIN
SELECT AdminCode, Id, Name, Tel, Mobile, CompanyTitle, CompanyName, CompanyNumber, CompanyCondition,
       CompanyItem, EndDate
FROM Company WHERE Id = @UserID AND UserPwd = @UserPwd;

-- PROCEDURE SP_TALRILIN_SYSLOG_INSERT
INSERT INTO SysLog (AdminCode, LoginUserID, LoginProgram, LoginVersion, ComputerIP, ComputerName,
    ComputerOSVersion, ComputerCPU, ComputerMemory, RegDate)
VALUES (@AdminCode, @LoginUserID, @LoginProgram, @LoginVersion, @ComputerIP, @ComputerName,
    @ComputerOSVersion, @ComputerCPU, @ComputerMemory, datetime('now', 'localtime'));

-- PROCEDURE SP_TALRILIN_COMPANY_DUPLICHECK
SELECT COUNT(*) > 0 AS Taken FROM Company WHERE Id = @UserID;

-- PROCEDURE SP_TALRILIN_COMPANY_CREATE
-- A new account's usage period ends on the day it signs up: it pays before it can log in.
INSERT INTO Company (AdminCode, Id, UserPwd, PwdHint, Name, Tel, Mobile, Email, SmsTF, CompanyTitle,
    CorporationTF, CompanyName, CompanyNumber, CompanyCondition, CompanyItem, CompanyAddress1,
    CompanyAddress2, VelsazaId, EndDate, RegDate)
VALUES (@AdminCode, @UserId, @UserPwd, @PwdHint, @UserName, @Tel, @Mobile, @Email, @SmsTF, @CompanyTitle,
    @CorporationTF, @CompanyName, @CompanyNumber, @CompanyCondition, @CompanyItem, @CompanyAddress1,
    @CompanyAddress2, @VelsazaId, date('now', 'localtime'), datetime('now', 'localtime'));

-- PROCEDURE SP_TALRILIN_PW_UPDATE
UPDATE Company SET UserPwd = @UserPwd, PwdHint = @PwdHint
WHERE AdminCode = @AdminCode AND Id = @UserID AND UserPwd = @OldPwd;
SELECT changes() AS Result;

-- PROCEDURE SP_TALRILIN_ACCOUNT_SELECT
SELECT BankName, BankAccountIdx, AccountNumber, BankOwner, ImageIndex, Homepage
FROM BankAccount ORDER BY BankAccountIdx;

-- PROCEDURE SP_TALRILIN_SERVICE_FEE_SELECT
SELECT Idx, ServiceName, ServiceDay, ServiceFee, VelsazaFee, RenTalDiv FROM ServiceFee ORDER BY Idx;

-- PROCEDURE SP_TALRILIN_VELSAZA_ID_CHECK
SELECT VelsazaId FROM Company WHERE AdminCode = @AdminCode;

-- PROCEDURE SP_TALRILIN_VELSAZA_CHECK
-- Result: 0 failed, 1 verified, 2 already registered by an account.
SELECT CASE WHEN v.Id IS NULL THEN 0
            WHEN EXISTS (SELECT 1 FROM Company c WHERE c.VelsazaId = v.Id) THEN 2
            ELSE 1 END AS Result,
       COALESCE(v.Id, '') AS VelsazaId
FROM (SELECT 1) LEFT JOIN VelsazaUser v ON v.Id = @UserID AND v.UserPwd = @UserPwd;

-- PROCEDURE SP_TALRILIN_RENTAL_INSERT
-- A fee request stays unpaid (PayDate empty) until the payment is confirmed.
INSERT INTO Rental (AdminCode, CompanyTitle, PayName, PayDiv, PayAmount, PayBank, RentalDiv, RegDate)
VALUES (@AdminCode, @CompanyTitle, @PayName, @PayDiv, @PayAmount, @PayBank, @RenTalDiv, datetime('now', 'localtime'));
SELECT last_insert_rowid() AS Idx;

-- PROCEDURE SP_TALRILIN_SELECT_FEE_LIST
SELECT Idx, RegDate, PayDate, RentalDiv, PayAmount, PayDiv, PayName, PayBank, TaxTF
FROM Rental WHERE AdminCode = @AdminCode ORDER BY Idx DESC;

-- PROCEDURE SP_TALNEMEX_SMS_SEND
INSERT INTO SmsOutbox (AdminCode, Phone, CallBack, Message, RegDate)
VALUES (@AdminCode, @Phone, @CallBack, @Message, datetime('now', 'localtime'));

-- PROCEDURE SP_TALRILIN_PAYMENT_INSERT
-- The new order's Idx, or -1 when the mobile number is not a registered customer.
INSERT INTO Payment (Mobile, OrderId, OrderPrice, BuyerName, BuyerSsn, RegDate)
SELECT @Mobile, @OrderId, @OrderPrice, @BuyerName, @BuyerSsn, datetime('now', 'localtime')
WHERE EXISTS (SELECT 1 FROM Customers WHERE Mobile = @Mobile);
SELECT CASE WHEN changes() > 0 THEN last_insert_rowid() ELSE -1 END AS Idx;

-- PROCEDURE SP_TALRILIN_PAYMENT_BELLS_INSERT
INSERT INTO PaymentBells (PayIdx, BellIdx) VALUES (@PayIdx, @BellIdx);

-- PROCEDURE SP_TALRILIN_PAYMENT_BELLS_SELECT
SELECT b.BellIdx FROM PaymentBells b JOIN Payment p ON p.Idx = b.PayIdx WHERE p.Mobile = @Mobile;

-- PROCEDURE SP_ZALMERIA_CUSTOMERS_SELECT
SELECT UserDiv, UserName, AcademyName, Mobile, Email, EmailAgree, HomePage, ZipCode, Address1,
       Address2, HowtoCourse
FROM Customers WHERE Mobile = @Mobile;

-- PROCEDURE SP_ZALMERIA_CUSTOMERS_INSERT
INSERT OR REPLACE INTO Customers (Mobile, UserDiv, UserName, AcademyName, Email, EmailAgree, HomePage,
    ZipCode, Address1, Address2, HowtoCourse)
VALUES (@Mobile, @UserDiv, @UserName, @AcademyName, @Email, @EmailAgree, @HomePage, @ZipCode,
    @Address1, @Address2, @Howto);

-- PROCEDURE SP_ZALMERIA_ADVERHELP_INSERT
INSERT INTO AdverHelp (ClientCompany, ClientName, HomepageURL, Tel, Email, Contents, RegDate)
VALUES (@ClientCompany, @ClientName, @HomepageURL, @Tel, @Email, @Contents, datetime('now', 'localtime'));
