Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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

        Me.LayoutControl3.Controls.Add(Me.txtPropertyCity)
        Me.LayoutControl3.Controls.Add(Me.txtPropertyPostal)
        Me.LayoutControl3.Controls.Add(Me.txtPropertyAddress2)
        Me.LayoutControl3.Controls.Add(Me.txtPropertyAddress1)
        Me.LayoutControl3.Controls.Add(Me.txtPropertyDescription)
        Me.LayoutControl3.Controls.Add(Me.btnOpenAttachment)
        Me.LayoutControl3.Controls.Add(Me.btnBarcodeExport)
        Me.LayoutControl3.Controls.Add(Me.btnBarcodeGetSerial)
        Me.LayoutControl3.Controls.Add(Me.btnBarcodeDesigner)
        Me.LayoutControl3.Controls.Add(Me.txtBarcode)
        Me.LayoutControl3.Controls.Add(Me.btnEditAttachment)
        Me.LayoutControl3.Controls.Add(Me.gridAttachments)
        Me.LayoutControl3.Controls.Add(Me.txtVehicleNotes)
        Me.LayoutControl3.Controls.Add(Me.dataAttachments)
        Me.LayoutControl3.Controls.Add(Me.dateAppraisalDate)
        Me.LayoutControl3.Controls.Add(Me.dateVehicleRenewal)
        Me.LayoutControl3.Controls.Add(Me.txtVehicleState)
        Me.LayoutControl3.Controls.Add(Me.txtVehicleLicense)
        Me.LayoutControl3.Controls.Add(Me.txtVehicleYear)
        Me.LayoutControl3.Controls.Add(Me.txtOriginalValue)
        Me.LayoutControl3.Controls.Add(Me.txtAppraisedValue)
        Me.LayoutControl3.Controls.Add(Me.txtSalvageValue)
        Me.LayoutControl3.Controls.Add(Me.txtUsefulLife)
        Me.LayoutControl3.Controls.Add(Me.txtUser1)
        Me.LayoutControl3.Controls.Add(Me.txtUser3)
        Me.LayoutControl3.Controls.Add(Me.txtUser4)
        Me.LayoutControl3.Controls.Add(Me.txtUser2)
        Me.LayoutControl3.Controls.Add(Me.txtUser5)
        Me.LayoutControl3.Controls.Add(Me.txtUser7)
        Me.LayoutControl3.Controls.Add(Me.txtUser8)
        Me.LayoutControl3.Controls.Add(Me.txtUser6)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(942, 291, 250, 350)
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'ckIsSubAssembly
        '
        Me.ckIsSubAssembly.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "IsSub", True))
        Me.ckIsSubAssembly.Location = New System.Drawing.Point(555, 345)
        Me.ckIsSubAssembly.MenuManager = Me.RibbonControl1
        Me.ckIsSubAssembly.Name = "ckIsSubAssembly"
        Me.ckIsSubAssembly.Properties.Caption = "This is a sub-assembly to the above asset"
        Me.ckIsSubAssembly.Size = New System.Drawing.Size(434, 15)
        Me.ckIsSubAssembly.StyleController = Me.LayoutControl3
        Me.ckIsSubAssembly.TabIndex = 88
        '
        'btnOpenParentAsset
        '
        Me.btnOpenParentAsset.Location = New System.Drawing.Point(772, 307)
        Me.btnOpenParentAsset.Name = "btnOpenParentAsset"
        Me.btnOpenParentAsset.Size = New System.Drawing.Size(205, 22)
        Me.btnOpenParentAsset.StyleController = Me.LayoutControl3
        Me.btnOpenParentAsset.TabIndex = 87
        Me.btnOpenParentAsset.Text = "Open Parent Asset"
        '
        'btnSelParentAsset
        '
        Me.btnSelParentAsset.Location = New System.Drawing.Point(567, 307)
        Me.btnSelParentAsset.Name = "btnSelParentAsset"
        Me.btnSelParentAsset.Size = New System.Drawing.Size(201, 22)
        Me.btnSelParentAsset.StyleController = Me.LayoutControl3
        Me.btnSelParentAsset.TabIndex = 86
        Me.btnSelParentAsset.Text = "Select Parent Asset"
        '
        'txtParentAsset
        '
        Me.txtParentAsset.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "ParentName", True))
        Me.txtParentAsset.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsAssets, "ParentUID", True))
        Me.txtParentAsset.Location = New System.Drawing.Point(668, 283)
        Me.txtParentAsset.MenuManager = Me.RibbonControl1
        Me.txtParentAsset.Name = "txtParentAsset"
        Me.txtParentAsset.Size = New System.Drawing.Size(309, 20)
        Me.txtParentAsset.StyleController = Me.LayoutControl3
        Me.txtParentAsset.TabIndex = 85
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(869, 362)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl3.StyleController = Me.LayoutControl3
        Me.LabelControl3.TabIndex = 82
        Me.LabelControl3.Text = "Method Used               "
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(651, 386)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl3
        Me.LabelControl2.TabIndex = 81
        Me.LabelControl2.Text = "useful life in years            "
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(651, 359)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl3
        Me.LabelControl1.TabIndex = 80
        Me.LabelControl1.Text = "value at the end of its life"
        '
        'btnPurchaseVendor
        '
        Me.btnPurchaseVendor.Location = New System.Drawing.Point(321, 331)
        Me.btnPurchaseVendor.Name = "btnPurchaseVendor"
        Me.btnPurchaseVendor.Size = New System.Drawing.Size(83, 22)
        Me.btnPurchaseVendor.StyleController = Me.LayoutControl3
        Me.btnPurchaseVendor.TabIndex = 79
        Me.btnPurchaseVendor.Text = "Select Vendor"
        '
        'txtPurchasePONo
        '
        Me.txtPurchasePONo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "PONumber", True))
        Me.txtPurchasePONo.Location = New System.Drawing.Point(137, 381)
        Me.txtPurchasePONo.MenuManager = Me.RibbonControl1
        Me.txtPurchasePONo.Name = "txtPurchasePONo"
        Me.txtPurchasePONo.Size = New System.Drawing.Size(148, 20)
        Me.txtPurchasePONo.StyleController = Me.LayoutControl3
        Me.txtPurchasePONo.TabIndex = 77
        '
        'txtPurchaseVendor
        '
        Me.txtPurchaseVendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "BuyVendor", True))
        Me.txtPurchaseVendor.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsAssets, "BuyVendorUID", True))
        Me.txtPurchaseVendor.Location = New System.Drawing.Point(137, 357)
        Me.txtPurchaseVendor.MenuManager = Me.RibbonControl1
        Me.txtPurchaseVendor.Name = "txtPurchaseVendor"
        Me.txtPurchaseVendor.Size = New System.Drawing.Size(267, 20)
        Me.txtPurchaseVendor.StyleController = Me.LayoutControl3
        Me.txtPurchaseVendor.TabIndex = 76
        '
        'calcPurchaseCost
        '
        Me.calcPurchaseCost.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "PurchaseCost", True))
        Me.calcPurchaseCost.Location = New System.Drawing.Point(137, 331)
        Me.calcPurchaseCost.MenuManager = Me.RibbonControl1
        Me.calcPurchaseCost.Name = "calcPurchaseCost"
        Me.calcPurchaseCost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcPurchaseCost.Size = New System.Drawing.Size(145, 20)
        Me.calcPurchaseCost.StyleController = Me.LayoutControl3
        Me.calcPurchaseCost.TabIndex = 75
        '
        'datePurchase
        '
        Me.datePurchase.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "PurchaseDate", True))
        Me.datePurchase.EditValue = Nothing
        Me.datePurchase.Location = New System.Drawing.Point(137, 307)
        Me.datePurchase.MenuManager = Me.RibbonControl1
        Me.datePurchase.Name = "datePurchase"
        Me.datePurchase.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datePurchase.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datePurchase.Size = New System.Drawing.Size(145, 20)
        Me.datePurchase.StyleController = Me.LayoutControl3
        Me.datePurchase.TabIndex = 74
        '
        'cboPurchaseType
        '
        Me.cboPurchaseType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsAssets, "PurchaseType", True))
        Me.cboPurchaseType.Location = New System.Drawing.Point(137, 283)
        Me.cboPurchaseType.MenuManager = Me.RibbonControl1
        Me.cboPurchaseType.Name = "cboPurchaseType"
        Me.cboPurchaseType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPurchaseType.Properties.Items.AddRange(New Object() {"New", "Used"})
        Me.cboPurchaseType.Size = New System.Drawing.Size(145, 20)
        Me.cboPurchaseType.StyleController = Me.LayoutControl3
        Me.cboPurchaseType.TabIndex = 73
        '
        'txtVehiclePlate
        '
        Me.txtVehiclePlate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "PlateNo", True))
        Me.txtVehiclePlate.Location = New System.Drawing.Point(619, 331)
        Me.txtVehiclePlate.MenuManager = Me.RibbonControl1
        Me.txtVehiclePlate.Name = "txtVehiclePlate"
        Me.txtVehiclePlate.Size = New System.Drawing.Size(152, 20)
        Me.txtVehiclePlate.StyleController = Me.LayoutControl3
        Me.txtVehiclePlate.TabIndex = 71
        '
        'calcSalesPrice
        '
        Me.calcSalesPrice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "SalesPrice", True))
        Me.calcSalesPrice.Location = New System.Drawing.Point(850, 182)
        Me.calcSalesPrice.MenuManager = Me.RibbonControl1
        Me.calcSalesPrice.Name = "calcSalesPrice"
        Me.calcSalesPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcSalesPrice.Size = New System.Drawing.Size(139, 20)
        Me.calcSalesPrice.StyleController = Me.LayoutControl3
        Me.calcSalesPrice.TabIndex = 70
        '
        'dateDisposed
        '
        Me.dateDisposed.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "DateSold", True))
        Me.dateDisposed.EditValue = Nothing
        Me.dateDisposed.Location = New System.Drawing.Point(472, 182)
        Me.dateDisposed.MenuManager = Me.RibbonControl1
        Me.dateDisposed.Name = "dateDisposed"
        Me.dateDisposed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateDisposed.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateDisposed.Size = New System.Drawing.Size(141, 20)
        Me.dateDisposed.StyleController = Me.LayoutControl3
        Me.dateDisposed.TabIndex = 69
        '
        'cboCurrentStatus
        '
        Me.cboCurrentStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsAssets, "CurrentStatus", True))
        Me.cboCurrentStatus.Location = New System.Drawing.Point(125, 182)
        Me.cboCurrentStatus.MenuManager = Me.RibbonControl1
        Me.cboCurrentStatus.Name = "cboCurrentStatus"
        Me.cboCurrentStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCurrentStatus.Properties.Items.AddRange(New Object() {"In Use", "Sold", "Disposed/Scrapped"})
        Me.cboCurrentStatus.Size = New System.Drawing.Size(175, 20)
        Me.cboCurrentStatus.StyleController = Me.LayoutControl3
        Me.cboCurrentStatus.TabIndex = 68
        '
        'dataSpecial
        '
        Me.dataSpecial.DataSource = Me.bsSpecial
        Me.dataSpecial.Location = New System.Drawing.Point(24, 116)
        Me.dataSpecial.Name = "dataSpecial"
        Me.dataSpecial.Size = New System.Drawing.Size(206, 19)
        Me.dataSpecial.StyleController = Me.LayoutControl3
        Me.dataSpecial.TabIndex = 67
        Me.dataSpecial.Text = "DataNavigator1"
        '
        'bsSpecial
        '
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.EvvaRixDataSet
        '
        'gridSpecial
        '
        Me.gridSpecial.DataSource = Me.bsSpecial
        Me.gridSpecial.Location = New System.Drawing.Point(24, 43)
        Me.gridSpecial.MainView = Me.GridView6
        Me.gridSpecial.MenuManager = Me.RibbonControl1
        Me.gridSpecial.Name = "gridSpecial"
        Me.gridSpecial.Size = New System.Drawing.Size(206, 69)
        Me.gridSpecial.TabIndex = 66
        Me.gridSpecial.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colParentUID, Me.colModuleNo, Me.colType, Me.colGroupName, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8, Me.colTitle9, Me.colTitle10, Me.colField11, Me.colField21, Me.colField31, Me.colField41, Me.colField51, Me.colField61, Me.colField71, Me.colField81, Me.colField91, Me.colField101})
        Me.GridView6.GridControl = Me.gridSpecial
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        '
        'colParentUID
        '
        Me.colParentUID.FieldName = "ParentUID"
        Me.colParentUID.Name = "colParentUID"
        '
        'colModuleNo
        '
        Me.colModuleNo.FieldName = "ModuleNo"
        Me.colModuleNo.Name = "colModuleNo"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        '
        'colGroupName
        '
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        '
        'colTitle1
        '
        Me.colTitle1.FieldName = "Title1"
        Me.colTitle1.Name = "colTitle1"
        '
        'colTitle2
        '
        Me.colTitle2.FieldName = "Title2"
        Me.colTitle2.Name = "colTitle2"
        '
        'colTitle3
        '
        Me.colTitle3.FieldName = "Title3"
        Me.colTitle3.Name = "colTitle3"
        '
        'colTitle4
        '
        Me.colTitle4.FieldName = "Title4"
        Me.colTitle4.Name = "colTitle4"
        '
        'colTitle5
        '
        Me.colTitle5.FieldName = "Title5"
        Me.colTitle5.Name = "colTitle5"
        '
        'colTitle6
        '
        Me.colTitle6.FieldName = "Title6"
        Me.colTitle6.Name = "colTitle6"
        '
        'colTitle7
        '
        Me.colTitle7.FieldName = "Title7"
        Me.colTitle7.Name = "colTitle7"
        '
        'colTitle8
        '
        Me.colTitle8.FieldName = "Title8"
        Me.colTitle8.Name = "colTitle8"
        '
        'colTitle9
        '
        Me.colTitle9.FieldName = "Title9"
        Me.colTitle9.Name = "colTitle9"
        '
        'colTitle10
        '
        Me.colTitle10.FieldName = "Title10"
        Me.colTitle10.Name = "colTitle10"
        '
        'colField11
        '
        Me.colField11.FieldName = "Field1"
        Me.colField11.Name = "colField11"
        '
        'colField21
        '
        Me.colField21.FieldName = "Field2"
        Me.colField21.Name = "colField21"
        '
        'colField31
        '
        Me.colField31.FieldName = "Field3"
        Me.colField31.Name = "colField31"
        '
        'colField41
        '
        Me.colField41.FieldName = "Field4"
        Me.colField41.Name = "colField41"
        '
        'colField51
        '
        Me.colField51.FieldName = "Field5"
        Me.colField51.Name = "colField51"
        '
        'colField61
        '
        Me.colField61.FieldName = "Field6"
        Me.colField61.Name = "colField61"
        '
        'colField71
        '
        Me.colField71.FieldName = "Field7"
        Me.colField71.Name = "colField71"
        '
        'colField81
        '
        Me.colField81.FieldName = "Field8"
        Me.colField81.Name = "colField81"
        '
        'colField91
        '
        Me.colField91.FieldName = "Field9"
        Me.colField91.Name = "colField91"
        '
        'colField101
        '
        Me.colField101.FieldName = "Field10"
        Me.colField101.Name = "colField101"
        '
        'btnOpenLinkedAsset
        '
        Me.btnOpenLinkedAsset.Location = New System.Drawing.Point(356, 419)
        Me.btnOpenLinkedAsset.Name = "btnOpenLinkedAsset"
        Me.btnOpenLinkedAsset.Size = New System.Drawing.Size(183, 22)
        Me.btnOpenLinkedAsset.StyleController = Me.LayoutControl3
        ToolTipTitleItem1.Text = "Open Asset"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Move to the linked record"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnOpenLinkedAsset.SuperTip = SuperToolTip1
        Me.btnOpenLinkedAsset.TabIndex = 63
        Me.btnOpenLinkedAsset.Text = "Open Asset"
        '
        'dataLinked
        '
        Me.dataLinked.DataSource = Me.bsLinks
        Me.dataLinked.Location = New System.Drawing.Point(356, 283)
        Me.dataLinked.Name = "dataLinked"
        Me.dataLinked.Size = New System.Drawing.Size(183, 19)
        Me.dataLinked.StyleController = Me.LayoutControl3
        Me.dataLinked.TabIndex = 62
        Me.dataLinked.Text = "DataNavigator1"
        '
        'bsLinks
        '
        Me.bsLinks.DataMember = "Rec_Links"
        Me.bsLinks.DataSource = Me.EvvaRixDataSet
        '
        'gridLinked
        '
        Me.gridLinked.DataSource = Me.bsLinks
        Me.gridLinked.Location = New System.Drawing.Point(36, 283)
        Me.gridLinked.MainView = Me.GridView5
        Me.gridLinked.MenuManager = Me.RibbonControl1
        Me.gridLinked.Name = "gridLinked"
        Me.gridLinked.Size = New System.Drawing.Size(316, 158)
        Me.gridLinked.TabIndex = 61
        Me.gridLinked.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLinkID, Me.colParentID2, Me.colChildID, Me.colDescription3})
        Me.GridView5.GridControl = Me.gridLinked
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colLinkID
        '
        Me.colLinkID.FieldName = "LinkID"
        Me.colLinkID.Name = "colLinkID"
        '
        'colParentID2
        '
        Me.colParentID2.FieldName = "ParentID"
        Me.colParentID2.Name = "colParentID2"
        '
        'colChildID
        '
        Me.colChildID.FieldName = "ChildID"
        Me.colChildID.Name = "colChildID"
        '
        'colDescription3
        '
        Me.colDescription3.FieldName = "Description"
        Me.colDescription3.Name = "colDescription3"
        Me.colDescription3.Visible = True
        Me.colDescription3.VisibleIndex = 0
        '
        'picBarcode
        '
        Me.picBarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsAssets, "Barcode", True))
        Me.picBarcode.Location = New System.Drawing.Point(49, 283)
        Me.picBarcode.Name = "picBarcode"
        Me.picBarcode.Size = New System.Drawing.Size(669, 158)
        Me.picBarcode.TabIndex = 55
        Me.picBarcode.TabStop = False
        '
        'btnAppraisal
        '
        Me.btnAppraisal.Location = New System.Drawing.Point(869, 283)
        Me.btnAppraisal.Name = "btnAppraisal"
        Me.btnAppraisal.Size = New System.Drawing.Size(108, 22)
        Me.btnAppraisal.StyleController = Me.LayoutControl3
        ToolTipTitleItem2.Text = "Calculate Value"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Calcualte the asset's depreciation"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAppraisal.SuperTip = SuperToolTip2
        Me.btnAppraisal.TabIndex = 54
        Me.btnAppraisal.Text = "Calculate Value"
        '
        'picPicture
        '
        Me.picPicture.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsAssets, "Picture", True))
        Me.picPicture.Location = New System.Drawing.Point(36, 283)
        Me.picPicture.MenuManager = Me.RibbonControl1
        Me.picPicture.Name = "picPicture"
        Me.picPicture.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picPicture.Size = New System.Drawing.Size(209, 158)
        Me.picPicture.StyleController = Me.LayoutControl3
        Me.picPicture.TabIndex = 56
        '
        'btnClearProperty
        '
        Me.btnClearProperty.Location = New System.Drawing.Point(764, 346)
        Me.btnClearProperty.Name = "btnClearProperty"
        Me.btnClearProperty.Size = New System.Drawing.Size(225, 22)
        Me.btnClearProperty.StyleController = Me.LayoutControl3
        ToolTipTitleItem3.Text = "Clear Assignment"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Clears the selected asset's property assignment"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnClearProperty.SuperTip = SuperToolTip3
        Me.btnClearProperty.TabIndex = 45
        Me.btnClearProperty.Text = "Clear Property"
        '
        'btnOpenPicture
        '
        Me.btnOpenPicture.Location = New System.Drawing.Point(317, 419)
        Me.btnOpenPicture.Name = "btnOpenPicture"
        Me.btnOpenPicture.Size = New System.Drawing.Size(173, 22)
        Me.btnOpenPicture.StyleController = Me.LayoutControl3
        ToolTipTitleItem4.Text = "Open - View Picture"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "View the image in the default application"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnOpenPicture.SuperTip = SuperToolTip4
        Me.btnOpenPicture.TabIndex = 58
        Me.btnOpenPicture.Text = "Open - View Picture"
        '
        'btnSetPicture
        '
        Me.btnSetPicture.Location = New System.Drawing.Point(317, 283)
        Me.btnSetPicture.Name = "btnSetPicture"
        Me.btnSetPicture.Size = New System.Drawing.Size(173, 22)
        Me.btnSetPicture.StyleController = Me.LayoutControl3
        ToolTipTitleItem5.Text = "Set Image"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Set or change asset's picture"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnSetPicture.SuperTip = SuperToolTip5
        Me.btnSetPicture.TabIndex = 57
        Me.btnSetPicture.Text = "Set Image"
        '
        'btnSelectProperty
        '
        Me.btnSelectProperty.Location = New System.Drawing.Point(524, 346)
        Me.btnSelectProperty.Name = "btnSelectProperty"
        Me.btnSelectProperty.Size = New System.Drawing.Size(236, 22)
        Me.btnSelectProperty.StyleController = Me.LayoutControl3
        ToolTipTitleItem6.Text = "Select Property"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Select and assign a property to the selected asset"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnSelectProperty.SuperTip = SuperToolTip6
        Me.btnSelectProperty.TabIndex = 44
        Me.btnSelectProperty.Text = "Select Property"
        '
        'btnExportPicture
        '
        Me.btnExportPicture.Location = New System.Drawing.Point(317, 309)
        Me.btnExportPicture.Name = "btnExportPicture"
        Me.btnExportPicture.Size = New System.Drawing.Size(173, 22)
        Me.btnExportPicture.StyleController = Me.LayoutControl3
        ToolTipTitleItem7.Text = "Export Image"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Save a copy of the picture to file"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.btnExportPicture.SuperTip = SuperToolTip7
        Me.btnExportPicture.TabIndex = 60
        Me.btnExportPicture.Text = "Export Image"
        '
        'txtPropertyPhone
        '
        Me.txtPropertyPhone.Location = New System.Drawing.Point(625, 300)
        Me.txtPropertyPhone.MenuManager = Me.RibbonControl1
        Me.txtPropertyPhone.Name = "txtPropertyPhone"
        Me.txtPropertyPhone.Properties.ReadOnly = True
        Me.txtPropertyPhone.Size = New System.Drawing.Size(364, 20)
        Me.txtPropertyPhone.StyleController = Me.LayoutControl3
        Me.txtPropertyPhone.TabIndex = 43
        '
        'txtPropertyContactTitle
        '
        Me.txtPropertyContactTitle.Location = New System.Drawing.Point(625, 276)
        Me.txtPropertyContactTitle.MenuManager = Me.RibbonControl1
        Me.txtPropertyContactTitle.Name = "txtPropertyContactTitle"
        Me.txtPropertyContactTitle.Properties.ReadOnly = True
        Me.txtPropertyContactTitle.Size = New System.Drawing.Size(364, 20)
        Me.txtPropertyContactTitle.StyleController = Me.LayoutControl3
        Me.txtPropertyContactTitle.TabIndex = 42
        '
        'txtPropertyContact
        '
        Me.txtPropertyContact.Location = New System.Drawing.Point(625, 252)
        Me.txtPropertyContact.MenuManager = Me.RibbonControl1
        Me.txtPropertyContact.Name = "txtPropertyContact"
        Me.txtPropertyContact.Properties.ReadOnly = True
        Me.txtPropertyContact.Size = New System.Drawing.Size(364, 20)
        Me.txtPropertyContact.StyleController = Me.LayoutControl3
        Me.txtPropertyContact.TabIndex = 41
        '
        'txtPropertyState
        '
        Me.txtPropertyState.Location = New System.Drawing.Point(125, 348)
        Me.txtPropertyState.MenuManager = Me.RibbonControl1
        Me.txtPropertyState.Name = "txtPropertyState"
        Me.txtPropertyState.Properties.ReadOnly = True
        Me.txtPropertyState.Size = New System.Drawing.Size(146, 20)
        Me.txtPropertyState.StyleController = Me.LayoutControl3
        Me.txtPropertyState.TabIndex = 39
        '
        'txtPropertyCity
        '
        Me.txtPropertyCity.Location = New System.Drawing.Point(125, 324)
        Me.txtPropertyCity.MenuManager = Me.RibbonControl1
        Me.txtPropertyCity.Name = "txtPropertyCity"
        Me.txtPropertyCity.Properties.ReadOnly = True
        Me.txtPropertyCity.Size = New System.Drawing.Size(373, 20)
        Me.txtPropertyCity.StyleController = Me.LayoutControl3
        Me.txtPropertyCity.TabIndex = 38
        '
        'txtPropertyPostal
        '
        Me.txtPropertyPostal.Location = New System.Drawing.Point(376, 348)
        Me.txtPropertyPostal.MenuManager = Me.RibbonControl1
        Me.txtPropertyPostal.Name = "txtPropertyPostal"
        Me.txtPropertyPostal.Properties.ReadOnly = True
        Me.txtPropertyPostal.Size = New System.Drawing.Size(122, 20)
        Me.txtPropertyPostal.StyleController = Me.LayoutControl3
        Me.txtPropertyPostal.TabIndex = 40
        '
        'txtPropertyAddress2
        '
        Me.txtPropertyAddress2.Location = New System.Drawing.Point(125, 300)
        Me.txtPropertyAddress2.MenuManager = Me.RibbonControl1
        Me.txtPropertyAddress2.Name = "txtPropertyAddress2"
        Me.txtPropertyAddress2.Properties.ReadOnly = True
        Me.txtPropertyAddress2.Size = New System.Drawing.Size(373, 20)
        Me.txtPropertyAddress2.StyleController = Me.LayoutControl3
        Me.txtPropertyAddress2.TabIndex = 37
        '
        'txtPropertyAddress1
        '
        Me.txtPropertyAddress1.Location = New System.Drawing.Point(125, 276)
        Me.txtPropertyAddress1.MenuManager = Me.RibbonControl1
        Me.txtPropertyAddress1.Name = "txtPropertyAddress1"
        Me.txtPropertyAddress1.Properties.ReadOnly = True
        Me.txtPropertyAddress1.Size = New System.Drawing.Size(373, 20)
        Me.txtPropertyAddress1.StyleController = Me.LayoutControl3
        Me.txtPropertyAddress1.TabIndex = 36
        '
        'txtPropertyDescription
        '
        Me.txtPropertyDescription.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsAssets, "PropertyID", True))
        Me.txtPropertyDescription.Location = New System.Drawing.Point(125, 252)
        Me.txtPropertyDescription.MenuManager = Me.RibbonControl1
        Me.txtPropertyDescription.Name = "txtPropertyDescription"
        Me.txtPropertyDescription.Properties.ReadOnly = True
        Me.txtPropertyDescription.Size = New System.Drawing.Size(373, 20)
        Me.txtPropertyDescription.StyleController = Me.LayoutControl3
        Me.txtPropertyDescription.TabIndex = 35
        '
        'btnOpenAttachment
        '
        Me.btnOpenAttachment.Location = New System.Drawing.Point(576, 332)
        Me.btnOpenAttachment.Name = "btnOpenAttachment"
        Me.btnOpenAttachment.Size = New System.Drawing.Size(205, 22)
        Me.btnOpenAttachment.StyleController = Me.LayoutControl3
        ToolTipTitleItem8.Text = "Open Link"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Opens the attachment with it's default program"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.btnOpenAttachment.SuperTip = SuperToolTip8
        Me.btnOpenAttachment.TabIndex = 34
        Me.btnOpenAttachment.Text = "Open Link"
        '
        'btnBarcodeExport
        '
        Me.btnBarcodeExport.Location = New System.Drawing.Point(755, 375)
        Me.btnBarcodeExport.Name = "btnBarcodeExport"
        Me.btnBarcodeExport.Size = New System.Drawing.Size(210, 22)
        Me.btnBarcodeExport.StyleController = Me.LayoutControl3
        ToolTipTitleItem9.Text = "Export Bar Code"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Save a copy of the bar code picture to file"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.btnBarcodeExport.SuperTip = SuperToolTip9
        Me.btnBarcodeExport.TabIndex = 33
        Me.btnBarcodeExport.Text = "Export"
        '
        'btnBarcodeGetSerial
        '
        Me.btnBarcodeGetSerial.Location = New System.Drawing.Point(755, 349)
        Me.btnBarcodeGetSerial.Name = "btnBarcodeGetSerial"
        Me.btnBarcodeGetSerial.Size = New System.Drawing.Size(210, 22)
        Me.btnBarcodeGetSerial.StyleController = Me.LayoutControl3
        ToolTipTitleItem10.Text = "Retrieve Serial No"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Insert's the asset's serial number in to the bar code text field"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.btnBarcodeGetSerial.SuperTip = SuperToolTip10
        Me.btnBarcodeGetSerial.TabIndex = 32
        Me.btnBarcodeGetSerial.Text = "Retrieve Reference ID"
        '
        'btnBarcodeDesigner
        '
        Me.btnBarcodeDesigner.Location = New System.Drawing.Point(755, 323)
        Me.btnBarcodeDesigner.Name = "btnBarcodeDesigner"
        Me.btnBarcodeDesigner.Size = New System.Drawing.Size(210, 22)
        Me.btnBarcodeDesigner.StyleController = Me.LayoutControl3
        ToolTipTitleItem11.Text = "Bar Code Designer"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Opens the bar code designer"
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.btnBarcodeDesigner.SuperTip = SuperToolTip11
        Me.btnBarcodeDesigner.TabIndex = 31
        Me.btnBarcodeDesigner.Text = "Barcode Designer"
        '
        'txtBarcode
        '
        Me.txtBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "BarcodeText", True))
        Me.txtBarcode.Location = New System.Drawing.Point(755, 299)
        Me.txtBarcode.MenuManager = Me.RibbonControl1
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Size = New System.Drawing.Size(210, 20)
        Me.txtBarcode.StyleController = Me.LayoutControl3
        Me.txtBarcode.TabIndex = 30
        '
        'btnEditAttachment
        '
        Me.btnEditAttachment.Location = New System.Drawing.Point(576, 306)
        Me.btnEditAttachment.Name = "btnEditAttachment"
        Me.btnEditAttachment.Size = New System.Drawing.Size(205, 22)
        Me.btnEditAttachment.StyleController = Me.LayoutControl3
        ToolTipTitleItem12.Text = "Edit Link"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Allows you to edit the attachment's path"
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.btnEditAttachment.SuperTip = SuperToolTip12
        Me.btnEditAttachment.TabIndex = 28
        Me.btnEditAttachment.Text = "Edit Link"
        '
        'gridAttachments
        '
        Me.gridAttachments.DataSource = Me.bsAttachments
        Me.gridAttachments.Location = New System.Drawing.Point(165, 283)
        Me.gridAttachments.MainView = Me.GridView2
    End Sub

End Class
