-- NortaVio database: the tables, stored procedures and default data that DbHelper's imports use.
-- Run once on an empty database (the SQL Server stand-in in stubs/SqlServer loads it on start).
-- Staging tables (ResultsImport, AlarmsImport) keep the column order of the DataTables that
-- DbHelper bulk-copies into them, since SqlBulkCopy maps columns by position.

IF DB_ID(N'aspnetdb') IS NULL CREATE DATABASE aspnetdb;
GO

CREATE TABLE aspnetdb.dbo.aspnet_UsersAlarmSettings (
    UserId uniqueidentifier NOT NULL,
    AlarmSettingsId int NOT NULL,
    CONSTRAINT PK_aspnet_UsersAlarmSettings PRIMARY KEY (UserId, AlarmSettingsId)
);
GO

CREATE TABLE DeviceTypes (
    DeviceTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DeviceTypeIdentifier nvarchar(100) NOT NULL,
    DeviceTypeDescription nvarchar(200) NULL,
    IsDefault bit NOT NULL DEFAULT 0
);

CREATE TABLE Devices (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(100) NOT NULL,
    Identification nvarchar(100) NOT NULL,
    Type int NOT NULL,
    SerialNo nvarchar(100) NULL,
    DataUploadAllowed bit NOT NULL DEFAULT 0
);

CREATE TABLE Locations (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(100) NOT NULL
);

-- A device is attached to a location from ValidFrom; ValidTo NULL marks the open attachment.
CREATE TABLE LocationDevices (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    LocationId int NOT NULL,
    DeviceId int NOT NULL,
    ValidFrom datetime2(7) NULL,
    ValidTo datetime2(7) NULL
);

CREATE TABLE Idents (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(100) NOT NULL,
    Description nvarchar(200) NULL,
    ViewTypeId int NOT NULL DEFAULT 0
);

CREATE TABLE Units (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(50) NOT NULL,
    Description nvarchar(200) NULL
);

CREATE TABLE ResultTypes (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    IdentId int NOT NULL,
    UnitId int NOT NULL,
    ResultViewOperationId int NOT NULL DEFAULT 0
);

CREATE TABLE IdentGroups (
    IdentGroupId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(100) NOT NULL
);

CREATE TABLE IdentGroupMembers (
    IdentGroupId int NOT NULL,
    ResultTypeId int NOT NULL,
    CONSTRAINT PK_IdentGroupMembers PRIMARY KEY (IdentGroupId, ResultTypeId)
);

CREATE TABLE PointResults (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    LocationId int NOT NULL,
    ResultTypeId int NOT NULL,
    Tint real NOT NULL
);

CREATE TABLE Results (
    Id int NOT NULL,
    Timestamp datetime2(7) NOT NULL,
    Value float NULL,
    Status int NOT NULL,
    CONSTRAINT PK_Results PRIMARY KEY (Id, Timestamp)
);

CREATE TABLE ResultsImport (
    Id int NOT NULL,
    Timestamp datetime2(7) NOT NULL,
    Value float NULL,
    Status int NOT NULL
);

CREATE TABLE LastResults (
    Id int NOT NULL PRIMARY KEY,
    Timestamp datetime NOT NULL,
    Value float NULL,
    Status int NOT NULL
);

CREATE TABLE AlarmSettings (
    AlarmSettingsId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    LocationId int NOT NULL,
    AlarmId int NOT NULL,
    ResultTypeId int NOT NULL,
    Condition bit NOT NULL,
    ConditionValue float NOT NULL,
    TFunction bit NOT NULL
);

CREATE TABLE Alarms (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DeviceId int NOT NULL,
    LocationId int NOT NULL,
    ResultTypeId int NOT NULL,
    Timestamp datetime2(7) NOT NULL,
    Value real NULL,
    ConditionValue real NULL,
    TFunction smallint NULL,
    Num smallint NOT NULL,
    Status smallint NOT NULL,
    Condition smallint NULL,
    Duration bigint NULL,
    IsPlanned bit NULL
);

CREATE TABLE AlarmsImport (
    Id int NULL,
    DeviceId int NOT NULL,
    LocationId int NOT NULL,
    ResultTypeId int NOT NULL,
    Timestamp datetime2(7) NOT NULL,
    Value real NULL,
    ConditionValue real NULL,
    TFunction smallint NULL,
    Num smallint NOT NULL,
    Status smallint NOT NULL,
    Condition smallint NULL,
    Duration bigint NULL,
    IsPlanned bit NULL
);

CREATE TABLE LastAlarms (
    DeviceId int NOT NULL,
    LocationId int NOT NULL,
    ResultTypeId int NOT NULL,
    Timestamp datetime2(7) NOT NULL,
    Value float NULL,
    ConditionValue float NULL,
    TFunction tinyint NULL,
    Num tinyint NOT NULL,
    Status smallint NOT NULL,
    Condition tinyint NULL,
    Duration int NULL
);

-- The default ident group, which every new result type joins.
INSERT INTO IdentGroups (Name) VALUES (N'*');
GO

CREATE PROCEDURE TruncateResultsImport AS
BEGIN
    TRUNCATE TABLE ResultsImport;
