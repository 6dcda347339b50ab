''' <summary>
''' The main database's tables as the asset screens hold them. Column types follow the database:
''' g Guid, s String, i Int32, h Int16, f Double, d DateTime, b Boolean, m Decimal, x Byte().
''' Every column but the key allows DBNull.
''' </summary>
Partial Public Class EvvaRixDataSet
    Inherits DataSet

    ''' <summary>
    ''' Each table's own constructor defines its columns and key, so a new data set carries the full
    ''' schema before any Fill; the typed properties below find the tables by these names.
    ''' </summary>
    Public Sub New()
        DataSetName = "EvvaRixDataSet"
        Tables.AddRange(New DataTable() {New EquipmentDataTable, New Asset_PartsDataTable, New FuelUsageDataTable,
            New TripLogDataTable, New EquipLogDataTable, New AssembliesDataTable, New AttachmentsDataTable,
            New Rec_LinksDataTable, New SpecialDataTable})
    End Sub

    Public ReadOnly Property Equipment As EquipmentDataTable
        Get
            ' Tables(name) returns a DataTable, narrowed here to the typed class; this holds
            ' because the constructor added an EquipmentDataTable under this name, and the other
            ' properties work the same way.
            Return Tables("Equipment")
        End Get
    End Property
    Public ReadOnly Property EquipLog As EquipLogDataTable
        Get
            Return Tables("EquipLog")
        End Get
    End Property
    Public ReadOnly Property Assemblies As AssembliesDataTable
        Get
            Return Tables("Assemblies")
        End Get
    End Property
    Public ReadOnly Property Attachments As AttachmentsDataTable
        Get
            Return Tables("Attachments")
        End Get
    End Property
    Public ReadOnly Property Rec_Links As Rec_LinksDataTable
        Get
            Return Tables("Rec_Links")
        End Get
    End Property
    Public ReadOnly Property Special As SpecialDataTable
        Get
            Return Tables("Special")
        End Get
    End Property

    ''' <summary>Adds the columns given as "Name:type" (type s when left out); the first is the key.</summary>
    Friend Shared Sub DefineColumns(ByVal table As DataTable, ByVal columns As String)
        ' A letter absent from this map makes the lookup below throw KeyNotFoundException, so
        ' every code used in a column list must appear here.
        Dim types As New Dictionary(Of String, Type) From {{"g", GetType(Guid)}, {"s", GetType(String)},
            {"i", GetType(Int32)}, {"h", GetType(Int16)}, {"f", GetType(Double)}, {"d", GetType(DateTime)},
            {"b", GetType(Boolean)}, {"m", GetType(Decimal)}, {"x", GetType(Byte())}}
        ' Splitting on spaces with empty entries removed lets the concatenated lists carry doubled
        ' or trailing spaces without making empty columns.
        For Each spec As String In columns.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            ' Appending ":s" supplies the default type: "Notes" becomes "Notes:s" and splits to
            ' Notes and s, while "EquipID:g" becomes "EquipID:g:s", whose third part is ignored.
            Dim parts() As String = (spec & ":s").Split(":"c)
            ' A repeated column name makes Columns.Add throw DuplicateNameException.
            table.Columns.Add(parts(0), types(parts(1)))
        Next
        ' The key column becomes unique and non-null, so adding a row without a value there, or
        ' with one already present, throws; an empty column list would leave no column 0 and throw
        ' here.
        table.PrimaryKey = New DataColumn() {table.Columns(0)}
    End Sub

    ''' <summary>
    ''' Money columns differ in type: Cost and AppraisedValue are Double while SalvageValue and
    ''' LifeTime are Decimal, so code mixing them converts, as the appraisal handler does with CDbl.
    ''' </summary>
    Public Class EquipmentDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Equipment")
            DefineColumns(Me, "EquipID:g Description Reference Manufacturer ModelNo SerialNo AssignedTo EmployID:g " &
                "Location SafetyInsID:g Building Room Classification Account AssetNo VendorName VendorID:g MeterValue:i " &
                "MeterType:h Special Cost:f AppDate:d AppraisedValue:f ServiceDate:d Picture:x Notes WarrantyInfo " &
                "WarrantyStart:d WarrantyEnd:d LicYear LicenseNo LicRenewal:d LicState VehicleNotes Ownership:h Barcode:x " &
                "BarcodeText PropertyID:g PropertyName LeaseCompany LeaseID:g LeaseStart:d LeaseEnd:d InService:b " &
                "UseMeter:b GrpTitle PurchaseType:h PurchaseCost:m BuyVendor BuyVendorUID:g PONumber AppraisalType:h " &
                "SalvageValue:m LifeTime:m CurrentStatus:h DateSold:d SalesPrice:m IsVehicle:b PlateNo IsSub:b " &
                "ParentUID:g ParentName PurchaseDate:d Selected:b")
        End Sub
    End Class

    Public Class Asset_PartsDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Asset_Parts")
            DefineColumns(Me, "SubID:g AssetID:g PartID:g QtyNeed:i")
        End Sub
    End Class

    Public Class FuelUsageDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("FuelUsage")
            DefineColumns(Me, "UniqueID:g AssetUID:g Date:d UnitsPurchased:f Cost:f Meter:f")
        End Sub
    End Class

    Public Class TripLogDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("TripLog")
            DefineColumns(Me, "UniqueID:g AssetUID:g TripStart:d TripEnd:d OdometerStart:f OdometerEnd:f TotalMile:f " &
                "Designation Purpose Project EmployeeUID:g Notes Billable:b")
        End Sub
    End Class

    Public Class EquipLogDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("EquipLog")
            ' The form filters this table by EquipID against the current asset, and LogID is the
            ' value the history editor hands back to find the entry again.
            DefineColumns(Me, "LogID:g EquipID:g Entry Details Date:d LogType ParentID:g")
        End Sub
    End Class

    Public Class AssembliesDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Assemblies")
            ' Field1 to Field10 hold names for the ten values Value1 to Value10; the form writes
            ' each pair by the same number.
            DefineColumns(Me, "AssemblyID:g AssetID:g Reference Description Manufacturer SerialNo ModelNo Notes InService:b " &
                "GroupTitle Field1 Field2 Field3 Field4 Field5 Field6 Field7 Field8 Field9 Field10 " &
                "Value1 Value2 Value3 Value4 Value5 Value6 Value7 Value8 Value9 Value10 Specs")
        End Sub
    End Class

    Public Class AttachmentsDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Attachments")
            DefineColumns(Me, "AttachID:g ParentID:g Module:h Link AttType:h Description")
        End Sub
    End Class

    Public Class Rec_LinksDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Rec_Links")
            ' ParentID holds the asset the link is listed under and ChildID the asset it points
            ' to; the form follows ChildID to move to the linked asset.
            DefineColumns(Me, "LinkID:g ParentID:g ChildID:g Description")
        End Sub
    End Class

    Public Class SpecialDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Special")
            DefineColumns(Me, "UniqueID:g ParentUID:g ModuleNo:h Type:h GroupName Title1 Title2 Title3 Title4 Title5 " &
                "Title6 Title7 Title8 Title9 Title10 Field1 Field2 Field3 Field4 Field5 Field6 Field7 Field8 Field9 Field10")
        End Sub
    End Class
End Class
