' On load, the asset form applies the saved skin and grid layout, then loads every asset-related
' table into the dataset. It next fills the pick-list combos and applies user rights. RefreshData
' runs while AddingRecord is True, and UpdateCurrent runs after the flag is cleared.
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraSplashScreen
Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Events "
    Private Sub frmMainAssets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim uLF As UserLookAndFeel

        regKey = "Software\Maintenance Coordinator\Assets\MainGrid"
        ' Upper bound 11 gives TaskType twelve slots, 0 to 11, before RefreshData calls
        ' GetTaskTypes.
        ReDim modWorkFunctions.TaskType(11)
        modWorkFunctions.SettingsGuid = New Guid("2AAAAAAA-BBBB-CCCC-DDDD-1EEEEEEEEEEE")

        DevExpress.UserSkins.BonusSkins.Register()

        ' When no skin has been saved, the skin name falls back to the default look and feel's
        ' ToString text.
        uLF = UserLookAndFeel.Default
        DefaultLookAndFeel1.LookAndFeel.SkinName = _
        GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", uLF.ToString)

        ' A missing setting also returns "RELOAD", so the grid layout is restored on the first run
        ' too.
        If GetSetting("Maintenance Coordinator", "Assets", "MainGrid", "RELOAD") = "RELOAD" Then
            gridLookup.MainView.RestoreLayoutFromRegistry(regKey)
        End If

        ' The flag is written back as "RELOAD", so the next load restores the layout again.
        SaveSetting("Maintenance Coordinator", "Assets", "MainGrid", "RELOAD")

        ' Mono's Binding cannot put DBNull into a PictureBox's Image; UpdateCurrent shows the barcode.
        picBarcode.DataBindings("Image").ControlUpdateMode = ControlUpdateMode.Never
        ' AddingRecord is True only while the tables are filled and is False again before
        ' UpdateCurrent runs.
        AddingRecord = True
        RefreshData()
        AddingRecord = False
        UpdateCurrent()
        modAssets.FillQuickCombo(cboManufacturer, Asset_Maker, False)
        modAssets.FillQuickCombo(cboClassification, Gen_Class, False)
        modAssets.FillQuickCombo(cboAccount, Asset_Account, False)
        modAssets.FillQuickCombo(cboLeaseCompany, Asset_LeaseCo, False)
        modAssets.FillQuickCombo(cboSpecialField, Asset_Special, False)
        modAssets.FillQuickCombo(cboLocation, Gen_Location, False)
        modAssets.FillQuickCombo(cboBuilding, Asset_Building, False)
        modAssets.FillQuickCombo(cboRoom, Asset_Room, False)
        ' Ownership choices are fixed text, and the empty first entry stands for no ownership
        ' chosen.
        With cboOwnership.Properties.Items
            .Clear()
            .Add("")
            .Add("Company Owned")
            .Add("Client Owned")
            .Add("Leased")
        End With

        ApplyUserRights()
        Me.Activate()

    End Sub

    Private Sub RefreshData()
        ' If any Fill fails, control jumps to Err_Marker. The remaining tables, the sort and the
        ' page selection are then skipped, and the error is shown but never raised to the caller.
        On Error GoTo Err_Marker

        taAssets.Fill(Me.EvvaRixDataSet.Equipment)
        taAttachments.Fill(Me.EvvaRixDataSet.Attachments)
        taAssemblies.Fill(Me.EvvaRixDataSet.Assemblies)
        taEquipLog.Fill(Me.EvvaRixDataSet.EquipLog)
        taRec_Links.Fill(Me.EvvaRixDataSet.Rec_Links)
        taSpecial.Fill(Me.EvvaRixDataSet.Special)
        ckFilterRow.Checked = False

        modWorkFunctions.GetTaskTypes()

        bsAssets.Sort = "Description"
        RibbonControl1.SelectedPage = pageHome

        Exit Sub
Err_Marker:
        MessageBox.Show(Err.Description, "Refresh Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
#End Region

End Class
