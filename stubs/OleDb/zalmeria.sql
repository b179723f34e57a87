-- Schema of data\zalmeria.mdb, the local schedule file, in the format of the Jet stand-in (SQLite).
-- Build it with: sqlite3 src/data/zalmeria.mdb < stubs/OleDb/zalmeria.sql
CREATE TABLE TB_TimeDiv (
    TimeDivIdx   INTEGER PRIMARY KEY AUTOINCREMENT,
    TimeDivTitle VARCHAR(50) NOT NULL
);
CREATE TABLE TB_TimeTable (
    TableIdx     INTEGER PRIMARY KEY AUTOINCREMENT,
    TimeDiv      INT NOT NULL,
    TableWeekday INT NOT NULL,
    TableTime    DATETIME NOT NULL,
    StartOrStop  BOOLEAN NOT NULL,
    BellDivIdx   INT NOT NULL
);
CREATE TABLE TB_BellDiv (
    BellDivIdx INTEGER PRIMARY KEY AUTOINCREMENT,
    BellName   VARCHAR(50) NOT NULL,
    FileName   VARCHAR(255) NOT NULL
);
-- The default bell: an empty FileName plays data\sample.mp3. No bell set: the first start asks for one.
INSERT INTO TB_BellDiv (BellDivIdx, BellName, FileName) VALUES (1, '기본 벨', '');
