Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Location = New System.Drawing.Point(540, 49)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(209, 113)
        Me.LayoutControlItem33.Text = "LayoutControlItem33"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem33.TextToControlDistance = 0
        Me.LayoutControlItem33.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(129, 162)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem40
        '
        Me.EmptySpaceItem40.AllowHotTrack = False
        Me.EmptySpaceItem40.CustomizationFormText = "EmptySpaceItem40"
        Me.EmptySpaceItem40.Location = New System.Drawing.Point(749, 0)
        Me.EmptySpaceItem40.Name = "EmptySpaceItem40"
        Me.EmptySpaceItem40.Size = New System.Drawing.Size(196, 162)
        Me.EmptySpaceItem40.Text = "EmptySpaceItem40"
        Me.EmptySpaceItem40.TextSize = New System.Drawing.Size(0, 0)
        '
        'tabImage
        '
        Me.tabImage.CustomizationFormText = "LayoutControlGroup5"
        Me.tabImage.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupVehicle, Me.groupAssetPicture})
        Me.tabImage.Location = New System.Drawing.Point(0, 0)
        Me.tabImage.Name = "tabImage"
        Me.tabImage.Size = New System.Drawing.Size(969, 205)
        Me.tabImage.Text = "Picture - Vehicle"
        '
        'groupVehicle
        '
        Me.groupVehicle.CustomizationFormText = "Vehicle Information"
        Me.groupVehicle.ExpandButtonVisible = True
        Me.groupVehicle.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblVehicleYear, Me.lblVehicleLicense, Me.lblVehicleState, Me.lblVehicleRenewal, Me.lblVehicleNotes, Me.lblPlateNo})
        Me.groupVehicle.Location = New System.Drawing.Point(482, 0)
        Me.groupVehicle.Name = "groupVehicle"
        Me.groupVehicle.Size = New System.Drawing.Size(487, 205)
        Me.groupVehicle.Text = "Vehicle Information"
        '
        'lblVehicleYear
        '
        Me.lblVehicleYear.Control = Me.txtVehicleYear
        Me.lblVehicleYear.CustomizationFormText = "Vehicle Year"
        Me.lblVehicleYear.Location = New System.Drawing.Point(0, 0)
        Me.lblVehicleYear.Name = "lblVehicleYear"
        Me.lblVehicleYear.Size = New System.Drawing.Size(257, 24)
        Me.lblVehicleYear.Text = "Vehicle Year"
        Me.lblVehicleYear.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblVehicleLicense
        '
        Me.lblVehicleLicense.Control = Me.txtVehicleLicense
        Me.lblVehicleLicense.CustomizationFormText = "Vehicle License"
        Me.lblVehicleLicense.Location = New System.Drawing.Point(0, 24)
        Me.lblVehicleLicense.Name = "lblVehicleLicense"
        Me.lblVehicleLicense.Size = New System.Drawing.Size(257, 24)
        Me.lblVehicleLicense.Text = "Vehicle License"
        Me.lblVehicleLicense.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblVehicleState
        '
        Me.lblVehicleState.Control = Me.txtVehicleState
        Me.lblVehicleState.CustomizationFormText = "State Licensed"
        Me.lblVehicleState.Location = New System.Drawing.Point(257, 0)
        Me.lblVehicleState.Name = "lblVehicleState"
        Me.lblVehicleState.Size = New System.Drawing.Size(206, 24)
        Me.lblVehicleState.Text = "State Licensed"
        Me.lblVehicleState.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblVehicleRenewal
        '
        Me.lblVehicleRenewal.Control = Me.dateVehicleRenewal
        Me.lblVehicleRenewal.CustomizationFormText = "Renewal Date"
        Me.lblVehicleRenewal.Location = New System.Drawing.Point(257, 24)
        Me.lblVehicleRenewal.Name = "lblVehicleRenewal"
        Me.lblVehicleRenewal.Size = New System.Drawing.Size(206, 48)
        Me.lblVehicleRenewal.Text = "Renewal Date"
        Me.lblVehicleRenewal.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblVehicleNotes
        '
        Me.lblVehicleNotes.Control = Me.txtVehicleNotes
        Me.lblVehicleNotes.CustomizationFormText = "Vehicle Notes"
        Me.lblVehicleNotes.Location = New System.Drawing.Point(0, 72)
        Me.lblVehicleNotes.Name = "lblVehicleNotes"
        Me.lblVehicleNotes.Size = New System.Drawing.Size(463, 90)
        Me.lblVehicleNotes.Text = "Vehicle Notes"
        Me.lblVehicleNotes.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPlateNo
        '
        Me.lblPlateNo.Control = Me.txtVehiclePlate
        Me.lblPlateNo.CustomizationFormText = "Plate No"
        Me.lblPlateNo.Location = New System.Drawing.Point(0, 48)
        Me.lblPlateNo.Name = "lblPlateNo"
        Me.lblPlateNo.Size = New System.Drawing.Size(257, 24)
        Me.lblPlateNo.Text = "Plate No"
        Me.lblPlateNo.TextSize = New System.Drawing.Size(98, 13)
        '
        'groupAssetPicture
        '
        Me.groupAssetPicture.CustomizationFormText = "Asset Picture"
        Me.groupAssetPicture.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem26, Me.lblAssetPicture, Me.LayoutControlItem49, Me.LayoutControlItem52, Me.LayoutControlItem50, Me.EmptySpaceItem24})
        Me.groupAssetPicture.Location = New System.Drawing.Point(0, 0)
        Me.groupAssetPicture.Name = "groupAssetPicture"
        Me.groupAssetPicture.Size = New System.Drawing.Size(482, 205)
        Me.groupAssetPicture.Text = "Asset Picture"
        '
        'EmptySpaceItem26
        '
        Me.EmptySpaceItem26.AllowHotTrack = False
        Me.EmptySpaceItem26.CustomizationFormText = "EmptySpaceItem26"
        Me.EmptySpaceItem26.Location = New System.Drawing.Point(281, 52)
        Me.EmptySpaceItem26.Name = "EmptySpaceItem26"
        Me.EmptySpaceItem26.Size = New System.Drawing.Size(177, 84)
        Me.EmptySpaceItem26.Text = "EmptySpaceItem26"
        Me.EmptySpaceItem26.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblAssetPicture
        '
        Me.lblAssetPicture.Control = Me.picPicture
        Me.lblAssetPicture.CustomizationFormText = "lblAssetPicture"
        Me.lblAssetPicture.Location = New System.Drawing.Point(0, 0)
        Me.lblAssetPicture.Name = "lblAssetPicture"
        Me.lblAssetPicture.Size = New System.Drawing.Size(213, 162)
        Me.lblAssetPicture.Text = "lblAssetPicture"
        Me.lblAssetPicture.TextSize = New System.Drawing.Size(0, 0)
        Me.lblAssetPicture.TextToControlDistance = 0
        Me.lblAssetPicture.TextVisible = False
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.btnSetPicture
        Me.LayoutControlItem49.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem49.Location = New System.Drawing.Point(281, 0)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(177, 26)
        Me.LayoutControlItem49.Text = "LayoutControlItem49"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem49.TextToControlDistance = 0
        Me.LayoutControlItem49.TextVisible = False
        '
        'LayoutControlItem52
        '
        Me.LayoutControlItem52.Control = Me.btnExportPicture
        Me.LayoutControlItem52.CustomizationFormText = "LayoutControlItem52"
        Me.LayoutControlItem52.Location = New System.Drawing.Point(281, 26)
        Me.LayoutControlItem52.Name = "LayoutControlItem52"
        Me.LayoutControlItem52.Size = New System.Drawing.Size(177, 26)
        Me.LayoutControlItem52.Text = "LayoutControlItem52"
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem52.TextToControlDistance = 0
        Me.LayoutControlItem52.TextVisible = False
        '
        'LayoutControlItem50
        '
        Me.LayoutControlItem50.Control = Me.btnOpenPicture
        Me.LayoutControlItem50.CustomizationFormText = "LayoutControlItem50"
        Me.LayoutControlItem50.Location = New System.Drawing.Point(281, 136)
        Me.LayoutControlItem50.Name = "LayoutControlItem50"
        Me.LayoutControlItem50.Size = New System.Drawing.Size(177, 26)
        Me.LayoutControlItem50.Text = "LayoutControlItem50"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem50.TextToControlDistance = 0
        Me.LayoutControlItem50.TextVisible = False
        '
        'EmptySpaceItem24
        '
        Me.EmptySpaceItem24.AllowHotTrack = False
        Me.EmptySpaceItem24.CustomizationFormText = "EmptySpaceItem24"
        Me.EmptySpaceItem24.Location = New System.Drawing.Point(213, 0)
        Me.EmptySpaceItem24.Name = "EmptySpaceItem24"
        Me.EmptySpaceItem24.Size = New System.Drawing.Size(68, 162)
        Me.EmptySpaceItem24.Text = "EmptySpaceItem24"
        Me.EmptySpaceItem24.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpAppraisal
        '
        Me.grpAppraisal.CustomizationFormText = "Attachments - Bar Code"
        Me.grpAppraisal.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupAppraisal, Me.grpPurchase})
        Me.grpAppraisal.Location = New System.Drawing.Point(0, 0)
        Me.grpAppraisal.Name = "grpAppraisal"
        Me.grpAppraisal.Size = New System.Drawing.Size(969, 205)
        Me.grpAppraisal.Text = "Purchase - Appraisal "
        '
        'groupAppraisal
        '
        Me.groupAppraisal.CustomizationFormText = "LayoutControlGroup6"
        Me.groupAppraisal.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblOriginalValue, Me.lblAppraisalDate, Me.LayoutControlItem46, Me.lblAppraisalValue, Me.lblSalvageValue, Me.lblLifeTime, Me.LayoutControlItem61, Me.EmptySpaceItem36, Me.LayoutControlItem60, Me.LayoutControlItem59, Me.LayoutControlItem58, Me.EmptySpaceItem35, Me.EmptySpaceItem32, Me.EmptySpaceItem37, Me.EmptySpaceItem38})
        Me.groupAppraisal.Location = New System.Drawing.Point(396, 0)
        Me.groupAppraisal.Name = "groupAppraisal"
        Me.groupAppraisal.Size = New System.Drawing.Size(573, 205)
        Me.groupAppraisal.Text = "Appraisal Information"
        '
        'lblOriginalValue
        '
        Me.lblOriginalValue.Control = Me.txtOriginalValue
        Me.lblOriginalValue.CustomizationFormText = "Original Value"
        Me.lblOriginalValue.Location = New System.Drawing.Point(0, 0)
        Me.lblOriginalValue.Name = "lblOriginalValue"
        Me.lblOriginalValue.Size = New System.Drawing.Size(219, 24)
        Me.lblOriginalValue.Text = "Original Value"
        Me.lblOriginalValue.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblAppraisalDate
        '
        Me.lblAppraisalDate.Control = Me.dateAppraisalDate
        Me.lblAppraisalDate.CustomizationFormText = "Appraisal date"
        Me.lblAppraisalDate.Location = New System.Drawing.Point(0, 24)
        Me.lblAppraisalDate.Name = "lblAppraisalDate"
        Me.lblAppraisalDate.Size = New System.Drawing.Size(219, 24)
        Me.lblAppraisalDate.Text = "Appraisal Date"
        Me.lblAppraisalDate.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem46
        '
        Me.LayoutControlItem46.Control = Me.btnAppraisal
        Me.LayoutControlItem46.CustomizationFormText = "LayoutControlItem46"
        Me.LayoutControlItem46.Location = New System.Drawing.Point(437, 0)
        Me.LayoutControlItem46.Name = "LayoutControlItem46"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(112, 26)
        Me.LayoutControlItem46.Text = "LayoutControlItem46"
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem46.TextToControlDistance = 0
        Me.LayoutControlItem46.TextVisible = False
        '
        'lblAppraisalValue
        '
        Me.lblAppraisalValue.Control = Me.txtAppraisedValue
        Me.lblAppraisalValue.CustomizationFormText = "Appraised Value"
        Me.lblAppraisalValue.Location = New System.Drawing.Point(0, 48)
        Me.lblAppraisalValue.Name = "lblAppraisalValue"
        Me.lblAppraisalValue.Size = New System.Drawing.Size(219, 24)
        Me.lblAppraisalValue.Text = "Appraised Value"
        Me.lblAppraisalValue.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblSalvageValue
        '
        Me.lblSalvageValue.Control = Me.txtSalvageValue
        Me.lblSalvageValue.CustomizationFormText = "Salvage Value"
        Me.lblSalvageValue.Location = New System.Drawing.Point(0, 72)
        Me.lblSalvageValue.Name = "lblSalvageValue"
        Me.lblSalvageValue.Size = New System.Drawing.Size(219, 24)
        Me.lblSalvageValue.Text = "Salvage Value"
        Me.lblSalvageValue.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblLifeTime
        '
        Me.lblLifeTime.Control = Me.txtUsefulLife
        Me.lblLifeTime.CustomizationFormText = "Life Time"
        Me.lblLifeTime.Location = New System.Drawing.Point(0, 96)
        Me.lblLifeTime.Name = "lblLifeTime"
        Me.lblLifeTime.Size = New System.Drawing.Size(219, 24)
        Me.lblLifeTime.Text = "Life Time"
        Me.lblLifeTime.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem36
        '
        Me.EmptySpaceItem36.AllowHotTrack = False
        Me.EmptySpaceItem36.CustomizationFormText = "EmptySpaceItem36"
        Me.EmptySpaceItem36.Location = New System.Drawing.Point(437, 26)
        Me.EmptySpaceItem36.Name = "EmptySpaceItem36"
        Me.EmptySpaceItem36.Size = New System.Drawing.Size(112, 53)
        Me.EmptySpaceItem36.Text = "EmptySpaceItem36"
        Me.EmptySpaceItem36.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem60
        '
        Me.LayoutControlItem60.Control = Me.LabelControl3
        Me.LayoutControlItem60.CustomizationFormText = "LayoutControlItem60"
        Me.LayoutControlItem60.Location = New System.Drawing.Point(437, 79)
        Me.LayoutControlItem60.Name = "LayoutControlItem60"
        Me.LayoutControlItem60.Size = New System.Drawing.Size(112, 17)
        Me.LayoutControlItem60.Text = "LayoutControlItem60"
        Me.LayoutControlItem60.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem60.TextToControlDistance = 0
        Me.LayoutControlItem60.TextVisible = False
        '
        'LayoutControlItem59
        '
        Me.LayoutControlItem59.Control = Me.LabelControl2
        Me.LayoutControlItem59.CustomizationFormText = "LayoutControlItem59"
        Me.LayoutControlItem59.Location = New System.Drawing.Point(219, 103)
        Me.LayoutControlItem59.Name = "LayoutControlItem59"
        Me.LayoutControlItem59.Size = New System.Drawing.Size(127, 17)
        Me.LayoutControlItem59.Text = "LayoutControlItem59"
        Me.LayoutControlItem59.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem59.TextToControlDistance = 0
        Me.LayoutControlItem59.TextVisible = False
        '
        'LayoutControlItem58
        '
        Me.LayoutControlItem58.Control = Me.LabelControl1
        Me.LayoutControlItem58.CustomizationFormText = "LayoutControlItem58"
        Me.LayoutControlItem58.Location = New System.Drawing.Point(219, 76)
        Me.LayoutControlItem58.Name = "LayoutControlItem58"
        Me.LayoutControlItem58.Size = New System.Drawing.Size(127, 17)
        Me.LayoutControlItem58.Text = "LayoutControlItem58"
        Me.LayoutControlItem58.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem58.TextToControlDistance = 0
        Me.LayoutControlItem58.TextVisible = False
        '
        'EmptySpaceItem35
        '
        Me.EmptySpaceItem35.AllowHotTrack = False
        Me.EmptySpaceItem35.CustomizationFormText = "EmptySpaceItem35"
        Me.EmptySpaceItem35.Location = New System.Drawing.Point(219, 0)
        Me.EmptySpaceItem35.Name = "EmptySpaceItem35"
        Me.EmptySpaceItem35.Size = New System.Drawing.Size(127, 76)
        Me.EmptySpaceItem35.Text = "EmptySpaceItem35"
        Me.EmptySpaceItem35.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem32
        '
        Me.EmptySpaceItem32.AllowHotTrack = False
        Me.EmptySpaceItem32.CustomizationFormText = "EmptySpaceItem32"
        Me.EmptySpaceItem32.Location = New System.Drawing.Point(346, 0)
        Me.EmptySpaceItem32.Name = "EmptySpaceItem32"
        Me.EmptySpaceItem32.Size = New System.Drawing.Size(91, 120)
        Me.EmptySpaceItem32.Text = "EmptySpaceItem32"
        Me.EmptySpaceItem32.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem37
        '
        Me.EmptySpaceItem37.AllowHotTrack = False
        Me.EmptySpaceItem37.CustomizationFormText = "EmptySpaceItem37"
        Me.EmptySpaceItem37.Location = New System.Drawing.Point(0, 120)
        Me.EmptySpaceItem37.Name = "EmptySpaceItem37"
        Me.EmptySpaceItem37.Size = New System.Drawing.Size(549, 42)
        Me.EmptySpaceItem37.Text = "EmptySpaceItem37"
        Me.EmptySpaceItem37.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem38
        '
        Me.EmptySpaceItem38.AllowHotTrack = False
        Me.EmptySpaceItem38.CustomizationFormText = "EmptySpaceItem38"
        Me.EmptySpaceItem38.Location = New System.Drawing.Point(219, 93)
        Me.EmptySpaceItem38.Name = "EmptySpaceItem38"
        Me.EmptySpaceItem38.Size = New System.Drawing.Size(127, 10)
        Me.EmptySpaceItem38.Text = "EmptySpaceItem38"
        Me.EmptySpaceItem38.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpPurchase
        '
        Me.grpPurchase.CustomizationFormText = "Purchase Information"
        Me.grpPurchase.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPurchaseType, Me.lblPurchaseDate, Me.lblPurchaseCost, Me.lblPurchaseVendor, Me.lblPurchasePONo, Me.LayoutControlItem55, Me.EmptySpaceItem29, Me.EmptySpaceItem30, Me.EmptySpaceItem31})
        Me.grpPurchase.Location = New System.Drawing.Point(0, 0)
        Me.grpPurchase.Name = "grpPurchase"
        Me.grpPurchase.Size = New System.Drawing.Size(396, 205)
        Me.grpPurchase.Text = "Purchase Information"
        '
        'lblPurchaseType
        '
        Me.lblPurchaseType.Control = Me.cboPurchaseType
        Me.lblPurchaseType.CustomizationFormText = "Purchase Type"
        Me.lblPurchaseType.Location = New System.Drawing.Point(0, 0)
        Me.lblPurchaseType.Name = "lblPurchaseType"
        Me.lblPurchaseType.Size = New System.Drawing.Size(250, 24)
        Me.lblPurchaseType.Text = "Purchase Type"
        Me.lblPurchaseType.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPurchaseDate
        '
        Me.lblPurchaseDate.Control = Me.datePurchase
        Me.lblPurchaseDate.CustomizationFormText = "Purchase Date"
        Me.lblPurchaseDate.Location = New System.Drawing.Point(0, 24)
        Me.lblPurchaseDate.Name = "lblPurchaseDate"
        Me.lblPurchaseDate.Size = New System.Drawing.Size(250, 24)
        Me.lblPurchaseDate.Text = "Purchase Date"
        Me.lblPurchaseDate.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPurchaseCost
        '
        Me.lblPurchaseCost.Control = Me.calcPurchaseCost
        Me.lblPurchaseCost.CustomizationFormText = "Purchase Cost"
        Me.lblPurchaseCost.Location = New System.Drawing.Point(0, 48)
        Me.lblPurchaseCost.Name = "lblPurchaseCost"
        Me.lblPurchaseCost.Size = New System.Drawing.Size(250, 26)
        Me.lblPurchaseCost.Text = "Purchase Cost"
        Me.lblPurchaseCost.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPurchaseVendor
        '
        Me.lblPurchaseVendor.Control = Me.txtPurchaseVendor
        Me.lblPurchaseVendor.CustomizationFormText = "Vendor/Payee"
        Me.lblPurchaseVendor.Location = New System.Drawing.Point(0, 74)
        Me.lblPurchaseVendor.Name = "lblPurchaseVendor"
        Me.lblPurchaseVendor.Size = New System.Drawing.Size(372, 24)
        Me.lblPurchaseVendor.Text = "Vendor/Payee"
        Me.lblPurchaseVendor.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPurchasePONo
        '
        Me.lblPurchasePONo.Control = Me.txtPurchasePONo
        Me.lblPurchasePONo.CustomizationFormText = "Purchase Order No."
        Me.lblPurchasePONo.Location = New System.Drawing.Point(0, 98)
        Me.lblPurchasePONo.Name = "lblPurchasePONo"
        Me.lblPurchasePONo.Size = New System.Drawing.Size(253, 64)
        Me.lblPurchasePONo.Text = "Purchase Order No."
        Me.lblPurchasePONo.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem55
        '
        Me.LayoutControlItem55.Control = Me.btnPurchaseVendor
        Me.LayoutControlItem55.CustomizationFormText = "LayoutControlItem55"
        Me.LayoutControlItem55.Location = New System.Drawing.Point(285, 48)
        Me.LayoutControlItem55.Name = "LayoutControlItem55"
        Me.LayoutControlItem55.Size = New System.Drawing.Size(87, 26)
        Me.LayoutControlItem55.Text = "LayoutControlItem55"
        Me.LayoutControlItem55.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem55.TextToControlDistance = 0
        Me.LayoutControlItem55.TextVisible = False
        '
        'EmptySpaceItem29
        '
        Me.EmptySpaceItem29.AllowHotTrack = False
        Me.EmptySpaceItem29.CustomizationFormText = "EmptySpaceItem29"
        Me.EmptySpaceItem29.Location = New System.Drawing.Point(250, 0)
        Me.EmptySpaceItem29.Name = "EmptySpaceItem29"
        Me.EmptySpaceItem29.Size = New System.Drawing.Size(122, 48)
        Me.EmptySpaceItem29.Text = "EmptySpaceItem29"
        Me.EmptySpaceItem29.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem30
        '
        Me.EmptySpaceItem30.AllowHotTrack = False
        Me.EmptySpaceItem30.CustomizationFormText = "EmptySpaceItem30"
        Me.EmptySpaceItem30.Location = New System.Drawing.Point(250, 48)
        Me.EmptySpaceItem30.Name = "EmptySpaceItem30"
        Me.EmptySpaceItem30.Size = New System.Drawing.Size(35, 26)
        Me.EmptySpaceItem30.Text = "EmptySpaceItem30"
        Me.EmptySpaceItem30.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem31
        '
        Me.EmptySpaceItem31.AllowHotTrack = False
        Me.EmptySpaceItem31.CustomizationFormText = "EmptySpaceItem31"
        Me.EmptySpaceItem31.Location = New System.Drawing.Point(253, 98)
        Me.EmptySpaceItem31.Name = "EmptySpaceItem31"
        Me.EmptySpaceItem31.Size = New System.Drawing.Size(119, 64)
        Me.EmptySpaceItem31.Text = "EmptySpaceItem31"
        Me.EmptySpaceItem31.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupProperty
        '
        Me.groupProperty.CustomizationFormText = "Property Assignments"
        Me.groupProperty.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPropertyDescription, Me.lblPropertyAddress1, Me.lblPropertyAddress2, Me.lblPropertyCity, Me.lblPropertyState, Me.lblPropertyContact, Me.lblPropertyContactTitle, Me.lblPropertyPhone, Me.EmptySpaceItem5, Me.LayoutControlItem34, Me.lblPropertyPostal, Me.LayoutControlItem35, Me.EmptySpaceItem19, Me.EmptySpaceItem17})
        Me.groupProperty.Location = New System.Drawing.Point(0, 0)
        Me.groupProperty.Name = "groupProperty"
        Me.groupProperty.Size = New System.Drawing.Size(969, 205)
        Me.groupProperty.Text = "Property Assignments"
        '
        'lblPropertyDescription
        '
        Me.lblPropertyDescription.Control = Me.txtPropertyDescription
        Me.lblPropertyDescription.CustomizationFormText = "Property Description"
        Me.lblPropertyDescription.Location = New System.Drawing.Point(0, 0)
        Me.lblPropertyDescription.Name = "lblPropertyDescription"
        Me.lblPropertyDescription.Size = New System.Drawing.Size(478, 24)
        Me.lblPropertyDescription.Text = "Property Description"
        Me.lblPropertyDescription.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPropertyAddress1
        '
        Me.lblPropertyAddress1.Control = Me.txtPropertyAddress1
        Me.lblPropertyAddress1.CustomizationFormText = "Property Address 1"
        Me.lblPropertyAddress1.Location = New System.Drawing.Point(0, 24)
        Me.lblPropertyAddress1.Name = "lblPropertyAddress1"
        Me.lblPropertyAddress1.Size = New System.Drawing.Size(478, 24)
        Me.lblPropertyAddress1.Text = "Property Address 1"
        Me.lblPropertyAddress1.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPropertyAddress2
        '
        Me.lblPropertyAddress2.Control = Me.txtPropertyAddress2
        Me.lblPropertyAddress2.CustomizationFormText = "LayoutControlItem34"
        Me.lblPropertyAddress2.Location = New System.Drawing.Point(0, 48)
        Me.lblPropertyAddress2.Name = "lblPropertyAddress2"
        Me.lblPropertyAddress2.Size = New System.Drawing.Size(478, 24)
        Me.lblPropertyAddress2.Text = "Property Address 2"
        Me.lblPropertyAddress2.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPropertyCity
        '
        Me.lblPropertyCity.Control = Me.txtPropertyCity
        Me.lblPropertyCity.CustomizationFormText = "Property City"
        Me.lblPropertyCity.Location = New System.Drawing.Point(0, 72)
        Me.lblPropertyCity.Name = "lblPropertyCity"
        Me.lblPropertyCity.Size = New System.Drawing.Size(478, 24)
        Me.lblPropertyCity.Text = "Property City"
        Me.lblPropertyCity.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPropertyState
        '
        Me.lblPropertyState.Control = Me.txtPropertyState
        Me.lblPropertyState.CustomizationFormText = "Property State"
        Me.lblPropertyState.Location = New System.Drawing.Point(0, 96)
        Me.lblPropertyState.Name = "lblPropertyState"
        Me.lblPropertyState.Size = New System.Drawing.Size(251, 24)
        Me.lblPropertyState.Text = "Property State"
        Me.lblPropertyState.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPropertyContact
        '
        Me.lblPropertyContact.Control = Me.txtPropertyContact
        Me.lblPropertyContact.CustomizationFormText = "Primary Contact"
        Me.lblPropertyContact.Location = New System.Drawing.Point(500, 0)
        Me.lblPropertyContact.Name = "lblPropertyContact"
        Me.lblPropertyContact.Size = New System.Drawing.Size(469, 24)
        Me.lblPropertyContact.Text = "Primary Contact"
        Me.lblPropertyContact.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPropertyContactTitle
        '
        Me.lblPropertyContactTitle.Control = Me.txtPropertyContactTitle
        Me.lblPropertyContactTitle.CustomizationFormText = "Contact Title"
        Me.lblPropertyContactTitle.Location = New System.Drawing.Point(500, 24)
        Me.lblPropertyContactTitle.Name = "lblPropertyContactTitle"
        Me.lblPropertyContactTitle.Size = New System.Drawing.Size(469, 24)
        Me.lblPropertyContactTitle.Text = "Contact Title"
        Me.lblPropertyContactTitle.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPropertyPhone
        '
        Me.lblPropertyPhone.Control = Me.txtPropertyPhone
        Me.lblPropertyPhone.CustomizationFormText = "Phone Number"
        Me.lblPropertyPhone.Location = New System.Drawing.Point(500, 48)
        Me.lblPropertyPhone.Name = "lblPropertyPhone"
        Me.lblPropertyPhone.Size = New System.Drawing.Size(469, 24)
        Me.lblPropertyPhone.Text = "Phone Number"
        Me.lblPropertyPhone.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(500, 72)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(469, 22)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.btnSelectProperty
        Me.LayoutControlItem34.CustomizationFormText = "LayoutControlItem34"
        Me.LayoutControlItem34.Location = New System.Drawing.Point(500, 94)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(240, 26)
        Me.LayoutControlItem34.Text = "LayoutControlItem34"
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextToControlDistance = 0
        Me.LayoutControlItem34.TextVisible = False
        '
        'lblPropertyPostal
        '
        Me.lblPropertyPostal.Control = Me.txtPropertyPostal
        Me.lblPropertyPostal.CustomizationFormText = "LayoutControlItem34"
        Me.lblPropertyPostal.Location = New System.Drawing.Point(251, 96)
        Me.lblPropertyPostal.Name = "lblPropertyPostal"
        Me.lblPropertyPostal.Size = New System.Drawing.Size(227, 24)
        Me.lblPropertyPostal.Text = "Postal Code"
        Me.lblPropertyPostal.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.btnClearProperty
        Me.LayoutControlItem35.CustomizationFormText = "LayoutControlItem35"
        Me.LayoutControlItem35.Location = New System.Drawing.Point(740, 94)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(229, 26)
        Me.LayoutControlItem35.Text = "LayoutControlItem35"
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem35.TextToControlDistance = 0
        Me.LayoutControlItem35.TextVisible = False
        '
        'EmptySpaceItem19
        '
        Me.EmptySpaceItem19.AllowHotTrack = False
        Me.EmptySpaceItem19.CustomizationFormText = "EmptySpaceItem19"
        Me.EmptySpaceItem19.Location = New System.Drawing.Point(478, 0)
        Me.EmptySpaceItem19.Name = "EmptySpaceItem19"
    End Sub

End Class
