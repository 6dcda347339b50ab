Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'ToolTipTitleItem49
        '
        ToolTipTitleItem49.Text = "Select Special"
        '
        'ToolTipItem49
        '
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Select a special field from a list"
        '
        'SuperToolTip25
        '
        SuperToolTip25.Items.Add(ToolTipTitleItem49)
        SuperToolTip25.Items.Add(ToolTipItem49)
        Me.btnSpecial.SuperTip = SuperToolTip25
        Me.btnSpecial.TabIndex = 36
        Me.btnSpecial.Text = "Manage"
        '
        'btnVendor
        '
        Me.btnVendor.Location = New System.Drawing.Point(880, 117)
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(109, 22)
        Me.btnVendor.StyleController = Me.LayoutControl1
        '
        'ToolTipTitleItem50
        '
        ToolTipTitleItem50.Text = "Select Vendor"
        '
        'ToolTipItem50
        '
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Select a vendor from the database"
        '
        'SuperToolTip26
        '
        SuperToolTip26.Items.Add(ToolTipTitleItem50)
        SuperToolTip26.Items.Add(ToolTipItem50)
        Me.btnVendor.SuperTip = SuperToolTip26
        Me.btnVendor.TabIndex = 35
        Me.btnVendor.Text = "Lookup"
        '
        'ckUseMeters
        '
        Me.ckUseMeters.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "UseMeter", True))
        Me.ckUseMeters.Location = New System.Drawing.Point(729, 43)
        Me.ckUseMeters.MenuManager = Me.RibbonControl1
        Me.ckUseMeters.Name = "ckUseMeters"
        Me.ckUseMeters.Properties.Caption = "Use Meters"
        Me.ckUseMeters.Size = New System.Drawing.Size(260, 15)
        Me.ckUseMeters.StyleController = Me.LayoutControl1
        Me.ckUseMeters.TabIndex = 34
        '
        'txtAssetNo
        '
        Me.txtAssetNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "AssetNo", True))
        Me.txtAssetNo.Location = New System.Drawing.Point(356, 117)
        Me.txtAssetNo.MenuManager = Me.RibbonControl1
        Me.txtAssetNo.Name = "txtAssetNo"
        Me.txtAssetNo.Size = New System.Drawing.Size(125, 20)
        Me.txtAssetNo.StyleController = Me.LayoutControl1
        Me.txtAssetNo.TabIndex = 33
        '
        'ckInService
        '
        Me.ckInService.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsAssets, "InService", True))
        Me.ckInService.Location = New System.Drawing.Point(261, 141)
        Me.ckInService.MenuManager = Me.RibbonControl1
        Me.ckInService.Name = "ckInService"
        Me.ckInService.Properties.Caption = "In-Service"
        Me.ckInService.Size = New System.Drawing.Size(112, 15)
        Me.ckInService.StyleController = Me.LayoutControl1
        Me.ckInService.TabIndex = 32
        '
        'btnManufacturer
        '
        Me.btnManufacturer.Location = New System.Drawing.Point(398, 91)
        Me.btnManufacturer.Name = "btnManufacturer"
        Me.btnManufacturer.Size = New System.Drawing.Size(83, 22)
        Me.btnManufacturer.StyleController = Me.LayoutControl1
        '
        'ToolTipTitleItem51
        '
        ToolTipTitleItem51.Text = "Select Manufacturer"
        '
        'ToolTipItem51
        '
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Select a manufacturer from a list"
        '
        'SuperToolTip27
        '
        SuperToolTip27.Items.Add(ToolTipTitleItem51)
        SuperToolTip27.Items.Add(ToolTipItem51)
        Me.btnManufacturer.SuperTip = SuperToolTip27
        Me.btnManufacturer.TabIndex = 31
        Me.btnManufacturer.Text = "Manage"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(401, 43)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(80, 22)
        Me.btnCheckReference.StyleController = Me.LayoutControl1
        '
        'ToolTipTitleItem52
        '
        ToolTipTitleItem52.Text = "Check Reference"
        '
        'ToolTipItem52
        '
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Checks to see if the supplied reference is unique in the database"
        '
        'SuperToolTip28
        '
        SuperToolTip28.Items.Add(ToolTipTitleItem52)
        SuperToolTip28.Items.Add(ToolTipItem52)
        Me.btnCheckReference.SuperTip = SuperToolTip28
        Me.btnCheckReference.TabIndex = 30
        Me.btnCheckReference.Text = "Check"
        '
        'btnAutoReference
        '
        Me.btnAutoReference.Location = New System.Drawing.Point(311, 43)
        Me.btnAutoReference.Name = "btnAutoReference"
        Me.btnAutoReference.Size = New System.Drawing.Size(86, 22)
        Me.btnAutoReference.StyleController = Me.LayoutControl1
        '
        'ToolTipTitleItem53
        '
        ToolTipTitleItem53.Text = "Auto Reference"
        '
        'ToolTipItem53
        '
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Creates a reference ID from the description field"
        '
        'SuperToolTip29
        '
        SuperToolTip29.Items.Add(ToolTipTitleItem53)
        SuperToolTip29.Items.Add(ToolTipItem53)
        Me.btnAutoReference.SuperTip = SuperToolTip29
        Me.btnAutoReference.TabIndex = 29
        Me.btnAutoReference.Text = "Auto"
        '
        'txtModelNo
        '
        Me.txtModelNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "ModelNo", True))
        Me.txtModelNo.Location = New System.Drawing.Point(119, 117)
        Me.txtModelNo.MenuManager = Me.RibbonControl1
        Me.txtModelNo.Name = "txtModelNo"
        Me.txtModelNo.Size = New System.Drawing.Size(138, 20)
        Me.txtModelNo.StyleController = Me.LayoutControl1
        Me.txtModelNo.TabIndex = 7
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(119, 69)
        Me.txtDescription.MenuManager = Me.RibbonControl1
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(242, 20)
        Me.txtDescription.StyleController = Me.LayoutControl1
        Me.txtDescription.TabIndex = 5
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(119, 43)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(135, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        Me.txtReference.TabIndex = 4
        '
        'cboManufacturer
        '
        Me.cboManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Manufacturer", True))
        Me.cboManufacturer.Location = New System.Drawing.Point(119, 93)
        Me.cboManufacturer.MenuManager = Me.RibbonControl1
        Me.cboManufacturer.Name = "cboManufacturer"
        Me.cboManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboManufacturer.Size = New System.Drawing.Size(242, 20)
        Me.cboManufacturer.StyleController = Me.LayoutControl1
        Me.cboManufacturer.TabIndex = 6
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(119, 212)
        Me.cboClassification.MenuManager = Me.RibbonControl1
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassification.Size = New System.Drawing.Size(242, 20)
        Me.cboClassification.StyleController = Me.LayoutControl1
        Me.cboClassification.TabIndex = 12
        '
        'cboAccount
        '
        Me.cboAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Account", True))
        Me.cboAccount.Location = New System.Drawing.Point(119, 236)
        Me.cboAccount.MenuManager = Me.RibbonControl1
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAccount.Size = New System.Drawing.Size(242, 20)
        Me.cboAccount.StyleController = Me.LayoutControl1
        '
        'ToolTipTitleItem54
        '
        ToolTipTitleItem54.Text = "Select Account"
        '
        'ToolTipItem54
        '
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Select an account from a list"
        '
        'SuperToolTip30
        '
        SuperToolTip30.Items.Add(ToolTipTitleItem54)
        SuperToolTip30.Items.Add(ToolTipItem54)
        Me.cboAccount.SuperTip = SuperToolTip30
        Me.cboAccount.TabIndex = 13
        '
        'txtAssignedTo
        '
        Me.txtAssignedTo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "AssignedTo", True))
        Me.txtAssignedTo.Location = New System.Drawing.Point(119, 260)
        Me.txtAssignedTo.MenuManager = Me.RibbonControl1
        Me.txtAssignedTo.Name = "txtAssignedTo"
        Me.txtAssignedTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.txtAssignedTo.Size = New System.Drawing.Size(242, 20)
        Me.txtAssignedTo.StyleController = Me.LayoutControl1
        '
        'ToolTipTitleItem55
        '
        ToolTipTitleItem55.Text = "Select Assignment"
        '
        'ToolTipItem55
        '
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = "Select an assignment from the database"
        '
        'SuperToolTip31
        '
        SuperToolTip31.Items.Add(ToolTipTitleItem55)
        SuperToolTip31.Items.Add(ToolTipItem55)
        Me.txtAssignedTo.SuperTip = SuperToolTip31
        Me.txtAssignedTo.TabIndex = 14
        '
        'cboLeaseCompany
        '
        Me.cboLeaseCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "LeaseCompany", True))
        Me.cboLeaseCompany.Location = New System.Drawing.Point(119, 357)
        Me.cboLeaseCompany.MenuManager = Me.RibbonControl1
        Me.cboLeaseCompany.Name = "cboLeaseCompany"
        Me.cboLeaseCompany.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLeaseCompany.Size = New System.Drawing.Size(238, 20)
        Me.cboLeaseCompany.StyleController = Me.LayoutControl1
        Me.cboLeaseCompany.TabIndex = 49
        '
        'cboSpecialField
        '
        Me.cboSpecialField.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Special", True))
        Me.cboSpecialField.Location = New System.Drawing.Point(604, 139)
        Me.cboSpecialField.MenuManager = Me.RibbonControl1
        Me.cboSpecialField.Name = "cboSpecialField"
        Me.cboSpecialField.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSpecialField.Size = New System.Drawing.Size(240, 20)
        Me.cboSpecialField.StyleController = Me.LayoutControl1
        Me.cboSpecialField.TabIndex = 20
        '
        'cboLocation
        '
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Location", True))
        Me.cboLocation.Location = New System.Drawing.Point(604, 212)
        Me.cboLocation.MenuManager = Me.RibbonControl1
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLocation.Size = New System.Drawing.Size(237, 20)
        Me.cboLocation.StyleController = Me.LayoutControl1
        Me.cboLocation.TabIndex = 9
        '
        'cboBuilding
        '
        Me.cboBuilding.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Building", True))
        Me.cboBuilding.Location = New System.Drawing.Point(604, 236)
        Me.cboBuilding.MenuManager = Me.RibbonControl1
        Me.cboBuilding.Name = "cboBuilding"
        Me.cboBuilding.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBuilding.Size = New System.Drawing.Size(237, 20)
        Me.cboBuilding.StyleController = Me.LayoutControl1
        Me.cboBuilding.TabIndex = 10
        '
        'cboRoom
        '
        Me.cboRoom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Room", True))
        Me.cboRoom.Location = New System.Drawing.Point(604, 260)
        Me.cboRoom.MenuManager = Me.RibbonControl1
        Me.cboRoom.Name = "cboRoom"
        Me.cboRoom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRoom.Size = New System.Drawing.Size(237, 20)
        Me.cboRoom.StyleController = Me.LayoutControl1
        Me.cboRoom.TabIndex = 11
        '
        'dateWarrantyStart
        '
        Me.dateWarrantyStart.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "WarrantyStart", True))
        Me.dateWarrantyStart.EditValue = Nothing
        Me.dateWarrantyStart.Location = New System.Drawing.Point(604, 333)
        Me.dateWarrantyStart.MenuManager = Me.RibbonControl1
        Me.dateWarrantyStart.Name = "dateWarrantyStart"
        Me.dateWarrantyStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWarrantyStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWarrantyStart.Size = New System.Drawing.Size(102, 20)
        Me.dateWarrantyStart.StyleController = Me.LayoutControl1
        Me.dateWarrantyStart.TabIndex = 46
        '
        'dateWarrantlyEnd
        '
        Me.dateWarrantlyEnd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "WarrantyEnd", True))
        Me.dateWarrantlyEnd.EditValue = Nothing
        Me.dateWarrantlyEnd.Location = New System.Drawing.Point(805, 333)
        Me.dateWarrantlyEnd.MenuManager = Me.RibbonControl1
        Me.dateWarrantlyEnd.Name = "dateWarrantlyEnd"
        Me.dateWarrantlyEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWarrantlyEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWarrantlyEnd.Size = New System.Drawing.Size(110, 20)
        Me.dateWarrantlyEnd.StyleController = Me.LayoutControl1
        Me.dateWarrantlyEnd.TabIndex = 47
        '
        'txtVendor
        '
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "VendorName", True))
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsAssets, "VendorID", True))
        Me.txtVendor.Location = New System.Drawing.Point(604, 115)
        Me.txtVendor.MenuManager = Me.RibbonControl1
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.txtVendor.Properties.ReadOnly = True
        Me.txtVendor.Size = New System.Drawing.Size(240, 20)
        Me.txtVendor.StyleController = Me.LayoutControl1
        Me.txtVendor.TabIndex = 19
        '
        'txtSafetyIns
        '
        Me.txtSafetyIns.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsAssets, "SafetyInsID", True))
        Me.txtSafetyIns.Location = New System.Drawing.Point(604, 91)
        Me.txtSafetyIns.MenuManager = Me.RibbonControl1
        Me.txtSafetyIns.Name = "txtSafetyIns"
        Me.txtSafetyIns.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.txtSafetyIns.Properties.ReadOnly = True
        Me.txtSafetyIns.Size = New System.Drawing.Size(240, 20)
        Me.txtSafetyIns.StyleController = Me.LayoutControl1
        Me.txtSafetyIns.TabIndex = 15
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupIdentification, Me.groupLocation, Me.groupAssignments, Me.groupGeneral, Me.groupOwnership, Me.groupWarranty})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'groupIdentification
        '
        Me.groupIdentification.CustomizationFormText = "Identification"
        Me.groupIdentification.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblReference, Me.lblDescription, Me.lblManufacturer, Me.lblModelNo, Me.lblSerialNo, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.EmptySpaceItem2, Me.LayoutControlItem5, Me.lblAssetNo, Me.EmptySpaceItem3, Me.EmptySpaceItem12, Me.LayoutControlItem62})
        Me.groupIdentification.Location = New System.Drawing.Point(0, 0)
        Me.groupIdentification.Name = "groupIdentification"
        Me.groupIdentification.Size = New System.Drawing.Size(485, 169)
        Me.groupIdentification.Text = "Identification"
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference ID:"
        Me.lblReference.Location = New System.Drawing.Point(0, 0)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(234, 26)
        Me.lblReference.Text = "Reference ID:"
        Me.lblReference.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblDescription
        '
        Me.lblDescription.Control = Me.txtDescription
        Me.lblDescription.CustomizationFormText = "Description"
        Me.lblDescription.Location = New System.Drawing.Point(0, 26)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(341, 24)
        Me.lblDescription.Text = "Description"
        Me.lblDescription.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblManufacturer
        '
        Me.lblManufacturer.Control = Me.cboManufacturer
        Me.lblManufacturer.CustomizationFormText = "Manufacturer"
        Me.lblManufacturer.Location = New System.Drawing.Point(0, 50)
        Me.lblManufacturer.Name = "lblManufacturer"
        Me.lblManufacturer.Size = New System.Drawing.Size(341, 24)
        Me.lblManufacturer.Text = "Manufacturer"
        Me.lblManufacturer.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblModelNo
        '
        Me.lblModelNo.Control = Me.txtModelNo
        Me.lblModelNo.CustomizationFormText = "Model No"
        Me.lblModelNo.Location = New System.Drawing.Point(0, 74)
        Me.lblModelNo.Name = "lblModelNo"
        Me.lblModelNo.Size = New System.Drawing.Size(237, 24)
        Me.lblModelNo.Text = "Model No"
        Me.lblModelNo.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnAutoReference
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(287, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(90, 26)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnCheckReference
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(377, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnManufacturer
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(374, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(87, 26)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(374, 26)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(87, 22)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.ckInService
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(237, 98)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(116, 28)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'lblAssetNo
        '
        Me.lblAssetNo.Control = Me.txtAssetNo
        Me.lblAssetNo.CustomizationFormText = "Asset No"
        Me.lblAssetNo.Location = New System.Drawing.Point(237, 74)
        Me.lblAssetNo.Name = "lblAssetNo"
        Me.lblAssetNo.Size = New System.Drawing.Size(224, 24)
        Me.lblAssetNo.Text = "Asset No"
        Me.lblAssetNo.TextSize = New System.Drawing.Size(92, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(234, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(53, 26)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.CustomizationFormText = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(341, 26)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(33, 48)
        Me.EmptySpaceItem12.Text = "EmptySpaceItem12"
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem62
        '
        Me.LayoutControlItem62.Control = Me.ckSelected
        Me.LayoutControlItem62.CustomizationFormText = "LayoutControlItem62"
        Me.LayoutControlItem62.Location = New System.Drawing.Point(353, 98)
        Me.LayoutControlItem62.Name = "LayoutControlItem62"
        Me.LayoutControlItem62.Size = New System.Drawing.Size(108, 28)
        Me.LayoutControlItem62.Text = "LayoutControlItem62"
        Me.LayoutControlItem62.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem62.TextToControlDistance = 0
        Me.LayoutControlItem62.TextVisible = False
        '
        'groupLocation
        '
        Me.groupLocation.CustomizationFormText = "Location"
        Me.groupLocation.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblLocation, Me.lblBuilding, Me.lblRoom, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.EmptySpaceItem15})
        Me.groupLocation.Location = New System.Drawing.Point(485, 169)
        Me.groupLocation.Name = "groupLocation"
        Me.groupLocation.Size = New System.Drawing.Size(508, 121)
        Me.groupLocation.Text = "Location"
        '
        'lblLocation
        '
        Me.lblLocation.Control = Me.cboLocation
        Me.lblLocation.CustomizationFormText = "Location"
        Me.lblLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(336, 24)
        Me.lblLocation.Text = "Location"
        Me.lblLocation.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblBuilding
        '
        Me.lblBuilding.Control = Me.cboBuilding
        Me.lblBuilding.CustomizationFormText = "Building"
        Me.lblBuilding.Location = New System.Drawing.Point(0, 24)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.Size = New System.Drawing.Size(336, 24)
        Me.lblBuilding.Text = "Building"
        Me.lblBuilding.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblRoom
        '
        Me.lblRoom.Control = Me.cboRoom
        Me.lblRoom.CustomizationFormText = "Room"
        Me.lblRoom.Location = New System.Drawing.Point(0, 48)
        Me.lblRoom.Name = "lblRoom"
        Me.lblRoom.Size = New System.Drawing.Size(336, 30)
        Me.lblRoom.Text = "Room"
        Me.lblRoom.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnLocation
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(370, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(114, 26)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnBuilding
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(370, 26)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(114, 26)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnRoom
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(370, 52)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(114, 26)
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.CustomizationFormText = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(336, 0)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(34, 78)
        Me.EmptySpaceItem15.Text = "EmptySpaceItem15"
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupAssignments
        '
        Me.groupAssignments.CustomizationFormText = "Assignments"
        Me.groupAssignments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblClassification, Me.lblAccount, Me.lblAssignedTo, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.EmptySpaceItem11})
        Me.groupAssignments.Location = New System.Drawing.Point(0, 169)
        Me.groupAssignments.Name = "groupAssignments"
        Me.groupAssignments.Size = New System.Drawing.Size(485, 121)
        Me.groupAssignments.Text = "Assignments"
        '
        'lblClassification
        '
        Me.lblClassification.Control = Me.cboClassification
        Me.lblClassification.CustomizationFormText = "Classification"
        Me.lblClassification.Location = New System.Drawing.Point(0, 0)
        Me.lblClassification.Name = "lblClassification"
        Me.lblClassification.Size = New System.Drawing.Size(341, 24)
        Me.lblClassification.Text = "Classification"
        Me.lblClassification.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblAccount
        '
        Me.lblAccount.Control = Me.cboAccount
        Me.lblAccount.CustomizationFormText = "Account"
        Me.lblAccount.Location = New System.Drawing.Point(0, 24)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(341, 24)
        Me.lblAccount.Text = "Account"
        Me.lblAccount.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblAssignedTo
        '
        Me.lblAssignedTo.Control = Me.txtAssignedTo
        Me.lblAssignedTo.CustomizationFormText = "Assigned To"
        Me.lblAssignedTo.Location = New System.Drawing.Point(0, 48)
        Me.lblAssignedTo.Name = "lblAssignedTo"
    End Sub

End Class
