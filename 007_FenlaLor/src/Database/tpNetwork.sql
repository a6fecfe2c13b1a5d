-- Template of tpNetwork.mdb, the hardware setup database (copied to <data folder>\tpNetwork.mdb).
-- Built into <output>\Database\tpNetwork.mdb with sqlite3 by stubs/JetOleDb/templates.targets.
-- Tables and columns: the typed DataSet dstpNetwork (008) and dsNetwork (005). tblSys.DatabaseVersion is
-- 4.0, so the upgrade code (007 FrmMain.MenuAccess.vb UpdatetpNetworkDatabase, 004 Main.vb) creates tbl4520 and
-- tblPhone and their later columns itself.

CREATE TABLE [tbl2634] (
    [Serial Number] TEXT(10) COLLATE NOCASE PRIMARY KEY,
    [IN/OUT Enable] YESNO,
    [ONSite/OffSite Enable] YESNO,
    [Messaging Enable] YESNO,
    [Keypad Enable] YESNO,
    [Pin # Enable] YESNO,
    [Version Number] TEXT(10) COLLATE NOCASE,
    [2802 SN] TEXT(10) COLLATE NOCASE,
    [Position] SMALLINT,
    [Logical Name] TEXT(50) COLLATE NOCASE,
    [In/Out Tracking Enable] YESNO,
    [OnSite Tracking Enable] YESNO,
    [Display Hours] YESNO
);

CREATE TABLE [tbl2700] (
    [ComputerName] TEXT(50) COLLATE NOCASE PRIMARY KEY,
    [ProductNumber] TEXT(4) COLLATE NOCASE,
    [SerialNumber] TEXT(5) COLLATE NOCASE,
    [DateNumber] TEXT(5) COLLATE NOCASE,
    [VersionNumber] TEXT(4) COLLATE NOCASE,
    [ClientNumber] TEXT(6) COLLATE NOCASE,
    [EnableIDEntry] YESNO,
    [EnableiButtonPresenceOnly] YESNO,
    [EnableInOut] YESNO,
    [EnableKeypad] YESNO,
    [EnableMinimize] YESNO,
    [EnablePINEntry] YESNO,
    [EnableOnSiteOffSite] YESNO,
    [EnableOnStartup] YESNO,
    [HotKey] SMALLINT,
    [EnableBiometrics] YESNO,
    [Password] TEXT(50) COLLATE NOCASE,
    [EnableMessaging] YESNO,
    [EnablePassword] YESNO,
    [EnableViewTransactions] YESNO,
    [EnableHoursDisplay] YESNO,
    [FirstName] TEXT(50) COLLATE NOCASE,
    [LastName] TEXT(50) COLLATE NOCASE,
    [CompanyName] TEXT(50) COLLATE NOCASE,
    [RegisterDate] DATETIME
);

CREATE TABLE [tbl2800] (
    [PKey] INTEGER PRIMARY KEY AUTOINCREMENT,
    [SerialNumber] INTEGER,
    [VersionNumber] TEXT(5) COLLATE NOCASE,
    [LogicalName] TEXT(50) COLLATE NOCASE,
    [InOutEnable] YESNO,
    [InOutTracking] YESNO,
    [OnSiteOffSiteEnable] YESNO,
    [OnSiteTracking] YESNO,
    [MessagingEnable] YESNO,
    [KeypadEnable] YESNO,
    [PinNoEnable] YESNO,
    [DisplayHoursEnable] YESNO,
    [ComputerName] TEXT(50) COLLATE NOCASE,
    [LanguageSelection] TEXT(50) COLLATE NOCASE
);

CREATE TABLE [tbl2830] (
    [PKey] INTEGER PRIMARY KEY AUTOINCREMENT,
    [LogicalName] TEXT(16) COLLATE NOCASE,
    [SerialNumber] TEXT(10) COLLATE NOCASE,
    [CompanyName] TEXT(16) COLLATE NOCASE,
    [MfgDateTime] TEXT(30) COLLATE NOCASE,
    [FirmwareVersion] TEXT(6) COLLATE NOCASE,
    [ResetDateTime] TEXT(30) COLLATE NOCASE,
    [LastImportDateTime] TEXT(30) COLLATE NOCASE,
    [HeadValue] INTEGER,
    [TailValue] INTEGER,
    [StnNotes] TEXT(255) COLLATE NOCASE
);

CREATE TABLE [tblBio] (
    [PKey] INTEGER PRIMARY KEY AUTOINCREMENT,
    [LogicalName] TEXT(50) COLLATE NOCASE,
    [SerialNumber] TEXT(20) COLLATE NOCASE,
    [StationNumber] INTEGER,
    [VoicePrompt] YESNO,
    [ShutdownTime] INTEGER,
    [IdleTime] INTEGER,
    [DateFormat] TEXT(20) COLLATE NOCASE,
    [ConnectionType] TEXT(20) COLLATE NOCASE,
    [IPAddress] TEXT(20) COLLATE NOCASE,
    [BaudRate] INTEGER,
    [MACAddress] TEXT(50) COLLATE NOCASE,
    [FirmwareVersion] TEXT(20) COLLATE NOCASE
);

CREATE TABLE [tblComputer] (
    [ComputerName] TEXT(50) COLLATE NOCASE,
    [Index] SMALLINT PRIMARY KEY,
    [LogicalName] TEXT(50) COLLATE NOCASE
);

CREATE TABLE [tblSys] (
    [SysIndex] INTEGER PRIMARY KEY AUTOINCREMENT,
    [DatabaseVersion] TEXT(5) COLLATE NOCASE
);

-- Seed row: the database version that the upgrade code reads.
INSERT INTO [tblSys] ([SysIndex], [DatabaseVersion]) VALUES (1, '4.0');
