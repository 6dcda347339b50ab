Namespace EvvaRixDataSetTableAdapters
    
    Partial Public Class EquipmentTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal EquipID As System.Guid,  _
                    ByVal Description As String,  _
                    ByVal Reference As String,  _
                    ByVal Manufacturer As String,  _
                    ByVal ModelNo As String,  _
                    ByVal SerialNo As String,  _
                    ByVal AssignedTo As String,  _
                    ByVal EmployID As System.Nullable(Of Guid),  _
                    ByVal Location As String,  _
                    ByVal SafetyInsID As System.Nullable(Of Guid),  _
                    ByVal Building As String,  _
                    ByVal Room As String,  _
                    ByVal Classification As String,  _
                    ByVal Account As String,  _
                    ByVal AssetNo As String,  _
                    ByVal VendorName As String,  _
                    ByVal VendorID As System.Nullable(Of Guid),  _
                    ByVal MeterValue As System.Nullable(Of Integer),  _
                    ByVal MeterType As System.Nullable(Of Short),  _
                    ByVal Special As String,  _
                    ByVal Cost As System.Nullable(Of Double),  _
                    ByVal AppDate As System.Nullable(Of Date),  _
                    ByVal AppraisedValue As System.Nullable(Of Double),  _
                    ByVal ServiceDate As System.Nullable(Of Date),  _
                    ByVal Picture() As Byte,  _
                    ByVal Notes As String,  _
                    ByVal WarrantyInfo As String,  _
                    ByVal WarrantyStart As System.Nullable(Of Date),  _
                    ByVal WarrantyEnd As System.Nullable(Of Date),  _
                    ByVal LicYear As String,  _
                    ByVal LicenseNo As String,  _
                    ByVal LicRenewal As System.Nullable(Of Date),  _
                    ByVal LicState As String,  _
                    ByVal VehicleNotes As String,  _
                    ByVal Ownership As System.Nullable(Of Short),  _
                    ByVal Barcode() As Byte,  _
                    ByVal BarcodeText As String,  _
                    ByVal PropertyID As System.Nullable(Of Guid),  _
                    ByVal PropertyName As String,  _
                    ByVal LeaseCompany As String,  _
                    ByVal LeaseID As System.Nullable(Of Guid),  _
                    ByVal LeaseStart As System.Nullable(Of Date),  _
                    ByVal LeaseEnd As System.Nullable(Of Date),  _
                    ByVal InService As System.Nullable(Of Boolean),  _
                    ByVal UseMeter As System.Nullable(Of Boolean),  _
                    ByVal GrpTitle As String,  _
                    ByVal PurchaseType As System.Nullable(Of Short),  _
                    ByVal PurchaseCost As System.Nullable(Of Decimal),  _
                    ByVal BuyVendor As String,  _
                    ByVal BuyVendorUID As System.Nullable(Of Guid),  _
                    ByVal PONumber As String,  _
                    ByVal AppraisalType As System.Nullable(Of Short),  _
                    ByVal SalvageValue As System.Nullable(Of Decimal),  _
                    ByVal LifeTime As System.Nullable(Of Decimal),  _
                    ByVal CurrentStatus As System.Nullable(Of Short),  _
                    ByVal DateSold As System.Nullable(Of Date),  _
                    ByVal SalesPrice As System.Nullable(Of Decimal),  _
                    ByVal IsVehicle As System.Nullable(Of Boolean),  _
                    ByVal PlateNo As String,  _
                    ByVal IsSub As System.Nullable(Of Boolean),  _
                    ByVal ParentUID As System.Nullable(Of Guid),  _
                    ByVal ParentName As String,  _
                    ByVal PurchaseDate As System.Nullable(Of Date),  _
                    ByVal Selected As System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(EquipID,System.Guid)
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Description,String)
            End If
            If (Reference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Reference,String)
            End If
            If (Manufacturer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Manufacturer,String)
            End If
            If (ModelNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ModelNo,String)
            End If
            If (SerialNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SerialNo,String)
            End If
            If (AssignedTo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AssignedTo,String)
            End If
            If (EmployID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(EmployID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Location,String)
            End If
            If (SafetyInsID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SafetyInsID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Building Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Building,String)
            End If
            If (Room Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Room,String)
            End If
            If (Classification Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Classification,String)
            End If
            If (Account Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Account,String)
            End If
            If (AssetNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(AssetNo,String)
            End If
            If (VendorName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(VendorName,String)
            End If
            If (VendorID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(VendorID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MeterValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MeterValue.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MeterType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MeterType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Special Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Special,String)
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Cost.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AppDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AppDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (AppraisedValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(AppraisedValue.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ServiceDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ServiceDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Picture,Byte())
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Notes,String)
            End If
            If (WarrantyInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(WarrantyInfo,String)
            End If
            If (WarrantyStart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(WarrantyStart.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (WarrantyEnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(WarrantyEnd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (LicYear Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LicYear,String)
            End If
            If (LicenseNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(LicenseNo,String)
            End If
            If (LicRenewal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(LicRenewal.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (LicState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(LicState,String)
            End If
            If (VehicleNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(VehicleNotes,String)
            End If
            If (Ownership.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Ownership.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Barcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Barcode,Byte())
            End If
            If (BarcodeText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BarcodeText,String)
            End If
            If (PropertyID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PropertyID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PropertyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PropertyName,String)
            End If
            If (LeaseCompany Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LeaseCompany,String)
            End If
            If (LeaseID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(LeaseID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (LeaseStart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(LeaseStart.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (LeaseEnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(LeaseEnd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (InService.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(InService.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (UseMeter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(UseMeter.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (GrpTitle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(GrpTitle,String)
            End If
            If (PurchaseType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PurchaseType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PurchaseCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PurchaseCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (BuyVendor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(BuyVendor,String)
            End If
            If (BuyVendorUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(BuyVendorUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PONumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PONumber,String)
            End If
            If (AppraisalType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(AppraisalType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (SalvageValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(SalvageValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (LifeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(LifeTime.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (CurrentStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CurrentStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DateSold.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DateSold.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (SalesPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SalesPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (IsVehicle.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(IsVehicle.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PlateNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(PlateNo,String)
            End If
            If (IsSub.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(IsSub.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ParentUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ParentUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ParentName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ParentName,String)
            End If
            If (PurchaseDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(PurchaseDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Selected.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Selected.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
