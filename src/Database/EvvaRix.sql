-- Main database (EvvaRix): assets and the tables the asset module reads beside them.
CREATE TABLE [dbo].[Equipment] (
    [EquipID] uniqueidentifier NOT NULL PRIMARY KEY,
    [Description] nvarchar(255) NULL, [Reference] nvarchar(255) NULL, [Manufacturer] nvarchar(255) NULL,
    [ModelNo] nvarchar(255) NULL, [SerialNo] nvarchar(255) NULL, [AssignedTo] nvarchar(255) NULL,
    [EmployID] uniqueidentifier NULL, [Location] nvarchar(255) NULL, [SafetyInsID] uniqueidentifier NULL,
    [Building] nvarchar(255) NULL, [Room] nvarchar(255) NULL, [Classification] nvarchar(255) NULL,
    [Account] nvarchar(255) NULL, [AssetNo] nvarchar(255) NULL, [VendorName] nvarchar(255) NULL,
    [VendorID] uniqueidentifier NULL, [MeterValue] int NULL, [MeterType] smallint NULL,
    [Special] nvarchar(255) NULL, [Cost] float NULL, [AppDate] datetime NULL, [AppraisedValue] float NULL,
    [ServiceDate] datetime NULL, [Picture] image NULL, [Notes] ntext NULL, [WarrantyInfo] ntext NULL,
    [WarrantyStart] datetime NULL, [WarrantyEnd] datetime NULL, [LicYear] nvarchar(255) NULL,
    [LicenseNo] nvarchar(255) NULL, [LicRenewal] datetime NULL, [LicState] nvarchar(255) NULL,
    [VehicleNotes] ntext NULL, [Ownership] smallint NULL, [Barcode] image NULL, [BarcodeText] nvarchar(255) NULL,
    [PropertyID] uniqueidentifier NULL, [PropertyName] nvarchar(255) NULL, [LeaseCompany] nvarchar(255) NULL,
    [LeaseID] uniqueidentifier NULL, [LeaseStart] datetime NULL, [LeaseEnd] datetime NULL, [InService] bit NULL,
    [UseMeter] bit NULL, [GrpTitle] nvarchar(255) NULL, [PurchaseType] smallint NULL, [PurchaseCost] decimal(18,0) NULL,
    [BuyVendor] nvarchar(255) NULL, [BuyVendorUID] uniqueidentifier NULL, [PONumber] nvarchar(255) NULL,
    [AppraisalType] smallint NULL, [SalvageValue] decimal(18,0) NULL, [LifeTime] decimal(18,0) NULL,
    [CurrentStatus] smallint NULL, [DateSold] date NULL, [SalesPrice] decimal(18,0) NULL, [IsVehicle] bit NULL,
    [PlateNo] nvarchar(255) NULL, [IsSub] bit NULL, [ParentUID] uniqueidentifier NULL, [ParentName] nvarchar(255) NULL,
    [PurchaseDate] date NULL, [Selected] bit NULL
);
CREATE TABLE [dbo].[Asset_Parts] (
    [SubID] uniqueidentifier NOT NULL PRIMARY KEY, [AssetID] uniqueidentifier NULL,
    [PartID] uniqueidentifier NULL, [QtyNeed] int NULL
);
CREATE TABLE [dbo].[Inventory] (
    [UniqueID] uniqueidentifier NOT NULL PRIMARY KEY, [Description] nvarchar(255) NULL, [PartNo] nvarchar(255) NULL,
    [Reference] nvarchar(255) NULL, [Manufacturer] nvarchar(255) NULL, [StorageLocation] nvarchar(255) NULL,
    [InStockQty] float NULL, [MaxLevel] float NULL, [MinLevel] float NULL, [ReorderQty] float NULL, [UnitPrice] money NULL
);
CREATE TABLE [dbo].[FuelUsage] (
    [UniqueID] uniqueidentifier NOT NULL PRIMARY KEY, [AssetUID] uniqueidentifier NULL, [Date] date NULL,
    [UnitsPurchased] float NULL, [Cost] float NULL, [Meter] float NULL
);
CREATE TABLE [dbo].[TripLog] (
    [UniqueID] uniqueidentifier NOT NULL PRIMARY KEY, [AssetUID] uniqueidentifier NULL, [TripStart] date NULL,
    [TripEnd] date NULL, [OdometerStart] float NULL, [OdometerEnd] float NULL, [TotalMile] float NULL,
    [Designation] nvarchar(255) NULL, [Purpose] nvarchar(255) NULL, [Project] nvarchar(255) NULL,
    [EmployeeUID] uniqueidentifier NULL, [Notes] ntext NULL, [Billable] bit NULL
);
CREATE TABLE [dbo].[EquipLog] (
    [LogID] uniqueidentifier NOT NULL PRIMARY KEY, [EquipID] uniqueidentifier NULL, [Entry] nvarchar(255) NULL,
    [Details] ntext NULL, [Date] datetime NULL, [LogType] nvarchar(255) NULL, [ParentID] uniqueidentifier NULL
);
CREATE TABLE [dbo].[Assemblies] (
    [AssemblyID] uniqueidentifier NOT NULL PRIMARY KEY, [AssetID] uniqueidentifier NULL,
    [Reference] nvarchar(255) NULL, [Description] nvarchar(255) NULL, [Manufacturer] nvarchar(255) NULL,
    [SerialNo] nvarchar(255) NULL, [ModelNo] nvarchar(255) NULL, [Notes] ntext NULL, [InService] bit NULL,
    [GroupTitle] nvarchar(255) NULL,
    [Field1] nvarchar(255) NULL, [Field2] nvarchar(255) NULL, [Field3] nvarchar(255) NULL, [Field4] nvarchar(255) NULL,
    [Field5] nvarchar(255) NULL, [Field6] nvarchar(255) NULL, [Field7] nvarchar(255) NULL, [Field8] nvarchar(255) NULL,
    [Field9] nvarchar(255) NULL, [Field10] nvarchar(255) NULL,
    [Value1] nvarchar(255) NULL, [Value2] nvarchar(255) NULL, [Value3] nvarchar(255) NULL, [Value4] nvarchar(255) NULL,
    [Value5] nvarchar(255) NULL, [Value6] nvarchar(255) NULL, [Value7] nvarchar(255) NULL, [Value8] nvarchar(255) NULL,
    [Value9] nvarchar(255) NULL, [Value10] nvarchar(255) NULL, [Specs] ntext NULL
);
CREATE TABLE [dbo].[Attachments] (
    [AttachID] uniqueidentifier NOT NULL PRIMARY KEY, [ParentID] uniqueidentifier NULL, [Module] smallint NULL,
    [Link] nvarchar(1000) NULL, [AttType] smallint NULL, [Description] nvarchar(255) NULL
);
CREATE TABLE [dbo].[Rec_Links] (
    [LinkID] uniqueidentifier NOT NULL PRIMARY KEY, [ParentID] uniqueidentifier NULL,
    [ChildID] uniqueidentifier NULL, [Description] nvarchar(255) NULL
);
CREATE TABLE [dbo].[Special] (
    [UniqueID] uniqueidentifier NOT NULL PRIMARY KEY, [ParentUID] uniqueidentifier NULL, [ModuleNo] smallint NULL,
    [Type] smallint NULL, [GroupName] nvarchar(255) NULL,
    [Title1] nvarchar(255) NULL, [Title2] nvarchar(255) NULL, [Title3] nvarchar(255) NULL, [Title4] nvarchar(255) NULL,
    [Title5] nvarchar(255) NULL, [Title6] nvarchar(255) NULL, [Title7] nvarchar(255) NULL, [Title8] nvarchar(255) NULL,
    [Title9] nvarchar(255) NULL, [Title10] nvarchar(255) NULL,
    [Field1] nvarchar(255) NULL, [Field2] nvarchar(255) NULL, [Field3] nvarchar(255) NULL, [Field4] nvarchar(255) NULL,
    [Field5] nvarchar(255) NULL, [Field6] nvarchar(255) NULL, [Field7] nvarchar(255) NULL, [Field8] nvarchar(255) NULL,
    [Field9] nvarchar(255) NULL, [Field10] nvarchar(255) NULL
);
CREATE TABLE [dbo].[Employees] (
    [EmployID] uniqueidentifier NOT NULL PRIMARY KEY, [Name] nvarchar(255) NULL, [PayRate] money NULL
);
CREATE TABLE [dbo].[Properties] (
    [UniqueID] uniqueidentifier NOT NULL PRIMARY KEY, [Description] nvarchar(255) NULL,
    [ContactName] nvarchar(255) NULL, [ContactTitle] nvarchar(255) NULL, [ContactPhone] nvarchar(255) NULL,
    [ContactExt] nvarchar(255) NULL, [ContactEmail] nvarchar(255) NULL, [Address1] nvarchar(255) NULL,
    [Address2] nvarchar(255) NULL, [City] nvarchar(255) NULL, [State] nvarchar(255) NULL,
    [PostalCode] nvarchar(255) NULL, [Country] nvarchar(255) NULL, [Directions] ntext NULL
);
CREATE TABLE [dbo].[Vendors] (
    [VendorID] uniqueidentifier NOT NULL PRIMARY KEY, [Name] nvarchar(255) NULL
);
CREATE TABLE [dbo].[QuickLists] (
    [ListID] smallint NULL, [ItemText] nvarchar(255) NULL
);
