Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: Do not put details, inluding comments, in here as they will be lost the next time you use the desinger.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainAssets))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupUserFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAssetLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLinkedAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpParentAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layTabAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupVehicle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVehicleYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVehicleLicense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVehicleState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVehicleRenewal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVehicleNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPlateNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAssetPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAssetPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpAppraisal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAppraisal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOriginalValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAppraisalDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAppraisalValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSalvageValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLifeTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchaseType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchaseDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchaseCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchaseVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchasePONo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyContactTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBarcodeText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDisposition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCurrentStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateDisposed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSalesPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupSubSpecs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSubSpecs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubSpecs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAssemblies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtChildReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridAssemblies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildModelNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildSerialNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupSubInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSub10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAssembliesLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridSubs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupChildIdenticication, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildModelNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildManufacturer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildSerialNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHistory.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.dateHistory.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateHistory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEquipLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoHistoryDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupHistoryLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLogGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupHistoryDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHistoryDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOptions.SuspendLayout()
        Me.tabSubs.SuspendLayout()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.ngFilters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colLeaseStart
        '
        Me.colLeaseStart.FieldName = "LeaseStart"
        Me.colLeaseStart.Name = "colLeaseStart"
        Me.colLeaseStart.OptionsColumn.AllowEdit = False
        '
        'lblSerialNo
        '
        Me.lblSerialNo.Control = Me.txtSerialNo
        Me.lblSerialNo.CustomizationFormText = "Serial No"
        Me.lblSerialNo.Location = New System.Drawing.Point(0, 98)
        Me.lblSerialNo.Name = "lblSerialNo"
        Me.lblSerialNo.Size = New System.Drawing.Size(237, 28)
        Me.lblSerialNo.Text = "Serial No"
        Me.lblSerialNo.TextSize = New System.Drawing.Size(92, 13)
        '
        'txtSerialNo
        '
        Me.txtSerialNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "SerialNo", True))
        Me.txtSerialNo.Location = New System.Drawing.Point(119, 141)
        Me.txtSerialNo.MenuManager = Me.RibbonControl1
        Me.txtSerialNo.Name = "txtSerialNo"
        Me.txtSerialNo.Size = New System.Drawing.Size(138, 20)
        Me.txtSerialNo.StyleController = Me.LayoutControl1
        Me.txtSerialNo.TabIndex = 8
        '
        'bsAssets
        '
        Me.bsAssets.DataMember = "Equipment"
        Me.bsAssets.DataSource = Me.EvvaRixDataSet
        '
        'EvvaRixDataSet
        '
        Me.EvvaRixDataSet.DataSetName = "EvvaRixDataSet"
        Me.EvvaRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl1.ApplicationButtonText = "File"
        Me.RibbonControl1.ApplicationCaption = "Equipment and Assets"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBPostChanges, Me.rbDBCancelChanges, Me.rbClipPaste, Me.rbClipCut, Me.rbClipCopy, Me.rbMeterCollection, Me.rbMetersEditor, Me.lblCurrentRecord, Me.lblRecordxOFx, Me.rbSpecialLists, Me.rbBillofMaterials, Me.rbAssetWO, Me.bnNotes, Me.rmBillofMaterials, Me.rbMaterials_SubAssemblies, Me.rmAssetNotes, Me.rbAssemblyNotes, Me.rbCopyAsset, Me.rbPasteAsset, Me.rmPrintOptions, Me.rbPrint, Me.rbQuickPrint, Me.rbPrintPreview, Me.rmAssemblyPrintOptions, Me.rbAssPrint, Me.rbAssQuickPrint, Me.rbAssPreview, Me.rbFilterWizard, Me.rbReportWizard, Me.rbDefaultSort, Me.rbRptWorkOrders, Me.rbRptAssetMaterials, Me.rbRptAssemblyMaterials, Me.rbReportMaterials, Me.rbRptPrintHistory, Me.rbRptPredictive, Me.rbDocuments, Me.rbPrintProperty, Me.rbPrintBarcode, Me.rbFilterMeters, Me.rbOpenProperties, Me.rbExitModule, Me.rbAddRecord, Me.rbSaveChanges, Me.rmSettings, Me.rbCurrentFields, Me.rbFilterSelected, Me.rbFind, Me.rbFuelUsage, Me.rbTripLog, Me.rbDefaultSafety, Me.rbVendorAssignment, Me.rbPropertyAssignment, Me.rmRptFuelUsages, Me.rbRptFuelCurrent, Me.rbRptFuelAll, Me.rbRptTrips, Me.rmGridOptions, Me.rbSaveGrid, Me.rbPrintGrid, Me.rbResetGrid, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp, Me.rbRefreshData})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 74
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.pageFilters, Me.pageAsset, Me.rpageReports})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ribarSearch})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.Size = New System.Drawing.Size(1259, 145)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAddNew, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDelete)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBPostChanges, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmAssemblyPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmSettings, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbOpenProperties, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmGridOptions, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbExitModule, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Asset Print Options"
        Me.rmPrintOptions.Description = "Provides various print options "
        Me.rmPrintOptions.Id = 26
        Me.rmPrintOptions.LargeImageIndex = 2
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrint
        '
        Me.rbPrint.Caption = "Print Record"
        Me.rbPrint.Description = "Select a printer, number of copies, and other options prior to printing"
        Me.rbPrint.Id = 27
        Me.rbPrint.LargeImageIndex = 2
        Me.rbPrint.Name = "rbPrint"
        Me.rbPrint.ShortcutKeyDisplayString = "Ctrl+P"
        '
        'rbQuickPrint
        '
        Me.rbQuickPrint.Caption = "Quick Print"
        Me.rbQuickPrint.Description = "Sends a copy of the document to the default printer"
        Me.rbQuickPrint.Id = 28
        Me.rbQuickPrint.LargeImageIndex = 4
        Me.rbQuickPrint.Name = "rbQuickPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows the prviewing of a document prior to printing"
        Me.rbPrintPreview.Id = 29
        Me.rbPrintPreview.LargeImageIndex = 3
        Me.rbPrintPreview.Name = "rbPrintPreview"
        Me.rbPrintPreview.ShortcutKeyDisplayString = "Ctrl+F2"
        '
        'rmAssemblyPrintOptions
        '
        Me.rmAssemblyPrintOptions.Caption = "Sub Assembly Print Options"
        Me.rmAssemblyPrintOptions.Description = "Provides various print options "
        Me.rmAssemblyPrintOptions.Id = 30
        Me.rmAssemblyPrintOptions.LargeImageIndex = 2
        Me.rmAssemblyPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssPreview)})
        Me.rmAssemblyPrintOptions.Name = "rmAssemblyPrintOptions"
        '
        'rbAssPrint
        '
        Me.rbAssPrint.Caption = "Print Record"
        Me.rbAssPrint.Description = "Select a printer, number of copies, and other options prior to printing"
        Me.rbAssPrint.Id = 31
        Me.rbAssPrint.LargeImageIndex = 2
        Me.rbAssPrint.Name = "rbAssPrint"
        '
        'rbAssQuickPrint
        '
        Me.rbAssQuickPrint.Caption = "Quick Print"
        Me.rbAssQuickPrint.Description = "Sends a copy of the document to the default printer"
        Me.rbAssQuickPrint.Id = 32
        Me.rbAssQuickPrint.LargeImageIndex = 4
        Me.rbAssQuickPrint.Name = "rbAssQuickPrint"
        '
        'rbAssPreview
        '
        Me.rbAssPreview.Caption = "Print Preview"
        Me.rbAssPreview.Description = "Allows the prviewing of a document prior to printing"
        Me.rbAssPreview.Id = 33
        Me.rbAssPreview.LargeImageIndex = 3
        Me.rbAssPreview.Name = "rbAssPreview"
        '
        'rmSettings
        '
        Me.rmSettings.Caption = "Manage Special Fields"
        Me.rmSettings.Description = "Manage User Defined Fields"
        Me.rmSettings.Id = 51
        Me.rmSettings.LargeImageIndex = 7
        Me.rmSettings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbCurrentFields), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialLists)})
        Me.rmSettings.Name = "rmSettings"
        '
        'rbCurrentFields
        '
        Me.rbCurrentFields.Caption = "Manage Selected Fields"
        Me.rbCurrentFields.Description = "Manage the selected Special Fields Titles"
        Me.rbCurrentFields.Id = 52
        Me.rbCurrentFields.LargeImageIndex = 27
        Me.rbCurrentFields.Name = "rbCurrentFields"
        '
        'rbSpecialLists
        '
        Me.rbSpecialLists.Caption = "Manage Special Lists"
        Me.rbSpecialLists.Description = "Manage Special Fields List"
        Me.rbSpecialLists.Id = 16
        Me.rbSpecialLists.LargeImageIndex = 26
        Me.rbSpecialLists.Name = "rbSpecialLists"
        '
        'rbOpenProperties
        '
        Me.rbOpenProperties.Caption = "Properties Database"
        Me.rbOpenProperties.Description = "Opens the Properties database"
        Me.rbOpenProperties.Id = 47
        Me.rbOpenProperties.LargeImageIndex = 21
        Me.rbOpenProperties.Name = "rbOpenProperties"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or print the grid"
        Me.rmGridOptions.Id = 66
        Me.rmGridOptions.LargeImageIndex = 38
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbResetGrid)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbPrintGrid
        '
        Me.rbPrintGrid.Caption = "Print Lookup Grid"
        Me.rbPrintGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPrintGrid.Description = "Provides a print preview of the current lookup grid"
        Me.rbPrintGrid.Id = 68
        Me.rbPrintGrid.LargeImageIndex = 39
        Me.rbPrintGrid.Name = "rbPrintGrid"
        '
        'rbSaveGrid
        '
        Me.rbSaveGrid.Caption = "Save Grid Layout"
        Me.rbSaveGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSaveGrid.Description = "Saves the current grid layout to be reopened on next load"
        Me.rbSaveGrid.Id = 67
        Me.rbSaveGrid.LargeImageIndex = 40
        Me.rbSaveGrid.Name = "rbSaveGrid"
        '
        'rbResetGrid
        '
        Me.rbResetGrid.Caption = "Reset Grid Layout"
        Me.rbResetGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbResetGrid.Description = "Resets the lookup grid to default settings"
        Me.rbResetGrid.Id = 69
        Me.rbResetGrid.LargeImageIndex = 41
        Me.rbResetGrid.Name = "rbResetGrid"
        '
        'rbExitModule
        '
        Me.rbExitModule.Caption = "Exit Module"
        Me.rbExitModule.Description = "Closes the Assets Module"
        Me.rbExitModule.Id = 48
        Me.rbExitModule.LargeImageIndex = 0
        Me.rbExitModule.Name = "rbExitModule"
        ToolTipTitleItem31.Text = "Exit Module"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Close and exits the module."
        SuperToolTip11.Items.Add(ToolTipTitleItem31)
        SuperToolTip11.Items.Add(ToolTipItem31)
        Me.rbExitModule.SuperTip = SuperToolTip11
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "cancel16_h.png")
        Me.smallImages.Images.SetKeyName(1, "delete16_h.png")
        Me.smallImages.Images.SetKeyName(2, "first16_h.png")
        Me.smallImages.Images.SetKeyName(3, "insert16_h.png")
        Me.smallImages.Images.SetKeyName(4, "last16_h.png")
        Me.smallImages.Images.SetKeyName(5, "next16_h.png")
        Me.smallImages.Images.SetKeyName(6, "post16_h.png")
        Me.smallImages.Images.SetKeyName(7, "previous16_h.png")
        Me.smallImages.Images.SetKeyName(8, "Copy16.png")
        Me.smallImages.Images.SetKeyName(9, "Cut16.png")
        Me.smallImages.Images.SetKeyName(10, "brilliant_transportation_wheel_16.png")
        Me.smallImages.Images.SetKeyName(11, "beta_accounting_truck_16.png")
        Me.smallImages.Images.SetKeyName(12, "Barcode scanning16h.png")
        Me.smallImages.Images.SetKeyName(13, "Preview_16x16h.png")
        Me.smallImages.Images.SetKeyName(14, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(15, "_Help16h.png")
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 1
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        ToolTipTitleItem1.Text = "Move First"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Moves to the first record"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rbDBMoveFirst.SuperTip = SuperToolTip1
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 2
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        ToolTipTitleItem2.Text = "Move Previous"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Moves to the previous record"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.rbDBMovePrevious.SuperTip = SuperToolTip2
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 3
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Moves to the next record"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.rbDBMoveNext.SuperTip = SuperToolTip3
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 4
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        ToolTipTitleItem4.Text = "Move Last"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Moves to the last record"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.rbDBMoveLast.SuperTip = SuperToolTip4
        '
        'rbDBAddNew
        '
        Me.rbDBAddNew.Caption = "Add New"
        Me.rbDBAddNew.Id = 5
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        ToolTipTitleItem5.Text = "Add New"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Creates a new record"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.rbDBAddNew.SuperTip = SuperToolTip5
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 6
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        ToolTipTitleItem6.Text = "Delete Record"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Deletes the current record"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.rbDBDelete.SuperTip = SuperToolTip6
        '
        'rbDBPostChanges
        '
        Me.rbDBPostChanges.Caption = "Save Changes"
        Me.rbDBPostChanges.Id = 7
        Me.rbDBPostChanges.ImageIndex = 6
        Me.rbDBPostChanges.Name = "rbDBPostChanges"
        ToolTipTitleItem7.Text = "Post Changes"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Saves recent changes to the database"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.rbDBPostChanges.SuperTip = SuperToolTip7
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 8
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        ToolTipTitleItem8.Text = "Cancel Changes"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Cancels any recent changes"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.rbDBCancelChanges.SuperTip = SuperToolTip8
        '
        'rbClipPaste
        '
        Me.rbClipPaste.Caption = "Paste"
        Me.rbClipPaste.Id = 9
        Me.rbClipPaste.LargeImageIndex = 1
        Me.rbClipPaste.Name = "rbClipPaste"
        '
        'rbClipCut
        '
        Me.rbClipCut.Caption = "Cut"
        Me.rbClipCut.Id = 10
        Me.rbClipCut.ImageIndex = 9
        Me.rbClipCut.Name = "rbClipCut"
        '
        'rbClipCopy
        '
        Me.rbClipCopy.Caption = "Copy"
        Me.rbClipCopy.Id = 11
        Me.rbClipCopy.ImageIndex = 8
        Me.rbClipCopy.Name = "rbClipCopy"
        '
        'rbMeterCollection
        '
        Me.rbMeterCollection.Caption = "Collection Sheet"
        Me.rbMeterCollection.Id = 12
        Me.rbMeterCollection.LargeImageIndex = 5
        Me.rbMeterCollection.Name = "rbMeterCollection"
        ToolTipTitleItem9.Text = "Collection Sheet"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Prints a meter collection sheet"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.rbMeterCollection.SuperTip = SuperToolTip9
        '
        'rbMetersEditor
        '
        Me.rbMetersEditor.Caption = "Enter Meters"
        Me.rbMetersEditor.Id = 13
        Me.rbMetersEditor.LargeImageIndex = 6
        Me.rbMetersEditor.Name = "rbMetersEditor"
        ToolTipTitleItem10.Text = "Enter Meters"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Allows entering multiple meters"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.rbMetersEditor.SuperTip = SuperToolTip10
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.Caption = "No Current Record"
        Me.lblCurrentRecord.Id = 14
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No Records"
        Me.lblRecordxOFx.Id = 15
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbBillofMaterials
        '
        Me.rbBillofMaterials.Caption = "Primary Asset Materials List"
        Me.rbBillofMaterials.Id = 17
        Me.rbBillofMaterials.ImageIndex = 11
        Me.rbBillofMaterials.LargeImageIndex = 8
        Me.rbBillofMaterials.Name = "rbBillofMaterials"
        '
        'rbAssetWO
        '
        Me.rbAssetWO.Caption = "Assigned Work Orders"
        Me.rbAssetWO.Id = 18
        Me.rbAssetWO.LargeImageIndex = 9
        Me.rbAssetWO.Name = "rbAssetWO"
        ToolTipTitleItem11.Text = "Assigned Work Orders"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "View work orders assigned to the current work order"
        SuperToolTip12.Items.Add(ToolTipTitleItem11)
        SuperToolTip12.Items.Add(ToolTipItem11)
        Me.rbAssetWO.SuperTip = SuperToolTip12
        '
        'bnNotes
        '
        Me.bnNotes.Caption = "Primary Asset's Notes"
        Me.bnNotes.Id = 19
        Me.bnNotes.ImageIndex = 11
        Me.bnNotes.LargeImageIndex = 10
        Me.bnNotes.Name = "bnNotes"
        '
        'rmBillofMaterials
        '
        Me.rmBillofMaterials.Caption = "Bill of Materials"
        Me.rmBillofMaterials.Id = 20
        Me.rmBillofMaterials.LargeImageIndex = 8
        Me.rmBillofMaterials.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbBillofMaterials), New DevExpress.XtraBars.LinkPersistInfo(Me.rbMaterials_SubAssemblies)})
        Me.rmBillofMaterials.Name = "rmBillofMaterials"
        ToolTipTitleItem12.Text = "Bill of Materials"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Edit-View parts used by the current asset"
        SuperToolTip13.Items.Add(ToolTipTitleItem12)
        SuperToolTip13.Items.Add(ToolTipItem12)
        Me.rmBillofMaterials.SuperTip = SuperToolTip13
        '
        'rbMaterials_SubAssemblies
        '
        Me.rbMaterials_SubAssemblies.Caption = "Sub-Assembly Materials List"
        Me.rbMaterials_SubAssemblies.Id = 21
        Me.rbMaterials_SubAssemblies.ImageIndex = 10
        Me.rbMaterials_SubAssemblies.Name = "rbMaterials_SubAssemblies"
        '
        'rmAssetNotes
        '
        Me.rmAssetNotes.Caption = "Asset's Notes"
        Me.rmAssetNotes.Id = 22
        Me.rmAssetNotes.LargeImageIndex = 11
        Me.rmAssetNotes.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bnNotes), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssemblyNotes)})
        Me.rmAssetNotes.Name = "rmAssetNotes"
        ToolTipTitleItem13.Text = "Asset's Notes"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "View-Edit notes for the current asset"
        SuperToolTip14.Items.Add(ToolTipTitleItem13)
        SuperToolTip14.Items.Add(ToolTipItem13)
        Me.rmAssetNotes.SuperTip = SuperToolTip14
        '
        'rbAssemblyNotes
        '
        Me.rbAssemblyNotes.Caption = "Sub-Assembly Notes"
        Me.rbAssemblyNotes.Id = 23
        Me.rbAssemblyNotes.ImageIndex = 10
        Me.rbAssemblyNotes.Name = "rbAssemblyNotes"
        '
        'rbCopyAsset
        '
        Me.rbCopyAsset.Caption = "Copy Asset Record"
        Me.rbCopyAsset.Id = 24
        Me.rbCopyAsset.LargeImageIndex = 12
        Me.rbCopyAsset.Name = "rbCopyAsset"
        ToolTipTitleItem14.Text = "Copy Asset Record"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Makes a memory copy of the current asset"
        SuperToolTip15.Items.Add(ToolTipTitleItem14)
        SuperToolTip15.Items.Add(ToolTipItem14)
        Me.rbCopyAsset.SuperTip = SuperToolTip15
        '
        'rbPasteAsset
        '
        Me.rbPasteAsset.Caption = "Paste Record"
        Me.rbPasteAsset.Enabled = False
        Me.rbPasteAsset.Id = 25
        Me.rbPasteAsset.LargeImageIndex = 13
        Me.rbPasteAsset.Name = "rbPasteAsset"
        ToolTipTitleItem15.Text = "Paste Record"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Pastes a copied asset record in to the current record"
        SuperToolTip16.Items.Add(ToolTipTitleItem15)
        SuperToolTip16.Items.Add(ToolTipItem15)
        Me.rbPasteAsset.SuperTip = SuperToolTip16
        '
        'rbFilterWizard
        '
        Me.rbFilterWizard.Caption = "Filter Wizard"
        Me.rbFilterWizard.Id = 34
        Me.rbFilterWizard.LargeImageIndex = 15
        Me.rbFilterWizard.Name = "rbFilterWizard"
        ToolTipTitleItem16.Text = "Filter Wizard"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Opens the custom filter wizard"
        SuperToolTip17.Items.Add(ToolTipTitleItem16)
        SuperToolTip17.Items.Add(ToolTipItem16)
        Me.rbFilterWizard.SuperTip = SuperToolTip17
        '
        'rbReportWizard
        '
        Me.rbReportWizard.Caption = "Report Wizard"
        Me.rbReportWizard.Id = 35
        Me.rbReportWizard.LargeImageIndex = 14
        Me.rbReportWizard.Name = "rbReportWizard"
        ToolTipTitleItem17.Text = "Report Wizard"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Create a report on custom criteria"
        SuperToolTip18.Items.Add(ToolTipTitleItem17)
        SuperToolTip18.Items.Add(ToolTipItem17)
        Me.rbReportWizard.SuperTip = SuperToolTip18
        '
        'rbDefaultSort
        '
        Me.rbDefaultSort.Caption = "Default Filter"
        Me.rbDefaultSort.Id = 36
        Me.rbDefaultSort.LargeImageIndex = 16
        Me.rbDefaultSort.Name = "rbDefaultSort"
        ToolTipTitleItem18.Text = "Default Filter"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Filters the records using default settings"
        SuperToolTip19.Items.Add(ToolTipTitleItem18)
        SuperToolTip19.Items.Add(ToolTipItem18)
        Me.rbDefaultSort.SuperTip = SuperToolTip19
        '
        'rbRptWorkOrders
        '
        Me.rbRptWorkOrders.Caption = "Assigned Work Orders"
        Me.rbRptWorkOrders.Id = 37
        Me.rbRptWorkOrders.LargeImageIndex = 9
        Me.rbRptWorkOrders.Name = "rbRptWorkOrders"
        ToolTipTitleItem19.Text = "Assigned Work Orders"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Report based on current asset's assigned work ordes"
        SuperToolTip20.Items.Add(ToolTipTitleItem19)
        SuperToolTip20.Items.Add(ToolTipItem19)
        Me.rbRptWorkOrders.SuperTip = SuperToolTip20
        '
        'rbRptAssetMaterials
        '
        Me.rbRptAssetMaterials.Caption = "Primary Asset Bill of Materials"
        Me.rbRptAssetMaterials.Id = 38
        Me.rbRptAssetMaterials.ImageIndex = 11
        Me.rbRptAssetMaterials.Name = "rbRptAssetMaterials"
        '
        'rbRptAssemblyMaterials
        '
        Me.rbRptAssemblyMaterials.Caption = "Sub-Assembly Bill of Materials"
        Me.rbRptAssemblyMaterials.Id = 39
        Me.rbRptAssemblyMaterials.ImageIndex = 10
        Me.rbRptAssemblyMaterials.Name = "rbRptAssemblyMaterials"
        '
        'rbReportMaterials
        '
        Me.rbReportMaterials.Caption = "Bill of Materials"
        Me.rbReportMaterials.Id = 40
        Me.rbReportMaterials.LargeImageIndex = 8
        Me.rbReportMaterials.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptAssetMaterials), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptAssemblyMaterials)})
        Me.rbReportMaterials.Name = "rbReportMaterials"
        ToolTipTitleItem20.Text = "Bill of Materials"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Parts used by current asset"
        SuperToolTip21.Items.Add(ToolTipTitleItem20)
        SuperToolTip21.Items.Add(ToolTipItem20)
        Me.rbReportMaterials.SuperTip = SuperToolTip21
        '
        'rbRptPrintHistory
        '
        Me.rbRptPrintHistory.Caption = "History Log"
        Me.rbRptPrintHistory.Id = 41
        Me.rbRptPrintHistory.LargeImageIndex = 17
        Me.rbRptPrintHistory.Name = "rbRptPrintHistory"
        ToolTipTitleItem21.Text = "History"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Print a date range of log entries"
        SuperToolTip22.Items.Add(ToolTipTitleItem21)
        SuperToolTip22.Items.Add(ToolTipItem21)
        Me.rbRptPrintHistory.SuperTip = SuperToolTip22
        '
        'rbRptPredictive
        '
        Me.rbRptPredictive.Caption = "Predictive Maintenance"
        Me.rbRptPredictive.Id = 42
        Me.rbRptPredictive.LargeImageIndex = 19
        Me.rbRptPredictive.Name = "rbRptPredictive"

    End Sub

End Class
