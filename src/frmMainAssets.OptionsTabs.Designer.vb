Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.gridAttachments.MenuManager = Me.RibbonControl1
        Me.gridAttachments.Name = "gridAttachments"
        Me.gridAttachments.Size = New System.Drawing.Size(407, 158)
        Me.gridAttachments.TabIndex = 25
        Me.gridAttachments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.bsAttachments.DataMember = "Attachments"
        Me.bsAttachments.DataSource = Me.EvvaRixDataSet
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAttachID, Me.colParentID, Me.colModule, Me.colLink, Me.colAttType, Me.colDescription2})
        Me.GridView2.GridControl = Me.gridAttachments
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colAttachID
        '
        Me.colAttachID.FieldName = "AttachID"
        Me.colAttachID.Name = "colAttachID"
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Name = "colParentID"
        '
        'colModule
        '
        Me.colModule.FieldName = "Module"
        Me.colModule.Name = "colModule"
        '
        'colLink
        '
        Me.colLink.FieldName = "Link"
        Me.colLink.Name = "colLink"
        '
        'colAttType
        '
        Me.colAttType.FieldName = "AttType"
        Me.colAttType.Name = "colAttType"
        '
        'colDescription2
        '
        Me.colDescription2.FieldName = "Description"
        Me.colDescription2.Name = "colDescription2"
        Me.colDescription2.Visible = True
        Me.colDescription2.VisibleIndex = 0
        '
        'txtVehicleNotes
        '
        Me.txtVehicleNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "VehicleNotes", True))
        Me.txtVehicleNotes.Location = New System.Drawing.Point(619, 355)
        Me.txtVehicleNotes.MenuManager = Me.RibbonControl1
        Me.txtVehicleNotes.MinimumSize = New System.Drawing.Size(0, 30)
        Me.txtVehicleNotes.Name = "txtVehicleNotes"
        Me.txtVehicleNotes.Size = New System.Drawing.Size(358, 86)
        Me.txtVehicleNotes.StyleController = Me.LayoutControl3
        Me.txtVehicleNotes.TabIndex = 24
        Me.txtVehicleNotes.UseOptimizedRendering = True
        '
        'dataAttachments
        '
        Me.dataAttachments.DataSource = Me.bsAttachments
        Me.dataAttachments.Location = New System.Drawing.Point(576, 283)
        Me.dataAttachments.Name = "dataAttachments"
        Me.dataAttachments.Size = New System.Drawing.Size(205, 19)
        Me.dataAttachments.StyleController = Me.LayoutControl3
        Me.dataAttachments.TabIndex = 27
        Me.dataAttachments.Text = "DataNavigator2"
        '
        'dateAppraisalDate
        '
        Me.dateAppraisalDate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "AppDate", True))
        Me.dateAppraisalDate.EditValue = Nothing
        Me.dateAppraisalDate.Location = New System.Drawing.Point(533, 307)
        Me.dateAppraisalDate.MenuManager = Me.RibbonControl1
        Me.dateAppraisalDate.Name = "dateAppraisalDate"
        Me.dateAppraisalDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateAppraisalDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateAppraisalDate.Size = New System.Drawing.Size(114, 20)
        Me.dateAppraisalDate.StyleController = Me.LayoutControl3
        Me.dateAppraisalDate.TabIndex = 16
        '
        'dateVehicleRenewal
        '
        Me.dateVehicleRenewal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "LicRenewal", True))
        Me.dateVehicleRenewal.EditValue = Nothing
        Me.dateVehicleRenewal.Location = New System.Drawing.Point(876, 307)
        Me.dateVehicleRenewal.MenuManager = Me.RibbonControl1
        Me.dateVehicleRenewal.Name = "dateVehicleRenewal"
        Me.dateVehicleRenewal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateVehicleRenewal.Size = New System.Drawing.Size(101, 20)
        Me.dateVehicleRenewal.StyleController = Me.LayoutControl3
        Me.dateVehicleRenewal.TabIndex = 7
        '
        'txtVehicleState
        '
        Me.txtVehicleState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "LicState", True))
        Me.txtVehicleState.Location = New System.Drawing.Point(876, 283)
        Me.txtVehicleState.MenuManager = Me.RibbonControl1
        Me.txtVehicleState.Name = "txtVehicleState"
        Me.txtVehicleState.Size = New System.Drawing.Size(101, 20)
        Me.txtVehicleState.StyleController = Me.LayoutControl3
        Me.txtVehicleState.TabIndex = 6
        '
        'txtVehicleLicense
        '
        Me.txtVehicleLicense.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "LicenseNo", True))
        Me.txtVehicleLicense.Location = New System.Drawing.Point(619, 307)
        Me.txtVehicleLicense.MenuManager = Me.RibbonControl1
        Me.txtVehicleLicense.Name = "txtVehicleLicense"
        Me.txtVehicleLicense.Size = New System.Drawing.Size(152, 20)
        Me.txtVehicleLicense.StyleController = Me.LayoutControl3
        Me.txtVehicleLicense.TabIndex = 5
        '
        'txtVehicleYear
        '
        Me.txtVehicleYear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "LicYear", True))
        Me.txtVehicleYear.Location = New System.Drawing.Point(619, 283)
        Me.txtVehicleYear.MenuManager = Me.RibbonControl1
        Me.txtVehicleYear.Name = "txtVehicleYear"
        Me.txtVehicleYear.Size = New System.Drawing.Size(152, 20)
        Me.txtVehicleYear.StyleController = Me.LayoutControl3
        Me.txtVehicleYear.TabIndex = 4
        '
        'txtOriginalValue
        '
        Me.txtOriginalValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Cost", True))
        Me.txtOriginalValue.Location = New System.Drawing.Point(533, 283)
        Me.txtOriginalValue.MenuManager = Me.RibbonControl1
        Me.txtOriginalValue.Name = "txtOriginalValue"
        Me.txtOriginalValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOriginalValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtOriginalValue.Size = New System.Drawing.Size(114, 20)
        Me.txtOriginalValue.StyleController = Me.LayoutControl3
        Me.txtOriginalValue.TabIndex = 14
        '
        'txtAppraisedValue
        '
        Me.txtAppraisedValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "AppraisedValue", True))
        Me.txtAppraisedValue.Location = New System.Drawing.Point(533, 331)
        Me.txtAppraisedValue.MenuManager = Me.RibbonControl1
        Me.txtAppraisedValue.Name = "txtAppraisedValue"
        Me.txtAppraisedValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtAppraisedValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtAppraisedValue.Size = New System.Drawing.Size(114, 20)
        Me.txtAppraisedValue.StyleController = Me.LayoutControl3
        Me.txtAppraisedValue.TabIndex = 15
        '
        'txtSalvageValue
        '
        Me.txtSalvageValue.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "SalvageValue", True))
        Me.txtSalvageValue.Location = New System.Drawing.Point(533, 355)
        Me.txtSalvageValue.MenuManager = Me.RibbonControl1
        Me.txtSalvageValue.Name = "txtSalvageValue"
        Me.txtSalvageValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSalvageValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtSalvageValue.Size = New System.Drawing.Size(114, 20)
        Me.txtSalvageValue.StyleController = Me.LayoutControl3
        Me.txtSalvageValue.TabIndex = 72
        '
        'txtUsefulLife
        '
        Me.txtUsefulLife.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "LifeTime", True))
        Me.txtUsefulLife.Location = New System.Drawing.Point(533, 379)
        Me.txtUsefulLife.MenuManager = Me.RibbonControl1
        Me.txtUsefulLife.Name = "txtUsefulLife"
        Me.txtUsefulLife.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtUsefulLife.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtUsefulLife.Size = New System.Drawing.Size(114, 20)
        Me.txtUsefulLife.StyleController = Me.LayoutControl3
        Me.txtUsefulLife.TabIndex = 78
        '
        'txtUser1
        '
        Me.txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field1", True))
        Me.txtUser1.Location = New System.Drawing.Point(335, 43)
        Me.txtUser1.MenuManager = Me.RibbonControl1
        Me.txtUser1.Name = "txtUser1"
        Me.txtUser1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser1.Size = New System.Drawing.Size(263, 20)
        Me.txtUser1.StyleController = Me.LayoutControl3
        Me.txtUser1.TabIndex = 9
        '
        'txtUser3
        '
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field3", True))
        Me.txtUser3.Location = New System.Drawing.Point(335, 91)
        Me.txtUser3.MenuManager = Me.RibbonControl1
        Me.txtUser3.Name = "txtUser3"
        Me.txtUser3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser3.Size = New System.Drawing.Size(263, 20)
        Me.txtUser3.StyleController = Me.LayoutControl3
        Me.txtUser3.TabIndex = 19
        '
        'txtUser4
        '
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field4", True))
        Me.txtUser4.Location = New System.Drawing.Point(335, 115)
        Me.txtUser4.MenuManager = Me.RibbonControl1
        Me.txtUser4.Name = "txtUser4"
        Me.txtUser4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser4.Size = New System.Drawing.Size(263, 20)
        Me.txtUser4.StyleController = Me.LayoutControl3
        Me.txtUser4.TabIndex = 20
        '
        'txtUser2
        '
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field2", True))
        Me.txtUser2.Location = New System.Drawing.Point(335, 67)
        Me.txtUser2.MenuManager = Me.RibbonControl1
        Me.txtUser2.Name = "txtUser2"
        Me.txtUser2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser2.Size = New System.Drawing.Size(263, 20)
        Me.txtUser2.StyleController = Me.LayoutControl3
        Me.txtUser2.TabIndex = 18
        '
        'txtUser5
        '
        Me.txtUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field5", True))
        Me.txtUser5.Location = New System.Drawing.Point(730, 43)
        Me.txtUser5.MenuManager = Me.RibbonControl1
        Me.txtUser5.Name = "txtUser5"
        Me.txtUser5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser5.Size = New System.Drawing.Size(259, 20)
        Me.txtUser5.StyleController = Me.LayoutControl3
        Me.txtUser5.TabIndex = 17
        '
        'txtUser7
        '
        Me.txtUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field7", True))
        Me.txtUser7.Location = New System.Drawing.Point(730, 91)
        Me.txtUser7.MenuManager = Me.RibbonControl1
        Me.txtUser7.Name = "txtUser7"
        Me.txtUser7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser7.Size = New System.Drawing.Size(259, 20)
        Me.txtUser7.StyleController = Me.LayoutControl3
        Me.txtUser7.TabIndex = 22
        '
        'txtUser8
        '
        Me.txtUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field8", True))
        Me.txtUser8.Location = New System.Drawing.Point(730, 115)
        Me.txtUser8.MenuManager = Me.RibbonControl1
        Me.txtUser8.Name = "txtUser8"
        Me.txtUser8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser8.Size = New System.Drawing.Size(259, 20)
        Me.txtUser8.StyleController = Me.LayoutControl3
        Me.txtUser8.TabIndex = 23
        '
        'txtUser6
        '
        Me.txtUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field6", True))
        Me.txtUser6.Location = New System.Drawing.Point(730, 67)
        Me.txtUser6.MenuManager = Me.RibbonControl1
        Me.txtUser6.Name = "txtUser6"
        Me.txtUser6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser6.Size = New System.Drawing.Size(259, 20)
        Me.txtUser6.StyleController = Me.LayoutControl3
        Me.txtUser6.TabIndex = 21
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupUserFields, Me.TabbedControlGroup2, Me.grpDisposition})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'groupUserFields
        '
        Me.groupUserFields.CustomizationFormText = "Leasing - Ownership"
        Me.groupUserFields.ExpandButtonVisible = True
        Me.groupUserFields.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblUser1, Me.lblUser3, Me.EmptySpaceItem16, Me.lblUser2, Me.lblUser5, Me.lblUser6, Me.LayoutControlItem56, Me.LayoutControlItem57, Me.lblUser4, Me.lblUser7, Me.lblUser8})
        Me.groupUserFields.Location = New System.Drawing.Point(0, 0)
        Me.groupUserFields.Name = "groupUserFields"
        Me.groupUserFields.Size = New System.Drawing.Size(993, 139)
        Me.groupUserFields.Text = "Special Fields"
        '
        'lblUser1
        '
        Me.lblUser1.Control = Me.txtUser1
        Me.lblUser1.CustomizationFormText = "Lease Company"
        Me.lblUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title1", True))
        Me.lblUser1.Location = New System.Drawing.Point(210, 0)
        Me.lblUser1.Name = "lblUser1"
        Me.lblUser1.Size = New System.Drawing.Size(368, 24)
        Me.lblUser1.Text = "User Field 1"
        Me.lblUser1.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser3
        '
        Me.lblUser3.Control = Me.txtUser3
        Me.lblUser3.CustomizationFormText = "User Field 3"
        Me.lblUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title3", True))
        Me.lblUser3.Location = New System.Drawing.Point(210, 48)
        Me.lblUser3.Name = "lblUser3"
        Me.lblUser3.Size = New System.Drawing.Size(368, 24)
        Me.lblUser3.Text = "User Field 3"
        Me.lblUser3.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem16
        '
        Me.EmptySpaceItem16.AllowHotTrack = False
        Me.EmptySpaceItem16.CustomizationFormText = "EmptySpaceItem16"
        Me.EmptySpaceItem16.Location = New System.Drawing.Point(578, 0)
        Me.EmptySpaceItem16.Name = "EmptySpaceItem16"
        Me.EmptySpaceItem16.Size = New System.Drawing.Size(27, 96)
        Me.EmptySpaceItem16.Text = "EmptySpaceItem16"
        Me.EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblUser2
        '
        Me.lblUser2.Control = Me.txtUser2
        Me.lblUser2.CustomizationFormText = "User Field 2"
        Me.lblUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title2", True))
        Me.lblUser2.Location = New System.Drawing.Point(210, 24)
        Me.lblUser2.Name = "lblUser2"
        Me.lblUser2.Size = New System.Drawing.Size(368, 24)
        Me.lblUser2.Text = "User Field 2"
        Me.lblUser2.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser5
        '
        Me.lblUser5.Control = Me.txtUser5
        Me.lblUser5.CustomizationFormText = "User Field 5"
        Me.lblUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title5", True))
        Me.lblUser5.Location = New System.Drawing.Point(605, 0)
        Me.lblUser5.Name = "lblUser5"
        Me.lblUser5.Size = New System.Drawing.Size(364, 24)
        Me.lblUser5.Text = "User Field 5"
        Me.lblUser5.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser6
        '
        Me.lblUser6.Control = Me.txtUser6
        Me.lblUser6.CustomizationFormText = "User Field 6"
        Me.lblUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title6", True))
        Me.lblUser6.Location = New System.Drawing.Point(605, 24)
        Me.lblUser6.Name = "lblUser6"
        Me.lblUser6.Size = New System.Drawing.Size(364, 24)
        Me.lblUser6.Text = "User Field 6"
        Me.lblUser6.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem56
        '
        Me.LayoutControlItem56.Control = Me.gridSpecial
        Me.LayoutControlItem56.CustomizationFormText = "LayoutControlItem56"
        Me.LayoutControlItem56.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem56.Name = "LayoutControlItem56"
        Me.LayoutControlItem56.Size = New System.Drawing.Size(210, 73)
        Me.LayoutControlItem56.Text = "LayoutControlItem56"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem56.TextToControlDistance = 0
        Me.LayoutControlItem56.TextVisible = False
        '
        'LayoutControlItem57
        '
        Me.LayoutControlItem57.Control = Me.dataSpecial
        Me.LayoutControlItem57.CustomizationFormText = "LayoutControlItem57"
        Me.LayoutControlItem57.Location = New System.Drawing.Point(0, 73)
        Me.LayoutControlItem57.Name = "LayoutControlItem57"
        Me.LayoutControlItem57.Size = New System.Drawing.Size(210, 23)
        Me.LayoutControlItem57.Text = "LayoutControlItem57"
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem57.TextToControlDistance = 0
        Me.LayoutControlItem57.TextVisible = False
        '
        'lblUser4
        '
        Me.lblUser4.Control = Me.txtUser4
        Me.lblUser4.CustomizationFormText = "User Field 4"
        Me.lblUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title4", True))
        Me.lblUser4.Location = New System.Drawing.Point(210, 72)
        Me.lblUser4.Name = "lblUser4"
        Me.lblUser4.Size = New System.Drawing.Size(368, 24)
        Me.lblUser4.Text = "User Field 4"
        Me.lblUser4.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser7
        '
        Me.lblUser7.Control = Me.txtUser7
        Me.lblUser7.CustomizationFormText = "User Field 7"
        Me.lblUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title7", True))
        Me.lblUser7.Location = New System.Drawing.Point(605, 48)
        Me.lblUser7.Name = "lblUser7"
        Me.lblUser7.Size = New System.Drawing.Size(364, 24)
        Me.lblUser7.Text = "User Field 7"
        Me.lblUser7.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser8
        '
        Me.lblUser8.Control = Me.txtUser8
        Me.lblUser8.CustomizationFormText = "User Field 8"
        Me.lblUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title8", True))
        Me.lblUser8.Location = New System.Drawing.Point(605, 72)
        Me.lblUser8.Name = "lblUser8"
        Me.lblUser8.Size = New System.Drawing.Size(364, 24)
        Me.lblUser8.Text = "User Field 8"
        Me.lblUser8.TextSize = New System.Drawing.Size(98, 13)
        '
        'TabbedControlGroup2
        '
        Me.TabbedControlGroup2.CustomizationFormText = "TabbedControlGroup2"
        Me.TabbedControlGroup2.Location = New System.Drawing.Point(0, 206)
        Me.TabbedControlGroup2.Name = "TabbedControlGroup2"
        Me.TabbedControlGroup2.SelectedTabPage = Me.tabLinks
        Me.TabbedControlGroup2.SelectedTabPageIndex = 0
        Me.TabbedControlGroup2.Size = New System.Drawing.Size(993, 251)
        Me.TabbedControlGroup2.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.tabLinks, Me.layTabAttachments, Me.tabImage, Me.grpAppraisal, Me.groupProperty, Me.tabBarcode})
        Me.TabbedControlGroup2.Text = "TabbedControlGroup2"
        '
        'tabLinks
        '
        Me.tabLinks.CustomizationFormText = "Picture - Notes"
        Me.tabLinks.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupAssetLinks, Me.layGrpParentAsset, Me.LayoutControlItem66})
        Me.tabLinks.Location = New System.Drawing.Point(0, 0)
        Me.tabLinks.Name = "tabLinks"
        Me.tabLinks.Size = New System.Drawing.Size(969, 205)
        Me.tabLinks.Text = "Links Assets"
        '
        'groupAssetLinks
        '
        Me.groupAssetLinks.CustomizationFormText = "Linked Assets"
        Me.groupAssetLinks.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem27, Me.lblLinkedAssets, Me.LayoutControlItem51, Me.LayoutControlItem54})
        Me.groupAssetLinks.Location = New System.Drawing.Point(0, 0)
        Me.groupAssetLinks.Name = "groupAssetLinks"
        Me.groupAssetLinks.Size = New System.Drawing.Size(531, 205)
        Me.groupAssetLinks.Text = "Linked Assets"
        '
        'EmptySpaceItem27
        '
        Me.EmptySpaceItem27.AllowHotTrack = False
        Me.EmptySpaceItem27.CustomizationFormText = "EmptySpaceItem27"
        Me.EmptySpaceItem27.Location = New System.Drawing.Point(320, 23)
        Me.EmptySpaceItem27.Name = "EmptySpaceItem27"
        Me.EmptySpaceItem27.Size = New System.Drawing.Size(187, 113)
        Me.EmptySpaceItem27.Text = "EmptySpaceItem27"
        Me.EmptySpaceItem27.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblLinkedAssets
        '
        Me.lblLinkedAssets.Control = Me.gridLinked
        Me.lblLinkedAssets.CustomizationFormText = "lblLinkedAssets"
        Me.lblLinkedAssets.Location = New System.Drawing.Point(0, 0)
        Me.lblLinkedAssets.Name = "lblLinkedAssets"
        Me.lblLinkedAssets.Size = New System.Drawing.Size(320, 162)
        Me.lblLinkedAssets.Text = "lblLinkedAssets"
        Me.lblLinkedAssets.TextSize = New System.Drawing.Size(0, 0)
        Me.lblLinkedAssets.TextToControlDistance = 0
        Me.lblLinkedAssets.TextVisible = False
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.dataLinked
        Me.LayoutControlItem51.CustomizationFormText = "LayoutControlItem51"
        Me.LayoutControlItem51.Location = New System.Drawing.Point(320, 0)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(187, 23)
        Me.LayoutControlItem51.Text = "LayoutControlItem51"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem51.TextToControlDistance = 0
        Me.LayoutControlItem51.TextVisible = False
        '
        'LayoutControlItem54
        '
        Me.LayoutControlItem54.Control = Me.btnOpenLinkedAsset
        Me.LayoutControlItem54.CustomizationFormText = "LayoutControlItem54"
        Me.LayoutControlItem54.Location = New System.Drawing.Point(320, 136)
        Me.LayoutControlItem54.Name = "LayoutControlItem54"
        Me.LayoutControlItem54.Size = New System.Drawing.Size(187, 26)
        Me.LayoutControlItem54.Text = "LayoutControlItem54"
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem54.TextToControlDistance = 0
        Me.LayoutControlItem54.TextVisible = False
        '
        'layGrpParentAsset
        '
        Me.layGrpParentAsset.CustomizationFormText = "Parent Asset"
        Me.layGrpParentAsset.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem64, Me.LayoutControlItem63, Me.LayoutControlItem65})
        Me.layGrpParentAsset.Location = New System.Drawing.Point(531, 0)
        Me.layGrpParentAsset.Name = "layGrpParentAsset"
        Me.layGrpParentAsset.Size = New System.Drawing.Size(438, 93)
        Me.layGrpParentAsset.Text = "Parent Asset"
        '
        'LayoutControlItem64
        '
        Me.LayoutControlItem64.Control = Me.txtParentAsset
        Me.LayoutControlItem64.CustomizationFormText = "Description"
        Me.LayoutControlItem64.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem64.Name = "LayoutControlItem64"
        Me.LayoutControlItem64.Size = New System.Drawing.Size(414, 24)
        Me.LayoutControlItem64.Text = "Description"
        Me.LayoutControlItem64.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem63
        '
        Me.LayoutControlItem63.Control = Me.btnSelParentAsset
        Me.LayoutControlItem63.CustomizationFormText = "LayoutControlItem63"
        Me.LayoutControlItem63.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem63.Name = "LayoutControlItem63"
        Me.LayoutControlItem63.Size = New System.Drawing.Size(205, 26)
        Me.LayoutControlItem63.Text = "LayoutControlItem63"
        Me.LayoutControlItem63.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem63.TextToControlDistance = 0
        Me.LayoutControlItem63.TextVisible = False
        '
        'LayoutControlItem65
        '
        Me.LayoutControlItem65.Control = Me.btnOpenParentAsset
        Me.LayoutControlItem65.CustomizationFormText = "LayoutControlItem65"
        Me.LayoutControlItem65.Location = New System.Drawing.Point(205, 24)
        Me.LayoutControlItem65.Name = "LayoutControlItem65"
        Me.LayoutControlItem65.Size = New System.Drawing.Size(209, 26)
        Me.LayoutControlItem65.Text = "LayoutControlItem65"
        Me.LayoutControlItem65.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem65.TextToControlDistance = 0
        Me.LayoutControlItem65.TextVisible = False
        '
        'LayoutControlItem66
        '
        Me.LayoutControlItem66.Control = Me.ckIsSubAssembly
        Me.LayoutControlItem66.CustomizationFormText = "LayoutControlItem66"
        Me.LayoutControlItem66.Location = New System.Drawing.Point(531, 93)
        Me.LayoutControlItem66.Name = "LayoutControlItem66"
        Me.LayoutControlItem66.Size = New System.Drawing.Size(438, 112)
        Me.LayoutControlItem66.Text = "LayoutControlItem66"
        Me.LayoutControlItem66.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem66.TextToControlDistance = 0
        Me.LayoutControlItem66.TextVisible = False
        '
        'layTabAttachments
        '
        Me.layTabAttachments.CustomizationFormText = "Attached Documents"
        Me.layTabAttachments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupAttachments})
        Me.layTabAttachments.Location = New System.Drawing.Point(0, 0)
        Me.layTabAttachments.Name = "layTabAttachments"
        Me.layTabAttachments.Size = New System.Drawing.Size(969, 205)
        Me.layTabAttachments.Text = "Attached Documents"
        '
        'groupAttachments
        '
        Me.groupAttachments.CustomizationFormText = "Attachments"
        Me.groupAttachments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAttachments, Me.LayoutControlItem27, Me.LayoutControlItem29, Me.LayoutControlItem33, Me.EmptySpaceItem4, Me.EmptySpaceItem40})
        Me.groupAttachments.Location = New System.Drawing.Point(0, 0)
        Me.groupAttachments.Name = "groupAttachments"
        Me.groupAttachments.Size = New System.Drawing.Size(969, 205)
        Me.groupAttachments.Text = "Attachments"
        '
        'lblAttachments
        '
        Me.lblAttachments.Control = Me.gridAttachments
        Me.lblAttachments.CustomizationFormText = "lblAttachments"
        Me.lblAttachments.Location = New System.Drawing.Point(129, 0)
        Me.lblAttachments.Name = "lblAttachments"
        Me.lblAttachments.Size = New System.Drawing.Size(411, 162)
        Me.lblAttachments.Text = "lblAttachments"
        Me.lblAttachments.TextSize = New System.Drawing.Size(0, 0)
        Me.lblAttachments.TextToControlDistance = 0
        Me.lblAttachments.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.dataAttachments
        Me.LayoutControlItem27.CustomizationFormText = "LayoutControlItem27"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(540, 0)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(209, 23)
        Me.LayoutControlItem27.Text = "LayoutControlItem27"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextToControlDistance = 0
        Me.LayoutControlItem27.TextVisible = False
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.btnEditAttachment
        Me.LayoutControlItem29.CustomizationFormText = "LayoutControlItem29"
        Me.LayoutControlItem29.Location = New System.Drawing.Point(540, 23)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(209, 26)
        Me.LayoutControlItem29.Text = "LayoutControlItem29"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextToControlDistance = 0
        Me.LayoutControlItem29.TextVisible = False
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.btnOpenAttachment
        Me.LayoutControlItem33.CustomizationFormText = "LayoutControlItem33"
    End Sub

End Class
