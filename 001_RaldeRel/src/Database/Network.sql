-- Template of Network.mdb, the Extreme station database of the Extreme Data Manager (001), copied to
-- <data folder>\Network.mdb when it is missing. 008 reads the same tables from an older installation.
-- Built into <output>\Database\Network.mdb with sqlite3 by stubs/JetOleDb/templates.targets.
-- Tables and columns: 001 norviVexMod.vb / DiaAddStation.vb (2830, Sys) and 008 dsNetwork (2634, 2700, 2800,
-- 2830, Computer).

CREATE TABLE [2634] (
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

CREATE TABLE [2700] (
    [Computer Name] TEXT(50) COLLATE NOCASE PRIMARY KEY,
    [Product Number] TEXT(4) COLLATE NOCASE,
    [Serial Number] TEXT(5) COLLATE NOCASE,
    [Date Number] TEXT(5) COLLATE NOCASE,
    [Version Number] TEXT(4) COLLATE NOCASE,
    [Client Number] TEXT(6) COLLATE NOCASE,
    [First Name] TEXT(50) COLLATE NOCASE,
    [Last Name] TEXT(50) COLLATE NOCASE,
    [Company Name] TEXT(50) COLLATE NOCASE,
    [Register Date] DATETIME,
    [Enable Four Digit] YESNO,
    [Enable iButton Momentary] YESNO,
    [Enable In Out] YESNO,
    [Enable Keypad] YESNO,
    [Enable Minimize] YESNO,
    [Enable One User] YESNO,
    [Enable OnSite OffSite] YESNO,
    [Single User ID] SMALLINT,
    [Hot Key] SMALLINT,
    [Biometric Enabled] YESNO,
    [Password] TEXT(50) COLLATE NOCASE,
    [Messaging Enabled] YESNO,
    [Password Enabled] YESNO
);

CREATE TABLE [2800] (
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

CREATE TABLE [2830] (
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

CREATE TABLE [Computer] (
    [Computer Name] TEXT(50) COLLATE NOCASE,
    [Index] SMALLINT PRIMARY KEY,
    [Logical Name] TEXT(50) COLLATE NOCASE
);

CREATE TABLE [Sys] (
    [SysIndex] INTEGER PRIMARY KEY AUTOINCREMENT,
    [DatabaseVersion] TEXT(5) COLLATE NOCASE
);

-- Seed row: the database version that Check_Database_Version reads.
INSERT INTO [Sys] ([SysIndex], [DatabaseVersion]) VALUES (1, '4.0');
