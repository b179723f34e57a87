-- Seed data of the SQL Server stand-in. No account is paid: every EndDate has passed.
-- Passwords are kept as the MD5 the program sends: Academy#2026 and Edugram#2026.
INSERT INTO Company (AdminCode, Id, UserPwd, PwdHint, Name, Tel, Mobile, Email, SmsTF, CompanyTitle,
    CorporationTF, CompanyName, CompanyNumber, CompanyCondition, CompanyItem, CompanyAddress1,
    CompanyAddress2, EndDate, RegDate)
VALUES ('ALB2601', 'academy01', 'cda9402fa84dc0d3f03645f89f2878b9', 'Acad', '김선생', '0212345678',
    '01011112222', 'academy01@example.com', 1, '한빛학원', 0, '김선생', '123-45-67890', '교육서비스',
    '학원', '서울시 중구 세종대로 1', '2층', '2025-12-01', '2025-12-01 09:00:00');
INSERT INTO BankAccount VALUES (1, '국민은행', '123-45-6789-012', '(주)알리미', 0, 'http://www.kbstar.com');
INSERT INTO BankAccount VALUES (2, '신한은행', '110-234-567890', '(주)알리미', 1, 'http://www.shinhan.com');
INSERT INTO BankAccount VALUES (3, '우리은행', '1002-345-678901', '(주)알리미', 2, 'http://www.wooribank.com');
INSERT INTO ServiceFee VALUES (1, '1개월(30일) 이용권', 30, 5500, 3300, 'A');
INSERT INTO ServiceFee VALUES (2, '3개월(90일) 이용권', 90, 16500, 9900, 'B');
INSERT INTO ServiceFee VALUES (3, '6개월(180일) 이용권', 180, 33000, 19800, 'C');
INSERT INTO VelsazaUser VALUES ('edugram01', '89be4f230781cca3fbbea6b24778a64c');
INSERT INTO VelsazaUser VALUES ('edugram02', '89be4f230781cca3fbbea6b24778a64c');
