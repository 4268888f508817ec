-- NovDb.mdb as the installer leaves it: the OleDb stand-in (stubs/) runs this when the file is missing.
-- Access types as SQLite names that Mono.Data.Sqlite maps back; a Yes/No field is never Null (Null stores No).
CREATE TABLE tblUser (
    UserId INTEGER PRIMARY KEY AUTOINCREMENT,
    RegNum DOUBLE,
    ModoulType TEXT,
    RegStartDate DATETIME,
    RegEndDate DATETIME,
    PasValid TEXT,
    HdSn TEXT,
    Reshet TEXT,
    NechesMax INT
);
CREATE TABLE tblSochen (
    SochenId INTEGER PRIMARY KEY AUTOINCREMENT,
    FullName TEXT,
    Pel TEXT,
    Email TEXT,
    WebSite TEXT
);
INSERT INTO tblSochen (FullName, Pel, Email, WebSite) VALUES ('ישראל ישראלי', '050-0000000', 'support@licensing.example', 'http://www.licensing.example/');
CREATE TABLE tblEntries (
    EntryId INTEGER PRIMARY KEY AUTOINCREMENT,
    EnterDate DATETIME,
    EnterTime TEXT,
    ExitTime TEXT
);
CREATE TABLE tblNeches (
    NechesId INTEGER PRIMARY KEY AUTOINCREMENT,
    Address TEXT,
    City TEXT,
    Zip TEXT,
    VaadEmail TEXT
);
CREATE TABLE tblDayarim (
    DayarId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    DiraNum INT,
    Dayar1 TEXT,
    Dayar2 TEXT,
    Lname TEXT,
    Status TEXT,
    Paeil TEXT,
    Tel TEXT,
    Pel TEXT,
    Avoda TEXT,
    Email TEXT,
    Remark TEXT
);
CREATE TABLE tblVaadMembers (
    VMemberNameId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    VMemberName TEXT
);
CREATE TABLE tblSugTakbul (
    SugTakbulId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    SugTakbul TEXT
);
CREATE TABLE tblSugHotzaa (
    SugHotzaaId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    SugHotzaa TEXT
);
CREATE TABLE tblVcheshbon (
    VcheshbonId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    ItratPticha DOUBLE,
    PtichaDate DATETIME,
    BankNum TEXT,
    SnifNum TEXT,
    CheshbonNum TEXT
);
CREATE TABLE tblTakbulim (
    TakbulId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    DayarId INT,
    Tdate DATETIME,
    SugTakbul TEXT,
    OfenTashlum TEXT,
    Perut TEXT,
    CheckNum TEXT,
    BankNum TEXT,
    SnifNum TEXT,
    CheshbonNum TEXT,
    Pdate DATETIME,
    VaadMember TEXT,
    KabalaNum INT,
    Schum DOUBLE,
    Nifra BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0
);
CREATE TABLE tblHotzaot (
    HotzaaId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    Hdate DATETIME,
    SugHotzaa TEXT,
    Perut TEXT,
    OfenTashlum TEXT,
    CheckNum TEXT,
    BankNum TEXT,
    SnifNum TEXT,
    CheshbonNum TEXT,
    Pdate DATETIME,
    Sapak TEXT,
    Kabala TEXT,
    Schum DOUBLE
);
CREATE TABLE tblGviya (
    GviyaId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    DiraNum INT,
    Shana INT,
    SchumShnati DOUBLE,
    Jan01 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Feb02 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Mar03 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Apr04 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    May05 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Jun06 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Jul07 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Aug08 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Sep09 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Oct10 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Nov11 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Dec12 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    ChyuvItra DOUBLE DEFAULT 0
);
CREATE TABLE tblBankSikum (
    BankSikumId INTEGER PRIMARY KEY AUTOINCREMENT,
    SugNatun TEXT,
    Mezahee INT,
    Pdate DATETIME,
    Meet TEXT,
    SugPeula TEXT,
    Perut TEXT,
    OfenTashlum TEXT,
    CheckNum TEXT,
    BankNum TEXT,
    SnifNum TEXT,
    CheshbonNum TEXT,
    Nifra BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Debit DOUBLE,
    Credit DOUBLE,
    Balanace DOUBLE
);
CREATE TABLE tblAsefa (
    AsefaId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    ADate DATETIME,
    Subject TEXT,
    Message TEXT,
    SachMishtatfim INT,
    Bead INT,
    Neged INT,
    Nidcha INT,
    Huskam TEXT,
    YoshevRoshVaad TEXT
);
CREATE TABLE tblAsefaMishtatfim (
    MishtatefId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    AsefaId INT,
    MishtatefName TEXT
);
CREATE TABLE tblLetter (
    LetterId INTEGER PRIMARY KEY AUTOINCREMENT,
    DayarId INT,
    NechesId INT,
    Ldate DATETIME,
    ToLetter TEXT,
    TochenLetter TEXT
);
CREATE TABLE tblTizkoret (
    TizkoretId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    TDate DATETIME,
    TTime TEXT,
    Butza BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Tizkoret TEXT
);
