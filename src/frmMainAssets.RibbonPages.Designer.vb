Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainAssets))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'rbRptPredictive
        '
        ToolTipTitleItem1.Text = "Predictive Maintenance"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Tries to predict part failure based on past replacementes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rbRptPredictive.SuperTip = SuperToolTip1
        '
        'rbDocuments
        '
        Me.rbDocuments.Caption = "Documents Database"
        Me.rbDocuments.Id = 43
        Me.rbDocuments.LargeImageIndex = 20
        Me.rbDocuments.Name = "rbDocuments"
        '
        'rbPrintProperty
        '
        Me.rbPrintProperty.Caption = "Property Info"
        Me.rbPrintProperty.Id = 44
        Me.rbPrintProperty.LargeImageIndex = 21
        Me.rbPrintProperty.Name = "rbPrintProperty"
        ToolTipTitleItem2.Text = "Property Information"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Prints information about the property the asset is assigned."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.rbPrintProperty.SuperTip = SuperToolTip2
        '
        'rbPrintBarcode
        '
        Me.rbPrintBarcode.Caption = "Print Barcode"
        Me.rbPrintBarcode.Id = 45
        Me.rbPrintBarcode.LargeImageIndex = 22
        Me.rbPrintBarcode.Name = "rbPrintBarcode"
        ToolTipTitleItem3.Text = "Print Bar Code"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Prints bar code labels"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.rbPrintBarcode.SuperTip = SuperToolTip3
        '
        'rbFilterMeters
        '
        Me.rbFilterMeters.Caption = "Use Meters"
        Me.rbFilterMeters.Id = 46
        Me.rbFilterMeters.LargeImageIndex = 23
        Me.rbFilterMeters.Name = "rbFilterMeters"
        ToolTipTitleItem4.Text = "Uses Meter"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Displays only those assets that use meters"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.rbFilterMeters.SuperTip = SuperToolTip4
        '
        'rbAddRecord
        '
        Me.rbAddRecord.Caption = "Add New"
        Me.rbAddRecord.Id = 49
        Me.rbAddRecord.LargeImageIndex = 24
        Me.rbAddRecord.Name = "rbAddRecord"
        ToolTipTitleItem5.Text = "Add New"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Creates a new blank record"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.rbAddRecord.SuperTip = SuperToolTip5
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 50
        Me.rbSaveChanges.LargeImageIndex = 25
        Me.rbSaveChanges.Name = "rbSaveChanges"
        ToolTipTitleItem6.Text = "Save Changes"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Post recent changes to the database"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.rbSaveChanges.SuperTip = SuperToolTip6
        '
        'rbFilterSelected
        '
        Me.rbFilterSelected.Caption = "Selected Records"
        Me.rbFilterSelected.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFilterSelected.Id = 53
        Me.rbFilterSelected.LargeImageIndex = 28
        Me.rbFilterSelected.Name = "rbFilterSelected"
        ToolTipTitleItem7.Text = "Selected Records"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Shows all assets that have the 'Selected' option checked."
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.rbFilterSelected.SuperTip = SuperToolTip7
        '
        'rbFind
        '
        Me.rbFind.Caption = "Search"
        Me.rbFind.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFind.Id = 54
        Me.rbFind.LargeImageIndex = 29
        Me.rbFind.Name = "rbFind"
        ToolTipTitleItem8.Text = "Search"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Invokes the search/find routine on the Lookup Grid."
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.rbFind.SuperTip = SuperToolTip8
        '
        'rbFuelUsage
        '
        Me.rbFuelUsage.Caption = "Fuel Usage Log"
        Me.rbFuelUsage.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFuelUsage.Id = 56
        Me.rbFuelUsage.LargeImageIndex = 32
        Me.rbFuelUsage.Name = "rbFuelUsage"
        ToolTipTitleItem9.Text = "Fuel Usage Log "
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "– Allows you to track the fuel usage as it applies to the current asset."
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.rbFuelUsage.SuperTip = SuperToolTip9
        '
        'rbTripLog
        '
        Me.rbTripLog.Caption = "Trip Log"
        Me.rbTripLog.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbTripLog.Id = 57
        Me.rbTripLog.LargeImageIndex = 31
        Me.rbTripLog.Name = "rbTripLog"
        ToolTipTitleItem10.Text = "Trip Log"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = " – Allows you to track a vehicle usage of trips taken."
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.rbTripLog.SuperTip = SuperToolTip10
        '
        'rbDefaultSafety
        '
        Me.rbDefaultSafety.Caption = "Default Safety Instructions"
        Me.rbDefaultSafety.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbDefaultSafety.Id = 58
        Me.rbDefaultSafety.LargeImageIndex = 30
        Me.rbDefaultSafety.Name = "rbDefaultSafety"
        ToolTipTitleItem11.Text = "Default Safety Instructions"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = " - Allows you to assign the default safety instructions to use in the creation of n" & _
    "ew work orders."
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.rbDefaultSafety.SuperTip = SuperToolTip11
        '
        'rbVendorAssignment
        '
        Me.rbVendorAssignment.Caption = "Vendor Assignment"
        Me.rbVendorAssignment.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbVendorAssignment.Id = 59
        Me.rbVendorAssignment.LargeImageIndex = 33
        Me.rbVendorAssignment.Name = "rbVendorAssignment"
        ToolTipTitleItem12.Text = "Vendor Assignment"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = " – Allow you to assign a vendor to this asset."
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.rbVendorAssignment.SuperTip = SuperToolTip12
        '
        'rbPropertyAssignment
        '
        Me.rbPropertyAssignment.Caption = "Property Assignment"
        Me.rbPropertyAssignment.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPropertyAssignment.Id = 60
        Me.rbPropertyAssignment.LargeImageIndex = 21
        Me.rbPropertyAssignment.Name = "rbPropertyAssignment"
        ToolTipTitleItem13.Text = "Property Assignment "
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "– Allows you to assign the current asset to a specific property."
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.rbPropertyAssignment.SuperTip = SuperToolTip13
        '
        'rmRptFuelUsages
        '
        Me.rmRptFuelUsages.Caption = "Fuel Usage"
        Me.rmRptFuelUsages.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmRptFuelUsages.Id = 61
        Me.rmRptFuelUsages.LargeImageIndex = 32
        Me.rmRptFuelUsages.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptFuelCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptFuelAll)})
        Me.rmRptFuelUsages.Name = "rmRptFuelUsages"
        ToolTipTitleItem14.Text = "Fuel Usage "
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "– Reports on Fuel Usage for a given date range."
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.rmRptFuelUsages.SuperTip = SuperToolTip14
        '
        'rbRptFuelCurrent
        '
        Me.rbRptFuelCurrent.Caption = "Current Asset"
        Me.rbRptFuelCurrent.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRptFuelCurrent.Id = 63
        Me.rbRptFuelCurrent.Name = "rbRptFuelCurrent"
        '
        'rbRptFuelAll
        '
        Me.rbRptFuelAll.Caption = "All Assets"
        Me.rbRptFuelAll.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRptFuelAll.Id = 64
        Me.rbRptFuelAll.Name = "rbRptFuelAll"
        '
        'rbRptTrips
        '
        Me.rbRptTrips.Caption = "Trips Report"
        Me.rbRptTrips.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRptTrips.Id = 65
        Me.rbRptTrips.LargeImageIndex = 31
        Me.rbRptTrips.Name = "rbRptTrips"
        ToolTipTitleItem15.Text = "Trip Reports "
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Invokes a wizard in the creation of vehicle trip reports."
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        Me.rbRptTrips.SuperTip = SuperToolTip15
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 70
        Me.rmHelp.ImageIndex = 14
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 71
        Me.rbHelp.ImageIndex = 14
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 72
        Me.rbBrowseHelp.ImageIndex = 15
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'rbRefreshData
        '
        Me.rbRefreshData.Caption = "Refresh Data"
        Me.rbRefreshData.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRefreshData.Id = 73
        Me.rbRefreshData.LargeImageIndex = 42
        Me.rbRefreshData.Name = "rbRefreshData"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Close 32h.png")
        Me.largeImages.Images.SetKeyName(1, "Paste32h.png")
        Me.largeImages.Images.SetKeyName(2, "Print32h.png")
        Me.largeImages.Images.SetKeyName(3, "PrintPreview_32h.png")
        Me.largeImages.Images.SetKeyName(4, "QuickPrint32h.png")
        Me.largeImages.Images.SetKeyName(5, "Collections2_Meters_32h.png")
        Me.largeImages.Images.SetKeyName(6, "Meters2_Edit_32h.png")
        Me.largeImages.Images.SetKeyName(7, "Special_Fields_Props_32h.png")
        Me.largeImages.Images.SetKeyName(8, "Bill_of_Materials_32h.png")
        Me.largeImages.Images.SetKeyName(9, "Asset_Work_32h.png")
        Me.largeImages.Images.SetKeyName(10, "notepad32h.png")
        Me.largeImages.Images.SetKeyName(11, "Notes_32h.png")
        Me.largeImages.Images.SetKeyName(12, "EquipCopy32h.png")
        Me.largeImages.Images.SetKeyName(13, "PasteEquip32h.png")
        Me.largeImages.Images.SetKeyName(14, "Report_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(15, "FilterWizard_32h.png")
        Me.largeImages.Images.SetKeyName(16, "SortAndFilter32h.png")
        Me.largeImages.Images.SetKeyName(17, "History Log32h.png")
        Me.largeImages.Images.SetKeyName(18, "sigma_accounting_history_32.png")
        Me.largeImages.Images.SetKeyName(19, "sophistique_predictive_32h.png")
        Me.largeImages.Images.SetKeyName(20, "Document folder32h.png")
        Me.largeImages.Images.SetKeyName(21, "vista_accounting_company_32h.png")
        Me.largeImages.Images.SetKeyName(22, "Barcode32h.png")
        Me.largeImages.Images.SetKeyName(23, "Counter_32h.png")
        Me.largeImages.Images.SetKeyName(24, "Asset_Add_32h.png")
        Me.largeImages.Images.SetKeyName(25, "Asset_Save_32h.png")
        Me.largeImages.Images.SetKeyName(26, "Special_List_32h.png")
        Me.largeImages.Images.SetKeyName(27, "Special_Selectedh.png")
        Me.largeImages.Images.SetKeyName(28, "checkbox32h.png")
        Me.largeImages.Images.SetKeyName(29, "Find32.png")
        Me.largeImages.Images.SetKeyName(30, "First aid32h.png")
        Me.largeImages.Images.SetKeyName(31, "Road32h.png")
        Me.largeImages.Images.SetKeyName(32, "Fuel32h.png")
        Me.largeImages.Images.SetKeyName(33, "Engineer32h.png")
        Me.largeImages.Images.SetKeyName(34, "History_Log_32h.png")
        Me.largeImages.Images.SetKeyName(35, "flash_32h.png")
        Me.largeImages.Images.SetKeyName(36, "funnel32h.png")
        Me.largeImages.Images.SetKeyName(37, "vista_construction_rigid_dump_truck_32h.png")
        Me.largeImages.Images.SetKeyName(38, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(39, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(40, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(41, "table-undo32h.png")
        Me.largeImages.Images.SetKeyName(42, "Refresh 32h.png")
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgMeters, Me.rgAsset, Me.rgDocs, Me.rgDuplicate, Me.rgSearch, Me.rgExit})
        Me.pageHome.Name = "pageHome"
        Me.pageHome.Text = "Home"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddRecord)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgMeters
        '
        Me.rgMeters.ItemLinks.Add(Me.rbMeterCollection)
        Me.rgMeters.ItemLinks.Add(Me.rbMetersEditor)
        Me.rgMeters.Name = "rgMeters"
        Me.rgMeters.ShowCaptionButton = False
        Me.rgMeters.Text = "Meters"
        '
        'rgAsset
        '
        Me.rgAsset.ItemLinks.Add(Me.rmBillofMaterials)
        Me.rgAsset.ItemLinks.Add(Me.rmAssetNotes)
        Me.rgAsset.ItemLinks.Add(Me.rbAssetWO)
        Me.rgAsset.Name = "rgAsset"
        Me.rgAsset.ShowCaptionButton = False
        Me.rgAsset.Text = "Asset"
        '
        'rgDocs
        '
        Me.rgDocs.ItemLinks.Add(Me.rbDocuments)
        Me.rgDocs.Name = "rgDocs"
        Me.rgDocs.ShowCaptionButton = False
        Me.rgDocs.Text = "Documents"
        '
        'rgDuplicate
        '
        Me.rgDuplicate.ItemLinks.Add(Me.rbCopyAsset)
        Me.rgDuplicate.ItemLinks.Add(Me.rbPasteAsset)
        Me.rgDuplicate.Name = "rgDuplicate"
        Me.rgDuplicate.ShowCaptionButton = False
        Me.rgDuplicate.Text = "Duplicate"
        '
        'rgSearch
        '
        Me.rgSearch.ItemLinks.Add(Me.rbFind)
        Me.rgSearch.Name = "rgSearch"
        Me.rgSearch.ShowCaptionButton = False
        Me.rgSearch.Text = "Find"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbExitModule)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'pageFilters
        '
        Me.pageFilters.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgFilters, Me.rgRefresh})
        Me.pageFilters.Name = "pageFilters"
        Me.pageFilters.Text = "Filters"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbDefaultSort)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterWizard)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterMeters)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterSelected)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filters"
        '
        'rgRefresh
        '
        Me.rgRefresh.ItemLinks.Add(Me.rbRefreshData)
        Me.rgRefresh.Name = "rgRefresh"
        Me.rgRefresh.ShowCaptionButton = False
        Me.rgRefresh.Text = "Data"
        '
        'pageAsset
        '
        Me.pageAsset.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgVehicle, Me.rgAssignments})
        Me.pageAsset.Name = "pageAsset"
        Me.pageAsset.Text = "Asset"
        '
        'rgVehicle
        '
        Me.rgVehicle.ItemLinks.Add(Me.rbFuelUsage)
        Me.rgVehicle.ItemLinks.Add(Me.rbTripLog)
        Me.rgVehicle.Name = "rgVehicle"
        Me.rgVehicle.ShowCaptionButton = False
        Me.rgVehicle.Text = "Vehicle"
        '
        'rgAssignments
        '
        Me.rgAssignments.ItemLinks.Add(Me.rbDefaultSafety)
        Me.rgAssignments.ItemLinks.Add(Me.rbVendorAssignment)
        Me.rgAssignments.ItemLinks.Add(Me.rbPropertyAssignment)
        Me.rgAssignments.Name = "rgAssignments"
        Me.rgAssignments.ShowCaptionButton = False
        Me.rgAssignments.Text = "Assignments"
        '
        'rpageReports
        '
        Me.rpageReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgMainReport, Me.rgAssetReports, Me.rgPredictive, Me.rgLabels, Me.rgRptVehicles})
        Me.rpageReports.Name = "rpageReports"
        Me.rpageReports.Text = "Reports"
        '
        'rgMainReport
        '
        Me.rgMainReport.ItemLinks.Add(Me.rbReportWizard)
        Me.rgMainReport.Name = "rgMainReport"
        Me.rgMainReport.ShowCaptionButton = False
        Me.rgMainReport.Text = "Main List"
        '
        'rgAssetReports
        '
        Me.rgAssetReports.ItemLinks.Add(Me.rbRptWorkOrders)
        Me.rgAssetReports.ItemLinks.Add(Me.rbReportMaterials)
        Me.rgAssetReports.ItemLinks.Add(Me.rbRptPrintHistory)
        Me.rgAssetReports.ItemLinks.Add(Me.rbPrintProperty)
        Me.rgAssetReports.Name = "rgAssetReports"
        Me.rgAssetReports.ShowCaptionButton = False
        Me.rgAssetReports.Text = "Asset"
        '
        'rgPredictive
        '
        Me.rgPredictive.ItemLinks.Add(Me.rbRptPredictive)
        Me.rgPredictive.Name = "rgPredictive"
        Me.rgPredictive.ShowCaptionButton = False
        Me.rgPredictive.Text = "Work Sheet"
        '
        'rgLabels
        '
        Me.rgLabels.ItemLinks.Add(Me.rbPrintBarcode)
        Me.rgLabels.Name = "rgLabels"
        Me.rgLabels.ShowCaptionButton = False
        Me.rgLabels.Text = "Labels"
        '
        'rgRptVehicles
        '
        Me.rgRptVehicles.ItemLinks.Add(Me.rmRptFuelUsages)
        Me.rgRptVehicles.ItemLinks.Add(Me.rbRptTrips)
        Me.rgRptVehicles.Name = "rgRptVehicles"
        Me.rgRptVehicles.ShowCaptionButton = False
        Me.rgRptVehicles.Text = "Vehicles"
        '
        'ribarSearch
        '
        Me.ribarSearch.AutoHeight = False
        Me.ribarSearch.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.ribarSearch.Name = "ribarSearch"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.HideWhenMerging = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord, True)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 650)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1259, 32)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.cboOwnership)
        Me.LayoutControl1.Controls.Add(Me.dateLeaseEnd)
        Me.LayoutControl1.Controls.Add(Me.dateLeaseStart)
        Me.LayoutControl1.Controls.Add(Me.ckSelected)
        Me.LayoutControl1.Controls.Add(Me.dateService)
        Me.LayoutControl1.Controls.Add(Me.cboMeterType)
        Me.LayoutControl1.Controls.Add(Me.txtMeterReading)
        Me.LayoutControl1.Controls.Add(Me.btnLeaseCompany)
        Me.LayoutControl1.Controls.Add(Me.txtWarrantyInfo)
        Me.LayoutControl1.Controls.Add(Me.btnRoom)
        Me.LayoutControl1.Controls.Add(Me.btnLocation)
        Me.LayoutControl1.Controls.Add(Me.btnMechanic)
        Me.LayoutControl1.Controls.Add(Me.btnAccount)
        Me.LayoutControl1.Controls.Add(Me.btnClassification)
        Me.LayoutControl1.Controls.Add(Me.btnBuilding)
        Me.LayoutControl1.Controls.Add(Me.btnSafetyInstructions)
        Me.LayoutControl1.Controls.Add(Me.btnSpecial)
        Me.LayoutControl1.Controls.Add(Me.btnVendor)
        Me.LayoutControl1.Controls.Add(Me.ckUseMeters)
        Me.LayoutControl1.Controls.Add(Me.txtAssetNo)
        Me.LayoutControl1.Controls.Add(Me.ckInService)
        Me.LayoutControl1.Controls.Add(Me.btnManufacturer)
        Me.LayoutControl1.Controls.Add(Me.btnCheckReference)
        Me.LayoutControl1.Controls.Add(Me.btnAutoReference)
        Me.LayoutControl1.Controls.Add(Me.txtSerialNo)
        Me.LayoutControl1.Controls.Add(Me.txtModelNo)
        Me.LayoutControl1.Controls.Add(Me.txtDescription)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.cboManufacturer)
        Me.LayoutControl1.Controls.Add(Me.cboClassification)
        Me.LayoutControl1.Controls.Add(Me.cboAccount)
        Me.LayoutControl1.Controls.Add(Me.txtAssignedTo)
        Me.LayoutControl1.Controls.Add(Me.cboLeaseCompany)
        Me.LayoutControl1.Controls.Add(Me.cboSpecialField)
        Me.LayoutControl1.Controls.Add(Me.cboLocation)
        Me.LayoutControl1.Controls.Add(Me.cboBuilding)
        Me.LayoutControl1.Controls.Add(Me.cboRoom)
        Me.LayoutControl1.Controls.Add(Me.dateWarrantyStart)
        Me.LayoutControl1.Controls.Add(Me.dateWarrantlyEnd)
        Me.LayoutControl1.Controls.Add(Me.txtVendor)
        Me.LayoutControl1.Controls.Add(Me.txtSafetyIns)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'cboOwnership
        '
        Me.cboOwnership.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsAssets, "Ownership", True))
        Me.cboOwnership.Location = New System.Drawing.Point(119, 333)
        Me.cboOwnership.MenuManager = Me.RibbonControl1
        Me.cboOwnership.Name = "cboOwnership"
        Me.cboOwnership.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOwnership.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboOwnership.Size = New System.Drawing.Size(116, 20)
        Me.cboOwnership.StyleController = Me.LayoutControl1
        Me.cboOwnership.TabIndex = 59
        '
        'dateLeaseEnd
        '
        Me.dateLeaseEnd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "LeaseEnd", True))
        Me.dateLeaseEnd.EditValue = Nothing
        Me.dateLeaseEnd.Location = New System.Drawing.Point(363, 383)
        Me.dateLeaseEnd.MenuManager = Me.RibbonControl1
        Me.dateLeaseEnd.Name = "dateLeaseEnd"
        Me.dateLeaseEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeaseEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeaseEnd.Size = New System.Drawing.Size(108, 20)
        Me.dateLeaseEnd.StyleController = Me.LayoutControl1
        Me.dateLeaseEnd.TabIndex = 58
        '
        'dateLeaseStart
        '
        Me.dateLeaseStart.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "LeaseStart", True))
        Me.dateLeaseStart.EditValue = Nothing
        Me.dateLeaseStart.Location = New System.Drawing.Point(119, 383)
        Me.dateLeaseStart.MenuManager = Me.RibbonControl1
        Me.dateLeaseStart.Name = "dateLeaseStart"
        Me.dateLeaseStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeaseStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeaseStart.Size = New System.Drawing.Size(115, 20)
        Me.dateLeaseStart.StyleController = Me.LayoutControl1
        Me.dateLeaseStart.TabIndex = 57
        '
        'ckSelected
        '
        Me.ckSelected.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "Selected", True))
        Me.ckSelected.Location = New System.Drawing.Point(377, 141)
        Me.ckSelected.MenuManager = Me.RibbonControl1
        Me.ckSelected.Name = "ckSelected"
        Me.ckSelected.Properties.Caption = "Selected"
        Me.ckSelected.Size = New System.Drawing.Size(104, 15)
        Me.ckSelected.StyleController = Me.LayoutControl1
        Me.ckSelected.TabIndex = 56
        '
        'dateService
        '
        Me.dateService.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "ServiceDate", True))
        Me.dateService.EditValue = Nothing
        Me.dateService.Location = New System.Drawing.Point(824, 67)
        Me.dateService.MenuManager = Me.RibbonControl1
        Me.dateService.Name = "dateService"
        Me.dateService.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateService.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateService.Size = New System.Drawing.Size(109, 20)
        Me.dateService.StyleController = Me.LayoutControl1
        Me.dateService.TabIndex = 55
        '
        'cboMeterType
        '
        Me.cboMeterType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsAssets, "MeterType", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.cboMeterType.Location = New System.Drawing.Point(604, 67)
        Me.cboMeterType.MenuManager = Me.RibbonControl1
        Me.cboMeterType.Name = "cboMeterType"
        Me.cboMeterType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMeterType.Properties.Items.AddRange(New Object() {"None", "Meter", "Kilometers", "Odometer", "Miles", "Hours", "Cycles"})
        Me.cboMeterType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboMeterType.Size = New System.Drawing.Size(121, 20)
        Me.cboMeterType.StyleController = Me.LayoutControl1
        Me.cboMeterType.TabIndex = 54
        '
        'txtMeterReading
        '
        Me.txtMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "MeterValue", True))
        Me.txtMeterReading.Location = New System.Drawing.Point(604, 43)
        Me.txtMeterReading.MenuManager = Me.RibbonControl1
        Me.txtMeterReading.Name = "txtMeterReading"
        Me.txtMeterReading.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtMeterReading.Size = New System.Drawing.Size(121, 20)
        Me.txtMeterReading.StyleController = Me.LayoutControl1
        Me.txtMeterReading.TabIndex = 53
        '
        'btnLeaseCompany
        '
        Me.btnLeaseCompany.Location = New System.Drawing.Point(395, 357)
        Me.btnLeaseCompany.Name = "btnLeaseCompany"
        Me.btnLeaseCompany.Size = New System.Drawing.Size(86, 22)
        Me.btnLeaseCompany.StyleController = Me.LayoutControl1
        ToolTipTitleItem16.Text = "Select Company"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Select a lease company from a list"
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        Me.btnLeaseCompany.SuperTip = SuperToolTip16
        Me.btnLeaseCompany.TabIndex = 50
        Me.btnLeaseCompany.Text = "Manage"
        '
        'txtWarrantyInfo
        '
        Me.txtWarrantyInfo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "WarrantyInfo", True))
        Me.txtWarrantyInfo.Location = New System.Drawing.Point(604, 357)
        Me.txtWarrantyInfo.MenuManager = Me.RibbonControl1
        Me.txtWarrantyInfo.Name = "txtWarrantyInfo"
        Me.txtWarrantyInfo.Size = New System.Drawing.Size(385, 96)
        Me.txtWarrantyInfo.StyleController = Me.LayoutControl1
        Me.txtWarrantyInfo.TabIndex = 48
        Me.txtWarrantyInfo.UseOptimizedRendering = True
        '
        'btnRoom
        '
        Me.btnRoom.Location = New System.Drawing.Point(879, 264)
        Me.btnRoom.Name = "btnRoom"
        Me.btnRoom.Size = New System.Drawing.Size(110, 22)
        Me.btnRoom.StyleController = Me.LayoutControl1
        ToolTipTitleItem17.Text = "Select Room"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Select a room from a list"
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        Me.btnRoom.SuperTip = SuperToolTip17
        Me.btnRoom.TabIndex = 44
        Me.btnRoom.Text = "Manage"
        '
        'btnLocation
        '
        Me.btnLocation.Location = New System.Drawing.Point(879, 212)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(110, 22)
        Me.btnLocation.StyleController = Me.LayoutControl1
        ToolTipTitleItem18.Text = "Select Location"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Select a location from a list"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.btnLocation.SuperTip = SuperToolTip18
        Me.btnLocation.TabIndex = 42
        Me.btnLocation.Text = "Manage"
        '
        'btnMechanic
        '
        Me.btnMechanic.Location = New System.Drawing.Point(396, 264)
        Me.btnMechanic.Name = "btnMechanic"
        Me.btnMechanic.Size = New System.Drawing.Size(85, 22)
        Me.btnMechanic.StyleController = Me.LayoutControl1
        ToolTipTitleItem19.Text = "Select Assigned To"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Select an assignment from the database"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.btnMechanic.SuperTip = SuperToolTip19
        Me.btnMechanic.TabIndex = 41
        Me.btnMechanic.Text = "Lookup"
        '
        'btnAccount
        '
        Me.btnAccount.Location = New System.Drawing.Point(396, 238)
        Me.btnAccount.Name = "btnAccount"
        Me.btnAccount.Size = New System.Drawing.Size(85, 22)
        Me.btnAccount.StyleController = Me.LayoutControl1
        ToolTipTitleItem20.Text = "Select Account"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Select an account from a list"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.btnAccount.SuperTip = SuperToolTip20
        Me.btnAccount.TabIndex = 40
        Me.btnAccount.Text = "Manage"
        '
        'btnClassification
        '
        Me.btnClassification.Location = New System.Drawing.Point(396, 212)
        Me.btnClassification.Name = "btnClassification"
        Me.btnClassification.Size = New System.Drawing.Size(85, 22)
        Me.btnClassification.StyleController = Me.LayoutControl1
        ToolTipTitleItem21.Text = "Select Classification"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Select a classification from a list"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.btnClassification.SuperTip = SuperToolTip21
        Me.btnClassification.TabIndex = 39
        Me.btnClassification.Text = "Manage"
        '
        'btnBuilding
        '
        Me.btnBuilding.Location = New System.Drawing.Point(879, 238)
        Me.btnBuilding.Name = "btnBuilding"
        Me.btnBuilding.Size = New System.Drawing.Size(110, 22)
        Me.btnBuilding.StyleController = Me.LayoutControl1
        ToolTipTitleItem22.Text = "Select Buiding"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Select a building from a list"
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        Me.btnBuilding.SuperTip = SuperToolTip22
        Me.btnBuilding.TabIndex = 43
        Me.btnBuilding.Text = "Manage"
        '
        'btnSafetyInstructions
        '
        Me.btnSafetyInstructions.Location = New System.Drawing.Point(880, 91)
        Me.btnSafetyInstructions.Name = "btnSafetyInstructions"
        Me.btnSafetyInstructions.Size = New System.Drawing.Size(109, 22)
        Me.btnSafetyInstructions.StyleController = Me.LayoutControl1
        ToolTipTitleItem23.Text = "Select Safety Instructions"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Select default safety instructions for the selected asset"
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.btnSafetyInstructions.SuperTip = SuperToolTip23
        Me.btnSafetyInstructions.TabIndex = 37
        Me.btnSafetyInstructions.Text = "Lookup"
        '
        'btnSpecial
        '
        Me.btnSpecial.Location = New System.Drawing.Point(880, 143)
        Me.btnSpecial.Name = "btnSpecial"
        Me.btnSpecial.Size = New System.Drawing.Size(109, 22)
        Me.btnSpecial.StyleController = Me.LayoutControl1
    End Sub

End Class
