-- Tithe.db3: the tables of Tithe (003) and their seed row.
-- create-db.sh feeds this file, then ReportTemplates.sql (the Reports rows) when present, to sqlite3.
-- Tither and Tithes keep this column order: the imports insert by position (INSERT INTO "Tither" VALUES(null, ...)).
-- Dates are ISO text 'yyyy-MM-dd HH:mm:ss'; booleans are 0/1.

BEGIN TRANSACTION;

CREATE TABLE IF NOT EXISTS Tither (
    TitherID INTEGER PRIMARY KEY,
    Envelope INTEGER,
    LabelName varchar(50),
    MiscInfo varchar(50),
    Address varchar(50),
    City varchar(50),
    State varchar(2),
    Zip varchar(10),
    Country varchar(50),
    Phone1 varchar(50),
    Phone2 varchar(50),
    Phone1Name varchar(50),
    Phone2Name varchar(50),
    Salutation varchar(50),
    Email varchar(50),
    GiverType varchar(50),
    SendReportsViaEMail bit,
    DontPrintLabel bit,
    DontPrintDonationRpt bit,
    MailList1 bit,
    MailList2 bit,
    MailList3 bit,
    MailList4 bit,
    TitherNote text,
    AppendDt datetime
);

CREATE TABLE IF NOT EXISTS Tithes (
    TithesID INTEGER PRIMARY KEY,
    TitherID INTEGER,
    TitheAmt double,
    PledgeAmt double,
    NonDeductAmt double,
    AccountNum varchar(10),
    TheDate datetime,
    CheckNum varchar(50),
    TithesNote text
);

CREATE TABLE IF NOT EXISTS Accounts (
    AccountID INTEGER PRIMARY KEY,
    AccountNum varchar(10) UNIQUE,
    AccountName varchar(50),
    AccountType varchar(50),
    AccountNote text
);

CREATE TABLE IF NOT EXISTS Zip2City (
    CityID INTEGER PRIMARY KEY,
    City varchar(50),
    State varchar(2),
    Zip varchar(10)
);

CREATE TABLE IF NOT EXISTS Reports (
    ReportID INTEGER PRIMARY KEY,
    Name varchar(50),
    Type varchar(50),
    Category varchar(50),
    AllowEdit bit,
    Layout text,
    ReportStream text,
    GridView varchar(50),
    OptPledge bit,
    OptCanadian bit,
    OptActTypes bit,
    OptInclude bit
);

CREATE TABLE IF NOT EXISTS Defaults (
    DefaultsID INTEGER PRIMARY KEY,
    Header1 varchar(50),
    Header2 varchar(50),
    Header3 varchar(50),
    Header4 varchar(50),
    Canadian bit,
    Pledge bit,
    CheckNumbers bit,
    TithesNotes bit,
    TitheStats bit,
    ActTypes bit,
    MailLists bit,
    EMail bit,
    MinAmtForReceipt double,
    LastEnvNum INTEGER,
    DonationMsg text,
    ReceiptMsg text,
    DonationBackColor INTEGER,
    NondeductBackColor INTEGER,
    PledgeBackColor INTEGER,
    FindByZipEnvPh varchar(50),
    MailList1ToolTip varchar(50),
    MailList2ToolTip varchar(50),
    MailList3ToolTip varchar(50),
    MailList4ToolTip varchar(50),
    EMailName varchar(50),
    EMailAddress varchar(50),
    SmtpServer varchar(50),
    SmtpUser varchar(50),
    SmtpPassword varchar(50),
    SmtpPort INTEGER,
    SmtpUseSPA bit,
    SmtpUseSSL bit,
    PW1 varchar(50),
    PW2 varchar(50),
    RegisterName varchar(50),
    RegisterAddress varchar(50),
    RegisterCity varchar(50),
    RegisterState varchar(2),
    RegisterZip varchar(10),
    RegisterCountry varchar(50),
    RegisterPhone varchar(50),
    ContactName varchar(50),
    ContactAddress varchar(50),
    ContactCity varchar(50),
    ContactState varchar(2),
    ContactZip varchar(10),
    ContactCountry varchar(50),
    ContactPhone varchar(50),
    ContactEmail varchar(50),
    RegisteredCode varchar(50)
);

-- The one Defaults row. Colours are ARGB Int32 values (light green, light blue, light yellow).
-- LastEnvNum 0 makes the first new envelope number 1001. The SMTP server is this machine.
INSERT INTO Defaults VALUES (1,
    'Our Church', '100 Main Street', 'Springfield, ST 12345', 'Phone 555-0100',
    0, 1, 1, 1, 1, 1, 0, 1,
    250.0, 0,
    'Thank you for your faithful giving.',
    'No goods or services were provided in exchange for these contributions.',
    -3342388, -3348993, -52,
    'Zip',
    'Mail List 1', 'Mail List 2', 'Mail List 3', 'Mail List 4',
    'Church Office', 'office@localhost', '127.0.0.1', '', '', 2525, 0, 0,
    '', '',
    '', '', '', '', '', '', '',
    '', '', '', '', '', '', '', '',
    '');

COMMIT;
