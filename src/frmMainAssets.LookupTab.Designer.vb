Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        'Assigned To
        Me.lblAssignedTo.Size = New System.Drawing.Size(341, 30)
        Me.lblAssignedTo.Text = "Assigned To"
        Me.lblAssignedTo.TextSize = New System.Drawing.Size(92, 13)
        'Classification button
        Me.LayoutControlItem10.Control = Me.btnClassification
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(372, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        'Acct button embed
        Me.LayoutControlItem11.Control = Me.btnAccount
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(372, 26)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        'Mechanic button
        Me.LayoutControlItem12.Control = Me.btnMechanic
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(372, 52)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        'Empty space
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.CustomizationFormText = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(341, 0)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(31, 78)
        Me.EmptySpaceItem11.Text = "EmptySpaceItem11"
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        'DetailTab group general
        Me.groupGeneral.CustomizationFormText = "General"
        Me.groupGeneral.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblSafetyIns, Me.lblVendor, Me.lblSpecialField, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.EmptySpaceItem7, Me.EmptySpaceItem14, Me.lblMeterReading, Me.lblMeterType, Me.lbldateService})
        Me.groupGeneral.Location = New System.Drawing.Point(485, 0)
        Me.groupGeneral.Name = "groupGeneral"
        Me.groupGeneral.Size = New System.Drawing.Size(508, 169)
        Me.groupGeneral.Text = "General"
        'Safety instuctions, vendor, special
        Me.lblSafetyIns.Control = Me.txtSafetyIns
        Me.lblSafetyIns.CustomizationFormText = "Safety Instuctions"
        Me.lblSafetyIns.Location = New System.Drawing.Point(0, 48)
        Me.lblSafetyIns.Name = "lblSafetyIns"
        Me.lblSafetyIns.Size = New System.Drawing.Size(339, 24)
        Me.lblSafetyIns.Text = "Safety Instructions"
        Me.lblSafetyIns.TextSize = New System.Drawing.Size(92, 13)
        Me.lblVendor.Control = Me.txtVendor
        Me.lblVendor.CustomizationFormText = "Vendor"
        Me.lblVendor.Location = New System.Drawing.Point(0, 72)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(339, 24)
        Me.lblVendor.Text = "Vendor"
        Me.lblVendor.TextSize = New System.Drawing.Size(92, 13)
        Me.lblSpecialField.Control = Me.cboSpecialField
        Me.lblSpecialField.CustomizationFormText = "Special Field"
        Me.lblSpecialField.Location = New System.Drawing.Point(0, 96)
        Me.lblSpecialField.Name = "lblSpecialField"
        Me.lblSpecialField.Size = New System.Drawing.Size(339, 30)
        Me.lblSpecialField.Text = "Special Field"
        Me.lblSpecialField.TextSize = New System.Drawing.Size(92, 13)
        'use meters and buttons
        Me.LayoutControlItem6.Control = Me.ckUseMeters
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(220, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(264, 24)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        Me.LayoutControlItem7.Control = Me.btnVendor
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(371, 74)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(113, 26)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        Me.LayoutControlItem8.Control = Me.btnSpecial
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(371, 100)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(113, 26)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        Me.LayoutControlItem9.Control = Me.btnSafetyInstructions
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(371, 48)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(113, 26)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        'empty space items
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(428, 24)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(56, 24)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.EmptySpaceItem14.AllowHotTrack = False
        Me.EmptySpaceItem14.CustomizationFormText = "EmptySpaceItem14"
        Me.EmptySpaceItem14.Location = New System.Drawing.Point(339, 48)
        Me.EmptySpaceItem14.Name = "EmptySpaceItem14"
        Me.EmptySpaceItem14.Size = New System.Drawing.Size(32, 78)
        Me.EmptySpaceItem14.Text = "EmptySpaceItem14"
        Me.EmptySpaceItem14.TextSize = New System.Drawing.Size(0, 0)
        'Meters
        Me.lblMeterReading.Control = Me.txtMeterReading
        Me.lblMeterReading.CustomizationFormText = "Meter Value"
        Me.lblMeterReading.Location = New System.Drawing.Point(0, 0)
        Me.lblMeterReading.Name = "lblMeterReading"
        Me.lblMeterReading.Size = New System.Drawing.Size(220, 24)
        Me.lblMeterReading.Text = "Meter Value"
        Me.lblMeterReading.TextSize = New System.Drawing.Size(92, 13)
        Me.lblMeterType.Control = Me.cboMeterType
        Me.lblMeterType.CustomizationFormText = "Meter Type"
        Me.lblMeterType.Location = New System.Drawing.Point(0, 24)
        Me.lblMeterType.Name = "lblMeterType"
        Me.lblMeterType.Size = New System.Drawing.Size(220, 24)
        Me.lblMeterType.Text = "Meter Type"
        Me.lblMeterType.TextSize = New System.Drawing.Size(92, 13)
        'service date
        Me.lbldateService.Control = Me.dateService
        Me.lbldateService.CustomizationFormText = "Service Date"
        Me.lbldateService.Location = New System.Drawing.Point(220, 24)
        Me.lbldateService.Name = "lbldateService"
        Me.lbldateService.Size = New System.Drawing.Size(208, 24)
        Me.lbldateService.Text = "Service Date"
        Me.lbldateService.TextSize = New System.Drawing.Size(92, 13)
        'DetailTab ownership/leasing group
        Me.groupOwnership.CustomizationFormText = "LayoutControlGroup8"
        Me.groupOwnership.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblLeaseCompany, Me.EmptySpaceItem6, Me.EmptySpaceItem9, Me.EmptySpaceItem10, Me.lblLeaseStart, Me.lblLeaseEnd, Me.lblOwnership, Me.LayoutControlItem21, Me.EmptySpaceItem13})
        Me.groupOwnership.Location = New System.Drawing.Point(0, 290)
        Me.groupOwnership.Name = "groupOwnership"
        Me.groupOwnership.Size = New System.Drawing.Size(485, 167)
        Me.groupOwnership.Text = "Ownership - Leasing"
        'lease company
        Me.lblLeaseCompany.Control = Me.cboLeaseCompany
        Me.lblLeaseCompany.CustomizationFormText = "Company"
        Me.lblLeaseCompany.Location = New System.Drawing.Point(0, 24)
        Me.lblLeaseCompany.Name = "lblLeaseCompany"
        Me.lblLeaseCompany.Size = New System.Drawing.Size(337, 26)
        Me.lblLeaseCompany.Text = "Company"
        Me.lblLeaseCompany.TextSize = New System.Drawing.Size(92, 13)
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(215, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(246, 24)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        'empty spaces
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(214, 50)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(30, 74)
        Me.EmptySpaceItem9.Text = "EmptySpaceItem9"
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.CustomizationFormText = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(451, 50)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(10, 74)
        Me.EmptySpaceItem10.Text = "EmptySpaceItem10"
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        'lease start n end
        Me.lblLeaseStart.Control = Me.dateLeaseStart
        Me.lblLeaseStart.CustomizationFormText = "Lease Start"
        Me.lblLeaseStart.Location = New System.Drawing.Point(0, 50)
        Me.lblLeaseStart.Name = "lblLeaseStart"
        Me.lblLeaseStart.Size = New System.Drawing.Size(214, 74)
        Me.lblLeaseStart.Text = "Lease Start"
        Me.lblLeaseStart.TextSize = New System.Drawing.Size(92, 13)
        Me.lblLeaseEnd.Control = Me.dateLeaseEnd
        Me.lblLeaseEnd.CustomizationFormText = "Lease End"
        Me.lblLeaseEnd.Location = New System.Drawing.Point(244, 50)
        Me.lblLeaseEnd.Name = "lblLeaseEnd"
        Me.lblLeaseEnd.Size = New System.Drawing.Size(207, 74)
        Me.lblLeaseEnd.Text = "Lease End"
        Me.lblLeaseEnd.TextSize = New System.Drawing.Size(92, 13)
        'ownership
        Me.lblOwnership.Control = Me.cboOwnership
        Me.lblOwnership.CustomizationFormText = "Ownership"
        Me.lblOwnership.Location = New System.Drawing.Point(0, 0)
        Me.lblOwnership.Name = "lblOwnership"
        Me.lblOwnership.Size = New System.Drawing.Size(215, 24)
        Me.lblOwnership.Text = "Ownership"
        Me.lblOwnership.TextSize = New System.Drawing.Size(92, 13)
        'Leasing Company button and empty space item
        Me.LayoutControlItem21.Control = Me.btnLeaseCompany
        Me.LayoutControlItem21.CustomizationFormText = "LayoutControlItem21"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(371, 24)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(90, 26)
        Me.LayoutControlItem21.Text = "LayoutControlItem21"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextToControlDistance = 0
        Me.LayoutControlItem21.TextVisible = False
        Me.EmptySpaceItem13.AllowHotTrack = False
        Me.EmptySpaceItem13.CustomizationFormText = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(337, 24)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(34, 26)
        Me.EmptySpaceItem13.Text = "EmptySpaceItem13"
        Me.EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        'DetailTab warranty group
        Me.groupWarranty.CustomizationFormText = "Warranty Information"
        Me.groupWarranty.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblWarrantyStart, Me.lblWarrantyEnd, Me.lblWarrantyInfo, Me.EmptySpaceItem8})
        Me.groupWarranty.Location = New System.Drawing.Point(485, 290)
        Me.groupWarranty.Name = "groupWarranty"
        Me.groupWarranty.Size = New System.Drawing.Size(508, 167)
        Me.groupWarranty.Text = "Warranty Information"
        'dates
        Me.lblWarrantyStart.Control = Me.dateWarrantyStart
        Me.lblWarrantyStart.CustomizationFormText = "Warranty Start"
        Me.lblWarrantyStart.Location = New System.Drawing.Point(0, 0)
        Me.lblWarrantyStart.Name = "lblWarrantyStart"
        Me.lblWarrantyStart.Size = New System.Drawing.Size(201, 24)
        Me.lblWarrantyStart.Text = "Warranty Start"
        Me.lblWarrantyStart.TextSize = New System.Drawing.Size(92, 13)
        Me.lblWarrantyEnd.Control = Me.dateWarrantlyEnd
        Me.lblWarrantyEnd.CustomizationFormText = "Warranty End"
        Me.lblWarrantyEnd.Location = New System.Drawing.Point(201, 0)
        Me.lblWarrantyEnd.Name = "lblWarrantyEnd"
        Me.lblWarrantyEnd.Size = New System.Drawing.Size(209, 24)
        Me.lblWarrantyEnd.Text = "Warranty End"
        Me.lblWarrantyEnd.TextSize = New System.Drawing.Size(92, 13)
        'info
        Me.lblWarrantyInfo.Control = Me.txtWarrantyInfo
        Me.lblWarrantyInfo.CustomizationFormText = "Warranty Info"
        Me.lblWarrantyInfo.Location = New System.Drawing.Point(0, 24)
        Me.lblWarrantyInfo.Name = "lblWarrantyInfo"
        Me.lblWarrantyInfo.Size = New System.Drawing.Size(484, 100)
        Me.lblWarrantyInfo.Text = "Warranty Info"
        Me.lblWarrantyInfo.TextSize = New System.Drawing.Size(92, 13)
        'empty space
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(410, 0)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(74, 24)
        Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        'GridView3 columns
        Me.colInService.FieldName = "InService"
        Me.colInService.Name = "colInService"
        Me.colInService.OptionsColumn.AllowEdit = False
        'Gv3 user fields
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        Me.colUser8.OptionsColumn.AllowEdit = False
        Me.colUser8.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        Me.colUser7.OptionsColumn.AllowEdit = False
        Me.colUser7.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        Me.colUser6.OptionsColumn.AllowEdit = False
        Me.colUser6.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        Me.colUser5.OptionsColumn.AllowEdit = False
        Me.colUser5.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.OptionsColumn.AllowEdit = False
        Me.colUser4.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.OptionsColumn.AllowEdit = False
        Me.colUser3.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.OptionsColumn.AllowEdit = False
        Me.colUser2.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser1.FieldName = "User1"
        Me.colUser1.Name = "colUser1"
        Me.colUser1.OptionsColumn.AllowEdit = False
        Me.colUser1.OptionsColumn.ShowInCustomizationForm = False
        Me.colLeaseEnd.FieldName = "LeaseEnd"
        Me.colLeaseEnd.Name = "colLeaseEnd"
        Me.colLeaseEnd.OptionsColumn.AllowEdit = False
        'DetailTab
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1013, 477)
        Me.tabDetails.Text = "Details"
        'gridview3
        Me.colLeaseID.FieldName = "LeaseID"
        Me.colLeaseID.Name = "colLeaseID"
        Me.colLeaseID.OptionsColumn.AllowEdit = False
        Me.colLeaseID.OptionsColumn.ShowInCustomizationForm = False
        Me.colAssetNo.FieldName = "AssetNo"
        Me.colAssetNo.Name = "colAssetNo"
        Me.colAssetNo.OptionsColumn.AllowEdit = False
        Me.colAssetNo.Visible = True
        Me.colAssetNo.VisibleIndex = 3
        Me.colAssetNo.Width = 83
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.OptionsColumn.AllowEdit = False
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 2
        Me.colManufacturer.Width = 79
        Me.colSerialNo.FieldName = "SerialNo"
        Me.colSerialNo.Name = "colSerialNo"
        Me.colSerialNo.OptionsColumn.AllowEdit = False
        Me.colSerialNo.Visible = True
        Me.colSerialNo.VisibleIndex = 5
        Me.colSerialNo.Width = 79
        Me.colAssignedTo.FieldName = "AssignedTo"
        Me.colAssignedTo.Name = "colAssignedTo"
        Me.colAssignedTo.OptionsColumn.AllowEdit = False
        Me.colAssignedTo.Visible = True
        Me.colAssignedTo.VisibleIndex = 6
        Me.colAssignedTo.Width = 79
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        Me.colEmployID.OptionsColumn.ShowInCustomizationForm = False
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 7
        Me.colLocation.Width = 79
        Me.colSafetyInsID.FieldName = "SafetyInsID"
        Me.colSafetyInsID.Name = "colSafetyInsID"
        Me.colSafetyInsID.OptionsColumn.AllowEdit = False
        Me.colSafetyInsID.OptionsColumn.ShowInCustomizationForm = False
        Me.colBuilding.FieldName = "Building"
        Me.colBuilding.Name = "colBuilding"
        Me.colBuilding.OptionsColumn.AllowEdit = False
        Me.colRoom.FieldName = "Room"
        Me.colRoom.Name = "colRoom"
        Me.colRoom.OptionsColumn.AllowEdit = False
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 8
        Me.colClassification.Width = 79
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 9
        Me.colAccount.Width = 79
        Me.colModelNo.FieldName = "ModelNo"
        Me.colModelNo.Name = "colModelNo"
        Me.colModelNo.OptionsColumn.AllowEdit = False
        Me.colModelNo.Visible = True
        Me.colModelNo.VisibleIndex = 4
        Me.colModelNo.Width = 79
        Me.colVendorName.FieldName = "VendorName"
        Me.colVendorName.Name = "colVendorName"
        Me.colVendorName.OptionsColumn.AllowEdit = False
        'ckFilterRow
        Me.ckFilterRow.Location = New System.Drawing.Point(279, 5)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 2
        'SplitContainerControl1
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnBarcode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.txtBarcodeFind)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gridLookup)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1013, 477)
        Me.SplitContainerControl1.SplitterPosition = 26
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        'ckShowGrouping
        Me.ckShowGrouping.Location = New System.Drawing.Point(442, 5)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 3
        'btnBarcode
        Me.btnBarcode.ImageIndex = 12
        Me.btnBarcode.ImageList = Me.smallImages
        Me.btnBarcode.Location = New System.Drawing.Point(20, 5)
        Me.btnBarcode.Name = "btnBarcode"
        Me.btnBarcode.Size = New System.Drawing.Size(69, 20)
        Me.btnBarcode.TabIndex = 1
        Me.btnBarcode.Text = "Lookup"
        'txtBarcodeFind
        Me.txtBarcodeFind.Location = New System.Drawing.Point(95, 5)
        Me.txtBarcodeFind.MenuManager = Me.RibbonControl1
        Me.txtBarcodeFind.Name = "txtBarcodeFind"
        Me.txtBarcodeFind.Size = New System.Drawing.Size(142, 20)
        Me.txtBarcodeFind.TabIndex = 0
        'gridLookup
        Me.gridLookup.DataSource = Me.bsAssets
        Me.gridLookup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridLookup.Location = New System.Drawing.Point(0, 0)
        Me.gridLookup.MainView = Me.GridView3
        Me.gridLookup.MenuManager = Me.RibbonControl1
        Me.gridLookup.Name = "gridLookup"
        Me.gridLookup.Padding = New System.Windows.Forms.Padding(10)
        Me.gridLookup.Size = New System.Drawing.Size(1013, 445)
        Me.gridLookup.TabIndex = 1
        Me.gridLookup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        'GridView3
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEquipID, Me.colDescription, Me.colReference, Me.colManufacturer, Me.colModelNo, Me.colSerialNo, Me.colAssignedTo, Me.colEmployID, Me.colLocation, Me.colSafetyInsID, Me.colBuilding, Me.colRoom, Me.colClassification, Me.colAccount, Me.colAssetNo, Me.colVendorName, Me.colVendorID, Me.colMeterValue, Me.colMeterType, Me.colSpecial, Me.colCost, Me.colAppDate, Me.colAppraisedValue, Me.colServiceDate, Me.colPicture, Me.colNotes, Me.colWarrantyInfo, Me.colWarrantyStart, Me.colWarrantyEnd, Me.colLicYear, Me.colLicenseNo, Me.colLicRenewal, Me.colLicState, Me.colVehicleNotes, Me.colOwnership, Me.colBarcode, Me.colBarcodeText, Me.colPropertyID, Me.colPropertyName, Me.colLeaseCompany, Me.colLeaseID, Me.colLeaseStart, Me.colLeaseEnd, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colInService})
        Me.GridView3.CustomizationFormBounds = New System.Drawing.Rectangle(1224, 579, 216, 187)
        Me.GridView3.GridControl = Me.gridLookup
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowAutoFilterRow = True
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSpecial, DevExpress.Data.ColumnSortOrder.Ascending)})
        'colEquipID
        Me.colEquipID.FieldName = "EquipID"
        Me.colEquipID.Name = "colEquipID"
        Me.colEquipID.OptionsColumn.AllowEdit = False
        Me.colEquipID.OptionsColumn.ShowInCustomizationForm = False
        'colDescription
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        Me.colDescription.Width = 154
        'colReference
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        Me.colReference.Width = 79
        'colVendorID
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        Me.colVendorID.OptionsColumn.AllowEdit = False
        Me.colVendorID.OptionsColumn.ShowInCustomizationForm = False
        'colMeterValue
        Me.colMeterValue.FieldName = "MeterValue"
        Me.colMeterValue.Name = "colMeterValue"
        Me.colMeterValue.OptionsColumn.AllowEdit = False
        'colMeterType
        Me.colMeterType.FieldName = "MeterType"
        Me.colMeterType.Name = "colMeterType"
        Me.colMeterType.OptionsColumn.AllowEdit = False
        'colSpecial
        Me.colSpecial.FieldName = "Special"
        Me.colSpecial.Name = "colSpecial"
        Me.colSpecial.OptionsColumn.AllowEdit = False
        Me.colSpecial.Width = 91
        'colCost
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.AllowEdit = False
        'colAppDate
        Me.colAppDate.FieldName = "AppDate"
        Me.colAppDate.Name = "colAppDate"
        Me.colAppDate.OptionsColumn.AllowEdit = False
        'colAppraisedValue
        Me.colAppraisedValue.FieldName = "AppraisedValue"
        Me.colAppraisedValue.Name = "colAppraisedValue"
        Me.colAppraisedValue.OptionsColumn.AllowEdit = False
        'colServiceDate
        Me.colServiceDate.FieldName = "ServiceDate"
        Me.colServiceDate.Name = "colServiceDate"
        Me.colServiceDate.OptionsColumn.AllowEdit = False
        'colPicture
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        'colNotes
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        'colWarrantyInfo
        Me.colWarrantyInfo.FieldName = "WarrantyInfo"
        Me.colWarrantyInfo.Name = "colWarrantyInfo"
        Me.colWarrantyInfo.OptionsColumn.AllowEdit = False
        'colWarrantyStart
        Me.colWarrantyStart.FieldName = "WarrantyStart"
        Me.colWarrantyStart.Name = "colWarrantyStart"
        Me.colWarrantyStart.OptionsColumn.AllowEdit = False
        'colWarrantyEnd
        Me.colWarrantyEnd.FieldName = "WarrantyEnd"
        Me.colWarrantyEnd.Name = "colWarrantyEnd"
        Me.colWarrantyEnd.OptionsColumn.AllowEdit = False
        'colLicYear
        Me.colLicYear.FieldName = "LicYear"
        Me.colLicYear.Name = "colLicYear"
        Me.colLicYear.OptionsColumn.AllowEdit = False
        'colLicenseNo
        Me.colLicenseNo.FieldName = "LicenseNo"
        Me.colLicenseNo.Name = "colLicenseNo"
        Me.colLicenseNo.OptionsColumn.AllowEdit = False
        'colLicRenewal
        Me.colLicRenewal.FieldName = "LicRenewal"
        Me.colLicRenewal.Name = "colLicRenewal"
        Me.colLicRenewal.OptionsColumn.AllowEdit = False
        'colLicState
        Me.colLicState.FieldName = "LicState"
        Me.colLicState.Name = "colLicState"
        Me.colLicState.OptionsColumn.AllowEdit = False
        'colVehicleNotes
        Me.colVehicleNotes.FieldName = "VehicleNotes"
        Me.colVehicleNotes.Name = "colVehicleNotes"
        Me.colVehicleNotes.OptionsColumn.AllowEdit = False
        'colOwnership
        Me.colOwnership.FieldName = "Ownership"
        Me.colOwnership.Name = "colOwnership"
        Me.colOwnership.OptionsColumn.AllowEdit = False
        'colBarcode
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.Name = "colBarcode"
        Me.colBarcode.OptionsColumn.AllowEdit = False
        Me.colBarcode.OptionsColumn.ShowInCustomizationForm = False
        'colBarcodeText
        Me.colBarcodeText.FieldName = "BarcodeText"
        Me.colBarcodeText.Name = "colBarcodeText"
        Me.colBarcodeText.OptionsColumn.AllowEdit = False
        'colPropertyID
        Me.colPropertyID.FieldName = "PropertyID"
        Me.colPropertyID.Name = "colPropertyID"
        Me.colPropertyID.OptionsColumn.AllowEdit = False
        Me.colPropertyID.OptionsColumn.ShowInCustomizationForm = False
        'colPropertyName
        Me.colPropertyName.FieldName = "PropertyName"
        Me.colPropertyName.Name = "colPropertyName"
        Me.colPropertyName.OptionsColumn.AllowEdit = False
        'colLeaseCompany
        Me.colLeaseCompany.FieldName = "LeaseCompany"
        Me.colLeaseCompany.Name = "colLeaseCompany"
        Me.colLeaseCompany.OptionsColumn.AllowEdit = False
        'tabLookup
        Me.tabLookup.Controls.Add(Me.SplitContainerControl1)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(1013, 477)
        Me.tabLookup.Text = "Lookup"
        'LayoutControlItem61
        Me.LayoutControlItem61.Control = Me.cboMethod
        Me.LayoutControlItem61.CustomizationFormText = "LayoutControlItem61"
        Me.LayoutControlItem61.Location = New System.Drawing.Point(437, 96)
        Me.LayoutControlItem61.Name = "LayoutControlItem61"
        Me.LayoutControlItem61.Size = New System.Drawing.Size(112, 24)
        Me.LayoutControlItem61.Text = "LayoutControlItem61"
        Me.LayoutControlItem61.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem61.TextToControlDistance = 0
        Me.LayoutControlItem61.TextVisible = False
        'cboMethod
        Me.cboMethod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsAssets, "AppraisalType", True))
        Me.cboMethod.Location = New System.Drawing.Point(869, 379)
        Me.cboMethod.MenuManager = Me.RibbonControl1
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMethod.Properties.Items.AddRange(New Object() {"Straight-Line", "Double-Declining"})
        Me.cboMethod.Properties.ReadOnly = True
        Me.cboMethod.Size = New System.Drawing.Size(108, 20)
        Me.cboMethod.StyleController = Me.LayoutControl3
        Me.cboMethod.TabIndex = 83
        'LayoutControl3
        Me.LayoutControl3.Controls.Add(Me.ckIsSubAssembly)
        Me.LayoutControl3.Controls.Add(Me.btnOpenParentAsset)
        Me.LayoutControl3.Controls.Add(Me.btnSelParentAsset)
        Me.LayoutControl3.Controls.Add(Me.txtParentAsset)
        Me.LayoutControl3.Controls.Add(Me.cboMethod)
        Me.LayoutControl3.Controls.Add(Me.LabelControl3)
        Me.LayoutControl3.Controls.Add(Me.LabelControl2)
        Me.LayoutControl3.Controls.Add(Me.LabelControl1)
        Me.LayoutControl3.Controls.Add(Me.btnPurchaseVendor)
        Me.LayoutControl3.Controls.Add(Me.txtPurchasePONo)
        Me.LayoutControl3.Controls.Add(Me.txtPurchaseVendor)
        Me.LayoutControl3.Controls.Add(Me.calcPurchaseCost)
        Me.LayoutControl3.Controls.Add(Me.datePurchase)
        Me.LayoutControl3.Controls.Add(Me.cboPurchaseType)
        Me.LayoutControl3.Controls.Add(Me.txtVehiclePlate)
        Me.LayoutControl3.Controls.Add(Me.calcSalesPrice)
        Me.LayoutControl3.Controls.Add(Me.dateDisposed)
        Me.LayoutControl3.Controls.Add(Me.cboCurrentStatus)
        Me.LayoutControl3.Controls.Add(Me.dataSpecial)
        Me.LayoutControl3.Controls.Add(Me.gridSpecial)
        Me.LayoutControl3.Controls.Add(Me.btnOpenLinkedAsset)
        Me.LayoutControl3.Controls.Add(Me.dataLinked)
        Me.LayoutControl3.Controls.Add(Me.gridLinked)
        Me.LayoutControl3.Controls.Add(Me.picBarcode)
        Me.LayoutControl3.Controls.Add(Me.btnAppraisal)
        Me.LayoutControl3.Controls.Add(Me.picPicture)
        Me.LayoutControl3.Controls.Add(Me.btnClearProperty)
        Me.LayoutControl3.Controls.Add(Me.btnOpenPicture)
        Me.LayoutControl3.Controls.Add(Me.btnSetPicture)
        Me.LayoutControl3.Controls.Add(Me.btnSelectProperty)
        Me.LayoutControl3.Controls.Add(Me.btnExportPicture)
        Me.LayoutControl3.Controls.Add(Me.txtPropertyPhone)
        Me.LayoutControl3.Controls.Add(Me.txtPropertyContactTitle)
        Me.LayoutControl3.Controls.Add(Me.txtPropertyContact)
        Me.LayoutControl3.Controls.Add(Me.txtPropertyState)
    End Sub


End Class
