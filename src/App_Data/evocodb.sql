-- evocodb: the database of the Torroza site (T-SQL for SQL Server): tables, the first company and the
-- stored procedures that copy each device's newest reading into Hardware.
-- Column types follow the typed DataSet (DataSet1) and the TableAdapters' parameter types.
-- Every device (HardwareID) logs its readings into a table of its own, named by the HardwareID.

CREATE TABLE dbo.Company (
    CompanyID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CompanyName nvarchar(50) NULL,
    Address1 nvarchar(50) NULL,
    Address2 nvarchar(50) NULL,
    Address3 nvarchar(50) NULL,
    Town nvarchar(50) NULL,
    County nvarchar(50) NULL,
    PostCode nvarchar(20) NULL,
    Phone nvarchar(50) NULL,
    Email nvarchar(50) NULL,
    ContactUserName nvarchar(50) NULL,
    ParentCompanyID int NULL
);
GO

INSERT INTO dbo.Company (CompanyName, Address1, Address2, Address3, Town, County, PostCode, Phone, Email, ContactUserName, ParentCompanyID)
VALUES (N'Torroza', N'', N'', N'', N'', N'', N'', N'', N'', N'', 0);
GO

CREATE TABLE dbo.Hardware (
    HardwareID nvarchar(12) NOT NULL PRIMARY KEY,
    DeviceName nvarchar(50) NULL,
    Status1 tinyint NULL DEFAULT 0,
    Status2 tinyint NULL DEFAULT 0,
    Status3 tinyint NULL DEFAULT 0,
    LastUpdate datetime NULL,
    PowerGen smallmoney NULL DEFAULT 0,
    PM1 int NULL DEFAULT 0,
    CompanyID int NULL,
    Address1 nvarchar(50) NULL DEFAULT N'',
    Address2 nvarchar(50) NULL DEFAULT N'',
    Address3 nvarchar(50) NULL DEFAULT N'',
    Town nvarchar(50) NULL DEFAULT N'',
    County nvarchar(50) NULL DEFAULT N'',
    Postcode nvarchar(20) NULL DEFAULT N'',
    Phone nvarchar(50) NULL DEFAULT N'',
    Email nvarchar(50) NULL DEFAULT N'',
    ContactUserName nvarchar(50) NULL DEFAULT N'',
    SimNumber nvarchar(50) NULL DEFAULT N'',
    PeakFreq smallmoney NULL DEFAULT 0,
    Offset int NULL DEFAULT 0,
    FirstReadingDate datetime NULL,
    Wind smallmoney NULL DEFAULT 0
);
GO

-- which companies see which devices
CREATE TABLE dbo.HardwareAccess (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    HardwareID nvarchar(12) NOT NULL,
    CompanyID int NOT NULL
);
GO

CREATE TABLE dbo.HardwareNotes (
    NoteID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    HardwareID nvarchar(12) NOT NULL,
    NoteDate datetime NOT NULL,
    Subject nvarchar(100) NULL,
    Details nvarchar(max) NULL
);
GO

CREATE TABLE dbo.TorrozaData (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    LoggedTime datetime NULL,
    [Time] int NULL,
    PwrGen smallmoney NULL,
    PM1 int NULL,
    AvgWindSpeed smallmoney NULL,
    TurbFreq smallmoney NULL,
    BattVolt smallmoney NULL,
    TurbDC smallint NULL,
    VPH1 tinyint NULL,
    VPH2 tinyint NULL,
    VPH3 tinyint NULL,
    InvAdd tinyint NULL,
    InvState int NULL,
    InvDCV smallint NULL,
    InvDCI smallmoney NULL,
    InvACV smallint NULL,
    InvACI smallmoney NULL,
    InvACF smallmoney NULL,
    [Power] bigint NULL,
    PowerMonth int NULL,
    PeakWind smallmoney NULL,
    IGBT smallint NULL,
    RevDirection bit NULL,
    AC1 smallint NULL,
    AC2 smallint NULL,
    AC3 smallint NULL,
    KW10Sec smallmoney NULL,
    KW100Sec smallmoney NULL,
    StatTXT nvarchar(10) NULL,
    Status1 int NULL,
    Status2 int NULL
);
GO

CREATE TABLE dbo.LogHTML (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DateTime] datetime NULL,
    RawHTML nvarchar(max) NULL
);
GO

CREATE TABLE dbo.Data (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Record nvarchar(max) NULL
);
GO

