-- Tithe 5 database schema, as the Tithe5DataSet adapters of MSSQL2SQLite read it: the tables of the
-- old SQL Server Express file Tithe.mdf, written for sqlite3 so that a Tithe.mdf stand-in file can be
-- made from it (sqlite3 Tithe.mdf < Tithe5.sql) and served by the SQL Server Express stand-in
-- (stubs/SqlExpress). Column types are the SQL Server ones the adapters name.
CREATE TABLE Tither (
    TitherID integer PRIMARY KEY,
    Envelope bigint,
    LabelName nvarchar(50),
    MiscInfo nvarchar(50),
    Address nvarchar(50),
    City nvarchar(50),
    State nvarchar(50),
    Zip nvarchar(50),
    Country nvarchar(50),
    Phone1 nvarchar(50),
    Phone2 nvarchar(50),
    Phone1Name nvarchar(50),
    Phone2Name nvarchar(50),
    Salutation nvarchar(50),
    Email nvarchar(50),
    GiverType nvarchar(50),
    SendReportsViaEMail bit,
    DontPrintLabel bit,
    DontPrintDonationRpt bit,
    MailList1 bit,
    MailList2 bit,
    MailList3 bit,
    MailList4 bit,
    TitherNote ntext,
    Photo varbinary,
    Temp nvarchar(50)
);
CREATE TABLE Tithes (
    TithesID integer PRIMARY KEY,
    TitherID bigint,
    TitheAmt money,
    PledgeAmt money,
    AccountNum nvarchar(10),
    TheDate smalldatetime,
    CheckNum nvarchar(50),
    TithesNote ntext
);
CREATE TABLE Accounts (
    AccountID integer PRIMARY KEY,
    AccountNum nvarchar(10),
    AccountName nvarchar(50),
    AccountType nvarchar(50),
    AccountNote ntext
);
CREATE TABLE Defaults (
    DefaultsID integer PRIMARY KEY,
    Header1 nvarchar(50),
    Header2 nvarchar(50),
    Header3 nvarchar(50),
    Header4 nvarchar(50),
    Canadian bit,
    Pledge bit,
    CheckNumbers bit,
    TithesNotes bit,
    TitheStats bit,
    MinAmtForReceipt money,
    LastSerialNum bigint,
    LastEnvNum bigint,
    DonationMsg ntext,
    ReceiptMsg ntext,
    DonationBackColor int,
    PledgeBackColor int,
    FindByZipEnvPh nvarchar(50),
    MailList1ToolTip nvarchar(50),
    MailList2ToolTip nvarchar(50),
    MailList3ToolTip nvarchar(50),
    MailList4ToolTip nvarchar(50),
    EMailName nvarchar(50),
    EMailAddress nvarchar(50),
    SmtpServer nvarchar(50),
    SmtpUser nvarchar(50),
    SmtpPassword nvarchar(50),
    SmtpPort smallint,
    SmtpUseSPA bit,
    SmtpUseSSL bit,
    PW1 nvarchar(50),
    PW2 nvarchar(50)
);
CREATE TABLE Reports (
    ReportID integer PRIMARY KEY,
    Name nvarchar(50),
    Type nvarchar(50),
    Category nvarchar(50),
    AllowEdit bit,
    Layout ntext,
    ReportStream ntext,
    GridView nvarchar(50)
);
CREATE TABLE ListItems (
    ListItemsID integer PRIMARY KEY,
    ControlName ntext,
    ListItemName nvarchar(50),
    ListItemOrder smallint
);
CREATE TABLE Registration (
    RegistrationID integer PRIMARY KEY,
    RegisterName nvarchar(50),
    Address nvarchar(50),
    City nvarchar(50),
    State nvarchar(50),
    Zip nvarchar(50),
    Country nvarchar(50),
    Phone nvarchar(50),
    ContactName nvarchar(50),
    ContactAddress nvarchar(50),
    ContactCity nvarchar(50),
    ContactState nvarchar(50),
    ContactZip nvarchar(50),
    ContactCountry nvarchar(50),
    ContactPhone nvarchar(50),
    ContactEmail nvarchar(50),
    RegisteredCode nvarchar(50),
    Installed datetime,
    Comment ntext
);
