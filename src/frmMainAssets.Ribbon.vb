Imports DevExpress.XtraBars

Partial Class frmMainAssets

    ''' <summary>The Special Fields box (txtUser1..8) that last had the focus, 1 to 8.</summary>
    Private lastUserField As Integer = 1

#Region " Records "
    ''' <summary>Offers to save pending changes (Yes saves); False when the user cancels.</summary>
    Private Function OfferSave(ByVal title As String) As Boolean
        ' Pending edits are ended before HasChanges is read, because a row still open for editing,
        ' such as one just added through AddNew, does not yet count as a change in the dataset.
        EndEdits()
        If Not EvvaRixDataSet.HasChanges Then Return True
        ' Yes saves and then returns True. No returns True without saving, so the caller goes on
        ' and the unsaved changes stay in the dataset. Only Cancel returns False, which every
        ' caller treats as a reason to stop.
        Select Case MessageBox.Show("Do you want to save your changes first?", title, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case DialogResult.Yes : SaveAll()
            Case DialogResult.Cancel : Return False
        End Select
        Return True
    End Function

    ''' <summary>
    ''' One handler serves all four navigation buttons, and each If matches exactly one of them, so
    ''' a click moves the position once.
    ''' </summary>
    Private Sub rbDBMove_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick, rbDBMovePrevious.ItemClick, rbDBMoveNext.ItemClick, rbDBMoveLast.ItemClick
        If e.Item Is rbDBMoveFirst Then bsAssets.MoveFirst()
        If e.Item Is rbDBMovePrevious Then bsAssets.MovePrevious()
        If e.Item Is rbDBMoveNext Then bsAssets.MoveNext()
        If e.Item Is rbDBMoveLast Then bsAssets.MoveLast()
    End Sub

    ''' <summary>
    ''' If the user cancels the save offer, nothing is added. Otherwise AddingRecord stays True only
    ''' while the defaults are written, and it is cleared before ResetBindings, so the refresh that
    ''' follows runs with it False.
    ''' </summary>
    Private Sub rbAddRecord_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbDBAddNew.ItemClick, rbAddRecord.ItemClick
        If Not OfferSave("Add New") Then Exit Sub
        AddingRecord = True
        AddingAsset = True
        ' The position is moved to the new row before its fields are set, so the defaults go into
        ' the row the bound controls will show.
        Dim drv As DataRowView = CType(bsAssets.AddNew(), DataRowView)
        bsAssets.Position = bsAssets.IndexOf(drv)
        ' The new row gets its own GUID key here, so Find on EquipID can locate it again after it
        ' is saved and the list is re-sorted.
        drv.Item("EquipID") = Guid.NewGuid
        drv.Item("Description") = "New Asset"
        drv.Item("InService") = True
        drv.Item("MeterValue") = 0
        drv.Item("UseMeter") = False
        drv.Item("IsSub") = False
        drv.Item("Selected") = False
        AddingRecord = False
        bsAssets.ResetBindings(False) ' its ListChanged shows the new row through bsAssets_CurrentChanged
        TabControl.SelectedTabPage = tabDetails
        txtDescription.Focus()
    End Sub

    Private Sub rbSaveChanges_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbDBPostChanges.ItemClick, rbSaveChanges.ItemClick
        ' Ending the edit re-sorts the list, so the saved asset is found again by its key.
        Dim id As Guid = AssetGuid
        ' If the saved key is no longer in the list, Find returns -1.
        SaveAll()
        bsAssets.Position = bsAssets.Find("EquipID", id)
        UpdateCurrent()
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        ' Every binding source cancels its open edit before RejectChanges. RejectChanges then
        ' returns the whole dataset to its last accepted state: added rows are dropped, deleted
        ' rows come back and changed values are restored.
        For Each bs In New BindingSource() {bsAssets, bsAssemblies, bsAttachments, bsLinks, bsSpecial, bsEquipLog}
            bs.CancelEdit()
        Next
        EvvaRixDataSet.RejectChanges()
        ' Clearing AddingAsset here means a cancelled new asset is no longer treated as one being
        ' added.
        AddingAsset = False
        bsAssets.ResetBindings(False) ' its ListChanged shows the restored row through bsAssets_CurrentChanged
    End Sub

    ''' <summary>Deletes the current asset with its child rows; SaveAll writes the child deletions first.</summary>
    Private Sub rbDBDelete_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbDBDelete.ItemClick
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        If MessageBox.Show("Do you really want to remove the selected item?" & vbNewLine & vbNewLine & drv.Item("Description").ToString,
                           "WARNING", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub
        ' The key is quoted once, so the same string can be used in every Select filter below.
        Dim id As String = "'" & drv.Item("EquipID").ToString & "'"
        With EvvaRixDataSet
            For Each row As DataRow In .Assemblies.Select("AssetID = " & id)
                row.Delete()
            Next
            For Each row As DataRow In .Attachments.Select("ParentID = " & id)
                row.Delete()
            Next
            ' Link rows are removed whether this asset is the parent or the child of the link.
            For Each row As DataRow In .Rec_Links.Select("ParentID = " & id & " OR ChildID = " & id)
                row.Delete()
            Next
            For Each row As DataRow In .Special.Select("ParentUID = " & id)
                row.Delete()
            Next
            For Each row As DataRow In .EquipLog.Select("EquipID = " & id)
                row.Delete()
            Next
        End With
        ' The asset row is removed only after all of its child rows have been marked deleted.
        bsAssets.RemoveCurrent()
        SaveAll()
    End Sub

    Private Sub rbCopyAsset_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbCopyAsset.ItemClick
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        ' Only the key and the description are kept, in two slots. The paste looks the row up
        ' again by its key, so it copies the values the asset has when pasting, not when copying.
        ReDim AssetCopy(1)
        AssetCopy(0) = drv.Item("EquipID").ToString
        AssetCopy(1) = drv.Item("Description").ToString
        rbPasteAsset.Enabled = True
    End Sub

    ''' <summary>Copies every column of the copied asset except EquipID and Reference into the current asset.</summary>
    Private Sub rbPasteAsset_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbPasteAsset.ItemClick
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing OrElse AssetCopy Is Nothing Then Exit Sub
        ' If the copied asset has been deleted since it was copied, Select finds no row, and the
        ' user is told instead of getting a partial paste.
        Dim found() As DataRow = EvvaRixDataSet.Equipment.Select("EquipID = '" & AssetCopy(0) & "'")
        If found.Length = 0 Then
            MessageBox.Show("The copied asset """ & AssetCopy(1) & """ no longer exists.", "Paste Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show("Copy the fields of """ & AssetCopy(1) & """ into the current asset?", "Paste Record",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' Suppose asset A is pasted into asset B. B keeps its own EquipID and Reference, and every
        ' other column, Description included, takes A's value.
        For Each col As DataColumn In EvvaRixDataSet.Equipment.Columns
            If col.ColumnName <> "EquipID" AndAlso col.ColumnName <> "Reference" Then drv.Item(col.ColumnName) = found(0).Item(col)
        Next
        EndRowEdit(drv, bsAssets)
    End Sub

    Private Sub rbRefreshData_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbRefreshData.ItemClick
        If Not OfferSave("Refresh Data") Then Exit Sub
        ' The key is remembered first, because RefreshData replaces the rows and the position.
        ' After the reload, Find uses the key to go back to the same asset.
        Dim id As Guid = AssetGuid
        AddingRecord = True
        RefreshData()
        AddingRecord = False
        bsAssets.Position = bsAssets.Find("EquipID", id)
        UpdateCurrent()
    End Sub

    Private Sub rbFind_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbFind.ItemClick
        TabControl.SelectedTabPage = tabLookup
        ' Turning on the filter row lets the user type search values straight into the lookup
        ' grid.
        ckFilterRow.Checked = True
        gridLookup.Focus()
    End Sub

    Private Sub rbExitModule_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbExitModule.ItemClick
        Me.Close()
    End Sub
#End Region

#Region " Asset details "
    Private Sub rbBillofMaterials_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbBillofMaterials.ItemClick, rbMaterials_SubAssemblies.ItemClick
        ' One flag picks both the source row and its key column: a sub-assembly sends AssemblyID
        ' and an asset sends EquipID. The Using block disposes the parts form once its dialog
        ' closes.
        Dim isSub As Boolean = e.Item Is rbMaterials_SubAssemblies
        Dim drv As DataRowView = If(isSub, CurAssembly(), CurAsset())
        If drv Is Nothing Then Exit Sub
        Using frm As New frmAssetParts
            frm.LoadandConnect(drv.Item(If(isSub, "AssemblyID", "EquipID")), drv.Item("Description").ToString, isSub)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>Edits the Notes of the current asset (bnNotes) or sub-assembly in the text editor.</summary>
    Private Sub bnNotes_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles bnNotes.ItemClick, rbAssemblyNotes.ItemClick
        Dim isAsset As Boolean = e.Item Is bnNotes
        Dim drv As DataRowView = If(isAsset, CurAsset(), CurAssembly())
        If drv Is Nothing Then Exit Sub
        Dim editor As New sstDocs.sstDocs
        ' Notes change only when the editor returns OK, and EndEdit then commits the new text into
        ' the row. Any other result leaves the row as it was.
        If editor.ShowTextEditor(drv.Item("Notes").ToString, If(isAsset, "Asset Notes", "Sub-Assembly Notes"), "") = DialogResult.OK Then
            drv.Item("Notes") = editor.PlainText
            drv.EndEdit()
        End If
    End Sub

    ''' <summary>Shows the button's page, so it can be clicked, and clicks it.</summary>
    Private Sub rbAssetLookups_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbDefaultSafety.ItemClick, rbVendorAssignment.ItemClick, rbPropertyAssignment.ItemClick
        ' The property button is on a nested tab, so both the outer and the inner tab are selected
        ' first. The safety and vendor buttons are both on the Details page.
        If e.Item Is rbPropertyAssignment Then
            TabControl.SelectedTabPage = tabOptions
            TabbedControlGroup2.SelectedTabPage = groupProperty
            btnSelectProperty.PerformClick()
        Else
            TabControl.SelectedTabPage = tabDetails
            If e.Item Is rbDefaultSafety Then btnSafetyInstructions.PerformClick() Else btnVendor.PerformClick()
        End If
    End Sub

    Private Sub rbCurrentFields_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbCurrentFields.ItemClick
        CurrentFields()
    End Sub

    ''' <summary>Edits the current asset's Special Fields group title and its ten field titles.</summary>
    Private Sub CurrentFields()
        If CurAsset() Is Nothing Then Exit Sub
        Dim drv As DataRowView = CType(bsSpecial.Current, DataRowView)
        ' When bsSpecial has no current row, there are no titles to edit yet, so the user is
        ' offered to add them instead. The method exits either way.
        If drv Is Nothing Then
            If MessageBox.Show("This asset has no special fields yet. Do you want to add them?", "Special Fields",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then AppendSpecial()
            Exit Sub
        End If
        EditFieldNames(drv, bsSpecial, "GroupName", "Title", "Special Fields")
    End Sub

    Private Sub txtUser_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtUser1.Enter, txtUser2.Enter, txtUser3.Enter, txtUser4.Enter, txtUser5.Enter, txtUser6.Enter, txtUser7.Enter, txtUser8.Enter
        ' Substring(7) drops the seven characters of "txtUser". For example, "txtUser3" gives "3",
        ' and so lastUserField becomes 3. Only the eight txtUser boxes are handled, so the value
        ' stays between 1 and 8.
        lastUserField = CInt(CType(sender, Control).Name.Substring(7))
    End Sub

    ''' <summary>Manages the quick list of the Special Field that last had the focus.</summary>
    Private Sub rbSpecialLists_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbSpecialLists.ItemClick
        ' The list is indexed by lastUserField minus one, so txtUser3 picks Asset_Use3. If no
        ' Special Field has had the focus yet, the default of 1 picks Asset_Use1.
        Dim lists() As Int16 = {Asset_Use1, Asset_Use2, Asset_Use3, Asset_Use4, Asset_Use5, Asset_Use6, Asset_Use7, Asset_Use8}
        PickList(lists(lastUserField - 1))
    End Sub
#End Region

#Region " Filters and grid "
    Private Sub rbDefaultSort_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbDefaultSort.ItemClick
        DefaultSort()
    End Sub

    Private Sub DefaultSort()
        ' The pending edit is committed first, so removing the filter and re-sorting work on the
        ' current values. This restores the same Description order that RefreshData sets.
        bsAssets.EndEdit()
        bsAssets.RemoveFilter()
        bsAssets.Sort = "Description"
        ckFilterRow.Checked = False
    End Sub

    Private Sub rbFilterMeters_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbFilterMeters.ItemClick
        FilterMeters()
    End Sub

    Private Sub FilterMeters()
        ' Only assets whose UseMeter is True stay in the list.
        SetFilter(bsAssets, "UseMeter = True")
    End Sub

    Private Sub rbFilterSelected_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbFilterSelected.ItemClick
        SetFilter(bsAssets, "Selected = True")
    End Sub

    Private Sub rbPrintGrid_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbPrintGrid.ItemClick
        gridLookup.ShowPrintPreview()
    End Sub

    Private Sub rbSaveGrid_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbSaveGrid.ItemClick
        ' RELOAD is written after the layout is saved, so the next load restores this layout even
        ' if a reset was requested earlier.
        gridLookup.MainView.SaveLayoutToRegistry(regKey)
        SaveSetting("Maintenance Coordinator", "Assets", "MainGrid", "RELOAD")
    End Sub

    Private Sub rbResetGrid_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbResetGrid.ItemClick
        ' The grid on screen is not changed now. RESET makes the next load skip the restore, and
        ' that load writes RELOAD back, so only one opening uses the default layout unless the
        ' user saves a layout in between.
        SaveSetting("Maintenance Coordinator", "Assets", "MainGrid", "RESET")
        MessageBox.Show("The grid opens with its default layout the next time the module opens.", "Reset Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

#Region " Reports "
    ''' <summary>Saves all changes, as reports read the database, and returns the current asset.</summary>
    Private Function ReportAsset() As DataRowView
        ' Saving happens before the current asset is read, so the reports find the edits that are
        ' on screen.
        SaveAll()
        Return CurAsset()
    End Function

    Private Sub rbPrint_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbPrint.ItemClick, rbQuickPrint.ItemClick
        Dim drv As DataRowView = ReportAsset()
        ' One handler serves both buttons. Preview is always False, and the quick flag is True
        ' only for Quick Print.
        If drv IsNot Nothing Then PrintAssetRecord(drv.Item("EquipID"), False, e.Item Is rbQuickPrint)
    End Sub

    Private Sub rbPrintPreview_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        PrintPreviewAsset()
    End Sub

    Private Sub PrintPreviewAsset()
        Dim drv As DataRowView = ReportAsset()
        If drv IsNot Nothing Then PrintAssetRecord(drv.Item("EquipID"), True)
    End Sub

    Private Sub rbAssPrint_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbAssPrint.ItemClick, rbAssQuickPrint.ItemClick, rbAssPreview.ItemClick
        ' Three buttons share this handler. The preview flag is True only for rbAssPreview and the
        ' quick flag only for rbAssQuickPrint, so the plain print passes False for both. Changes
        ' are saved even when no sub-assembly is current.
        SaveAll()
        Dim drv As DataRowView = CurAssembly()
        If drv IsNot Nothing Then PrintAssemblyRecord(drv.Item("AssemblyID"), e.Item Is rbAssPreview, e.Item Is rbAssQuickPrint)
    End Sub

    Private Sub rbReportWizard_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbReportWizard.ItemClick
        ReportWizard()
    End Sub

    ''' <summary>The asset report of the assets the list shows, so the filter is the criteria.</summary>
    Private Sub ReportWizard()
        ' The report runs only when there is a current asset.
        If ReportAsset() Is Nothing Then Exit Sub
        Dim ids As New List(Of String)
        ' bsAssets.List holds only the rows that pass the current filter. For example, a filter
        ' that shows three assets gives a query of the form IN ('a', 'b', 'c').
        For Each drv As DataRowView In bsAssets.List
            ids.Add("'" & drv.Item("EquipID").ToString & "'")
        Next
        AssetReport("SELECT EquipID FROM Equipment WHERE EquipID IN (" & String.Join(", ", ids) & ") ORDER BY Description")
    End Sub

    Private Sub rbRptWorkOrders_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbRptWorkOrders.ItemClick, rbAssetWO.ItemClick
        Dim drv As DataRowView = ReportAsset()
        If drv Is Nothing Then Exit Sub
        ' The same asset key is sent both inside the query and as a separate argument.
        AssetWOReport("SELECT UniqueID FROM WorkOrders WHERE AssetID = '" & drv.Item("EquipID").ToString & "' ORDER BY StartDate",
                      drv.Item("EquipID"), "Assigned Work Orders")
    End Sub

    Private Sub rbRptAssetMaterials_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbRptAssetMaterials.ItemClick
        Dim drv As DataRowView = ReportAsset()
        If drv IsNot Nothing Then RptAssetMaterials(drv.Item("EquipID"))
    End Sub

    Private Sub rbRptAssemblyMaterials_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbRptAssemblyMaterials.ItemClick
        SaveAll()
        Dim drv As DataRowView = CurAssembly()
        If drv IsNot Nothing Then RptAssemblyMaterials(drv.Item("AssemblyID"))
    End Sub

    Private Sub rbRptPrintHistory_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbRptPrintHistory.ItemClick
        Dim drv As DataRowView = ReportAsset()
        If drv IsNot Nothing Then PrintHistoryLog(drv.Item("EquipID"))
    End Sub

    Private Sub rbPrintProperty_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbPrintProperty.ItemClick
        Dim drv As DataRowView = ReportAsset()
        If drv Is Nothing Then Exit Sub
        ' A null PropertyID means no property is assigned, so a message is shown and no report
        ' runs.
        If IsDBNull(drv.Item("PropertyID")) Then
            MessageBox.Show("No property is assigned to this asset.", "Property Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            AssetProperty(drv.Item("EquipID"), drv.Item("PropertyID"))
        End If
    End Sub

    Private Sub rbRptPredictive_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbRptPredictive.ItemClick
        Dim drv As DataRowView = ReportAsset()
        If drv Is Nothing Then Exit Sub
        ' Only completed work orders that used a part are read. Ordering by part and then by
        ' completion date puts each part's uses together, in time order.
        ReportPredictive(drv.Item("EquipID"),
            "SELECT WOParts.PartID, WOParts.Description AS PName, WorkOrders.TaskID, WorkOrders.CompletionDate " &
            "FROM WOParts JOIN WorkOrders ON WOParts.WorkID = WorkOrders.UniqueID " &
            "WHERE WorkOrders.AssetID = '" & drv.Item("EquipID").ToString & "' AND CompletionDate IS NOT NULL AND PartID IS NOT NULL " &
            "ORDER BY PartID, CompletionDate")
    End Sub

    Private Sub rbMeterCollection_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbMeterCollection.ItemClick
        ' Saving first lets the meter collection see the current edits.
        SaveAll()
        MeterCollection()
    End Sub

    ''' <summary>
    ''' Asks for a date range and returns the condition on dateColumn ("" for all dates), or Nothing
    ''' on Cancel.
    ''' </summary>
    Private Function DateRange(ByVal dateColumn As String) As String
        Dim pDR As New sstMainLookups.clsLookups
        ' Cancel returns Nothing, which is kept apart from "", meaning all dates. That is why
        ' callers test for Nothing before they test for "".
        If pDR.ShowDateRange(True, "", "") <> DialogResult.OK Then Return Nothing
        If pDR.DRAll Then Return ""
        ' Both ends are inclusive, and both dates are written as month/day/year text within
        ' quotes.
        Return dateColumn & " >= '" & Format(pDR.DRStart, "MM/dd/yyyy") & "' AND " & dateColumn & " <= '" & Format(pDR.DREnd, "MM/dd/yyyy") & "'"
    End Function

    ''' <summary>Fuel usage of the current asset (rbRptFuelCurrent) or of all assets in a date range.</summary>
    Private Sub rbRptFuel_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbRptFuelCurrent.ItemClick, rbRptFuelAll.ItemClick
        SaveAll()
        Dim where As New List(Of String)
        ' Conditions are joined with AND. With no conditions, which means all assets over all
        ' dates, no WHERE clause is added and every fuel row is reported.
        If e.Item Is rbRptFuelCurrent Then
            Dim drv As DataRowView = CurAsset()
            If drv Is Nothing Then Exit Sub
            where.Add("AssetUID = '" & drv.Item("EquipID").ToString & "'")
        End If
        Dim range As String = DateRange("Date")
        If range Is Nothing Then Exit Sub
        If range <> "" Then where.Add(range)
        FuelUsageReport("SELECT * FROM FuelUsage " & If(where.Count > 0, "WHERE " & String.Join(" AND ", where) & " ", "") & "ORDER BY Date")
    End Sub

    ''' <summary>Trips in a date range, of the current asset only or of all assets.</summary>
    Private Sub rbRptTrips_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles rbRptTrips.ItemClick
        SaveAll()
        ' The current row is read straight from bsAssets. When there is none, the question is
        ' skipped and the report covers all assets.
        Dim drv As DataRowView = CType(bsAssets.Current, DataRowView)
        Dim where As New List(Of String)
        Dim range As String = DateRange("TripStart")
        If range Is Nothing Then Exit Sub
        If drv IsNot Nothing Then
            ' Yes limits the report to the current asset and No covers all assets. Cancel aborts
            ' the report even though a date range was already chosen.
            Select Case MessageBox.Show("Report on the current asset only?", "Trip Report", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case DialogResult.Yes : where.Add("AssetUID = '" & drv.Item("EquipID").ToString & "'")
                Case DialogResult.Cancel : Exit Sub
            End Select
        End If
        If range <> "" Then where.Add(range)
        TripReport("SELECT * FROM TripLog " & If(where.Count > 0, "WHERE " & String.Join(" AND ", where) & " ", "") & "ORDER BY TripStart")
    End Sub
#End Region

End Class
