-- The old installation's Network.mdb (hardware setup) that the conversion copies into tpNetwork.mdb.
-- The test build makes OldInstall/Network.mdb from this file with sqlite3; tables and columns as in dsNetwork.
CREATE TABLE [2700] (
    [Computer Name] TEXT(50) PRIMARY KEY, [Product Number] TEXT(4), [Serial Number] TEXT(5), [Date Number] TEXT(5),
    [Version Number] TEXT(4), [Client Number] TEXT(6), [First Name] TEXT(50), [Last Name] TEXT(50), [Company Name] TEXT(50),
    [Register Date] DATETIME, [Enable Four Digit] YESNO, [Enable iButton Momentary] YESNO, [Enable In Out] YESNO,
    [Enable Keypad] YESNO, [Enable Minimize] YESNO, [Enable One User] YESNO, [Enable OnSite OffSite] YESNO,
    [Single User ID] SMALLINT, [Hot Key] SMALLINT, [Biometric Enabled] YESNO, [Password] TEXT(50),
    [Messaging Enabled] YESNO, [Password Enabled] YESNO);
CREATE TABLE [2800] (
    [PKey] INTEGER PRIMARY KEY, [SerialNumber] INTEGER, [VersionNumber] TEXT(5), [LogicalName] TEXT(50),
    [InOutEnable] YESNO, [InOutTracking] YESNO, [OnSiteOffSiteEnable] YESNO, [OnSiteTracking] YESNO, [MessagingEnable] YESNO,
    [KeypadEnable] YESNO, [PinNoEnable] YESNO, [DisplayHoursEnable] YESNO, [ComputerName] TEXT(50), [LanguageSelection] TEXT(50));
CREATE TABLE [2830] (
    [PKey] INTEGER PRIMARY KEY, [LogicalName] TEXT(16), [SerialNumber] TEXT(10), [CompanyName] TEXT(16), [MfgDateTime] TEXT(30),
    [FirmwareVersion] TEXT(6), [ResetDateTime] TEXT(30), [LastImportDateTime] TEXT(30), [HeadValue] INTEGER, [TailValue] INTEGER,
    [StnNotes] TEXT(255));
CREATE TABLE [Computer] ([Computer Name] TEXT(50), [Index] SMALLINT PRIMARY KEY, [Logical Name] TEXT(50));

INSERT INTO [2700] VALUES ('FRONTDESK', '2700', '12345', '0108', '2.1', '000777', 'Pat', 'Admin', 'Acme Manufacturing',
    '2008-01-15 00:00:00', 1, 0, 1, 1, 0, 0, 1, 0, 7, 0, 'secret', 1, 0);
INSERT INTO [2800] VALUES (3, 28001, '1.2', 'Lobby Clock', 1, 0, 1, 0, 1, 1, 0, 1, 'FRONTDESK', 'English');
INSERT INTO [2800] VALUES (4, 28002, '1.2', 'Dock Clock', 1, 1, 0, 0, 0, 1, 1, 1, 'FRONTDESK', 'English');
INSERT INTO [2830] VALUES (5, 'Shop Floor', '2830-0042', 'Acme', '2007-06-01 10:00', '3.05', '', '2008-11-30 17:00', 10, 12, 'By the door');
INSERT INTO [Computer] VALUES ('FRONTDESK', 1, 'Front Desk PC');
INSERT INTO [Computer] VALUES ('BACKOFFICE', 2, 'Back Office PC');
