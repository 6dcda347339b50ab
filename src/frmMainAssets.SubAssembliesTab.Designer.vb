Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'EmptySpaceItem19
        '
        Me.EmptySpaceItem19.Size = New System.Drawing.Size(22, 120)
        Me.EmptySpaceItem19.Text = "EmptySpaceItem19"
        Me.EmptySpaceItem19.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem17
        '
        Me.EmptySpaceItem17.AllowHotTrack = False
        Me.EmptySpaceItem17.CustomizationFormText = "EmptySpaceItem17"
        Me.EmptySpaceItem17.Location = New System.Drawing.Point(0, 120)
        Me.EmptySpaceItem17.Name = "EmptySpaceItem17"
        Me.EmptySpaceItem17.Size = New System.Drawing.Size(969, 85)
        Me.EmptySpaceItem17.Text = "EmptySpaceItem17"
        Me.EmptySpaceItem17.TextSize = New System.Drawing.Size(0, 0)
        '
        'tabBarcode
        '
        Me.tabBarcode.CustomizationFormText = "LayoutControlGroup5"
        Me.tabBarcode.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupBarcode, Me.EmptySpaceItem33, Me.EmptySpaceItem34})
        Me.tabBarcode.Location = New System.Drawing.Point(0, 0)
        Me.tabBarcode.Name = "tabBarcode"
        Me.tabBarcode.Size = New System.Drawing.Size(969, 205)
        Me.tabBarcode.Text = "Barcode"
        '
        'groupBarcode
        '
        Me.groupBarcode.CustomizationFormText = "Bar Code"
        Me.groupBarcode.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem48, Me.lblBarcodeText, Me.LayoutControlItem32, Me.EmptySpaceItem39})
        Me.groupBarcode.Location = New System.Drawing.Point(13, 0)
        Me.groupBarcode.Name = "groupBarcode"
        Me.groupBarcode.Size = New System.Drawing.Size(944, 205)
        Me.groupBarcode.Text = "Barcode"
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.btnBarcodeDesigner
        Me.LayoutControlItem30.CustomizationFormText = "LayoutControlItem30"
        Me.LayoutControlItem30.Location = New System.Drawing.Point(706, 40)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(214, 26)
        Me.LayoutControlItem30.Text = "LayoutControlItem30"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem30.TextToControlDistance = 0
        Me.LayoutControlItem30.TextVisible = False
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.btnBarcodeGetSerial
        Me.LayoutControlItem31.CustomizationFormText = "LayoutControlItem31"
        Me.LayoutControlItem31.Location = New System.Drawing.Point(706, 66)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(214, 26)
        Me.LayoutControlItem31.Text = "LayoutControlItem31"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextToControlDistance = 0
        Me.LayoutControlItem31.TextVisible = False
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.picBarcode
        Me.LayoutControlItem48.CustomizationFormText = "LayoutControlItem48"
        Me.LayoutControlItem48.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(673, 162)
        Me.LayoutControlItem48.Text = "LayoutControlItem48"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem48.TextToControlDistance = 0
        Me.LayoutControlItem48.TextVisible = False
        '
        'lblBarcodeText
        '
        Me.lblBarcodeText.Control = Me.txtBarcode
        Me.lblBarcodeText.CustomizationFormText = "Bar Code Text"
        Me.lblBarcodeText.Location = New System.Drawing.Point(706, 0)
        Me.lblBarcodeText.Name = "lblBarcodeText"
        Me.lblBarcodeText.Size = New System.Drawing.Size(214, 40)
        Me.lblBarcodeText.Text = "Barcode Text"
        Me.lblBarcodeText.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblBarcodeText.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.btnBarcodeExport
        Me.LayoutControlItem32.CustomizationFormText = "LayoutControlItem32"
        Me.LayoutControlItem32.Location = New System.Drawing.Point(706, 92)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(214, 70)
        Me.LayoutControlItem32.Text = "LayoutControlItem32"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextToControlDistance = 0
        Me.LayoutControlItem32.TextVisible = False
        '
        'EmptySpaceItem39
        '
        Me.EmptySpaceItem39.AllowHotTrack = False
        Me.EmptySpaceItem39.CustomizationFormText = "EmptySpaceItem39"
        Me.EmptySpaceItem39.Location = New System.Drawing.Point(673, 0)
        Me.EmptySpaceItem39.Name = "EmptySpaceItem39"
        Me.EmptySpaceItem39.Size = New System.Drawing.Size(33, 162)
        Me.EmptySpaceItem39.Text = "EmptySpaceItem39"
        Me.EmptySpaceItem39.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem33
        '
        Me.EmptySpaceItem33.AllowHotTrack = False
        Me.EmptySpaceItem33.CustomizationFormText = "EmptySpaceItem33"
        Me.EmptySpaceItem33.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem33.Name = "EmptySpaceItem33"
        Me.EmptySpaceItem33.Size = New System.Drawing.Size(13, 205)
        Me.EmptySpaceItem33.Text = "EmptySpaceItem33"
        Me.EmptySpaceItem33.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem34
        '
        Me.EmptySpaceItem34.AllowHotTrack = False
        Me.EmptySpaceItem34.CustomizationFormText = "EmptySpaceItem34"
        Me.EmptySpaceItem34.Location = New System.Drawing.Point(957, 0)
        Me.EmptySpaceItem34.Name = "EmptySpaceItem34"
        Me.EmptySpaceItem34.Size = New System.Drawing.Size(12, 205)
        Me.EmptySpaceItem34.Text = "EmptySpaceItem34"
        Me.EmptySpaceItem34.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpDisposition
        '
        Me.grpDisposition.CustomizationFormText = "Asset Disposition"
        Me.grpDisposition.ExpandButtonVisible = True
        Me.grpDisposition.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblCurrentStatus, Me.lblDateDisposed, Me.lblSalesPrice, Me.EmptySpaceItem18, Me.EmptySpaceItem25})
        Me.grpDisposition.Location = New System.Drawing.Point(0, 139)
        Me.grpDisposition.Name = "grpDisposition"
        Me.grpDisposition.Size = New System.Drawing.Size(993, 67)
        Me.grpDisposition.Text = "Asset Disposition"
        '
        'lblCurrentStatus
        '
        Me.lblCurrentStatus.Control = Me.cboCurrentStatus
        Me.lblCurrentStatus.CustomizationFormText = "Current Status"
        Me.lblCurrentStatus.Location = New System.Drawing.Point(0, 0)
        Me.lblCurrentStatus.Name = "lblCurrentStatus"
        Me.lblCurrentStatus.Size = New System.Drawing.Size(280, 24)
        Me.lblCurrentStatus.Text = "Current Status"
        Me.lblCurrentStatus.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblDateDisposed
        '
        Me.lblDateDisposed.Control = Me.dateDisposed
        Me.lblDateDisposed.CustomizationFormText = "Date Disposed"
        Me.lblDateDisposed.Location = New System.Drawing.Point(347, 0)
        Me.lblDateDisposed.Name = "lblDateDisposed"
        Me.lblDateDisposed.Size = New System.Drawing.Size(246, 24)
        Me.lblDateDisposed.Text = "Date Disposed"
        Me.lblDateDisposed.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblSalesPrice
        '
        Me.lblSalesPrice.Control = Me.calcSalesPrice
        Me.lblSalesPrice.CustomizationFormText = "Sales Price"
        Me.lblSalesPrice.Location = New System.Drawing.Point(725, 0)
        Me.lblSalesPrice.Name = "lblSalesPrice"
        Me.lblSalesPrice.Size = New System.Drawing.Size(244, 24)
        Me.lblSalesPrice.Text = "Sales Price"
        Me.lblSalesPrice.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem18
        '
        Me.EmptySpaceItem18.AllowHotTrack = False
        Me.EmptySpaceItem18.CustomizationFormText = "EmptySpaceItem18"
        Me.EmptySpaceItem18.Location = New System.Drawing.Point(280, 0)
        Me.EmptySpaceItem18.Name = "EmptySpaceItem18"
        Me.EmptySpaceItem18.Size = New System.Drawing.Size(67, 24)
        Me.EmptySpaceItem18.Text = "EmptySpaceItem18"
        Me.EmptySpaceItem18.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem25
        '
        Me.EmptySpaceItem25.AllowHotTrack = False
        Me.EmptySpaceItem25.CustomizationFormText = "EmptySpaceItem25"
        Me.EmptySpaceItem25.Location = New System.Drawing.Point(593, 0)
        Me.EmptySpaceItem25.Name = "EmptySpaceItem25"
        Me.EmptySpaceItem25.Size = New System.Drawing.Size(132, 24)
        Me.EmptySpaceItem25.Text = "EmptySpaceItem25"
        Me.EmptySpaceItem25.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupSubSpecs
        '
        Me.groupSubSpecs.CustomizationFormText = "Specifications and Notes"
        Me.groupSubSpecs.ExpandButtonVisible = True
        Me.groupSubSpecs.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblSubSpecs})
        Me.groupSubSpecs.Location = New System.Drawing.Point(582, 283)
        Me.groupSubSpecs.Name = "groupSubSpecs"
        Me.groupSubSpecs.Size = New System.Drawing.Size(411, 174)
        Me.groupSubSpecs.Text = "Specifications and Notes"
        '
        'lblSubSpecs
        '
        Me.lblSubSpecs.Control = Me.txtSubSpecs
        Me.lblSubSpecs.CustomizationFormText = "lblSubSpecs"
        Me.lblSubSpecs.Location = New System.Drawing.Point(0, 0)
        Me.lblSubSpecs.Name = "lblSubSpecs"
        Me.lblSubSpecs.Size = New System.Drawing.Size(387, 131)
        Me.lblSubSpecs.Text = "lblSubSpecs"
        Me.lblSubSpecs.TextSize = New System.Drawing.Size(0, 0)
        Me.lblSubSpecs.TextToControlDistance = 0
        Me.lblSubSpecs.TextVisible = False
        '
        'txtSubSpecs
        '
        Me.txtSubSpecs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Specs", True))
        Me.txtSubSpecs.Location = New System.Drawing.Point(606, 326)
        Me.txtSubSpecs.MenuManager = Me.RibbonControl1
        Me.txtSubSpecs.Name = "txtSubSpecs"
        Me.txtSubSpecs.Size = New System.Drawing.Size(383, 127)
        Me.txtSubSpecs.StyleController = Me.LayoutControl2
        Me.txtSubSpecs.TabIndex = 19
        Me.txtSubSpecs.UseOptimizedRendering = True
        '
        'bsAssemblies
        '
        Me.bsAssemblies.DataMember = "Assemblies"
        Me.bsAssemblies.DataSource = Me.EvvaRixDataSet
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnSetAssemblyFields)
        Me.LayoutControl2.Controls.Add(Me.btnSubManufacturer)
        Me.LayoutControl2.Controls.Add(Me.btnCheckChildReference)
        Me.LayoutControl2.Controls.Add(Me.btnAutoChildReference)
        Me.LayoutControl2.Controls.Add(Me.txtChildReference)
        Me.LayoutControl2.Controls.Add(Me.gridAssemblies)
        Me.LayoutControl2.Controls.Add(Me.dataAssemblies)
        Me.LayoutControl2.Controls.Add(Me.txtSubSpecs)
        Me.LayoutControl2.Controls.Add(Me.txtChildModelNo)
        Me.LayoutControl2.Controls.Add(Me.txtChildManufacturer)
        Me.LayoutControl2.Controls.Add(Me.txtChildDescription)
        Me.LayoutControl2.Controls.Add(Me.txtChildSerialNo)
        Me.LayoutControl2.Controls.Add(Me.txtValue1)
        Me.LayoutControl2.Controls.Add(Me.txtValue3)
        Me.LayoutControl2.Controls.Add(Me.txtValue4)
        Me.LayoutControl2.Controls.Add(Me.txtValue5)
        Me.LayoutControl2.Controls.Add(Me.txtValue6)
        Me.LayoutControl2.Controls.Add(Me.txtValue7)
        Me.LayoutControl2.Controls.Add(Me.txtValue8)
        Me.LayoutControl2.Controls.Add(Me.txtValue9)
        Me.LayoutControl2.Controls.Add(Me.txtValue10)
        Me.LayoutControl2.Controls.Add(Me.txtValue2)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnSetAssemblyFields
        '
        Me.btnSetAssemblyFields.Location = New System.Drawing.Point(467, 431)
        Me.btnSetAssemblyFields.Name = "btnSetAssemblyFields"
        Me.btnSetAssemblyFields.Size = New System.Drawing.Size(111, 22)
        Me.btnSetAssemblyFields.StyleController = Me.LayoutControl2
        ToolTipTitleItem49.Text = "Setup Fields"
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Sets the fields titles for the selected sub assembly"
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        SuperToolTip49.Items.Add(ToolTipItem49)
        Me.btnSetAssemblyFields.SuperTip = SuperToolTip49
        Me.btnSetAssemblyFields.TabIndex = 35
        Me.btnSetAssemblyFields.Text = "Setup Fields"
        '
        'btnSubManufacturer
        '
        Me.btnSubManufacturer.Location = New System.Drawing.Point(413, 381)
        Me.btnSubManufacturer.Name = "btnSubManufacturer"
        Me.btnSubManufacturer.Size = New System.Drawing.Size(165, 22)
        Me.btnSubManufacturer.StyleController = Me.LayoutControl2
        Me.btnSubManufacturer.TabIndex = 34
        Me.btnSubManufacturer.Text = "Select"
        '
        'btnCheckChildReference
        '
        Me.btnCheckChildReference.Location = New System.Drawing.Point(415, 355)
        Me.btnCheckChildReference.Name = "btnCheckChildReference"
        Me.btnCheckChildReference.Size = New System.Drawing.Size(163, 22)
        Me.btnCheckChildReference.StyleController = Me.LayoutControl2
        ToolTipTitleItem50.Text = "Check Reference"
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Checks to see if the reference is unique in the database"
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        SuperToolTip50.Items.Add(ToolTipItem50)
        Me.btnCheckChildReference.SuperTip = SuperToolTip50
        Me.btnCheckChildReference.TabIndex = 23
        Me.btnCheckChildReference.Text = "Check"
        '
        'btnAutoChildReference
        '
        Me.btnAutoChildReference.Location = New System.Drawing.Point(234, 355)
        Me.btnAutoChildReference.Name = "btnAutoChildReference"
        Me.btnAutoChildReference.Size = New System.Drawing.Size(78, 22)
        Me.btnAutoChildReference.StyleController = Me.LayoutControl2
        ToolTipTitleItem51.Text = "Auto"
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Create a reference ID based on the description field"
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        SuperToolTip51.Items.Add(ToolTipItem51)
        Me.btnAutoChildReference.SuperTip = SuperToolTip51
        Me.btnAutoChildReference.TabIndex = 22
        Me.btnAutoChildReference.Text = "Auto"
        '
        'txtChildReference
        '
        Me.txtChildReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Reference", True))
        Me.txtChildReference.Location = New System.Drawing.Point(92, 355)
        Me.txtChildReference.MenuManager = Me.RibbonControl1
        Me.txtChildReference.Name = "txtChildReference"
        Me.txtChildReference.Size = New System.Drawing.Size(138, 20)
        Me.txtChildReference.StyleController = Me.LayoutControl2
        Me.txtChildReference.TabIndex = 21
        '
        'gridAssemblies
        '
        Me.gridAssemblies.DataSource = Me.bsAssemblies
        Me.gridAssemblies.Location = New System.Drawing.Point(24, 43)
        Me.gridAssemblies.MainView = Me.GridView1
        Me.gridAssemblies.MenuManager = Me.RibbonControl1
        Me.gridAssemblies.Name = "gridAssemblies"
        Me.gridAssemblies.Size = New System.Drawing.Size(554, 242)
        Me.gridAssemblies.TabIndex = 16
        Me.gridAssemblies.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssemblyID, Me.colAssetID, Me.colReference1, Me.colDescription1, Me.colManufacturer1, Me.colSerialNo1, Me.colModelNo1, Me.colNotes1, Me.colInService1, Me.colGroupTitle, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10, Me.colValue1, Me.colValue2, Me.colValue3, Me.colValue4, Me.colValue5, Me.colValue6, Me.colValue7, Me.colValue8, Me.colValue9, Me.colValue10})
        Me.GridView1.GridControl = Me.gridAssemblies
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colAssemblyID
        '
        Me.colAssemblyID.FieldName = "AssemblyID"
        Me.colAssemblyID.Name = "colAssemblyID"
        '
        'colAssetID
        '
        Me.colAssetID.FieldName = "AssetID"
        Me.colAssetID.Name = "colAssetID"
        '
        'colReference1
        '
        Me.colReference1.FieldName = "Reference"
        Me.colReference1.Name = "colReference1"
        '
        'colDescription1
        '
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 0
        '
        'colManufacturer1
        '
        Me.colManufacturer1.FieldName = "Manufacturer"
        Me.colManufacturer1.Name = "colManufacturer1"
        Me.colManufacturer1.Visible = True
        Me.colManufacturer1.VisibleIndex = 1
        '
        'colSerialNo1
        '
        Me.colSerialNo1.FieldName = "SerialNo"
        Me.colSerialNo1.Name = "colSerialNo1"
        Me.colSerialNo1.Visible = True
        Me.colSerialNo1.VisibleIndex = 2
        '
        'colModelNo1
        '
        Me.colModelNo1.FieldName = "ModelNo"
        Me.colModelNo1.Name = "colModelNo1"
        Me.colModelNo1.Visible = True
        Me.colModelNo1.VisibleIndex = 3
        '
        'colNotes1
        '
        Me.colNotes1.FieldName = "Notes"
        Me.colNotes1.Name = "colNotes1"
        '
        'colInService1
        '
        Me.colInService1.FieldName = "InService"
        Me.colInService1.Name = "colInService1"
        '
        'colGroupTitle
        '
        Me.colGroupTitle.FieldName = "GroupTitle"
        Me.colGroupTitle.Name = "colGroupTitle"
        '
        'colField1
        '
        Me.colField1.FieldName = "Field1"
        Me.colField1.Name = "colField1"
        '
        'colField2
        '
        Me.colField2.FieldName = "Field2"
        Me.colField2.Name = "colField2"
        '
        'colField3
        '
        Me.colField3.FieldName = "Field3"
        Me.colField3.Name = "colField3"
        '
        'colField4
        '
        Me.colField4.FieldName = "Field4"
        Me.colField4.Name = "colField4"
        '
        'colField5
        '
        Me.colField5.FieldName = "Field5"
        Me.colField5.Name = "colField5"
        '
        'colField6
        '
        Me.colField6.FieldName = "Field6"
        Me.colField6.Name = "colField6"
        '
        'colField7
        '
        Me.colField7.FieldName = "Field7"
        Me.colField7.Name = "colField7"
        '
        'colField8
        '
        Me.colField8.FieldName = "Field8"
        Me.colField8.Name = "colField8"
        '
        'colField9
        '
        Me.colField9.FieldName = "Field9"
        Me.colField9.Name = "colField9"
        '
        'colField10
        '
        Me.colField10.FieldName = "Field10"
        Me.colField10.Name = "colField10"
        '
        'colValue1
        '
        Me.colValue1.FieldName = "Value1"
        Me.colValue1.Name = "colValue1"
        '
        'colValue2
        '
        Me.colValue2.FieldName = "Value2"
        Me.colValue2.Name = "colValue2"
        '
        'colValue3
        '
        Me.colValue3.FieldName = "Value3"
        Me.colValue3.Name = "colValue3"
        '
        'colValue4
        '
        Me.colValue4.FieldName = "Value4"
        Me.colValue4.Name = "colValue4"
        '
        'colValue5
        '
        Me.colValue5.FieldName = "Value5"
        Me.colValue5.Name = "colValue5"
        '
        'colValue6
        '
        Me.colValue6.FieldName = "Value6"
        Me.colValue6.Name = "colValue6"
        '
        'colValue7
        '
        Me.colValue7.FieldName = "Value7"
        Me.colValue7.Name = "colValue7"
        '
        'colValue8
        '
        Me.colValue8.FieldName = "Value8"
        Me.colValue8.Name = "colValue8"
        '
        'colValue9
        '
        Me.colValue9.FieldName = "Value9"
        Me.colValue9.Name = "colValue9"
        '
        'colValue10
        '
        Me.colValue10.FieldName = "Value10"
        Me.colValue10.Name = "colValue10"
        '
        'dataAssemblies
        '
        Me.dataAssemblies.DataSource = Me.bsAssemblies
        Me.dataAssemblies.Location = New System.Drawing.Point(24, 289)
        Me.dataAssemblies.Name = "dataAssemblies"
        Me.dataAssemblies.Size = New System.Drawing.Size(206, 19)
        Me.dataAssemblies.StyleController = Me.LayoutControl2
        Me.dataAssemblies.TabIndex = 20
        Me.dataAssemblies.Text = "DataNavigator1"
        '
        'txtChildModelNo
        '
        Me.txtChildModelNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "ModelNo", True))
        Me.txtChildModelNo.Location = New System.Drawing.Point(92, 431)
        Me.txtChildModelNo.MenuManager = Me.RibbonControl1
        Me.txtChildModelNo.Name = "txtChildModelNo"
        Me.txtChildModelNo.Size = New System.Drawing.Size(220, 20)
        Me.txtChildModelNo.StyleController = Me.LayoutControl2
        Me.txtChildModelNo.TabIndex = 7
        '
        'txtChildManufacturer
        '
        Me.txtChildManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Manufacturer", True))
        Me.txtChildManufacturer.Location = New System.Drawing.Point(92, 407)
        Me.txtChildManufacturer.MenuManager = Me.RibbonControl1
        Me.txtChildManufacturer.Name = "txtChildManufacturer"
        Me.txtChildManufacturer.Size = New System.Drawing.Size(220, 20)
        Me.txtChildManufacturer.StyleController = Me.LayoutControl2
        Me.txtChildManufacturer.TabIndex = 6
        '
        'txtChildDescription
        '
        Me.txtChildDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Description", True))
        Me.txtChildDescription.Location = New System.Drawing.Point(92, 381)
        Me.txtChildDescription.MenuManager = Me.RibbonControl1
        Me.txtChildDescription.Name = "txtChildDescription"
        Me.txtChildDescription.Size = New System.Drawing.Size(220, 20)
        Me.txtChildDescription.StyleController = Me.LayoutControl2
        Me.txtChildDescription.TabIndex = 4
        '
        'txtChildSerialNo
        '
        Me.txtChildSerialNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "SerialNo", True))
        Me.txtChildSerialNo.Location = New System.Drawing.Point(378, 407)
        Me.txtChildSerialNo.MenuManager = Me.RibbonControl1
        Me.txtChildSerialNo.Name = "txtChildSerialNo"
        Me.txtChildSerialNo.Size = New System.Drawing.Size(200, 20)
        Me.txtChildSerialNo.StyleController = Me.LayoutControl2
        Me.txtChildSerialNo.TabIndex = 8
        '
        'txtValue1
        '
        Me.txtValue1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value1", True))
        Me.txtValue1.Location = New System.Drawing.Point(699, 43)
        Me.txtValue1.MenuManager = Me.RibbonControl1
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue1.Size = New System.Drawing.Size(270, 20)
        Me.txtValue1.StyleController = Me.LayoutControl2
        Me.txtValue1.TabIndex = 9
        '
        'txtValue3
        '
        Me.txtValue3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value3", True))
        Me.txtValue3.Location = New System.Drawing.Point(699, 91)
        Me.txtValue3.MenuManager = Me.RibbonControl1
        Me.txtValue3.Name = "txtValue3"
        Me.txtValue3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue3.Size = New System.Drawing.Size(270, 20)
        Me.txtValue3.StyleController = Me.LayoutControl2
        Me.txtValue3.TabIndex = 11
        '
        'txtValue4
        '
        Me.txtValue4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value4", True))
        Me.txtValue4.Location = New System.Drawing.Point(699, 115)
        Me.txtValue4.MenuManager = Me.RibbonControl1
        Me.txtValue4.Name = "txtValue4"
        Me.txtValue4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue4.Size = New System.Drawing.Size(270, 20)
        Me.txtValue4.StyleController = Me.LayoutControl2
        Me.txtValue4.TabIndex = 12
        '
        'txtValue5
        '
        Me.txtValue5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value5", True))
        Me.txtValue5.Location = New System.Drawing.Point(699, 139)
        Me.txtValue5.MenuManager = Me.RibbonControl1
        Me.txtValue5.Name = "txtValue5"
        Me.txtValue5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue5.Size = New System.Drawing.Size(270, 20)
        Me.txtValue5.StyleController = Me.LayoutControl2
        Me.txtValue5.TabIndex = 13
        '
        'txtValue6
        '
        Me.txtValue6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value6", True))
        Me.txtValue6.Location = New System.Drawing.Point(699, 163)
        Me.txtValue6.MenuManager = Me.RibbonControl1
        Me.txtValue6.Name = "txtValue6"
        Me.txtValue6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue6.Size = New System.Drawing.Size(270, 20)
        Me.txtValue6.StyleController = Me.LayoutControl2
        Me.txtValue6.TabIndex = 14
        '
        'txtValue7
        '
        Me.txtValue7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value7", True))
        Me.txtValue7.Location = New System.Drawing.Point(699, 187)
        Me.txtValue7.MenuManager = Me.RibbonControl1
        Me.txtValue7.Name = "txtValue7"
        Me.txtValue7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue7.Size = New System.Drawing.Size(270, 20)
        Me.txtValue7.StyleController = Me.LayoutControl2
        Me.txtValue7.TabIndex = 15
        '
        'txtValue8
        '
        Me.txtValue8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value8", True))
        Me.txtValue8.Location = New System.Drawing.Point(699, 211)
        Me.txtValue8.MenuManager = Me.RibbonControl1
        Me.txtValue8.Name = "txtValue8"
        Me.txtValue8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue8.Size = New System.Drawing.Size(270, 20)
        Me.txtValue8.StyleController = Me.LayoutControl2
        Me.txtValue8.TabIndex = 5
        '
        'txtValue9
        '
        Me.txtValue9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value9", True))
        Me.txtValue9.Location = New System.Drawing.Point(699, 235)
        Me.txtValue9.MenuManager = Me.RibbonControl1
        Me.txtValue9.Name = "txtValue9"
        Me.txtValue9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue9.Size = New System.Drawing.Size(270, 20)
        Me.txtValue9.StyleController = Me.LayoutControl2
        Me.txtValue9.TabIndex = 17
        '
        'txtValue10
        '
        Me.txtValue10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value10", True))
        Me.txtValue10.Location = New System.Drawing.Point(699, 259)
        Me.txtValue10.MenuManager = Me.RibbonControl1
        Me.txtValue10.Name = "txtValue10"
        Me.txtValue10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue10.Size = New System.Drawing.Size(270, 20)
        Me.txtValue10.StyleController = Me.LayoutControl2
        Me.txtValue10.TabIndex = 18
        '
        'txtValue2
        '
        Me.txtValue2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Value2", True))
        Me.txtValue2.Location = New System.Drawing.Point(699, 67)
        Me.txtValue2.MenuManager = Me.RibbonControl1
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtValue2.Size = New System.Drawing.Size(270, 20)
        Me.txtValue2.StyleController = Me.LayoutControl2
        Me.txtValue2.TabIndex = 10
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupSubInformation, Me.groupSubSpecs, Me.groupAssembliesLookup, Me.groupChildIdenticication})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'groupSubInformation
        '
        Me.groupSubInformation.CustomizationFormText = "Assemby Information"
        Me.groupSubInformation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "GroupTitle", True))
        Me.groupSubInformation.ExpandButtonVisible = True
        Me.groupSubInformation.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblSub1, Me.lblSub2, Me.lblSub3, Me.lblSub4, Me.lblSub5, Me.lblSub6, Me.lblSub7, Me.lblSub8, Me.lblSub9, Me.lblSub10, Me.EmptySpaceItem21, Me.EmptySpaceItem41})
        Me.groupSubInformation.Location = New System.Drawing.Point(582, 0)
        Me.groupSubInformation.Name = "groupSubInformation"
        Me.groupSubInformation.Size = New System.Drawing.Size(411, 283)
        Me.groupSubInformation.Text = "Assemby Information"
        '
        'lblSub1
        '
        Me.lblSub1.Control = Me.txtValue1
        Me.lblSub1.CustomizationFormText = "Sub-Field 1"
        Me.lblSub1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field1", True))
        Me.lblSub1.Location = New System.Drawing.Point(25, 0)
        Me.lblSub1.Name = "lblSub1"
        Me.lblSub1.Size = New System.Drawing.Size(342, 24)
        Me.lblSub1.Text = "Sub-Field 1"
        Me.lblSub1.TextSize = New System.Drawing.Size(65, 13)
        '
        'lblSub2
        '
        Me.lblSub2.Control = Me.txtValue2
        Me.lblSub2.CustomizationFormText = "Sub-Field 2"
        Me.lblSub2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field2", True))
        Me.lblSub2.Location = New System.Drawing.Point(25, 24)
        Me.lblSub2.Name = "lblSub2"
        Me.lblSub2.Size = New System.Drawing.Size(342, 24)
        Me.lblSub2.Text = "Sub-Field 2"
        Me.lblSub2.TextSize = New System.Drawing.Size(65, 13)
        '
        'lblSub3
        '
        Me.lblSub3.Control = Me.txtValue3
        Me.lblSub3.CustomizationFormText = "Sub-Field 3"
        Me.lblSub3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field3", True))
        Me.lblSub3.Location = New System.Drawing.Point(25, 48)
        Me.lblSub3.Name = "lblSub3"
        Me.lblSub3.Size = New System.Drawing.Size(342, 24)
        Me.lblSub3.Text = "Sub-Field 3"
        Me.lblSub3.TextSize = New System.Drawing.Size(65, 13)
        '
        'lblSub4
        '
        Me.lblSub4.Control = Me.txtValue4
        Me.lblSub4.CustomizationFormText = "Sub-Field 4"
        Me.lblSub4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssemblies, "Field4", True))
        Me.lblSub4.Location = New System.Drawing.Point(25, 72)
        Me.lblSub4.Name = "lblSub4"
        Me.lblSub4.Size = New System.Drawing.Size(342, 24)
    End Sub

End Class
