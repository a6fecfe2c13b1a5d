-- Template of tpExportFields.mdb, the field lists of the user defined export (007 DiaUserDefinedExport, 010).
-- Read-only; used in place from <application folder>\Database\tpExportFields.mdb. Built there with sqlite3 by
-- stubs/JetOleDb/templates.targets. FieldName is the column of the report data (tblTransactions1, tblTotals,
-- tblProfile of DSReports), LogicalName the name shown, idxField the number written into the .DEF file.

CREATE TABLE [tblTrans] (
    [idxField] SMALLINT PRIMARY KEY,
    [FieldName] TEXT(50) COLLATE NOCASE,
    [LogicalName] TEXT(50) COLLATE NOCASE,
    [Description] TEXT(255) COLLATE NOCASE
);

CREATE TABLE [tblSummary] (
    [idxField] SMALLINT PRIMARY KEY,
    [FieldName] TEXT(50) COLLATE NOCASE,
    [LogicalName] TEXT(50) COLLATE NOCASE,
    [Description] TEXT(255) COLLATE NOCASE
);

CREATE TABLE [tblProfile] (
    [idxField] SMALLINT PRIMARY KEY,
    [FieldName] TEXT(50) COLLATE NOCASE,
    [LogicalName] TEXT(50) COLLATE NOCASE,
    [Description] TEXT(255) COLLATE NOCASE
);

INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (1, 'UserID', 'User ID', 'The user ID of the profile');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (2, 'NameLong', 'Employee Name', 'The long name of the profile');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (3, 'NameDisplay', 'Display Name', 'The display name of the profile');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (4, 'AltID', 'Alternate ID', 'The alternate ID of the profile');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (5, 'TransDate', 'Transaction Date', 'The date and time of the transaction');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (6, 'CalcAsTransDate', 'Calculated Date', 'The date and time the transaction is calculated as');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (7, 'Status', 'Status', 'In, out, lunch in or lunch out');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (8, 'TransType', 'Transaction Type', 'Clocked, vacation, sick, holiday and other time types');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (9, 'TransTotal', 'Transaction Total', 'The time of the transaction');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (10, 'DailyTotal', 'Daily Total', 'The running total of the day');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (11, 'WeekTotal', 'Weekly Total', 'The running total of the week');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (12, 'RunningTotal', 'Running Total', 'The running total of the pay period');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (13, 'RegularTime', 'Regular Time', 'The regular time of the transaction');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (14, 'OT1', 'Overtime 1', 'The first overtime rate time of the transaction');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (15, 'OT2', 'Overtime 2', 'The second overtime rate time of the transaction');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (16, 'OT3', 'Overtime 3', 'The third overtime rate time of the transaction');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (17, 'DollarAmount', 'Dollar Amount', 'The dollar amount of the transaction');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (18, 'PayRate', 'Pay Rate', 'The pay rate of the profile');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (19, 'NameCompany', 'Company', 'The company name');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (20, 'NameDepartment', 'Department', 'The department name');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (21, 'NameLocation', 'Location', 'The location name');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (22, 'NameShift', 'Shift', 'The shift name');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (23, 'NamePayType', 'Pay Type', 'The pay type name');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (24, 'StationName', 'Station', 'The station that recorded the transaction');
INSERT INTO [tblTrans] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (25, 'Note', 'Note', 'The note of the transaction');

INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (1, 'UserID', 'User ID', 'The user ID of the profile');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (2, 'NameLong', 'Employee Name', 'The long name of the profile');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (3, 'NameDisplay', 'Display Name', 'The display name of the profile');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (4, 'AltID', 'Alternate ID', 'The alternate ID of the profile');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (5, 'NameCompany', 'Company', 'The company name');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (6, 'NameDepartment', 'Department', 'The department name');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (7, 'NameLocation', 'Location', 'The location name');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (8, 'NameShift', 'Shift', 'The shift name');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (9, 'NamePayType', 'Pay Type', 'The pay type name');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (10, 'ClockedTotal', 'Clocked Total', 'Total clocked time');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (11, 'RegularTotal', 'Regular Total', 'Total regular time');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (12, 'OT1', 'Overtime 1', 'Total time at the first overtime rate');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (13, 'OT2', 'Overtime 2', 'Total time at the second overtime rate');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (14, 'OT3', 'Overtime 3', 'Total time at the third overtime rate');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (15, 'VacTotal', 'Vacation Total', 'Total vacation time');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (16, 'SickTotal', 'Sick Total', 'Total sick time');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (17, 'HolTotal', 'Holiday Total', 'Total holiday time');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (18, 'PTOTotal', 'PTO Total', 'Total paid time off');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (19, 'JuryTotal', 'Jury Total', 'Total jury duty time');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (20, 'BereavementTotal', 'Bereavement Total', 'Total bereavement time');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (21, 'PR4Total', 'Pay Rate 4 Total', 'Total time at pay rate 4');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (22, 'PR5Total', 'Pay Rate 5 Total', 'Total time at pay rate 5');
INSERT INTO [tblSummary] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (23, 'PR6Total', 'Pay Rate 6 Total', 'Total time at pay rate 6');

INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (1, 'UserID', 'User ID', 'The user ID of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (2, 'NameLong', 'Employee Name', 'The long name of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (3, 'NameDisplay', 'Display Name', 'The display name of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (4, 'AltID', 'Alternate ID', 'The alternate ID of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (5, 'Title', 'Title', 'The title of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (6, 'Active', 'Active', 'Whether the profile is active');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (7, 'DateStart', 'Start Date', 'The start date of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (8, 'DateEnd', 'End Date', 'The end date of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (9, 'PayRate', 'Pay Rate', 'The pay rate of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (10, 'QuickbooksID', 'QuickBooks ID', 'The QuickBooks ID of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (11, 'iButton', 'iButton', 'The iButton of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (12, 'KeyCode', 'Key Code', 'The key code of the profile');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (13, 'NameCompany', 'Company', 'The company name');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (14, 'NameDepartment', 'Department', 'The department name');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (15, 'NameLocation', 'Location', 'The location name');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (16, 'NameShift', 'Shift', 'The shift name');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (17, 'NamePayType', 'Pay Type', 'The pay type name');
INSERT INTO [tblProfile] ([idxField], [FieldName], [LogicalName], [Description]) VALUES (18, 'NameHoliday', 'Holiday Schedule', 'The holiday schedule name');
