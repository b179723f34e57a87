-- Store of the SQL Server stand-in (SQLite). Dates are kept as 'YYYY-MM-DD HH:MM:SS' text.
CREATE TABLE Company (
    AdminCode TEXT PRIMARY KEY, Id TEXT NOT NULL UNIQUE, UserPwd TEXT NOT NULL, PwdHint TEXT,
    Name TEXT NOT NULL, Tel TEXT, Mobile TEXT, Email TEXT, SmsTF BOOLEAN,
    CompanyTitle TEXT, CorporationTF BOOLEAN, CompanyName TEXT, CompanyNumber TEXT,
    CompanyCondition TEXT, CompanyItem TEXT, CompanyAddress1 TEXT, CompanyAddress2 TEXT,
    VelsazaId TEXT NOT NULL DEFAULT '', EndDate DATETIME NOT NULL, RegDate DATETIME NOT NULL);
CREATE TABLE SysLog (
    Idx INTEGER PRIMARY KEY AUTOINCREMENT, AdminCode TEXT, LoginUserID TEXT, LoginProgram TEXT,
    LoginVersion TEXT, ComputerIP TEXT, ComputerName TEXT, ComputerOSVersion TEXT, ComputerCPU TEXT,
    ComputerMemory TEXT, RegDate DATETIME NOT NULL);
CREATE TABLE BankAccount (
    BankAccountIdx INTEGER PRIMARY KEY, BankName TEXT, AccountNumber TEXT, BankOwner TEXT,
    ImageIndex INT, Homepage TEXT);
CREATE TABLE ServiceFee (
    Idx INTEGER PRIMARY KEY, ServiceName TEXT, ServiceDay INT, ServiceFee INT, VelsazaFee INT, RenTalDiv TEXT);
-- Users of 에듀그램, checked by SP_TALRILIN_VELSAZA_CHECK.
CREATE TABLE VelsazaUser (Id TEXT PRIMARY KEY, UserPwd TEXT NOT NULL);
-- Fee requests: PayDate stays empty until the payment is confirmed.
CREATE TABLE Rental (
    Idx INTEGER PRIMARY KEY AUTOINCREMENT, AdminCode TEXT, CompanyTitle TEXT, PayName TEXT, PayDiv TEXT,
    PayAmount INT, PayBank TEXT, RentalDiv TEXT, RegDate DATETIME NOT NULL, PayDate DATETIME,
    TaxTF BOOLEAN NOT NULL DEFAULT 0);
CREATE TABLE SmsOutbox (
    Idx INTEGER PRIMARY KEY AUTOINCREMENT, AdminCode TEXT, Phone TEXT, CallBack TEXT, Message TEXT,
    RegDate DATETIME NOT NULL);
CREATE TABLE Customers (
    Mobile TEXT PRIMARY KEY, UserDiv TEXT, UserName TEXT, AcademyName TEXT, Email TEXT,
    EmailAgree BOOLEAN, HomePage TEXT, ZipCode TEXT, Address1 TEXT, Address2 TEXT, HowtoCourse TEXT);
CREATE TABLE Payment (
    Idx INTEGER PRIMARY KEY AUTOINCREMENT, Mobile TEXT, OrderId TEXT, OrderPrice INT, BuyerName TEXT,
    BuyerSsn TEXT, RegDate DATETIME NOT NULL);
CREATE TABLE PaymentBells (PayIdx INT, BellIdx INT);
CREATE TABLE AdverHelp (
    Idx INTEGER PRIMARY KEY AUTOINCREMENT, ClientCompany TEXT, ClientName TEXT, HomepageURL TEXT,
    Tel TEXT, Email TEXT, Contents TEXT, RegDate DATETIME NOT NULL);
