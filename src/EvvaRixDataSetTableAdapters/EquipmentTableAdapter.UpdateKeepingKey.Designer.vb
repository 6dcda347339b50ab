Option Strict Off
Option Explicit On

Namespace EvvaRixDataSetTableAdapters
    
    Partial Public Class EquipmentTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Description As String,  _
                    ByVal Reference As String,  _
                    ByVal Manufacturer As String,  _
                    ByVal ModelNo As String,  _
                    ByVal SerialNo As String,  _
                    ByVal AssignedTo As String,  _
                    ByVal EmployID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Location As String,  _
                    ByVal SafetyInsID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Building As String,  _
                    ByVal Room As String,  _
                    ByVal Classification As String,  _
                    ByVal Account As String,  _
                    ByVal AssetNo As String,  _
                    ByVal VendorName As String,  _
                    ByVal VendorID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal MeterValue As Global.System.Nullable(Of Integer),  _
                    ByVal MeterType As Global.System.Nullable(Of Short),  _
                    ByVal Special As String,  _
                    ByVal Cost As Global.System.Nullable(Of Double),  _
                    ByVal AppDate As Global.System.Nullable(Of Date),  _
                    ByVal AppraisedValue As Global.System.Nullable(Of Double),  _
                    ByVal ServiceDate As Global.System.Nullable(Of Date),  _
                    ByVal Picture() As Byte,  _
                    ByVal Notes As String,  _
                    ByVal WarrantyInfo As String,  _
                    ByVal WarrantyStart As Global.System.Nullable(Of Date),  _
                    ByVal WarrantyEnd As Global.System.Nullable(Of Date),  _
                    ByVal LicYear As String,  _
                    ByVal LicenseNo As String,  _
                    ByVal LicRenewal As Global.System.Nullable(Of Date),  _
                    ByVal LicState As String,  _
                    ByVal VehicleNotes As String,  _
                    ByVal Ownership As Global.System.Nullable(Of Short),  _
                    ByVal Barcode() As Byte,  _
                    ByVal BarcodeText As String,  _
                    ByVal PropertyID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal PropertyName As String,  _
                    ByVal LeaseCompany As String,  _
                    ByVal LeaseID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal LeaseStart As Global.System.Nullable(Of Date),  _
                    ByVal LeaseEnd As Global.System.Nullable(Of Date),  _
                    ByVal InService As Global.System.Nullable(Of Boolean),  _
                    ByVal UseMeter As Global.System.Nullable(Of Boolean),  _
                    ByVal GrpTitle As String,  _
                    ByVal PurchaseType As Global.System.Nullable(Of Short),  _
                    ByVal PurchaseCost As Global.System.Nullable(Of Decimal),  _
                    ByVal BuyVendor As String,  _
                    ByVal BuyVendorUID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal PONumber As String,  _
                    ByVal AppraisalType As Global.System.Nullable(Of Short),  _
                    ByVal SalvageValue As Global.System.Nullable(Of Decimal),  _
                    ByVal LifeTime As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentStatus As Global.System.Nullable(Of Short),  _
                    ByVal DateSold As Global.System.Nullable(Of Date),  _
                    ByVal SalesPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal IsVehicle As Global.System.Nullable(Of Boolean),  _
                    ByVal PlateNo As String,  _
                    ByVal IsSub As Global.System.Nullable(Of Boolean),  _
                    ByVal ParentUID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal ParentName As String,  _
                    ByVal PurchaseDate As Global.System.Nullable(Of Date),  _
                    ByVal Selected As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_EquipID As System.Guid,  _
                    ByVal Original_Description As String,  _
                    ByVal Original_Reference As String,  _
                    ByVal Original_Manufacturer As String,  _
                    ByVal Original_ModelNo As String,  _
                    ByVal Original_SerialNo As String,  _
                    ByVal Original_AssignedTo As String,  _
                    ByVal Original_EmployID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Location As String,  _
                    ByVal Original_SafetyInsID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Building As String,  _
                    ByVal Original_Room As String,  _
                    ByVal Original_Classification As String,  _
                    ByVal Original_Account As String,  _
                    ByVal Original_AssetNo As String,  _
                    ByVal Original_VendorName As String,  _
                    ByVal Original_VendorID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_MeterValue As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MeterType As Global.System.Nullable(Of Short),  _
                    ByVal Original_Special As String,  _
                    ByVal Original_Cost As Global.System.Nullable(Of Double),  _
                    ByVal Original_AppDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_AppraisedValue As Global.System.Nullable(Of Double),  _
                    ByVal Original_ServiceDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_WarrantyStart As Global.System.Nullable(Of Date),  _
                    ByVal Original_WarrantyEnd As Global.System.Nullable(Of Date),  _
                    ByVal Original_LicYear As String,  _
                    ByVal Original_LicenseNo As String,  _
                    ByVal Original_LicRenewal As Global.System.Nullable(Of Date),  _
                    ByVal Original_LicState As String,  _
                    ByVal Original_Ownership As Global.System.Nullable(Of Short),  _
                    ByVal Original_BarcodeText As String,  _
                    ByVal Original_PropertyID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_PropertyName As String,  _
                    ByVal Original_LeaseCompany As String,  _
                    ByVal Original_LeaseID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_LeaseStart As Global.System.Nullable(Of Date),  _
                    ByVal Original_LeaseEnd As Global.System.Nullable(Of Date),  _
                    ByVal Original_InService As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UseMeter As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_GrpTitle As String,  _
                    ByVal Original_PurchaseType As Global.System.Nullable(Of Short),  _
                    ByVal Original_PurchaseCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BuyVendor As String,  _
                    ByVal Original_BuyVendorUID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_PONumber As String,  _
                    ByVal Original_AppraisalType As Global.System.Nullable(Of Short),  _
                    ByVal Original_SalvageValue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LifeTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CurrentStatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_DateSold As Global.System.Nullable(Of Date),  _
                    ByVal Original_SalesPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsVehicle As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PlateNo As String,  _
                    ByVal Original_IsSub As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ParentUID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_ParentName As String,  _
                    ByVal Original_PurchaseDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_Selected As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(Original_EquipID, Description, Reference, Manufacturer, ModelNo, SerialNo, AssignedTo, EmployID, Location, SafetyInsID, Building, Room, Classification, Account, AssetNo, VendorName, VendorID, MeterValue, MeterType, Special, Cost, AppDate, AppraisedValue, ServiceDate, Picture, Notes, WarrantyInfo, WarrantyStart, WarrantyEnd, LicYear, LicenseNo, LicRenewal, LicState, VehicleNotes, Ownership, Barcode, BarcodeText, PropertyID, PropertyName, LeaseCompany, LeaseID, LeaseStart, LeaseEnd, InService, UseMeter, GrpTitle, PurchaseType, PurchaseCost, BuyVendor, BuyVendorUID, PONumber, AppraisalType, SalvageValue, LifeTime, CurrentStatus, DateSold, SalesPrice, IsVehicle, PlateNo, IsSub, ParentUID, ParentName, PurchaseDate, Selected, Original_EquipID, Original_Description, Original_Reference, Original_Manufacturer, Original_ModelNo, Original_SerialNo, Original_AssignedTo, Original_EmployID, Original_Location, Original_SafetyInsID, Original_Building, Original_Room, Original_Classification, Original_Account, Original_AssetNo, Original_VendorName, Original_VendorID, Original_MeterValue, Original_MeterType, Original_Special, Original_Cost, Original_AppDate, Original_AppraisedValue, Original_ServiceDate, Original_WarrantyStart, Original_WarrantyEnd, Original_LicYear, Original_LicenseNo, Original_LicRenewal, Original_LicState, Original_Ownership, Original_BarcodeText, Original_PropertyID, Original_PropertyName, Original_LeaseCompany, Original_LeaseID, Original_LeaseStart, Original_LeaseEnd, Original_InService, Original_UseMeter, Original_GrpTitle, Original_PurchaseType, Original_PurchaseCost, Original_BuyVendor, Original_BuyVendorUID, Original_PONumber, Original_AppraisalType, Original_SalvageValue, Original_LifeTime, Original_CurrentStatus, Original_DateSold, Original_SalesPrice, Original_IsVehicle, Original_PlateNo, Original_IsSub, Original_ParentUID, Original_ParentName, Original_PurchaseDate, Original_Selected)
        End Function
    End Class
    
End Namespace