END
GO

CREATE PROCEDURE TruncateAlarmsImport AS
BEGIN
    TRUNCATE TABLE AlarmsImport;
END
GO

-- Moves the staged results into Results: a row with the same point result and time is updated,
-- any other is inserted. Returns one row per action: MergeAction, ActionCount.
CREATE PROCEDURE MergeResults AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @Updated int = (SELECT COUNT(*) FROM ResultsImport i
        WHERE EXISTS (SELECT 1 FROM Results r WHERE r.Id = i.Id AND r.Timestamp = i.Timestamp));
    DECLARE @Inserted int = (SELECT COUNT(*) FROM ResultsImport i
        WHERE NOT EXISTS (SELECT 1 FROM Results r WHERE r.Id = i.Id AND r.Timestamp = i.Timestamp));
    UPDATE Results SET
        Value = (SELECT i.Value FROM ResultsImport i WHERE i.Id = Results.Id AND i.Timestamp = Results.Timestamp),
        Status = (SELECT i.Status FROM ResultsImport i WHERE i.Id = Results.Id AND i.Timestamp = Results.Timestamp)
    WHERE EXISTS (SELECT 1 FROM ResultsImport i WHERE i.Id = Results.Id AND i.Timestamp = Results.Timestamp);
    INSERT INTO Results (Id, Timestamp, Value, Status)
        SELECT i.Id, i.Timestamp, i.Value, i.Status FROM ResultsImport i
        WHERE NOT EXISTS (SELECT 1 FROM Results r WHERE r.Id = i.Id AND r.Timestamp = i.Timestamp);
    SELECT N'UPDATE' AS MergeAction, @Updated AS ActionCount
    UNION ALL
    SELECT N'INSERT', @Inserted;
END
GO

-- Moves the staged alarms into Alarms: an alarm of the same device, location, result type, time,
-- number and status is updated, any other is inserted. Returns MergeAction, ActionCount rows.
CREATE PROCEDURE MergeAlarms AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @Updated int = (SELECT COUNT(*) FROM AlarmsImport i
        WHERE EXISTS (SELECT 1 FROM Alarms a WHERE a.DeviceId = i.DeviceId AND a.LocationId = i.LocationId
            AND a.ResultTypeId = i.ResultTypeId AND a.Timestamp = i.Timestamp AND a.Num = i.Num AND a.Status = i.Status));
    DECLARE @Inserted int = (SELECT COUNT(*) FROM AlarmsImport i
        WHERE NOT EXISTS (SELECT 1 FROM Alarms a WHERE a.DeviceId = i.DeviceId AND a.LocationId = i.LocationId
            AND a.ResultTypeId = i.ResultTypeId AND a.Timestamp = i.Timestamp AND a.Num = i.Num AND a.Status = i.Status));
    UPDATE Alarms SET
        Value = (SELECT i.Value FROM AlarmsImport i WHERE i.DeviceId = Alarms.DeviceId AND i.LocationId = Alarms.LocationId
            AND i.ResultTypeId = Alarms.ResultTypeId AND i.Timestamp = Alarms.Timestamp AND i.Num = Alarms.Num AND i.Status = Alarms.Status),
        ConditionValue = (SELECT i.ConditionValue FROM AlarmsImport i WHERE i.DeviceId = Alarms.DeviceId AND i.LocationId = Alarms.LocationId
            AND i.ResultTypeId = Alarms.ResultTypeId AND i.Timestamp = Alarms.Timestamp AND i.Num = Alarms.Num AND i.Status = Alarms.Status),
        Duration = (SELECT i.Duration FROM AlarmsImport i WHERE i.DeviceId = Alarms.DeviceId AND i.LocationId = Alarms.LocationId
            AND i.ResultTypeId = Alarms.ResultTypeId AND i.Timestamp = Alarms.Timestamp AND i.Num = Alarms.Num AND i.Status = Alarms.Status)
    WHERE EXISTS (SELECT 1 FROM AlarmsImport i WHERE i.DeviceId = Alarms.DeviceId AND i.LocationId = Alarms.LocationId
        AND i.ResultTypeId = Alarms.ResultTypeId AND i.Timestamp = Alarms.Timestamp AND i.Num = Alarms.Num AND i.Status = Alarms.Status);
    INSERT INTO Alarms (DeviceId, LocationId, ResultTypeId, Timestamp, Value, ConditionValue, TFunction, Num, Status, Condition, Duration, IsPlanned)
        SELECT i.DeviceId, i.LocationId, i.ResultTypeId, i.Timestamp, i.Value, i.ConditionValue, i.TFunction, i.Num, i.Status, i.Condition, i.Duration, i.IsPlanned
        FROM AlarmsImport i
        WHERE NOT EXISTS (SELECT 1 FROM Alarms a WHERE a.DeviceId = i.DeviceId AND a.LocationId = i.LocationId
            AND a.ResultTypeId = i.ResultTypeId AND a.Timestamp = i.Timestamp AND a.Num = i.Num AND a.Status = i.Status);
    SELECT N'UPDATE' AS MergeAction, @Updated AS ActionCount
    UNION ALL
    SELECT N'INSERT', @Inserted;
END
GO
