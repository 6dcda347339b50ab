Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainAssets))
        Me.lblSub4.Text = "Sub-Field 4"
        Me.lblSub4.TextSize = New System.Drawing.Size(65, 13)
        Me.lblSub5.Control = Me.txtValue5
        Me.lblSub5.CustomizationFormText = "Sub-Field 5"
        Me.lblSub5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field5", True))
        Me.lblSub5.Location = New System.Drawing.Point(25, 96)
        Me.lblSub5.Name = "lblSub5"
        Me.lblSub5.Size = New System.Drawing.Size(342, 24)
        Me.lblSub5.Text = "Sub-Field 5"
        Me.lblSub5.TextSize = New System.Drawing.Size(65, 13)
        Me.lblSub6.Control = Me.txtValue6
        Me.lblSub6.CustomizationFormText = "Sub-Field 6"
        Me.lblSub6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field6", True))
        Me.lblSub6.Location = New System.Drawing.Point(25, 120)
        Me.lblSub6.Name = "lblSub6"
        Me.lblSub6.Size = New System.Drawing.Size(342, 24)
        Me.lblSub6.Text = "Sub-Field 6"
        Me.lblSub6.TextSize = New System.Drawing.Size(65, 13)
        Me.lblSub7.Control = Me.txtValue7
        Me.lblSub7.CustomizationFormText = "Sub-Field 7"
        Me.lblSub7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field7", True))
        Me.lblSub7.Location = New System.Drawing.Point(25, 144)
        Me.lblSub7.Name = "lblSub7"
        Me.lblSub7.Size = New System.Drawing.Size(342, 24)
        Me.lblSub7.Text = "Sub-Field 7"
        Me.lblSub7.TextSize = New System.Drawing.Size(65, 13)
        Me.lblSub8.Control = Me.txtValue8
        Me.lblSub8.CustomizationFormText = "Sub-Field 8"
        Me.lblSub8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field8", True))
        Me.lblSub8.Location = New System.Drawing.Point(25, 168)
        Me.lblSub8.Name = "lblSub8"
        Me.lblSub8.Size = New System.Drawing.Size(342, 24)
        Me.lblSub8.Text = "Sub-Field 8"
        Me.lblSub8.TextSize = New System.Drawing.Size(65, 13)
        Me.lblSub9.Control = Me.txtValue9
        Me.lblSub9.CustomizationFormText = "Sub-Field 9"
        Me.lblSub9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field9", True))
        Me.lblSub9.Location = New System.Drawing.Point(25, 192)
        Me.lblSub9.Name = "lblSub9"
        Me.lblSub9.Size = New System.Drawing.Size(342, 24)
        Me.lblSub9.Text = "Sub-Field 9"
        Me.lblSub9.TextSize = New System.Drawing.Size(65, 13)
        Me.lblSub10.Control = Me.txtValue10
        Me.lblSub10.CustomizationFormText = "Sub-Field 10"
        Me.lblSub10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field10", True))
        Me.lblSub10.Location = New System.Drawing.Point(25, 216)
        Me.lblSub10.Name = "lblSub10"
        Me.lblSub10.Size = New System.Drawing.Size(342, 24)
        Me.lblSub10.Text = "Sub-Field 10"
        Me.lblSub10.TextSize = New System.Drawing.Size(65, 13)
        Me.EmptySpaceItem21.AllowHotTrack = False
        Me.EmptySpaceItem21.CustomizationFormText = "EmptySpaceItem21"
        Me.EmptySpaceItem21.Location = New System.Drawing.Point(367, 0)
        Me.EmptySpaceItem21.Name = "EmptySpaceItem21"
        Me.EmptySpaceItem21.Size = New System.Drawing.Size(20, 240)
        Me.EmptySpaceItem21.Text = "EmptySpaceItem21"
        Me.EmptySpaceItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.EmptySpaceItem41.AllowHotTrack = False
        Me.EmptySpaceItem41.CustomizationFormText = "EmptySpaceItem41"
        Me.EmptySpaceItem41.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem41.Name = "EmptySpaceItem41"
        Me.EmptySpaceItem41.Size = New System.Drawing.Size(25, 240)
        Me.EmptySpaceItem41.Text = "EmptySpaceItem41"
        Me.EmptySpaceItem41.TextSize = New System.Drawing.Size(0, 0)
        Me.groupAssembliesLookup.CustomizationFormText = "Assemblies Lookup"
        Me.groupAssembliesLookup.ExpandButtonVisible = True
        Me.groupAssembliesLookup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.gridSubs, Me.LayoutControlItem1, Me.EmptySpaceItem1})
        Me.groupAssembliesLookup.Location = New System.Drawing.Point(0, 0)
        Me.groupAssembliesLookup.Name = "groupAssembliesLookup"
        Me.groupAssembliesLookup.Size = New System.Drawing.Size(582, 312)
        Me.groupAssembliesLookup.Text = "Assemblies Lookup"
        Me.gridSubs.Control = Me.gridAssemblies
        Me.gridSubs.CustomizationFormText = "gridSubs"
        Me.gridSubs.Location = New System.Drawing.Point(0, 0)
        Me.gridSubs.Name = "gridSubs"
        Me.gridSubs.Size = New System.Drawing.Size(558, 246)
        Me.gridSubs.Text = "gridSubs"
        Me.gridSubs.TextSize = New System.Drawing.Size(0, 0)
        Me.gridSubs.TextToControlDistance = 0
        Me.gridSubs.TextVisible = False
        Me.LayoutControlItem1.Control = Me.dataAssemblies
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 246)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(210, 23)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(210, 246)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(348, 23)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.groupChildIdenticication.CustomizationFormText = "Identicication"
        Me.groupChildIdenticication.ExpandButtonVisible = True
        Me.groupChildIdenticication.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblChildModelNo, Me.lblChildManufacturer, Me.lblChildDescription, Me.lblChildSerialNo, Me.lblChildReference, Me.LayoutControlItem44, Me.LayoutControlItem45, Me.LayoutControlItem28, Me.EmptySpaceItem22, Me.EmptySpaceItem23, Me.LayoutControlItem47, Me.EmptySpaceItem20})
        Me.groupChildIdenticication.Location = New System.Drawing.Point(0, 312)
        Me.groupChildIdenticication.Name = "groupChildIdenticication"
        Me.groupChildIdenticication.Size = New System.Drawing.Size(582, 145)
        Me.groupChildIdenticication.Text = "Assembly Identification"
        Me.lblChildModelNo.Control = Me.txtChildModelNo
        Me.lblChildModelNo.CustomizationFormText = "LayoutControlItem2"
        Me.lblChildModelNo.Location = New System.Drawing.Point(0, 76)
        Me.lblChildModelNo.Name = "lblChildModelNo"
        Me.lblChildModelNo.Size = New System.Drawing.Size(292, 26)
        Me.lblChildModelNo.Text = "Model No"
        Me.lblChildModelNo.TextSize = New System.Drawing.Size(65, 13)
        Me.lblChildManufacturer.Control = Me.txtChildManufacturer
        Me.lblChildManufacturer.CustomizationFormText = "Manufacturer"
        Me.lblChildManufacturer.Location = New System.Drawing.Point(0, 52)
        Me.lblChildManufacturer.Name = "lblChildManufacturer"
        Me.lblChildManufacturer.Size = New System.Drawing.Size(292, 24)
        Me.lblChildManufacturer.Text = "Manufacturer"
        Me.lblChildManufacturer.TextSize = New System.Drawing.Size(65, 13)
        Me.lblChildDescription.Control = Me.txtChildDescription
        Me.lblChildDescription.CustomizationFormText = "Description"
        Me.lblChildDescription.Location = New System.Drawing.Point(0, 26)
        Me.lblChildDescription.Name = "lblChildDescription"
        Me.lblChildDescription.Size = New System.Drawing.Size(292, 26)
        Me.lblChildDescription.Text = "Description"
        Me.lblChildDescription.TextSize = New System.Drawing.Size(65, 13)
        Me.lblChildSerialNo.Control = Me.txtChildSerialNo
        Me.lblChildSerialNo.CustomizationFormText = "Serial No"
        Me.lblChildSerialNo.Location = New System.Drawing.Point(292, 52)
        Me.lblChildSerialNo.Name = "lblChildSerialNo"
        Me.lblChildSerialNo.Size = New System.Drawing.Size(266, 24)
        Me.lblChildSerialNo.Text = "Serial No     "
        Me.lblChildSerialNo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lblChildSerialNo.TextSize = New System.Drawing.Size(57, 13)
        Me.lblChildSerialNo.TextToControlDistance = 5
        Me.lblChildReference.Control = Me.txtChildReference
        Me.lblChildReference.CustomizationFormText = "Reference"
        Me.lblChildReference.Location = New System.Drawing.Point(0, 0)
        Me.lblChildReference.Name = "lblChildReference"
        Me.lblChildReference.Size = New System.Drawing.Size(210, 26)
        Me.lblChildReference.Text = "Reference"
        Me.lblChildReference.TextSize = New System.Drawing.Size(65, 13)
        Me.LayoutControlItem44.Control = Me.btnAutoChildReference
        Me.LayoutControlItem44.CustomizationFormText = "LayoutControlItem44"
        Me.LayoutControlItem44.Location = New System.Drawing.Point(210, 0)
        Me.LayoutControlItem44.Name = "LayoutControlItem44"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(82, 26)
        Me.LayoutControlItem44.Text = "LayoutControlItem44"
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem44.TextToControlDistance = 0
        Me.LayoutControlItem44.TextVisible = False
        Me.LayoutControlItem45.Control = Me.btnCheckChildReference
        Me.LayoutControlItem45.CustomizationFormText = "LayoutControlItem45"
        Me.LayoutControlItem45.Location = New System.Drawing.Point(391, 0)
        Me.LayoutControlItem45.Name = "LayoutControlItem45"
        Me.LayoutControlItem45.Size = New System.Drawing.Size(167, 26)
        Me.LayoutControlItem45.Text = "LayoutControlItem45"
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem45.TextToControlDistance = 0
        Me.LayoutControlItem45.TextVisible = False
        Me.LayoutControlItem28.Control = Me.btnSubManufacturer
        Me.LayoutControlItem28.CustomizationFormText = "LayoutControlItem28"
        Me.LayoutControlItem28.Location = New System.Drawing.Point(389, 26)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(169, 26)
        Me.LayoutControlItem28.Text = "LayoutControlItem28"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextToControlDistance = 0
        Me.LayoutControlItem28.TextVisible = False
        Me.EmptySpaceItem22.AllowHotTrack = False
        Me.EmptySpaceItem22.CustomizationFormText = "EmptySpaceItem22"
        Me.EmptySpaceItem22.Location = New System.Drawing.Point(292, 26)
        Me.EmptySpaceItem22.Name = "EmptySpaceItem22"
        Me.EmptySpaceItem22.Size = New System.Drawing.Size(97, 26)
        Me.EmptySpaceItem22.Text = "EmptySpaceItem22"
        Me.EmptySpaceItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.EmptySpaceItem23.AllowHotTrack = False
        Me.EmptySpaceItem23.CustomizationFormText = "EmptySpaceItem23"
        Me.EmptySpaceItem23.Location = New System.Drawing.Point(292, 0)
        Me.EmptySpaceItem23.Name = "EmptySpaceItem23"
        Me.EmptySpaceItem23.Size = New System.Drawing.Size(99, 26)
        Me.EmptySpaceItem23.Text = "EmptySpaceItem23"
        Me.EmptySpaceItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem47.Control = Me.btnSetAssemblyFields
        Me.LayoutControlItem47.CustomizationFormText = "LayoutControlItem47"
        Me.LayoutControlItem47.Location = New System.Drawing.Point(443, 76)
        Me.LayoutControlItem47.Name = "LayoutControlItem47"
        Me.LayoutControlItem47.Size = New System.Drawing.Size(115, 26)
        Me.LayoutControlItem47.Text = "LayoutControlItem47"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem47.TextToControlDistance = 0
        Me.LayoutControlItem47.TextVisible = False
        Me.EmptySpaceItem20.AllowHotTrack = False
        Me.EmptySpaceItem20.CustomizationFormText = "EmptySpaceItem20"
        Me.EmptySpaceItem20.Location = New System.Drawing.Point(292, 76)
        Me.EmptySpaceItem20.Name = "EmptySpaceItem20"
        Me.EmptySpaceItem20.Size = New System.Drawing.Size(151, 26)
        Me.EmptySpaceItem20.Text = "EmptySpaceItem20"
        Me.EmptySpaceItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.tabHistory.Controls.Add(Me.LayoutControl4)
        Me.tabHistory.Name = "tabHistory"
        Me.tabHistory.Size = New System.Drawing.Size(1013, 477)
        Me.tabHistory.Text = "History Log"
        Me.LayoutControl4.Controls.Add(Me.dateHistory)
        Me.LayoutControl4.Controls.Add(Me.btnEditHistory)
        Me.LayoutControl4.Controls.Add(Me.dataHistory)
        Me.LayoutControl4.Controls.Add(Me.memoHistoryDetails)
        Me.LayoutControl4.Controls.Add(Me.gridHistory)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup4
        Me.LayoutControl4.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl4"
        Me.dateHistory.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEquipLog, "Date", True))
        Me.dateHistory.EditValue = Nothing
        Me.dateHistory.Location = New System.Drawing.Point(70, 353)
        Me.dateHistory.MenuManager = Me.RibbonControl1
        Me.dateHistory.Name = "dateHistory"
        Me.dateHistory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHistory.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHistory.Size = New System.Drawing.Size(100, 20)
        Me.dateHistory.StyleController = Me.LayoutControl4
        Me.dateHistory.TabIndex = 9
        Me.bsEquipLog.DataMember = "EquipLog"
        Me.bsEquipLog.DataSource = Me.EvvaRixDataSet
        Me.btnEditHistory.Location = New System.Drawing.Point(24, 400)
        Me.btnEditHistory.Name = "btnEditHistory"
        Me.btnEditHistory.Size = New System.Drawing.Size(92, 22)
        Me.btnEditHistory.StyleController = Me.LayoutControl4
        Me.btnEditHistory.TabIndex = 8
        Me.btnEditHistory.Text = "Edit Entry"
        Me.dataHistory.DataSource = Me.bsEquipLog
        Me.dataHistory.Location = New System.Drawing.Point(24, 377)
        Me.dataHistory.Name = "dataHistory"
        Me.dataHistory.Size = New System.Drawing.Size(175, 19)
        Me.dataHistory.StyleController = Me.LayoutControl4
        Me.dataHistory.TabIndex = 7
        Me.dataHistory.Text = "DataNavigator1"
        Me.memoHistoryDetails.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEquipLog, "Details", True))
        Me.memoHistoryDetails.Location = New System.Drawing.Point(249, 353)
        Me.memoHistoryDetails.MenuManager = Me.RibbonControl1
        Me.memoHistoryDetails.MinimumSize = New System.Drawing.Size(0, 100)
        Me.memoHistoryDetails.Name = "memoHistoryDetails"
        Me.memoHistoryDetails.Size = New System.Drawing.Size(740, 100)
        Me.memoHistoryDetails.StyleController = Me.LayoutControl4
        Me.memoHistoryDetails.TabIndex = 5
        Me.memoHistoryDetails.UseOptimizedRendering = True
        Me.gridHistory.DataSource = Me.bsEquipLog
        Me.gridHistory.Location = New System.Drawing.Point(24, 43)
        Me.gridHistory.MainView = Me.GridView4
        Me.gridHistory.MenuManager = Me.RibbonControl1
        Me.gridHistory.MinimumSize = New System.Drawing.Size(0, 100)
        Me.gridHistory.Name = "gridHistory"
        Me.gridHistory.Size = New System.Drawing.Size(965, 263)
        Me.gridHistory.TabIndex = 4
        Me.gridHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLogID, Me.colEquipID1, Me.colEntry, Me.colDetails, Me.colDate, Me.colLogType, Me.colParentID1})
        Me.GridView4.GridControl = Me.gridHistory
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.colLogID.FieldName = "LogID"
        Me.colLogID.Name = "colLogID"
        Me.colLogID.OptionsColumn.AllowEdit = False
        Me.colEquipID1.FieldName = "EquipID"
        Me.colEquipID1.Name = "colEquipID1"
        Me.colEquipID1.OptionsColumn.AllowEdit = False
        Me.colEntry.FieldName = "Entry"
        Me.colEntry.Name = "colEntry"
        Me.colEntry.OptionsColumn.AllowEdit = False
        Me.colEntry.Visible = True
        Me.colEntry.VisibleIndex = 1
        Me.colEntry.Width = 409
        Me.colDetails.FieldName = "Details"
        Me.colDetails.Name = "colDetails"
        Me.colDetails.OptionsColumn.AllowEdit = False
        Me.colDetails.Visible = True
        Me.colDetails.VisibleIndex = 2
        Me.colDetails.Width = 409
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 73
        Me.colLogType.FieldName = "LogType"
        Me.colLogType.Name = "colLogType"
        Me.colLogType.OptionsColumn.AllowEdit = False
        Me.colParentID1.FieldName = "ParentID"
        Me.colParentID1.Name = "colParentID1"
        Me.colParentID1.OptionsColumn.AllowEdit = False
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupHistoryLog, Me.groupHistoryDetails})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        Me.groupHistoryLog.CustomizationFormText = "LayoutControlGroup5"
        Me.groupHistoryLog.ExpandButtonVisible = True
        Me.groupHistoryLog.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblLogGrid})
        Me.groupHistoryLog.Location = New System.Drawing.Point(0, 0)
        Me.groupHistoryLog.Name = "groupHistoryLog"
        Me.groupHistoryLog.Size = New System.Drawing.Size(993, 310)
        Me.groupHistoryLog.Text = "Asset History Log"
        Me.lblLogGrid.Control = Me.gridHistory
        Me.lblLogGrid.CustomizationFormText = "LayoutControlItem53"
        Me.lblLogGrid.Location = New System.Drawing.Point(0, 0)
        Me.lblLogGrid.Name = "lblLogGrid"
        Me.lblLogGrid.Size = New System.Drawing.Size(969, 267)
        Me.lblLogGrid.Text = "lblLogGrid"
        Me.lblLogGrid.TextSize = New System.Drawing.Size(0, 0)
        Me.lblLogGrid.TextToControlDistance = 0
        Me.lblLogGrid.TextVisible = False
        Me.groupHistoryDetails.CustomizationFormText = "History Details"
        Me.groupHistoryDetails.ExpandButtonVisible = True
        Me.groupHistoryDetails.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblHistoryDetails, Me.LayoutControlItem53, Me.EmptySpaceItem28, Me.LayoutControlItem16, Me.EmptySpaceItem42, Me.LayoutControlItem17})
        Me.groupHistoryDetails.Location = New System.Drawing.Point(0, 310)
        Me.groupHistoryDetails.Name = "groupHistoryDetails"
        Me.groupHistoryDetails.Size = New System.Drawing.Size(993, 147)
        Me.groupHistoryDetails.Text = "History Details"
        Me.lblHistoryDetails.Control = Me.memoHistoryDetails
        Me.lblHistoryDetails.CustomizationFormText = "Details"
        Me.lblHistoryDetails.Location = New System.Drawing.Point(179, 0)
        Me.lblHistoryDetails.Name = "lblHistoryDetails"
        Me.lblHistoryDetails.Size = New System.Drawing.Size(790, 104)
        Me.lblHistoryDetails.Text = "Details"
        Me.lblHistoryDetails.TextSize = New System.Drawing.Size(43, 13)
        Me.LayoutControlItem53.Control = Me.dataHistory
        Me.LayoutControlItem53.CustomizationFormText = "LayoutControlItem53"
        Me.LayoutControlItem53.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem53.Name = "LayoutControlItem53"
        Me.LayoutControlItem53.Size = New System.Drawing.Size(179, 23)
        Me.LayoutControlItem53.Text = "LayoutControlItem53"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem53.TextToControlDistance = 0
        Me.LayoutControlItem53.TextVisible = False
        Me.EmptySpaceItem28.AllowHotTrack = False
        Me.EmptySpaceItem28.CustomizationFormText = "EmptySpaceItem28"
        Me.EmptySpaceItem28.Location = New System.Drawing.Point(150, 0)
        Me.EmptySpaceItem28.Name = "EmptySpaceItem28"
        Me.EmptySpaceItem28.Size = New System.Drawing.Size(29, 24)
        Me.EmptySpaceItem28.Text = "EmptySpaceItem28"
        Me.EmptySpaceItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.Control = Me.btnEditHistory
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(96, 57)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        Me.EmptySpaceItem42.AllowHotTrack = False
        Me.EmptySpaceItem42.CustomizationFormText = "EmptySpaceItem42"
        Me.EmptySpaceItem42.Location = New System.Drawing.Point(96, 47)
        Me.EmptySpaceItem42.Name = "EmptySpaceItem42"
        Me.EmptySpaceItem42.Size = New System.Drawing.Size(83, 57)
        Me.EmptySpaceItem42.Text = "EmptySpaceItem42"
        Me.EmptySpaceItem42.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.Control = Me.dateHistory
        Me.LayoutControlItem17.CustomizationFormText = "Log Date"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem17.Text = "Log Date"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(43, 13)
        Me.LayoutControlGroup7.CustomizationFormText = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(918, 168)
        Me.LayoutControlGroup7.Text = "LayoutControlGroup7"
        Me.taEquipLog.ClearBeforeFill = True
        Me.taAssets.ClearBeforeFill = True
        Me.taRec_Links.ClearBeforeFill = True
        Me.taAttachments.ClearBeforeFill = True
        Me.taAssemblies.ClearBeforeFill = True
        Me.TabbedControlGroup1.CustomizationFormText = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 226)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup7
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(942, 213)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup7})
        Me.TabbedControlGroup1.Text = "TabbedControlGroup1"
        Me.taSpecial.ClearBeforeFill = True
        Me.tabOptions.Controls.Add(Me.LayoutControl3)
        Me.tabOptions.Name = "tabOptions"
        Me.tabOptions.Size = New System.Drawing.Size(1013, 477)
        Me.tabOptions.Text = "Options"
        Me.tabSubs.Controls.Add(Me.LayoutControl2)
        Me.tabSubs.Name = "tabSubs"
        Me.tabSubs.Size = New System.Drawing.Size(1013, 477)
        Me.tabSubs.Text = "Sub-Assemblies"
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(240, 145)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabLookup
        Me.TabControl.Size = New System.Drawing.Size(1019, 505)
        Me.TabControl.TabIndex = 8
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabOptions, Me.tabSubs, Me.tabHistory})
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("d7cfb595-84df-4552-9bde-b1bb02fef676")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 145)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(240, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(240, 505)
        Me.DockPanel1.Text = "Shortcuts"
        Me.DockPanel1_Container.Controls.Add(Me.ngFilters)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(232, 476)
        Me.DockPanel1_Container.TabIndex = 0
        Me.ngFilters.ActiveGroup = Me.NavBarGroup1
        Me.ngFilters.Dock = System.Windows.Forms.DockStyle.Left
        Me.ngFilters.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2})
        Me.ngFilters.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbPrintPreview, Me.nbMainReportWizard, Me.nbSortMeters, Me.nbDefaultSort})
        Me.ngFilters.LargeImages = Me.largeImages
        Me.ngFilters.Location = New System.Drawing.Point(0, 0)
        Me.ngFilters.Name = "ngFilters"
        Me.ngFilters.OptionsNavPane.ExpandedWidth = 223
        Me.ngFilters.Size = New System.Drawing.Size(223, 476)
        Me.ngFilters.SmallImages = Me.medImages
        Me.ngFilters.TabIndex = 4
        Me.ngFilters.Text = "NavBarControl1"
        Me.NavBarGroup1.Caption = "Equipment and Assets"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPrintPreview), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbMainReportWizard)})
        Me.NavBarGroup1.LargeImageIndex = 37
        Me.NavBarGroup1.Name = "NavBarGroup1"
        Me.nbPrintPreview.Caption = "Print Preview"
        Me.nbPrintPreview.Name = "nbPrintPreview"
        Me.nbPrintPreview.SmallImageIndex = 0
        Me.nbMainReportWizard.Caption = "Main Report Wizard"
        Me.nbMainReportWizard.Name = "nbMainReportWizard"
        Me.nbMainReportWizard.SmallImageIndex = 2
        Me.NavBarGroup2.Caption = "Quick Filters"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSortMeters), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbDefaultSort)})
        Me.NavBarGroup2.LargeImageIndex = 36
        Me.NavBarGroup2.Name = "NavBarGroup2"
        Me.nbSortMeters.Caption = "Uses Meters"
        Me.nbSortMeters.Name = "nbSortMeters"
        Me.nbSortMeters.SmallImageIndex = 3
        Me.nbDefaultSort.Caption = "Default Sort - Filter"
        Me.nbDefaultSort.Name = "nbDefaultSort"
        Me.nbDefaultSort.SmallImageIndex = 1
        Me.medImages.ImageStream = CType(resources.GetObject("medImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.medImages.TransparentColor = System.Drawing.Color.Transparent
        Me.medImages.Images.SetKeyName(0, "Preview_24x24h.png")
        Me.medImages.Images.SetKeyName(1, "Filter24h.png")
        Me.medImages.Images.SetKeyName(2, "Report_Wizard_24h.png")
        Me.medImages.Images.SetKeyName(3, "Counter_32h.png")
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 682)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    End Sub
End Class