-- the readings of device 842245 (the layout of every device's readings table)
CREATE TABLE dbo.[842245] (
    LoggedTime datetime NOT NULL PRIMARY KEY,
    [Time] int NULL,
    PwrGen smallmoney NULL,
    PM1 int NULL,
    AvgWindSpeed smallmoney NULL,
    TurbFreq smallmoney NULL,
    BattVolt smallmoney NULL,
    TurbDC smallint NULL,
    VPH1 tinyint NULL,
    VPH2 tinyint NULL,
    VPH3 tinyint NULL,
    InvAdd tinyint NULL,
    InvState int NULL,
    InvDCV smallint NULL,
    InvDCI smallmoney NULL,
    InvACV smallint NULL,
    InvACI smallmoney NULL,
    InvACF smallmoney NULL,
    [Power] bigint NULL,
    PowerMonth int NULL,
    PeakWind smallmoney NULL,
    IGBT smallint NULL,
    RevDirection bit NULL,
    AC1 smallint NULL,
    AC2 smallint NULL,
    AC3 smallint NULL,
    KW10Sec smallmoney NULL,
    KW100Sec smallmoney NULL,
    StatTXT nvarchar(10) NULL,
    Status1 tinyint NULL,
    Status2 tinyint NULL,
    Status3 tinyint NULL,
    Ram int NULL,
    TurbinePeakFreq smallmoney NULL
);
GO

-- The same for a device whose readings table has the second layout (PwrMeter, RPMAvg, RPMPeak, ...):
-- its meter reading goes to PM1 and its peak RPM, as turbine frequency (RPM / 5), to PeakFreq.
-- A device without such a table is left as it is.
CREATE PROCEDURE dbo.UpdateByHardwareIDType1
    @HardwareID varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @Table nvarchar(260) = QUOTENAME(@HardwareID);
    IF COL_LENGTH(@Table, N'PwrMeter') IS NULL RETURN 0;
    DECLARE @sql nvarchar(max) = N'
        UPDATE dbo.Hardware SET
            Status1 = (SELECT TOP (1) Status1 FROM dbo.{t} ORDER BY LoggedTime DESC),
            Status2 = (SELECT TOP (1) Status2 FROM dbo.{t} ORDER BY LoggedTime DESC),
            Status3 = (SELECT TOP (1) Status3 FROM dbo.{t} ORDER BY LoggedTime DESC),
            LastUpdate = (SELECT MAX(LoggedTime) FROM dbo.{t}),
            PowerGen = (SELECT TOP (1) PwrGen FROM dbo.{t} ORDER BY LoggedTime DESC),
            PM1 = (SELECT TOP (1) PwrMeter FROM dbo.{t} ORDER BY LoggedTime DESC),
            PeakFreq = (SELECT TOP (1) RPMPeak / 5.0 FROM dbo.{t} ORDER BY LoggedTime DESC),
            Wind = (SELECT TOP (1) AvgWindSpeed FROM dbo.{t} ORDER BY LoggedTime DESC),
            FirstReadingDate = (SELECT MIN(LoggedTime) FROM dbo.{t})
        WHERE HardwareID = @HardwareID AND EXISTS (SELECT * FROM dbo.{t});';
    SET @sql = REPLACE(@sql, N'{t}', @Table);
    EXEC sp_executesql @sql, N'@HardwareID varchar(50)', @HardwareID = @HardwareID;
    RETURN 0;
END
GO

-- Copies the newest reading of one device into its Hardware row; FirstReadingDate is its oldest reading.
-- A device without a readings table is left as it is; one whose table has the second layout is
-- handed to UpdateByHardwareIDType1.
CREATE PROCEDURE dbo.UpdateByHardwareID
    @HardwareID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @Table nvarchar(260) = QUOTENAME(@HardwareID);
    IF OBJECT_ID(@Table, N'U') IS NULL RETURN 0;
    IF COL_LENGTH(@Table, N'PM1') IS NULL
    BEGIN
        IF COL_LENGTH(@Table, N'PwrMeter') IS NOT NULL EXEC dbo.UpdateByHardwareIDType1 @HardwareID = @HardwareID;
        RETURN 0;
    END
    DECLARE @Peak sysname = N'TurbinePeakFreq';
    IF COL_LENGTH(@Table, N'TurbinePeakFreq') IS NULL SET @Peak = N'TurbFreq';
    DECLARE @sql nvarchar(max) = N'
        UPDATE dbo.Hardware SET
            Status1 = (SELECT TOP (1) Status1 FROM dbo.{t} ORDER BY LoggedTime DESC),
            Status2 = (SELECT TOP (1) Status2 FROM dbo.{t} ORDER BY LoggedTime DESC),
            Status3 = (SELECT TOP (1) Status3 FROM dbo.{t} ORDER BY LoggedTime DESC),
            LastUpdate = (SELECT MAX(LoggedTime) FROM dbo.{t}),
            PowerGen = (SELECT TOP (1) PwrGen FROM dbo.{t} ORDER BY LoggedTime DESC),
            PM1 = (SELECT TOP (1) PM1 FROM dbo.{t} ORDER BY LoggedTime DESC),
            PeakFreq = (SELECT TOP (1) {peak} FROM dbo.{t} ORDER BY LoggedTime DESC),
            Wind = (SELECT TOP (1) AvgWindSpeed FROM dbo.{t} ORDER BY LoggedTime DESC),
            FirstReadingDate = (SELECT MIN(LoggedTime) FROM dbo.{t})
        WHERE HardwareID = @HardwareID AND EXISTS (SELECT * FROM dbo.{t});';
    SET @sql = REPLACE(REPLACE(@sql, N'{t}', @Table), N'{peak}', QUOTENAME(@Peak));
    EXEC sp_executesql @sql, N'@HardwareID nvarchar(50)', @HardwareID = @HardwareID;
    RETURN 0;
END
GO

-- Updates every device from its readings table.
CREATE PROCEDURE dbo.UpdateHardware
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @HardwareID nvarchar(50) = N'';
    DECLARE @Next nvarchar(50);
    WHILE 1 = 1
    BEGIN
        SET @Next = (SELECT MIN(HardwareID) FROM dbo.Hardware WHERE HardwareID > @HardwareID);
        IF @Next IS NULL BREAK;
        SET @HardwareID = @Next;
        EXEC dbo.UpdateByHardwareID @HardwareID = @HardwareID;
    END
    RETURN 0;
END
GO
