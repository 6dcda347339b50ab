-- Work-order database (MCWork): settings, work orders and the lists they use.
CREATE TABLE [dbo].[WOSettings] (
    [SettingsID] uniqueidentifier NOT NULL PRIMARY KEY, [NextWO] int NULL, [DaysAdvance] int NULL,
    [PMOpts] nvarchar(50) NULL, [WOOpts] nvarchar(50) NULL, [MiscOpts] nvarchar(50) NULL,
    [DefStart] nvarchar(50) NULL, [DefEnd] nvarchar(50) NULL, [PMComments] nvarchar(255) NULL,
    [PMUseComments] bit NULL, [UseDefined] bit NULL, [InServiceOnly] bit NULL, [SkipWeekends] bit NULL, [UseAudits] bit NULL,
    [PM1] nvarchar(255) NULL, [PM2] nvarchar(255) NULL, [PM3] nvarchar(255) NULL, [PM4] nvarchar(255) NULL,
    [Contract1] nvarchar(255) NULL, [Contract2] nvarchar(255) NULL,
    [WO1] nvarchar(255) NULL, [WO2] nvarchar(255) NULL, [WO3] nvarchar(255) NULL,
    [WO4] nvarchar(255) NULL, [WO5] nvarchar(255) NULL, [WO6] nvarchar(255) NULL,
    [PMControlNo] nvarchar(255) NULL, [WOControlNo] nvarchar(255) NULL, [User1] nvarchar(255) NULL, [User2] nvarchar(255) NULL
);
CREATE TABLE [dbo].[Instructions] (
    [InstructID] uniqueidentifier NOT NULL PRIMARY KEY, [Title] nvarchar(255) NULL, [Instructions] ntext NULL
);
CREATE TABLE [dbo].[PM_Groups] (
    [GroupID] uniqueidentifier NOT NULL PRIMARY KEY, [Title] nvarchar(255) NULL
);
CREATE TABLE [dbo].[RepairCodes] (
    [RepairID] uniqueidentifier NOT NULL PRIMARY KEY, [Description] nvarchar(255) NULL
);
CREATE TABLE [dbo].[AuditGroups] (
    [GroupID] uniqueidentifier NOT NULL PRIMARY KEY, [Description] nvarchar(255) NULL
);
CREATE TABLE [dbo].[WorkOrders] (
    [UniqueID] uniqueidentifier NOT NULL PRIMARY KEY, [TaskID] nvarchar(255) NULL, [Subject] nvarchar(255) NULL,
    [AssetID] uniqueidentifier NULL, [WOType] smallint NULL, [StartDate] datetime NULL, [EndDate] datetime NULL,
    [CompletionDate] datetime NULL, [StartTime] nvarchar(50) NULL, [EndTime] nvarchar(50) NULL,
    [ActualDownTime] float NULL, [MeterValue] float NULL
);
CREATE TABLE [dbo].[WOLabor] (
    [UniqueID] uniqueidentifier NOT NULL PRIMARY KEY, [WorkID] uniqueidentifier NULL, [LaborID] uniqueidentifier NULL,
    [Mechanic] nvarchar(255) NULL, [HoursWorked] float NULL, [HoursNeed] float NULL
);
CREATE TABLE [dbo].[WOParts] (
    [UniqueID] uniqueidentifier NOT NULL PRIMARY KEY, [WorkID] uniqueidentifier NULL, [PartID] uniqueidentifier NULL,
    [Description] nvarchar(255) NULL, [QtyUsed] float NULL, [QtyNeed] float NULL
);
