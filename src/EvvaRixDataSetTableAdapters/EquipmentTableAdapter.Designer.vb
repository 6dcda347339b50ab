Namespace EvvaRixDataSetTableAdapters
    
    Partial Public Class EquipmentTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim TableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            TableMapping.SourceTable = "Table"
            TableMapping.DataSetTable = "Equipment"
            TableMapping.ColumnMappings.Add("EquipID", "EquipID")
            TableMapping.ColumnMappings.Add("Description", "Description")
            TableMapping.ColumnMappings.Add("Reference", "Reference")
            TableMapping.ColumnMappings.Add("Manufacturer", "Manufacturer")
            TableMapping.ColumnMappings.Add("ModelNo", "ModelNo")
            TableMapping.ColumnMappings.Add("SerialNo", "SerialNo")
            TableMapping.ColumnMappings.Add("AssignedTo", "AssignedTo")
            TableMapping.ColumnMappings.Add("EmployID", "EmployID")
            TableMapping.ColumnMappings.Add("Location", "Location")
            TableMapping.ColumnMappings.Add("SafetyInsID", "SafetyInsID")
            TableMapping.ColumnMappings.Add("Building", "Building")
            TableMapping.ColumnMappings.Add("Room", "Room")
            TableMapping.ColumnMappings.Add("Classification", "Classification")
            TableMapping.ColumnMappings.Add("Account", "Account")
            TableMapping.ColumnMappings.Add("AssetNo", "AssetNo")
            TableMapping.ColumnMappings.Add("VendorName", "VendorName")
            TableMapping.ColumnMappings.Add("VendorID", "VendorID")
            TableMapping.ColumnMappings.Add("MeterValue", "MeterValue")
            TableMapping.ColumnMappings.Add("MeterType", "MeterType")
            TableMapping.ColumnMappings.Add("Special", "Special")
            TableMapping.ColumnMappings.Add("Cost", "Cost")
            TableMapping.ColumnMappings.Add("AppDate", "AppDate")
            TableMapping.ColumnMappings.Add("AppraisedValue", "AppraisedValue")
            TableMapping.ColumnMappings.Add("Picture", "Picture")
            TableMapping.ColumnMappings.Add("Notes", "Notes")
            TableMapping.ColumnMappings.Add("WarrantyInfo", "WarrantyInfo")
            TableMapping.ColumnMappings.Add("WarrantyStart", "WarrantyStart")
            TableMapping.ColumnMappings.Add("WarrantyEnd", "WarrantyEnd")
            TableMapping.ColumnMappings.Add("LicYear", "LicYear")
            TableMapping.ColumnMappings.Add("LicenseNo", "LicenseNo")
            TableMapping.ColumnMappings.Add("LicRenewal", "LicRenewal")
            TableMapping.ColumnMappings.Add("LicState", "LicState")
            TableMapping.ColumnMappings.Add("VehicleNotes", "VehicleNotes")
            TableMapping.ColumnMappings.Add("Ownership", "Ownership")
            TableMapping.ColumnMappings.Add("Barcode", "Barcode")
            TableMapping.ColumnMappings.Add("BarcodeText", "BarcodeText")
            TableMapping.ColumnMappings.Add("PropertyID", "PropertyID")
            TableMapping.ColumnMappings.Add("PropertyName", "PropertyName")
            TableMapping.ColumnMappings.Add("LeaseCompany", "LeaseCompany")
            TableMapping.ColumnMappings.Add("LeaseID", "LeaseID")
            TableMapping.ColumnMappings.Add("LeaseStart", "LeaseStart")
            TableMapping.ColumnMappings.Add("LeaseEnd", "LeaseEnd")
            TableMapping.ColumnMappings.Add("InService", "InService")
            TableMapping.ColumnMappings.Add("UseMeter", "UseMeter")
            TableMapping.ColumnMappings.Add("GrpTitle", "GrpTitle")
            TableMapping.ColumnMappings.Add("PurchaseType", "PurchaseType")
            TableMapping.ColumnMappings.Add("PurchaseCost", "PurchaseCost")
            TableMapping.ColumnMappings.Add("BuyVendor", "BuyVendor")
            TableMapping.ColumnMappings.Add("BuyVendorUID", "BuyVendorUID")
            TableMapping.ColumnMappings.Add("PONumber", "PONumber")
            TableMapping.ColumnMappings.Add("AppraisalType", "AppraisalType")
            TableMapping.ColumnMappings.Add("SalvageValue", "SalvageValue")
            TableMapping.ColumnMappings.Add("LifeTime", "LifeTime")
            TableMapping.ColumnMappings.Add("CurrentStatus", "CurrentStatus")
            TableMapping.ColumnMappings.Add("DateSold", "DateSold")
            TableMapping.ColumnMappings.Add("SalesPrice", "SalesPrice")
            TableMapping.ColumnMappings.Add("IsVehicle", "IsVehicle")
            TableMapping.ColumnMappings.Add("PlateNo", "PlateNo")
            TableMapping.ColumnMappings.Add("IsSub", "IsSub")
            TableMapping.ColumnMappings.Add("ParentUID", "ParentUID")
            TableMapping.ColumnMappings.Add("ParentName", "ParentName")
            TableMapping.ColumnMappings.Add("PurchaseDate", "PurchaseDate")
            TableMapping.ColumnMappings.Add("Selected", "Selected")
            TableMapping.ColumnMappings.Add("ServiceDate", "ServiceDate")
            Me._adapter.TableMappings.Add(TableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Equipment] WHERE (([EquipID] = @Original_EquipID) AND ((@IsNu"& _ 
                "ll_Description = 1 AND [Description] IS NULL) OR ([Description] = @Original_Desc"& _ 
                "ription)) AND ((@IsNull_Reference = 1 AND [Reference] IS NULL) OR ([Reference] ="& _ 
                " @Original_Reference)) AND ((@IsNull_Manufacturer = 1 AND [Manufacturer] IS NULL"& _ 
                ") OR ([Manufacturer] = @Original_Manufacturer)) AND ((@IsNull_ModelNo = 1 AND [M"& _ 
                "odelNo] IS NULL) OR ([ModelNo] = @Original_ModelNo)) AND ((@IsNull_SerialNo = 1 "& _ 
                "AND [SerialNo] IS NULL) OR ([SerialNo] = @Original_SerialNo)) AND ((@IsNull_Assi"& _ 
                "gnedTo = 1 AND [AssignedTo] IS NULL) OR ([AssignedTo] = @Original_AssignedTo)) A"& _ 
                "ND ((@IsNull_EmployID = 1 AND [EmployID] IS NULL) OR ([EmployID] = @Original_Emp"& _ 
                "loyID)) AND ((@IsNull_Location = 1 AND [Location] IS NULL) OR ([Location] = @Ori"& _ 
                "ginal_Location)) AND ((@IsNull_SafetyInsID = 1 AND [SafetyInsID] IS NULL) OR ([S"& _ 
                "afetyInsID] = @Original_SafetyInsID)) AND ((@IsNull_Building = 1 AND [Building] "& _ 
                "IS NULL) OR ([Building] = @Original_Building)) AND ((@IsNull_Room = 1 AND [Room]"& _ 
                " IS NULL) OR ([Room] = @Original_Room)) AND ((@IsNull_Classification = 1 AND [Cl"& _ 
                "assification] IS NULL) OR ([Classification] = @Original_Classification)) AND ((@"& _ 
                "IsNull_Account = 1 AND [Account] IS NULL) OR ([Account] = @Original_Account)) AN"& _ 
                "D ((@IsNull_AssetNo = 1 AND [AssetNo] IS NULL) OR ([AssetNo] = @Original_AssetNo"& _ 
                ")) AND ((@IsNull_VendorName = 1 AND [VendorName] IS NULL) OR ([VendorName] = @Or"& _ 
                "iginal_VendorName)) AND ((@IsNull_VendorID = 1 AND [VendorID] IS NULL) OR ([Vend"& _ 
                "orID] = @Original_VendorID)) AND ((@IsNull_MeterValue = 1 AND [MeterValue] IS NU"& _ 
                "LL) OR ([MeterValue] = @Original_MeterValue)) AND ((@IsNull_MeterType = 1 AND [M"& _ 
                "eterType] IS NULL) OR ([MeterType] = @Original_MeterType)) AND ((@IsNull_Special "& _ 
                "= 1 AND [Special] IS NULL) OR ([Special] = @Original_Special)) AND ((@IsNull_Cos"& _ 
                "t = 1 AND [Cost] IS NULL) OR ([Cost] = @Original_Cost)) AND ((@IsNull_AppDate = "& _ 
                "1 AND [AppDate] IS NULL) OR ([AppDate] = @Original_AppDate)) AND ((@IsNull_Appra"& _ 
                "isedValue = 1 AND [AppraisedValue] IS NULL) OR ([AppraisedValue] = @Original_App"& _ 
                "raisedValue)) AND ((@IsNull_ServiceDate = 1 AND [ServiceDate] IS NULL) OR ([Serv"& _ 
                "iceDate] = @Original_ServiceDate)) AND ((@IsNull_WarrantyStart = 1 AND [Warranty"& _ 
                "Start] IS NULL) OR ([WarrantyStart] = @Original_WarrantyStart)) AND ((@IsNull_Wa"& _ 
                "rrantyEnd = 1 AND [WarrantyEnd] IS NULL) OR ([WarrantyEnd] = @Original_WarrantyE"& _ 
                "nd)) AND ((@IsNull_LicYear = 1 AND [LicYear] IS NULL) OR ([LicYear] = @Original_"& _ 
                "LicYear)) AND ((@IsNull_LicenseNo = 1 AND [LicenseNo] IS NULL) OR ([LicenseNo] ="& _ 
                " @Original_LicenseNo)) AND ((@IsNull_LicRenewal = 1 AND [LicRenewal] IS NULL) OR"& _ 
                " ([LicRenewal] = @Original_LicRenewal)) AND ((@IsNull_LicState = 1 AND [LicState"& _ 
                "] IS NULL) OR ([LicState] = @Original_LicState)) AND ((@IsNull_Ownership = 1 AND "& _ 
                "[Ownership] IS NULL) OR ([Ownership] = @Original_Ownership)) AND ((@IsNull_Barco"& _ 
                "deText = 1 AND [BarcodeText] IS NULL) OR ([BarcodeText] = @Original_BarcodeText)"& _ 
                ") AND ((@IsNull_PropertyID = 1 AND [PropertyID] IS NULL) OR ([PropertyID] = @Ori"& _ 
                "ginal_PropertyID)) AND ((@IsNull_PropertyName = 1 AND [PropertyName] IS NULL) OR"& _ 
                " ([PropertyName] = @Original_PropertyName)) AND ((@IsNull_LeaseCompany = 1 AND ["& _ 
                "LeaseCompany] IS NULL) OR ([LeaseCompany] = @Original_LeaseCompany)) AND ((@IsNu"& _ 
                "ll_LeaseID = 1 AND [LeaseID] IS NULL) OR ([LeaseID] = @Original_LeaseID)) AND (("& _ 
                "@IsNull_LeaseStart = 1 AND [LeaseStart] IS NULL) OR ([LeaseStart] = @Original_Le"& _ 
                "aseStart)) AND ((@IsNull_LeaseEnd = 1 AND [LeaseEnd] IS NULL) OR ([LeaseEnd] = @"& _ 
                "Original_LeaseEnd)) AND ((@IsNull_InService = 1 AND [InService] IS NULL) OR ([In"& _ 
                "Service] = @Original_InService)) AND ((@IsNull_UseMeter = 1 AND [UseMeter] IS NU"& _ 
                "LL) OR ([UseMeter] = @Original_UseMeter)) AND ((@IsNull_GrpTitle = 1 AND [GrpTit"& _ 
                "le] IS NULL) OR ([GrpTitle] = @Original_GrpTitle)) AND ((@IsNull_PurchaseType = "& _ 
                "1 AND [PurchaseType] IS NULL) OR ([PurchaseType] = @Original_PurchaseType)) AND "& _ 
                "((@IsNull_PurchaseCost = 1 AND [PurchaseCost] IS NULL) OR ([PurchaseCost] = @Ori"& _ 
                "ginal_PurchaseCost)) AND ((@IsNull_BuyVendor = 1 AND [BuyVendor] IS NULL) OR ([B"& _ 
                "uyVendor] = @Original_BuyVendor)) AND ((@IsNull_BuyVendorUID = 1 AND [BuyVendorU"& _ 
                "ID] IS NULL) OR ([BuyVendorUID] = @Original_BuyVendorUID)) AND ((@IsNull_PONumbe"& _ 
                "r = 1 AND [PONumber] IS NULL) OR ([PONumber] = @Original_PONumber)) AND ((@IsNul"& _ 
                "l_AppraisalType = 1 AND [AppraisalType] IS NULL) OR ([AppraisalType] = @Original"& _ 
                "_AppraisalType)) AND ((@IsNull_SalvageValue = 1 AND [SalvageValue] IS NULL) OR (["& _ 
                "SalvageValue] = @Original_SalvageValue)) AND ((@IsNull_LifeTime = 1 AND [LifeTim"& _ 
                "e] IS NULL) OR ([LifeTime] = @Original_LifeTime)) AND ((@IsNull_CurrentStatus = "& _ 
                "1 AND [CurrentStatus] IS NULL) OR ([CurrentStatus] = @Original_CurrentStatus)) AN"& _ 
                "D ((@IsNull_DateSold = 1 AND [DateSold] IS NULL) OR ([DateSold] = @Original_Date"& _ 
                "Sold)) AND ((@IsNull_SalesPrice = 1 AND [SalesPrice] IS NULL) OR ([SalesPrice] = "& _ 
                "@Original_SalesPrice)) AND ((@IsNull_IsVehicle = 1 AND [IsVehicle] IS NULL) OR ("& _ 
                "[IsVehicle] = @Original_IsVehicle)) AND ((@IsNull_PlateNo = 1 AND [PlateNo] IS N"& _ 
                "ULL) OR ([PlateNo] = @Original_PlateNo)) AND ((@IsNull_IsSub = 1 AND [IsSub] IS "& _ 
                "NULL) OR ([IsSub] = @Original_IsSub)) AND ((@IsNull_ParentUID = 1 AND [ParentUID"& _ 
                "] IS NULL) OR ([ParentUID] = @Original_ParentUID)) AND ((@IsNull_ParentName = 1 "& _ 
                "AND [ParentName] IS NULL) OR ([ParentName] = @Original_ParentName)) AND ((@IsNul"& _ 
                "l_PurchaseDate = 1 AND [PurchaseDate] IS NULL) OR ([PurchaseDate] = @Original_Pu"& _ 
                "rchaseDate)) AND ((@IsNull_Selected = 1 AND [Selected] IS NULL) OR ([Selected] ="& _ 
                " @Original_Selected)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EquipID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "EquipID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Description", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Description", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Description", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Description", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Reference", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Reference", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Reference", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Reference", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Manufacturer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Manufacturer", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Manufacturer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Manufacturer", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ModelNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ModelNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ModelNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ModelNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SerialNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SerialNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SerialNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SerialNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AssignedTo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AssignedTo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AssignedTo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AssignedTo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_EmployID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "EmployID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EmployID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "EmployID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Location", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Location", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Location", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Location", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SafetyInsID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SafetyInsID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SafetyInsID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "SafetyInsID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Building", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Building", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Building", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Building", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Room", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Room", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Room", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Room", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Classification", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Classification", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Classification", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Classification", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Account", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Account", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Account", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Account", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AssetNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AssetNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AssetNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AssetNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_VendorName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_VendorName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_VendorID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_VendorID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MeterValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterValue", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MeterValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterValue", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MeterType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterType", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MeterType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Special", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Special", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Special", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Special", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Cost", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Cost", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Cost", System.Data.SqlDbType.Float, 0, System.Data.ParameterDirection.Input, 0, 0, "Cost", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AppDate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AppDate", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "AppDate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AppraisedValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisedValue", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppraisedValue", System.Data.SqlDbType.Float, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisedValue", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ServiceDate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ServiceDate", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ServiceDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ServiceDate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_WarrantyStart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyStart", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WarrantyStart", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyStart", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_WarrantyEnd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyEnd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WarrantyEnd", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyEnd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LicYear", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LicYear", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LicYear", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicYear", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LicenseNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LicenseNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LicenseNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicenseNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LicRenewal", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LicRenewal", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LicRenewal", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LicRenewal", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LicState", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LicState", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LicState", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicState", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Ownership", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Ownership", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Ownership", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "Ownership", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_BarcodeText", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "BarcodeText", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_BarcodeText", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "BarcodeText", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PropertyID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PropertyID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PropertyName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PropertyName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LeaseCompany", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseCompany", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LeaseCompany", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseCompany", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LeaseID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LeaseID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LeaseStart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseStart", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LeaseStart", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseStart", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LeaseEnd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseEnd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LeaseEnd", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseEnd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_InService", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "InService", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_InService", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "InService", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_UseMeter", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UseMeter", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UseMeter", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "UseMeter", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_GrpTitle", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "GrpTitle", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_GrpTitle", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "GrpTitle", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PurchaseType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseType", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PurchaseType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PurchaseCost", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseCost", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PurchaseCost", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "PurchaseCost", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_BuyVendor", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendor", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_BuyVendor", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendor", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_BuyVendorUID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendorUID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_BuyVendorUID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendorUID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PONumber", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PONumber", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PONumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PONumber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AppraisalType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisalType", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppraisalType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisalType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SalvageValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalvageValue", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SalvageValue", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "SalvageValue", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LifeTime", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LifeTime", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LifeTime", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "LifeTime", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CurrentStatus", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CurrentStatus", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CurrentStatus", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "CurrentStatus", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_DateSold", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DateSold", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DateSold", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "DateSold", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SalesPrice", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesPrice", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SalesPrice", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "SalesPrice", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_IsVehicle", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "IsVehicle", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IsVehicle", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IsVehicle", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PlateNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PlateNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PlateNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PlateNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_IsSub", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "IsSub", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IsSub", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IsSub", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ParentUID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentUID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ParentUID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentUID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ParentName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ParentName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PurchaseDate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PurchaseDate", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Selected", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Selected", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Selected", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Selected", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Equipment] ([EquipID], [Description], [Reference], [Manufactur"& _ 
                "er], [ModelNo], [SerialNo], [AssignedTo], [EmployID], [Location], [SafetyInsID],"& _ 
                " [Building], [Room], [Classification], [Account], [AssetNo], [VendorName], [Vend"& _ 
                "orID], [MeterValue], [MeterType], [Special], [Cost], [AppDate], [AppraisedValue]"& _ 
                ", [ServiceDate], [Picture], [Notes], [WarrantyInfo], [WarrantyStart], [WarrantyE"& _ 
                "nd], [LicYear], [LicenseNo], [LicRenewal], [LicState], [VehicleNotes], [Ownershi"& _ 
                "p], [Barcode], [BarcodeText], [PropertyID], [PropertyName], [LeaseCompany], [Lea"& _ 
                "seID], [LeaseStart], [LeaseEnd], [InService], [UseMeter], [GrpTitle], [PurchaseT"& _ 
                "ype], [PurchaseCost], [BuyVendor], [BuyVendorUID], [PONumber], [AppraisalType], "& _ 
                "[SalvageValue], [LifeTime], [CurrentStatus], [DateSold], [SalesPrice], [IsVehicl"& _ 
                "e], [PlateNo], [IsSub], [ParentUID], [ParentName], [PurchaseDate], [Selected]) V"& _ 
                "ALUES (@EquipID, @Description, @Reference, @Manufacturer, @ModelNo, @SerialNo, @"& _ 
                "AssignedTo, @EmployID, @Location, @SafetyInsID, @Building, @Room, @Classificatio"& _ 
                "n, @Account, @AssetNo, @VendorName, @VendorID, @MeterValue, @MeterType, @Special"& _ 
                ", @Cost, @AppDate, @AppraisedValue, @ServiceDate, @Picture, @Notes, @WarrantyInf"& _ 
                "o, @WarrantyStart, @WarrantyEnd, @LicYear, @LicenseNo, @LicRenewal, @LicState, @"& _ 
                "VehicleNotes, @Ownership, @Barcode, @BarcodeText, @PropertyID, @PropertyName, @L"& _ 
                "easeCompany, @LeaseID, @LeaseStart, @LeaseEnd, @InService, @UseMeter, @GrpTitle,"& _ 
                " @PurchaseType, @PurchaseCost, @BuyVendor, @BuyVendorUID, @PONumber, @AppraisalT"& _ 
                "ype, @SalvageValue, @LifeTime, @CurrentStatus, @DateSold, @SalesPrice, @IsVehicl"& _ 
                "e, @PlateNo, @IsSub, @ParentUID, @ParentName, @PurchaseDate, @Selected);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT EquipID, Descriptio"& _ 
                "n, Reference, Manufacturer, ModelNo, SerialNo, AssignedTo, EmployID, Location, S"& _ 
                "afetyInsID, Building, Room, Classification, Account, AssetNo, VendorName, Vendor"& _ 
                "ID, MeterValue, MeterType, Special, Cost, AppDate, AppraisedValue, ServiceDate, "& _ 
                "Picture, Notes, WarrantyInfo, WarrantyStart, WarrantyEnd, LicYear, LicenseNo, Li"& _ 
                "cRenewal, LicState, VehicleNotes, Ownership, Barcode, BarcodeText, PropertyID, P"& _ 
                "ropertyName, LeaseCompany, LeaseID, LeaseStart, LeaseEnd, InService, UseMeter, G"& _ 
                "rpTitle, PurchaseType, PurchaseCost, BuyVendor, BuyVendorUID, PONumber, Appraisa"& _ 
                "lType, SalvageValue, LifeTime, CurrentStatus, DateSold, SalesPrice, IsVehicle, P"& _ 
                "lateNo, IsSub, ParentUID, ParentName, PurchaseDate, Selected FROM Equipment WHER"& _ 
                "E (EquipID = @EquipID) ORDER BY Description, Reference"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EquipID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "EquipID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Description", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Reference", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Reference", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Manufacturer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Manufacturer", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModelNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ModelNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SerialNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SerialNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AssignedTo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AssignedTo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EmployID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "EmployID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Location", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Location", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SafetyInsID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "SafetyInsID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Building", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Building", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Room", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Room", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Classification", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Classification", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Account", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Account", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AssetNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AssetNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VendorName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VendorID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MeterValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterValue", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MeterType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Special", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Special", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Cost", System.Data.SqlDbType.Float, 0, System.Data.ParameterDirection.Input, 0, 0, "Cost", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "AppDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppraisedValue", System.Data.SqlDbType.Float, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisedValue", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ServiceDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Picture", System.Data.SqlDbType.Image, 0, System.Data.ParameterDirection.Input, 0, 0, "Picture", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NText, 0, System.Data.ParameterDirection.Input, 0, 0, "Notes", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WarrantyInfo", System.Data.SqlDbType.NText, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyInfo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WarrantyStart", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyStart", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WarrantyEnd", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyEnd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LicYear", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicYear", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LicenseNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicenseNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LicRenewal", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LicRenewal", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LicState", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicState", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VehicleNotes", System.Data.SqlDbType.NText, 0, System.Data.ParameterDirection.Input, 0, 0, "VehicleNotes", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Ownership", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "Ownership", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Barcode", System.Data.SqlDbType.Image, 0, System.Data.ParameterDirection.Input, 0, 0, "Barcode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BarcodeText", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "BarcodeText", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PropertyID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PropertyName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LeaseCompany", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseCompany", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LeaseID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LeaseStart", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseStart", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LeaseEnd", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseEnd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@InService", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "InService", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UseMeter", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "UseMeter", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@GrpTitle", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "GrpTitle", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PurchaseType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PurchaseCost", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "PurchaseCost", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BuyVendor", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendor", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BuyVendorUID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendorUID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PONumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PONumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppraisalType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisalType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SalvageValue", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "SalvageValue", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LifeTime", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "LifeTime", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentStatus", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "CurrentStatus", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateSold", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "DateSold", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SalesPrice", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "SalesPrice", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsVehicle", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IsVehicle", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PlateNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PlateNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsSub", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IsSub", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ParentUID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentUID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ParentName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PurchaseDate", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Selected", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Selected", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Equipment] SET [EquipID] = @EquipID, [Description] = @Description, "& _ 
                "[Reference] = @Reference, [Manufacturer] = @Manufacturer, [ModelNo] = @ModelNo, "& _ 
                "[SerialNo] = @SerialNo, [AssignedTo] = @AssignedTo, [EmployID] = @EmployID, [Loc"& _ 
                "ation] = @Location, [SafetyInsID] = @SafetyInsID, [Building] = @Building, [Room]"& _ 
                " = @Room, [Classification] = @Classification, [Account] = @Account, [AssetNo] = "& _ 
                "@AssetNo, [VendorName] = @VendorName, [VendorID] = @VendorID, [MeterValue] = @Me"& _ 
                "terValue, [MeterType] = @MeterType, [Special] = @Special, [Cost] = @Cost, [AppDa"& _ 
                "te] = @AppDate, [AppraisedValue] = @AppraisedValue, [ServiceDate] = @ServiceDate"& _ 
                ", [Picture] = @Picture, [Notes] = @Notes, [WarrantyInfo] = @WarrantyInfo, [Warra"& _ 
                "ntyStart] = @WarrantyStart, [WarrantyEnd] = @WarrantyEnd, [LicYear] = @LicYear, "& _ 
                "[LicenseNo] = @LicenseNo, [LicRenewal] = @LicRenewal, [LicState] = @LicState, [V"& _ 
                "ehicleNotes] = @VehicleNotes, [Ownership] = @Ownership, [Barcode] = @Barcode, [B"& _ 
                "arcodeText] = @BarcodeText, [PropertyID] = @PropertyID, [PropertyName] = @Proper"& _ 
                "tyName, [LeaseCompany] = @LeaseCompany, [LeaseID] = @LeaseID, [LeaseStart] = @Lea"& _ 
                "seStart, [LeaseEnd] = @LeaseEnd, [InService] = @InService, [UseMeter] = @UseMeter"& _ 
                ", [GrpTitle] = @GrpTitle, [PurchaseType] = @PurchaseType, [PurchaseCost] = @Purc"& _ 
                "haseCost, [BuyVendor] = @BuyVendor, [BuyVendorUID] = @BuyVendorUID, [PONumber] = "& _ 
                "@PONumber, [AppraisalType] = @AppraisalType, [SalvageValue] = @SalvageValue, [Li"& _ 
                "feTime] = @LifeTime, [CurrentStatus] = @CurrentStatus, [DateSold] = @DateSold, ["& _ 
                "SalesPrice] = @SalesPrice, [IsVehicle] = @IsVehicle, [PlateNo] = @PlateNo, [IsSu"& _ 
                "b] = @IsSub, [ParentUID] = @ParentUID, [ParentName] = @ParentName, [PurchaseDate"& _ 
                "] = @PurchaseDate, [Selected] = @Selected WHERE (([EquipID] = @Original_EquipID)"& _ 
                " AND ((@IsNull_Description = 1 AND [Description] IS NULL) OR ([Description] = @Or"& _ 
                "iginal_Description)) AND ((@IsNull_Reference = 1 AND [Reference] IS NULL) OR ([R"& _ 
                "eference] = @Original_Reference)) AND ((@IsNull_Manufacturer = 1 AND [Manufactur"& _ 
                "er] IS NULL) OR ([Manufacturer] = @Original_Manufacturer)) AND ((@IsNull_ModelNo"& _ 
                " = 1 AND [ModelNo] IS NULL) OR ([ModelNo] = @Original_ModelNo)) AND ((@IsNull_Se"& _ 
                "rialNo = 1 AND [SerialNo] IS NULL) OR ([SerialNo] = @Original_SerialNo)) AND ((@"& _ 
                "IsNull_AssignedTo = 1 AND [AssignedTo] IS NULL) OR ([AssignedTo] = @Original_Ass"& _ 
                "ignedTo)) AND ((@IsNull_EmployID = 1 AND [EmployID] IS NULL) OR ([EmployID] = @Or"& _ 
                "iginal_EmployID)) AND ((@IsNull_Location = 1 AND [Location] IS NULL) OR ([Locatio"& _ 
                "n] = @Original_Location)) AND ((@IsNull_SafetyInsID = 1 AND [SafetyInsID] IS NULL"& _ 
                ") OR ([SafetyInsID] = @Original_SafetyInsID)) AND ((@IsNull_Building = 1 AND [Bui"& _ 
                "lding] IS NULL) OR ([Building] = @Original_Building)) AND ((@IsNull_Room = 1 AND"& _ 
                " [Room] IS NULL) OR ([Room] = @Original_Room)) AND ((@IsNull_Classification = 1 A"& _ 
                "ND [Classification] IS NULL) OR ([Classification] = @Original_Classification)) AN"& _ 
                "D ((@IsNull_Account = 1 AND [Account] IS NULL) OR ([Account] = @Original_Account"& _ 
                ")) AND ((@IsNull_AssetNo = 1 AND [AssetNo] IS NULL) OR ([AssetNo] = @Original_As"& _ 
                "setNo)) AND ((@IsNull_VendorName = 1 AND [VendorName] IS NULL) OR ([VendorName] ="& _ 
                " @Original_VendorName)) AND ((@IsNull_VendorID = 1 AND [VendorID] IS NULL) OR (["& _ 
                "VendorID] = @Original_VendorID)) AND ((@IsNull_MeterValue = 1 AND [MeterValue] I"& _ 
                "S NULL) OR ([MeterValue] = @Original_MeterValue)) AND ((@IsNull_MeterType = 1 AN"& _ 
                "D [MeterType] IS NULL) OR ([MeterType] = @Original_MeterType)) AND ((@IsNull_Spe"& _ 
                "cial = 1 AND [Special] IS NULL) OR ([Special] = @Original_Special)) AND ((@IsNul"& _ 
                "l_Cost = 1 AND [Cost] IS NULL) OR ([Cost] = @Original_Cost)) AND ((@IsNull_AppDa"& _ 
                "te = 1 AND [AppDate] IS NULL) OR ([AppDate] = @Original_AppDate)) AND ((@IsNull_"& _ 
                "AppraisedValue = 1 AND [AppraisedValue] IS NULL) OR ([AppraisedValue] = @Origina"& _ 
                "l_AppraisedValue)) AND ((@IsNull_ServiceDate = 1 AND [ServiceDate] IS NULL) OR (["& _ 
                "ServiceDate] = @Original_ServiceDate)) AND ((@IsNull_WarrantyStart = 1 AND [Warr"& _ 
                "antyStart] IS NULL) OR ([WarrantyStart] = @Original_WarrantyStart)) AND ((@IsNul"& _ 
                "l_WarrantyEnd = 1 AND [WarrantyEnd] IS NULL) OR ([WarrantyEnd] = @Original_Warra"& _ 
                "ntyEnd)) AND ((@IsNull_LicYear = 1 AND [LicYear] IS NULL) OR ([LicYear] = @Origi"& _ 
                "nal_LicYear)) AND ((@IsNull_LicenseNo = 1 AND [LicenseNo] IS NULL) OR ([LicenseN"& _ 
                "o] = @Original_LicenseNo)) AND ((@IsNull_LicRenewal = 1 AND [LicRenewal] IS NULL"& _ 
                ") OR ([LicRenewal] = @Original_LicRenewal)) AND ((@IsNull_LicState = 1 AND [LicS"& _ 
                "tate] IS NULL) OR ([LicState] = @Original_LicState)) AND ((@IsNull_Ownership = 1"& _ 
                " AND [Ownership] IS NULL) OR ([Ownership] = @Original_Ownership)) AND ((@IsNull_"& _ 
                "BarcodeText = 1 AND [BarcodeText] IS NULL) OR ([BarcodeText] = @Original_Barcode"& _ 
                "Text)) AND ((@IsNull_PropertyID = 1 AND [PropertyID] IS NULL) OR ([PropertyID] ="& _ 
                " @Original_PropertyID)) AND ((@IsNull_PropertyName = 1 AND [PropertyName] IS NUL"& _ 
                "L) OR ([PropertyName] = @Original_PropertyName)) AND ((@IsNull_LeaseCompany = 1 "& _ 
                "AND [LeaseCompany] IS NULL) OR ([LeaseCompany] = @Original_LeaseCompany)) AND (("& _ 
                "@IsNull_LeaseID = 1 AND [LeaseID] IS NULL) OR ([LeaseID] = @Original_LeaseID)) A"& _ 
                "ND ((@IsNull_LeaseStart = 1 AND [LeaseStart] IS NULL) OR ([LeaseStart] = @Origin"& _ 
                "al_LeaseStart)) AND ((@IsNull_LeaseEnd = 1 AND [LeaseEnd] IS NULL) OR ([LeaseEnd"& _ 
                "] = @Original_LeaseEnd)) AND ((@IsNull_InService = 1 AND [InService] IS NULL) OR"& _ 
                " ([InService] = @Original_InService)) AND ((@IsNull_UseMeter = 1 AND [UseMeter] "& _ 
                "IS NULL) OR ([UseMeter] = @Original_UseMeter)) AND ((@IsNull_GrpTitle = 1 AND [G"& _ 
                "rpTitle] IS NULL) OR ([GrpTitle] = @Original_GrpTitle)) AND ((@IsNull_PurchaseTy"& _ 
                "pe = 1 AND [PurchaseType] IS NULL) OR ([PurchaseType] = @Original_PurchaseType))"& _ 
                " AND ((@IsNull_PurchaseCost = 1 AND [PurchaseCost] IS NULL) OR ([PurchaseCost] ="& _ 
                " @Original_PurchaseCost)) AND ((@IsNull_BuyVendor = 1 AND [BuyVendor] IS NULL) O"& _ 
                "R ([BuyVendor] = @Original_BuyVendor)) AND ((@IsNull_BuyVendorUID = 1 AND [BuyVe"& _ 
                "ndorUID] IS NULL) OR ([BuyVendorUID] = @Original_BuyVendorUID)) AND ((@IsNull_PO"& _ 
                "Number = 1 AND [PONumber] IS NULL) OR ([PONumber] = @Original_PONumber)) AND ((@"& _ 
                "IsNull_AppraisalType = 1 AND [AppraisalType] IS NULL) OR ([AppraisalType] = @Ori"& _ 
                "ginal_AppraisalType)) AND ((@IsNull_SalvageValue = 1 AND [SalvageValue] IS NULL)"& _ 
                " OR ([SalvageValue] = @Original_SalvageValue)) AND ((@IsNull_LifeTime = 1 AND [L"& _ 
                "ifeTime] IS NULL) OR ([LifeTime] = @Original_LifeTime)) AND ((@IsNull_CurrentSta"& _ 
                "tus = 1 AND [CurrentStatus] IS NULL) OR ([CurrentStatus] = @Original_CurrentStat"& _ 
                "us)) AND ((@IsNull_DateSold = 1 AND [DateSold] IS NULL) OR ([DateSold] = @Origin"& _ 
                "al_DateSold)) AND ((@IsNull_SalesPrice = 1 AND [SalesPrice] IS NULL) OR ([SalesP"& _ 
                "rice] = @Original_SalesPrice)) AND ((@IsNull_IsVehicle = 1 AND [IsVehicle] IS NU"& _ 
                "LL) OR ([IsVehicle] = @Original_IsVehicle)) AND ((@IsNull_PlateNo = 1 AND [Plate"& _ 
                "No] IS NULL) OR ([PlateNo] = @Original_PlateNo)) AND ((@IsNull_IsSub = 1 AND [Is"& _ 
                "Sub] IS NULL) OR ([IsSub] = @Original_IsSub)) AND ((@IsNull_ParentUID = 1 AND [Pa"& _ 
                "rentUID] IS NULL) OR ([ParentUID] = @Original_ParentUID)) AND ((@IsNull_ParentNam"& _ 
                "e = 1 AND [ParentName] IS NULL) OR ([ParentName] = @Original_ParentName)) AND (("& _ 
                "@IsNull_PurchaseDate = 1 AND [PurchaseDate] IS NULL) OR ([PurchaseDate] = @Origi"& _ 
                "nal_PurchaseDate)) AND ((@IsNull_Selected = 1 AND [Selected] IS NULL) OR ([Selec"& _ 
                "ted] = @Original_Selected)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT EquipID, Description, Refe"& _ 
                "rence, Manufacturer, ModelNo, SerialNo, AssignedTo, EmployID, Location, SafetyIn"& _ 
                "sID, Building, Room, Classification, Account, AssetNo, VendorName, VendorID, Met"& _ 
                "erValue, MeterType, Special, Cost, AppDate, AppraisedValue, ServiceDate, Picture"& _ 
                ", Notes, WarrantyInfo, WarrantyStart, WarrantyEnd, LicYear, LicenseNo, LicRenewa"& _ 
                "l, LicState, VehicleNotes, Ownership, Barcode, BarcodeText, PropertyID, Property"& _ 
                "Name, LeaseCompany, LeaseID, LeaseStart, LeaseEnd, InService, UseMeter, GrpTitle"& _ 
                ", PurchaseType, PurchaseCost, BuyVendor, BuyVendorUID, PONumber, AppraisalType, "& _ 
                "SalvageValue, LifeTime, CurrentStatus, DateSold, SalesPrice, IsVehicle, PlateNo,"& _ 
                " IsSub, ParentUID, ParentName, PurchaseDate, Selected FROM Equipment WHERE (Equi"& _ 
                "pID = @EquipID) ORDER BY Description, Reference"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EquipID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "EquipID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Description", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Reference", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Reference", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Manufacturer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Manufacturer", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModelNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ModelNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SerialNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SerialNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AssignedTo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AssignedTo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EmployID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "EmployID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Location", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Location", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SafetyInsID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "SafetyInsID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Building", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Building", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Room", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Room", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Classification", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Classification", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Account", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Account", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AssetNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AssetNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VendorName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VendorID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MeterValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterValue", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MeterType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Special", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Special", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Cost", System.Data.SqlDbType.Float, 0, System.Data.ParameterDirection.Input, 0, 0, "Cost", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "AppDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppraisedValue", System.Data.SqlDbType.Float, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisedValue", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ServiceDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Picture", System.Data.SqlDbType.Image, 0, System.Data.ParameterDirection.Input, 0, 0, "Picture", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NText, 0, System.Data.ParameterDirection.Input, 0, 0, "Notes", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WarrantyInfo", System.Data.SqlDbType.NText, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyInfo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WarrantyStart", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyStart", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WarrantyEnd", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyEnd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LicYear", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicYear", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LicenseNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicenseNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LicRenewal", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LicRenewal", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LicState", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicState", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VehicleNotes", System.Data.SqlDbType.NText, 0, System.Data.ParameterDirection.Input, 0, 0, "VehicleNotes", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Ownership", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "Ownership", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Barcode", System.Data.SqlDbType.Image, 0, System.Data.ParameterDirection.Input, 0, 0, "Barcode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BarcodeText", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "BarcodeText", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PropertyID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PropertyName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LeaseCompany", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseCompany", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LeaseID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LeaseStart", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseStart", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LeaseEnd", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseEnd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@InService", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "InService", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UseMeter", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "UseMeter", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@GrpTitle", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "GrpTitle", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PurchaseType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PurchaseCost", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "PurchaseCost", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BuyVendor", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendor", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BuyVendorUID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendorUID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PONumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PONumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppraisalType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisalType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SalvageValue", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "SalvageValue", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LifeTime", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "LifeTime", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentStatus", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "CurrentStatus", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateSold", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "DateSold", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SalesPrice", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "SalesPrice", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsVehicle", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IsVehicle", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PlateNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PlateNo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsSub", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IsSub", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ParentUID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentUID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ParentName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PurchaseDate", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Selected", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Selected", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EquipID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "EquipID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Description", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Description", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Description", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Description", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Reference", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Reference", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Reference", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Reference", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Manufacturer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Manufacturer", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Manufacturer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Manufacturer", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ModelNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ModelNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ModelNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ModelNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SerialNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SerialNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SerialNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SerialNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AssignedTo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AssignedTo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AssignedTo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AssignedTo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_EmployID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "EmployID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EmployID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "EmployID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Location", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Location", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Location", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Location", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SafetyInsID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SafetyInsID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SafetyInsID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "SafetyInsID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Building", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Building", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Building", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Building", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Room", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Room", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Room", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Room", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Classification", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Classification", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Classification", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Classification", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Account", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Account", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Account", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Account", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AssetNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AssetNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AssetNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AssetNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_VendorName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_VendorName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_VendorID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_VendorID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "VendorID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MeterValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterValue", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MeterValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterValue", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MeterType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterType", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MeterType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "MeterType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Special", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Special", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Special", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Special", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Cost", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Cost", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Cost", System.Data.SqlDbType.Float, 0, System.Data.ParameterDirection.Input, 0, 0, "Cost", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AppDate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AppDate", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "AppDate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AppraisedValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisedValue", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppraisedValue", System.Data.SqlDbType.Float, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisedValue", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ServiceDate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ServiceDate", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ServiceDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ServiceDate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_WarrantyStart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyStart", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WarrantyStart", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyStart", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_WarrantyEnd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyEnd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WarrantyEnd", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "WarrantyEnd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LicYear", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LicYear", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LicYear", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicYear", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LicenseNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LicenseNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LicenseNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicenseNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LicRenewal", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LicRenewal", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LicRenewal", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LicRenewal", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LicState", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LicState", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LicState", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LicState", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Ownership", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Ownership", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Ownership", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "Ownership", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_BarcodeText", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "BarcodeText", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_BarcodeText", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "BarcodeText", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PropertyID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PropertyID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PropertyName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PropertyName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PropertyName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LeaseCompany", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseCompany", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LeaseCompany", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseCompany", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LeaseID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LeaseID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LeaseStart", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseStart", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LeaseStart", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseStart", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LeaseEnd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseEnd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LeaseEnd", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "LeaseEnd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_InService", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "InService", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_InService", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "InService", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_UseMeter", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UseMeter", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UseMeter", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "UseMeter", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_GrpTitle", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "GrpTitle", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_GrpTitle", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "GrpTitle", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PurchaseType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseType", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PurchaseType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PurchaseCost", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseCost", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PurchaseCost", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "PurchaseCost", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_BuyVendor", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendor", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_BuyVendor", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendor", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_BuyVendorUID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendorUID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_BuyVendorUID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "BuyVendorUID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PONumber", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PONumber", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PONumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PONumber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AppraisalType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisalType", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppraisalType", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "AppraisalType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SalvageValue", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalvageValue", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SalvageValue", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "SalvageValue", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LifeTime", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LifeTime", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LifeTime", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "LifeTime", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CurrentStatus", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CurrentStatus", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CurrentStatus", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "CurrentStatus", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_DateSold", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DateSold", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DateSold", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "DateSold", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SalesPrice", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesPrice", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SalesPrice", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 18, 0, "SalesPrice", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_IsVehicle", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "IsVehicle", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IsVehicle", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IsVehicle", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PlateNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PlateNo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PlateNo", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PlateNo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_IsSub", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "IsSub", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IsSub", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IsSub", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ParentUID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentUID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ParentUID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentUID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ParentName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ParentName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ParentName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PurchaseDate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PurchaseDate", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Selected", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Selected", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Selected", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Selected", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
