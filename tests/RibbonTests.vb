Imports DevExpress.XtraBars
Imports JaltaVan

''' <summary>
''' xUnit runs the classes in the "Database" collection one at a time, so these tests never share
''' the tables with another class in it at once. Assertions find rows by the IDs and descriptions
''' each test inserted, or by counts read from the form, rather than by table totals.
''' </summary>
<Collection("Database")>
Public Class RibbonTests

    ''' <summary>Clicks a ribbon item, which must be enabled, as a user would.</summary>
    Private Sub Click(ByVal item As BarItem)
        ' A disabled ribbon item fails here, with its name in the message, rather than giving a
        ' click that does nothing and a later assertion that fails for an unclear reason.
        Assert.True(item.Enabled, item.Name & " is disabled")
        item.PerformClick(Nothing)
        ' DoEvents runs the window messages queued by the click, so work the item posts has
        ' finished before the caller asserts anything.
        Application.DoEvents()
    End Sub

    ''' <summary>Answers the next date range dialog with "All Dates".</summary>
    Private Sub AllDates()
        Ui.Answer("Select Date Range", Sub(f)
                                           Ui.Find(Of CheckBox)(f, Function(c) c.Name = "ckAll").Checked = True
                                           Ui.Press(f, "btnOK")
                                       End Sub)
    End Sub

    ''' <summary>Clicks the item and returns the pages of the preview it opens, closing it.</summary>
    Private Function Preview(ByVal item As BarItem) As String
        ' pages is filled inside the handler, so the value returned after Click is whatever that
        ' handler read; if it never ran, Nothing comes back and the Contains assertions on it
        ' fail.
        Dim pages As String = Nothing
        Ui.Answer("Print Preview", Sub(f)
                                       pages = Ui.Find(Of TextBox)(f, Function(t) t.Name = "txtPages").Text
                                       Ui.Press(f, "btnClose")
                                   End Sub)
        Click(item)
        Return pages
    End Function

    ''' <summary>
    ''' Reads the binding source's current row as a DataRowView, so columns are indexed by name; the
    ''' tests compare its EquipID with the Guids they inserted.
    ''' </summary>
    Private Function Cur(ByVal form As frmMainAssets) As DataRowView
        Return CType(form.bsAssets.Current, DataRowView)
    End Function

    Private Function Count(ByVal sql As String, ByVal id As Guid) As Integer
        Return CInt(TestDb.Scalar(TestDb.Main, sql, "@id", id))
    End Function

#Region " Records "
    <Fact>
    Public Sub AddNewAddsAnAssetOfferingToSaveTheLastOne()
        ' The base asset ensures at least one record exists, so MoveLast has a row to go to before
        ' AddNew.
        TestDb.AddAsset("Add Base")
        Using form = Ui.OpenMain()
            form.TabControl.SelectedTabPage = form.tabDetails
            Application.DoEvents()
            Click(form.rbDBMoveLast)
            ' After AddNew the form shows the defaults asserted below: caption and description
            ' "New Asset", in service checked, meter "0", and the details tab still selected.
            Click(form.rbDBAddNew)
            Assert.Equal("New Asset", form.lblCurrentRecord.Caption)
            Assert.Equal("New Asset", form.txtDescription.Text)
            Assert.True(form.ckInService.Checked)
            Assert.Equal("0", form.txtMeterReading.Text)
            Assert.Same(form.tabDetails, form.TabControl.SelectedTabPage)
            Ui.TypeInto(form.txtDescription, "Added First")
            ' With "Added First" still unsaved, a second add is answered Yes. The query then finds
            ' that record stored with the defaults shown above: InService 1, MeterValue 0,
            ' UseMeter 0 and Selected 0.
            Ui.Reply("Add New", "Yes")
            Click(form.rbAddRecord)
            Assert.Equal(1, CInt(TestDb.Scalar(TestDb.Main, "SELECT COUNT(*) FROM Equipment WHERE Description = 'Added First' AND InService = 1 AND MeterValue = 0 AND UseMeter = 0 AND Selected = 0")))
            ' This text goes to the record opened by the second add, which PostChanges stores and
            ' the caption then names.
            Ui.TypeInto(form.txtDescription, "Added Second")
            Click(form.rbDBPostChanges)
            Assert.Equal(1, CInt(TestDb.Scalar(TestDb.Main, "SELECT COUNT(*) FROM Equipment WHERE Description = 'Added Second' AND UseMeter = 0")))
            Assert.Equal("Added Second", form.lblCurrentRecord.Caption)
        End Using
    End Sub

    <Fact>
    Public Sub AnEditIsSavedOrCancelled()
        Dim asset As Guid = TestDb.AddAsset("Edit Me")
        ' "Edit Meb" and "Edit Mebb" sort after the neighbour "Edit Mea", so a list that re-sorted
        ' on each edit would move the current position. The loop checks that the current EquipID
        ' stays on the same asset, and the query after the save checks that the neighbour kept its
        ' description.
        Dim after As Guid = TestDb.AddAsset("Edit Mea")
        Using form = Ui.OpenMain(asset)
            form.TabControl.SelectedTabPage = form.tabDetails
            Ui.TypeInto(form.txtModelNo, "M-100")
            For Each typed In {"Edit Meb", "Edit Mebb"}
                Ui.TypeInto(form.txtDescription, typed)
                Assert.Equal(asset, Cur(form)("EquipID"))
            Next
            ' 1234.5 comes back as "1234" in the box and 1234 in MeterValue, so the fractional
            ' part does not survive the save.
            Ui.TypeInto(form.txtMeterReading, "1234.5")
            Click(form.rbSaveChanges)
            Assert.Equal(asset, Cur(form)("EquipID"))
            Assert.Equal("1234", form.txtMeterReading.Text)
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id AND ModelNo = 'M-100' AND Description = 'Edit Mebb' AND MeterValue = 1234", asset))
            Assert.Equal("Edit Mea", TestDb.Scalar(TestDb.Main, "SELECT Description FROM Equipment WHERE EquipID = @id", "@id", after))
            ' Moving away and then finding the asset again by key makes it current once more, so
            ' the cancel below acts on a record that has already been saved once.
            Click(form.rbDBMovePrevious)
            form.bsAssets.Position = form.bsAssets.Find("EquipID", asset)
            Ui.TypeInto(form.txtDescription, "Edit Me Not")
            Ui.TypeInto(form.txtModelNo, "XXX")
            ' Cancel restores the last saved values, description "Edit Mebb" and model "M-100", in
            ' the row, the caption and both text boxes, discarding "Edit Me Not" and "XXX".
            Click(form.rbDBCancelChanges)
            Assert.Equal("Edit Mebb", Cur(form)("Description"))
            Assert.Equal("Edit Mebb", form.lblCurrentRecord.Caption)
            Assert.Equal("Edit Mebb", form.txtDescription.Text)
            Assert.Equal("M-100", form.txtModelNo.Text)
            Ui.TypeInto(form.txtModelNo, "M-200")
            Ui.Reply("Save Changes")
            ' LastMessage is cleared first, so the Null assertion after the save covers only what
            ' that save sets.
            Ui.LastMessage = Nothing
            Click(form.rbSaveChanges)
            Assert.Null(Ui.LastMessage)
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id AND ModelNo = 'M-200' AND Description = 'Edit Mebb'", asset))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheAssetWithItsChildRows()
        Dim asset As Guid = TestDb.AddAsset("Delete Me")
        Dim other As Guid = TestDb.AddAsset("Delete Keep")
        ' The four names sort as Keep, Me, Next, Other, so "Delete Next" follows the deleted
        ' asset; the assertions below expect it to become current. "Delete Keep" is the link
        ' partner that must survive.
        TestDb.AddAsset("Delete Next")
        TestDb.AddAsset("Delete Other")
        ' Each table gets one child row pointing at the asset, and Rec_Links gets two, one with
        ' the asset as parent and one as child. The checks after the form closes therefore cover
        ' both link directions.
        For Each insert As String In {"INSERT INTO Assemblies (AssemblyID, AssetID, Description) VALUES (@new, @id, 'Gone')",
                         "INSERT INTO Attachments (AttachID, ParentID, Link) VALUES (@new, @id, 'a.txt')",
                         "INSERT INTO Rec_Links (LinkID, ParentID, ChildID) VALUES (@new, @id, @o)",
                         "INSERT INTO Rec_Links (LinkID, ParentID, ChildID) VALUES (@new, @o, @id)",
                         "INSERT INTO Special (UniqueID, ParentUID) VALUES (@new, @id)",
                         "INSERT INTO EquipLog (LogID, EquipID, Entry) VALUES (@new, @id, 'x')"}
            ' The same parameter list serves every statement, with a fresh Guid per insert so each
            ' child row has its own key.
            TestDb.Exec(TestDb.Main, insert, "@new", Guid.NewGuid, "@id", asset, "@o", other)
        Next
        Using form = Ui.OpenMain(asset)
            form.TabControl.SelectedTabPage = form.tabDetails
            Application.DoEvents()
            ' The first delete, from the details tab, is answered No and the asset must still
            ' exist; the second, from the lookup tab, is answered Yes.
            Ui.Reply("WARNING", "No")
            Click(form.rbDBDelete)
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id", asset))
            form.TabControl.SelectedTabPage = form.tabLookup
            Application.DoEvents()
            Ui.Reply("WARNING", "Yes")
            Click(form.rbDBDelete)
            ' After the delete, the lookup grid must match the binding source row for row, and its
            ' current row must show the same description as the record the form now shows.
            Dim grid As DataGridView = Ui.Find(Of DataGridView)(form.gridLookup, Function(g) True)
            Assert.Equal(form.bsAssets.Count, grid.Rows.Count)
            Assert.Equal("Delete Next", Cur(form)("Description"))
            Assert.Equal("Delete Next", form.txtDescription.Text)
            Dim shown As Object = grid.CurrentRow.Cells("colDescription").Value
            Assert.Equal(Cur(form)("Description"), shown)
            ' Clicking the grid's current row must leave the form on that same record.
            Ui.ClickGridRow(grid, grid.CurrentRow.Index)
            Assert.Equal(shown, Cur(form)("Description"))
        End Using
        ' These checks run after the form is disposed and read the database directly, so they see
        ' what the delete committed to each child table.
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id", asset))
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Assemblies WHERE AssetID = @id", asset))
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Attachments WHERE ParentID = @id", asset))
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Rec_Links WHERE ParentID = @id OR ChildID = @id", asset))
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Special WHERE ParentUID = @id", asset))
        Assert.Equal(0, Count("SELECT COUNT(*) FROM EquipLog WHERE EquipID = @id", asset))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id", other))
    End Sub

    <Fact>
    Public Sub TheNavigationItemsMoveThroughTheAssets()
        TestDb.AddAsset("Move One")
        TestDb.AddAsset("Move Two")
        TestDb.AddAsset("Move Three")
        Using form = Ui.OpenMain()
            ' n is read from the form rather than fixed at three, so rows already in the table do
            ' not matter. With n = 5, MoveLast gives position 4 and "Record 5 of 5", MovePrevious
            ' gives 3, MoveFirst 0 and MoveNext 1.
            Dim n As Integer = form.bsAssets.Count
            Click(form.rbDBMoveLast)
            Assert.Equal(n - 1, form.bsAssets.Position)
            Assert.Equal("Record " & n & " of " & n, form.lblRecordxOFx.Caption)
            Click(form.rbDBMovePrevious)
            Assert.Equal(n - 2, form.bsAssets.Position)
            Click(form.rbDBMoveFirst)
            Assert.Equal(0, form.bsAssets.Position)
            Click(form.rbDBMoveNext)
            Assert.Equal(1, form.bsAssets.Position)
            ' The caption tracks the current row's description after each move.
            Assert.Equal(Cur(form)("Description").ToString, form.lblCurrentRecord.Caption)
        End Using
    End Sub

    <Fact>
    Public Sub CopyAndPasteCopiesTheFieldsButNotKeyOrReference()
        ' Source and target have different references, so the caption "Copy Source (CT-1)" shows
        ' both that the description was pasted and that the target kept its own reference.
        Dim source As Guid = TestDb.AddAsset("Copy Source", "CS-1")
        Dim target As Guid = TestDb.AddAsset("Copy Target", "CT-1")
        ' Model and notes are set on the source only, so finding them on the target later shows
        ' they were pasted.
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET ModelNo = 'CM-7', Notes = 'copied note' WHERE EquipID = @id", "@id", source)
        Using form = Ui.OpenMain(source)
            ' Paste stays disabled until something has been copied.
            Assert.False(form.rbPasteAsset.Enabled)
            Click(form.rbCopyAsset)
            form.bsAssets.Position = form.bsAssets.Find("EquipID", target)
            Ui.Reply("Paste Record", "Yes")
            Click(form.rbPasteAsset)
            ' The paste changes the current record's fields but not its key: the current EquipID
            ' is still the target's.
            Assert.Equal(target, Cur(form)("EquipID"))
            Assert.Equal("Copy Source (CT-1)", form.lblCurrentRecord.Caption)
            Assert.Equal("CM-7", form.txtModelNo.Text)
            ' Saving inside the Using block writes the pasted values; the queries after the form
            ' closes check them, with Reference still CT-1.
            Click(form.rbSaveChanges)
        End Using
        Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id AND Description = 'Copy Source' AND ModelNo = 'CM-7' AND Reference = 'CT-1'", target))
        Assert.Equal("copied note", TestDb.Scalar(TestDb.Main, "SELECT Notes FROM Equipment WHERE EquipID = @id", "@id", target).ToString)
    End Sub

    <Fact>
    Public Sub RefreshRereadsTheDataAndKeepsTheCurrentAsset()
        TestDb.AddAsset("Refresh Other")
        Dim asset As Guid = TestDb.AddAsset("Refresh Me")
        Using form = Ui.OpenMain(asset)
            ' The description is changed in the database after the form has loaded, so only a
            ' reread can show "Refreshed Me", and the current row must stay on the same EquipID.
            TestDb.Exec(TestDb.Main, "UPDATE Equipment SET Description = 'Refreshed Me' WHERE EquipID = @id", "@id", asset)
            Click(form.rbRefreshData)
            Assert.Equal(asset, Cur(form)("EquipID"))
            Assert.Equal("Refreshed Me", form.lblCurrentRecord.Caption)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheModule()
        TestDb.AddAsset("Exit Asset")
        Using form = Ui.OpenMain()
            ' After Exit the form is no longer visible; the Using block still disposes it.
            Click(form.rbExitModule)
            Assert.False(form.Visible)
        End Using
    End Sub
#End Region

#Region " Filters and grid "
    <Fact>
    Public Sub FiltersShowMatchingAssetsAndDefaultSortShowsAllByDescription()
        Dim meter As Guid = TestDb.AddAsset("Filter Meter")
        Dim chosen As Guid = TestDb.AddAsset("Filter Selected")
        Dim plain As Guid = TestDb.AddAsset("Filter Plain")
        ' One asset uses a meter, one is selected and the third has neither, so each filter has
        ' one row it must show and one it must hide.
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET UseMeter = 1 WHERE EquipID = @id", "@id", meter)
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET Selected = 1 WHERE EquipID = @id", "@id", chosen)
        Using form = Ui.OpenMain()
            Click(form.rbDBMoveLast)
            ' The first CheckBox inside ckSelected is located and checked before any filter is
            ' applied.
            Ui.Find(Of CheckBox)(form.ckSelected, Function(c) True).Checked = True
            Click(form.rbFilterMeters)
            Click(form.rbDBMovePrevious)
            Assert.NotEqual(-1, form.bsAssets.Find("EquipID", meter))
            Assert.Equal(-1, form.bsAssets.Find("EquipID", plain))
            ' After switching to the Selected filter the metered asset is gone, so the two filters
            ' replace each other rather than combine.
            Click(form.rbFilterSelected)
            Assert.NotEqual(-1, form.bsAssets.Find("EquipID", chosen))
            Assert.Equal(-1, form.bsAssets.Find("EquipID", meter))
            ' edited holds the key of whichever row is current, so the "MX-9" typed next can be
            ' found in the database even after filters and sorting move that row.
            Dim edited As Guid = Cur(form)("EquipID")
            form.TabControl.SelectedTabPage = form.tabDetails
            Application.DoEvents()
            Ui.TypeInto(form.txtModelNo, "MX-9")
            Click(form.rbFilterMeters)
            ' Find switches to the lookup tab and turns on the grid view's auto filter row.
            Click(form.rbFind)
            Assert.Same(form.tabLookup, form.TabControl.SelectedTabPage)
            Assert.True(form.GridView3.OptionsView.ShowAutoFilterRow)
            Dim grid As DataGridView = Ui.Find(Of DataGridView)(form.gridLookup, Function(g) True)
            ' The filter box is recognised by its Tag holding the DataGridViewColumn bound to
            ' Description; the test then sets its text directly.
            Dim filterBox As TextBox = Ui.Find(Of TextBox)(form.gridLookup, Function(t) TypeOf t.Tag Is DataGridViewColumn AndAlso CType(t.Tag, DataGridViewColumn).DataPropertyName = "Description")
            form.TabControl.SelectedTabPage = form.tabDetails
            Application.DoEvents()
            Ui.TypeInto(form.txtModelNo, "MX-8")
            ' hidden is the row just given "MX-8". Typing "Z" into the description filter must
            ' drop it from the binding source, and the save that follows must still write its
            ' pending model number.
            Dim hidden As Guid = Cur(form)("EquipID")
            form.TabControl.SelectedTabPage = form.tabLookup
            filterBox.Text = "Z"
            Application.DoEvents()
            Assert.Equal(-1, form.bsAssets.Find("EquipID", hidden))
            Click(form.rbSaveChanges)
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id AND ModelNo = 'MX-8'", hidden))
            ' Typing "Zq" and then an empty string clears the filter again. After that the grid
            ' and binding source hold the same rows, and the caption reports record 1 of the full
            ' count.
            For Each typed In {"Zq", ""}
                filterBox.Text = typed
                Application.DoEvents()
            Next
            Assert.NotEqual(0, form.bsAssets.Count)
            Assert.Equal(form.bsAssets.Count, grid.Rows.Count)
            Assert.Equal("Record 1 of " & form.bsAssets.Count, form.lblRecordxOFx.Caption)
            ' A different sort is set first so DefaultSort has something to undo. After it, the
            ' filter row is off, all three test assets are back, and descriptions run in ascending
            ' order ignoring case.
            form.bsAssets.Sort = "Reference DESC"
            Click(form.rbDefaultSort)
            Assert.False(form.ckFilterRow.Checked)
            Assert.Equal(3, {meter, chosen, plain}.Count(Function(id) form.bsAssets.Find("EquipID", id) <> -1))
            Dim names = form.bsAssets.List.Cast(Of DataRowView).Select(Function(r) r("Description").ToString).ToList()
            Assert.Equal(names.OrderBy(Function(s) s, StringComparer.OrdinalIgnoreCase), names)
            Click(form.rbSaveChanges)
            ' The "MX-9" typed before the filter changes, the search and the sorts must have
            ' reached the database by this point.
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id AND ModelNo = 'MX-9'", edited))
            Click(form.rbFilterSelected)
            form.TabControl.SelectedTabPage = form.tabDetails
            Application.DoEvents()
            Ui.TypeInto(form.txtModelNo, "MX-10")
            edited = Cur(form)("EquipID")
            ' The default sort moves the current position off the edited row, yet the save below
            ' still writes "MX-10" to that row, so a pending edit stays with its record rather
            ' than with the position.
            Click(form.rbDefaultSort)
            Assert.NotEqual(edited, Cur(form)("EquipID"))
            Click(form.rbSaveChanges)
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id AND ModelNo = 'MX-10'", edited))
        End Using
    End Sub

    <Fact>
    Public Sub TheGridLayoutIsSavedAndReset()
        TestDb.AddAsset("Grid Asset")
        ' name is captured by firstWidth and assigned only inside the first form, so firstWidth
        ' must not be called before that assignment.
        Dim name As String = Nothing
        Dim firstWidth = Function(form As frmMainAssets) Ui.Find(Of DataGridView)(form.gridLookup, Function(g) True).Columns(name).Width
        Using form = Ui.OpenMain()
            Dim col As DataGridViewColumn = Ui.Find(Of DataGridView)(form.gridLookup, Function(g) True).Columns(0)
            name = col.Name
            ' The width is changed from whatever the grid opened with; the second form must open
            ' with 321, the third without it.
            col.Width = 321
            Click(form.rbSaveGrid)
        End Using
        Using form = Ui.OpenMain()
            Assert.Equal(321, firstWidth(form))
            Dim message As String = Nothing
            Ui.Answer("Reset Grid", Sub(f)
                                        message = Ui.MessageText(f)
                                        Ui.Press(f, "OK")
                                    End Sub)
            ' The reset message says the change takes effect next time, which is why the unchanged
            ' width is only checked in the third form.
            Click(form.rbResetGrid)
            Assert.Contains("next time", message)
        End Using
        Using form = Ui.OpenMain()
            Assert.NotEqual(321, firstWidth(form))
        End Using
        ' The saved layout key is removed from the current user's registry so later runs start
        ' from the default grid; passing False means no error if the key is already gone.
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\Maintenance Coordinator\Assets\MainGrid", False)
    End Sub

    <Fact>
    Public Sub PrintGridPreviewsTheGridRows()
        TestDb.AddAsset("Grid Printed Asset")
        Using form = Ui.OpenMain()
            Click(form.rbPrintGrid)
            ' The preview is found among the open forms by its title and closed explicitly at the
            ' end. The test passes if any subitem of any ListView row shows the asset's
            ' description.
            Dim preview As Form = Application.OpenForms.Cast(Of Form).First(Function(f) f.Text = "Print Preview")
            Dim list As ListView = Ui.Find(Of ListView)(preview, Function(l) True)
            Assert.Contains(list.Items.Cast(Of ListViewItem), Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Any(Function(s) s.Text = "Grid Printed Asset"))
            preview.Close()
        End Using
    End Sub
#End Region

#Region " Reports "
    <Fact>
    Public Sub TheAssetRecordIsPreviewedPrintedAndQuickPrinted()
        Dim asset As Guid = TestDb.AddAsset("Record Report Pump", "RRP-1")
        Using form = Ui.OpenMain(asset)
            ' The preview must contain the description, while both print paths are checked for the
            ' reference RRP-1.
            Assert.Contains("Record Report Pump", Preview(form.rbPrintPreview))
            Assert.Contains("RRP-1", Ui.Printed(Sub() Click(form.rbPrint)))
            Assert.Contains("RRP-1", Ui.Printed(Sub() Click(form.rbQuickPrint)))
        End Using
    End Sub

    <Fact>
    Public Sub TheAssemblyRecordIsPreviewedPrintedAndQuickPrinted()
        Dim asset As Guid = TestDb.AddAsset("Assembly Report Press")
        ' All ten field titles and the first value are filled, and both print paths must carry the
        ' value "80 mm".
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description, InService, GroupTitle, Field1, Field2, Field3, Field4, " &
                    "Field5, Field6, Field7, Field8, Field9, Field10, Value1) VALUES (@id, @a, 'Hydraulic Ram', 1, 'Ram Info', 'Bore', 'F2', 'F3', 'F4', " &
                    "'F5', 'F6', 'F7', 'F8', 'F9', 'F10', '80 mm')", "@id", Guid.NewGuid, "@a", asset)
        Using form = Ui.OpenMain(asset)
            Assert.Contains("Hydraulic Ram", Preview(form.rbAssPreview))
            Assert.Contains("80 mm", Ui.Printed(Sub() Click(form.rbAssPrint)))
            Assert.Contains("80 mm", Ui.Printed(Sub() Click(form.rbAssQuickPrint)))
        End Using
    End Sub

    <Fact>
    Public Sub TheReportWizardReportsTheAssetsTheListShows()
        Dim meter As Guid = TestDb.AddAsset("Wizard Metered")
        TestDb.AddAsset("Wizard Unmetered")
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET UseMeter = 1 WHERE EquipID = @id", "@id", meter)
        Using form = Ui.OpenMain(meter)
            ' The wizard reports the list as filtered: with the meter filter on, only the metered
            ' asset appears in its pages.
            Click(form.rbFilterMeters)
            Dim pages As String = Preview(form.rbReportWizard)
            Assert.Contains("Wizard Metered", pages)
            Assert.DoesNotContain("Wizard Unmetered", pages)
        End Using
    End Sub

    <Fact>
    Public Sub TheWorkOrderReportListsTheAssetsWorkOrders()
        Dim asset As Guid = TestDb.AddAsset("Work Order Lathe")
        ' Work orders go into the TestDb.Work database, not TestDb.Main; both report items must
        ' list this asset's order by its TaskID.
        TestDb.Exec(TestDb.Work, "INSERT INTO WorkOrders (UniqueID, TaskID, Subject, AssetID, StartDate) VALUES (@id, 'WO-77', 'Realign', @a, '2024-02-03')",
                    "@id", Guid.NewGuid, "@a", asset)
        Using form = Ui.OpenMain(asset)
            Assert.Contains("WO-77", Preview(form.rbRptWorkOrders))
            Assert.Contains("WO-77", Preview(form.rbAssetWO))
        End Using
    End Sub

    <Fact>
    Public Sub TheMaterialsReportsListTheAssetAndAssemblyParts()
        Dim asset As Guid = TestDb.AddAsset("Materials Mixer")
        Dim assembly As Guid = Guid.NewGuid
        Dim partA As Guid = Guid.NewGuid
        Dim partB As Guid = Guid.NewGuid
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description, InService) VALUES (@id, @a, 'Mixer Gearbox', 1)", "@id", assembly, "@a", asset)
        ' The paddle is linked to the asset and the gear oil to the assembly, both through
        ' Asset_Parts.AssetID. The asset report must leave out the assembly's part, while the
        ' assembly report lists it.
        TestDb.Exec(TestDb.Main, "INSERT INTO Inventory (UniqueID, Description, PartNo) VALUES (@a, 'Paddle', 'P-1'), (@b, 'Gear Oil', 'G-1')", "@a", partA, "@b", partB)
        TestDb.Exec(TestDb.Main, "INSERT INTO Asset_Parts (SubID, AssetID, PartID, QtyNeed) VALUES (@s1, @a, @p1, 2), (@s2, @b, @p2, 1)",
                    "@s1", Guid.NewGuid, "@a", asset, "@p1", partA, "@s2", Guid.NewGuid, "@b", assembly, "@p2", partB)
        Using form = Ui.OpenMain(asset)
            Dim pages As String = Preview(form.rbRptAssetMaterials)
            Assert.Contains("Paddle", pages)
            Assert.DoesNotContain("Gear Oil", pages)
            Assert.Contains("Gear Oil", Preview(form.rbRptAssemblyMaterials))
        End Using
    End Sub

    <Fact>
    Public Sub TheHistoryLogReportListsTheLogEntries()
        Dim asset As Guid = TestDb.AddAsset("History Boiler")
        TestDb.Exec(TestDb.Main, "INSERT INTO EquipLog (LogID, EquipID, Entry, Details, Date) VALUES (@id, @a, 'Descaled', 'All tubes', '2024-04-05')",
                    "@id", Guid.NewGuid, "@a", asset)
        Using form = Ui.OpenMain(asset)
            ' The history report asks for a date range, so "All Dates" is prepared before the
            ' preview.
            AllDates()
            Assert.Contains("Descaled", Preview(form.rbRptPrintHistory))
        End Using
    End Sub

    <Fact>
    Public Sub ThePropertyReportPrintsTheAssetsPropertyOrSaysThereIsNone()
        Dim asset As Guid = TestDb.AddAsset("Property Chiller")
        Dim bare As Guid = TestDb.AddAsset("Property None")
        Dim prop As Guid = Guid.NewGuid
        TestDb.Exec(TestDb.Main, "INSERT INTO Properties (UniqueID, Description, City) VALUES (@id, 'North Plant', 'Springfield')", "@id", prop)
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET PropertyID = @p WHERE EquipID = @id", "@p", prop, "@id", asset)
        Using form = Ui.OpenMain(asset)
            ' With a property assigned, the preview shows its City. For the asset without one, the
            ' same item shows a message instead, whose exact text is asserted below.
            Assert.Contains("Springfield", Preview(form.rbPrintProperty))
            form.bsAssets.Position = form.bsAssets.Find("EquipID", bare)
            Dim message As String = Nothing
            Ui.Answer("Property Info", Sub(f)
                                           message = Ui.MessageText(f)
                                           Ui.Press(f, "OK")
                                       End Sub)
            Click(form.rbPrintProperty)
            Assert.Equal("No property is assigned to this asset.", message)
        End Using
    End Sub

    <Fact>
    Public Sub ThePredictiveReportShowsTheTimeBetweenReplacements()
        Dim asset As Guid = TestDb.AddAsset("Predictive Fan")
        Dim part As Guid = Guid.NewGuid
        ' Two work orders each replace the same part, with completion dates 60 days apart, so the
        ' report must show the interval as "60.0".
        For Each done In {"2024-01-01", "2024-03-01"}
            Dim wo As Guid = Guid.NewGuid
            TestDb.Exec(TestDb.Work, "INSERT INTO WorkOrders (UniqueID, TaskID, AssetID, CompletionDate) VALUES (@id, 'PM', @a, @d)", "@id", wo, "@a", asset, "@d", done)
            TestDb.Exec(TestDb.Work, "INSERT INTO WOParts (UniqueID, WorkID, PartID, Description) VALUES (@id, @w, @p, 'Fan Belt')", "@id", Guid.NewGuid, "@w", wo, "@p", part)
        Next
        Using form = Ui.OpenMain(asset)
            Dim pages As String = Preview(form.rbRptPredictive)
            Assert.Contains("Fan Belt", pages)
            Assert.Contains("60.0", pages)
            ' The first replacement prints no row, and it leaves no empty one under the heading.
            Assert.Matches("Inventory Item[^\n]*\n *Fan Belt", pages)
        End Using
    End Sub

    <Fact>
    Public Sub TheMeterCollectionSheetListsTheMeteredAssets()
        Dim asset As Guid = TestDb.AddAsset("Collection Truck")
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET UseMeter = 1, MeterValue = 4321 WHERE EquipID = @id", "@id", asset)
        Using form = Ui.OpenMain(asset)
            Dim pages As String = Preview(form.rbMeterCollection)
            Assert.Contains("Collection Truck", pages)
            ' MeterValue 4321 is printed with a group separator and one decimal place, so the
            ' assertion looks for "4,321.0".
            Assert.Contains("4,321.0", pages)
        End Using
    End Sub

    <Fact>
    Public Sub TheFuelReportsListTheAssetsOrAllFuelInTheDates()
        Dim asset As Guid = TestDb.AddAsset("Fuel Van")
        Dim other As Guid = TestDb.AddAsset("Fuel Forklift")
        Dim late As Guid = TestDb.AddAsset("Fuel Late Car")
        ' The van and forklift fuel entries fall in one month and the late car's in the next;
        ' every row has the same units, cost and meter.
        For Each fuel In {({asset, "2024-05-10"}), ({other, "2024-05-11"}), ({late, "2024-06-20"})}
            TestDb.Exec(TestDb.Main, "INSERT INTO FuelUsage (UniqueID, AssetUID, Date, UnitsPurchased, Cost, Meter) VALUES (@id, @a, @d, 10, 20, 100)",
                        "@id", Guid.NewGuid, "@a", fuel(0), "@d", fuel(1))
        Next
        Using form = Ui.OpenMain(asset)
            AllDates()
            Ui.Reply("Fuel Usage Report", "OK")
            Dim pages As String = Preview(form.rbRptFuelCurrent)
            ' The current-asset report over all dates lists only the van, although the forklift
            ' has fuel in the table too.
            Assert.Contains("Fuel Van", pages)
            Assert.DoesNotContain("Fuel Forklift", pages)
            ' The range chosen here covers only the month of the first two entries, so the
            ' all-assets report lists the van and forklift but not the late car.
            Ui.Answer("Select Date Range", Sub(f)
                                               Ui.Find(Of DateTimePicker)(f, Function(d) d.Name = "dtStart").Value = New Date(2024, 5, 1)
                                               Ui.Find(Of DateTimePicker)(f, Function(d) d.Name = "dtEnd").Value = New Date(2024, 5, 31)
                                               Ui.Press(f, "btnOK")
                                           End Sub)
            Ui.Reply("Fuel Usage Report", "OK")
            pages = Preview(form.rbRptFuelAll)
            Assert.Contains("Fuel Van", pages)
            Assert.Contains("Fuel Forklift", pages)
            Assert.DoesNotContain("Fuel Late Car", pages)
        End Using
    End Sub

    <Fact>
    Public Sub TheTripReportListsTheCurrentAssetsTripsOrAll()
        Dim asset As Guid = TestDb.AddAsset("Trip Sedan")
        Dim other As Guid = TestDb.AddAsset("Trip Pickup")
        For Each trip In {({asset, "Site visit"}), ({other, "Supply run"})}
            TestDb.Exec(TestDb.Main, "INSERT INTO TripLog (UniqueID, AssetUID, TripStart, TotalMile, Purpose) VALUES (@id, @a, '2024-07-01', 12, @p)",
                        "@id", Guid.NewGuid, "@a", trip(0), "@p", trip(1))
        Next
        Using form = Ui.OpenMain(asset)
            AllDates()
            ' Answering Yes to "Trip Report" limits the report to the current asset, and No lists
            ' every asset's trips. Each run needs its own date range answer.
            Ui.Reply("Trip Report", "Yes")
            Ui.Reply("Trip Usage Report", "OK")
            Dim pages As String = Preview(form.rbRptTrips)
            Assert.Contains("Site visit", pages)
            Assert.DoesNotContain("Supply run", pages)
            AllDates()
            Ui.Reply("Trip Report", "No")
            Ui.Reply("Trip Usage Report", "OK")
            pages = Preview(form.rbRptTrips)
            Assert.Contains("Site visit", pages)
            Assert.Contains("Supply run", pages)
        End Using
    End Sub
#End Region

#Region " Asset details "
    <Fact>
    Public Sub TheNotesItemsEditTheAssetAndAssemblyNotes()
        Dim asset As Guid = TestDb.AddAsset("Notes Compressor")
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description, Notes) VALUES (@id, @a, 'Notes Tank', 'old')", "@id", Guid.NewGuid, "@a", asset)
        Using form = Ui.OpenMain(asset)
            Ui.Answer("Asset Notes", Sub(f)
                                         Ui.Find(Of TextBox)(f, Function(t) t.Name = "txtText").Text = "Drain daily"
                                         Ui.Press(f, "btnOK")
                                     End Sub)
            ' The asset notes dialog is answered first. The assembly notes dialog must then open
            ' with the stored text "old", which before records.
            Click(form.bnNotes)
            Dim before As String = Nothing
            Ui.Answer("Sub-Assembly Notes", Sub(f)
                                                Dim box As TextBox = Ui.Find(Of TextBox)(f, Function(t) t.Name = "txtText")
                                                before = box.Text
                                                box.Text = "Check valve"
                                                Ui.Press(f, "btnOK")
                                            End Sub)
            Click(form.rbAssemblyNotes)
            Assert.Equal("old", before)
            ' Both note edits are written by this single save of the form, checked after it
            ' closes.
            Click(form.rbSaveChanges)
        End Using
        Assert.Equal("Drain daily", TestDb.Scalar(TestDb.Main, "SELECT Notes FROM Equipment WHERE EquipID = @id", "@id", asset).ToString)
        Assert.Equal("Check valve", TestDb.Scalar(TestDb.Main, "SELECT Notes FROM Assemblies WHERE AssetID = @id", "@id", asset).ToString)
    End Sub

    <Fact>
    Public Sub TheBillOfMaterialsItemsOpenTheAssetAndAssemblyParts()
        Dim asset As Guid = TestDb.AddAsset("Bill Conveyor")
        Dim assembly As Guid = Guid.NewGuid
        Dim part As Guid = Guid.NewGuid
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description) VALUES (@id, @a, 'Bill Drive')", "@id", assembly, "@a", asset)
        TestDb.Exec(TestDb.Main, "INSERT INTO Inventory (UniqueID, Description) VALUES (@id, 'Roller')", "@id", part)
        TestDb.Exec(TestDb.Main, "INSERT INTO Asset_Parts (SubID, AssetID, PartID, QtyNeed) VALUES (@id, @a, @p, 4)", "@id", Guid.NewGuid, "@a", asset, "@p", part)
        Using form = Ui.OpenMain(asset)
            ' Both items open a "Bill of Materials" dialog. The asset item shows the asset name
            ' with its one part; the sub-assembly item shows "Bill Drive" with none, since the
            ' roller is linked to the asset only.
            For Each item In {form.rbBillofMaterials, form.rbMaterials_SubAssemblies}
                Dim shown As String = Nothing
                Dim parts As Integer = -1
                Ui.Answer("Bill of Materials", Sub(f)
                                                   shown = CType(f, frmAssetParts).lblAssetName.Text
                                                   parts = CType(CType(f, frmAssetParts).GridControl1.DataSource, BindingSource).Count
                                                   Ui.Press(f, "btnClose")
                                               End Sub)
                Click(item)
                Assert.Equal(If(item Is form.rbBillofMaterials, "Bill Conveyor", "Bill Drive"), shown)
                Assert.Equal(If(item Is form.rbBillofMaterials, 1, 0), parts)
            Next
        End Using
    End Sub

    ''' <summary>Answers the Special Fields dialog, typing the group title and first field title; returns the first title shown.</summary>
    Private Function NameFields(ByVal group As String, ByVal first As String) As Func(Of String)
        ' before is filled when the dialog's handler runs, after this method has returned. The
        ' returned function lets the caller read it once the click is done, instead of the Nothing
        ' it holds here.
        Dim before As String = Nothing
        Ui.Answer("Special Fields", Sub(f)
                                        Dim dlg As frmAssemblies = CType(f, frmAssemblies)
                                        before = dlg.txtUser1.Text
                                        Ui.TypeInto(dlg.txtGroupTitle, group)
                                        Ui.TypeInto(dlg.txtUser1, first)
                                        Ui.Press(f, "btnOK")
                                    End Sub)
        Return Function() before
    End Function

    <Fact>
    Public Sub CurrentFieldsRenamesTheSpecialFieldsOrAddsThemFirst()
        Dim asset As Guid = TestDb.AddAsset("Fields Boiler")
        Dim bare As Guid = TestDb.AddAsset("Fields Bare")
        ' This asset already has a Special row whose first title is "User Field 1"; the other
        ' asset has none.
        TestDb.Exec(TestDb.Main, "INSERT INTO Special (UniqueID, ParentUID, GroupName, Title1) VALUES (@id, @a, 'Special Fields', 'User Field 1')", "@id", Guid.NewGuid, "@a", asset)
        Using form = Ui.OpenMain(asset)
            Dim before = NameFields("Boiler Data", "Pressure")
            Click(form.rbCurrentFields)
            Assert.Equal("User Field 1", before())
            Assert.Equal("Pressure", form.lblUser1.Text)
            form.bsAssets.Position = form.bsAssets.Find("EquipID", bare)
            ' The answers nest in the order the dialogs appear for the asset without fields: the
            ' Special Fields question and the Special Field Names question, both answered Yes,
            ' then the field editor handled by NameFields.
            Ui.Answer("Special Fields", Sub(f)
                                            Ui.Answer("Special Field Names", Sub(g)
                                                                                 before = NameFields("Bare Data", "Width")
                                                                                 Ui.Press(g, "Yes")
                                                                             End Sub)
                                            Ui.Press(f, "Yes")
                                        End Sub)
            Click(form.rbCurrentFields)
            ' New fields also start with "User Field 1" as their first title, which the editor
            ' showed before it was renamed "Width".
            Assert.Equal("User Field 1", before())
            Click(form.rbSaveChanges)
        End Using
        ' Each asset ends with exactly one Special row carrying its new group name and first
        ' title.
        Assert.Equal(1, Count("SELECT COUNT(*) FROM Special WHERE ParentUID = @id AND GroupName = 'Boiler Data' AND Title1 = 'Pressure'", asset))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM Special WHERE ParentUID = @id AND GroupName = 'Bare Data' AND Title1 = 'Width'", bare))
    End Sub

    <Fact>
    Public Sub SpecialListsManagesTheListOfTheLastSpecialField()
        Dim asset As Guid = TestDb.AddAsset("Lists Asset")
        Using form = Ui.OpenMain(asset)
            ' The options tab is shown and txtUser3 made active before clicking. The query
            ' afterwards expects the new item in QuickLists under one fixed list ID.
            form.TabControl.SelectedTabPage = form.tabOptions
            form.ActiveControl = form.txtUser3
            Ui.Answer("Lookup", Sub(f)
                                    Ui.Find(Of TextBox)(f, Function(t) t.Name = "txtNewItem").Text = "Stainless"
                                    Ui.Press(f, "btnOK")
                                End Sub)
            Click(form.rbSpecialLists)
        End Using
        Assert.Equal(1, CInt(TestDb.Scalar(TestDb.Main, "SELECT COUNT(*) FROM QuickLists WHERE ListID = 4022 AND ItemText = 'Stainless'")))
    End Sub

    <Fact>
    Public Sub TheAssignmentItemsPickAVendorSafetyInstructionsAndProperty()
        Dim asset As Guid = TestDb.AddAsset("Assigned Pump")
        Dim vendor As Guid = Guid.NewGuid
        Dim instruction As Guid = Guid.NewGuid
        Dim prop As Guid = Guid.NewGuid
        ' The vendor and property go into the main database and the instruction into the work
        ' database; each lookup pick is prepared just before the item that opens it.
        TestDb.Exec(TestDb.Main, "INSERT INTO Vendors (VendorID, Name) VALUES (@id, 'Pump Supply Co')", "@id", vendor)
        TestDb.Exec(TestDb.Work, "INSERT INTO Instructions (InstructID, Title) VALUES (@id, 'Lockout Pump')", "@id", instruction)
        TestDb.Exec(TestDb.Main, "INSERT INTO Properties (UniqueID, Description) VALUES (@id, 'Pump House')", "@id", prop)
        Using form = Ui.OpenMain(asset)
            Ui.PickInLookup("Pump Supply Co")
            Click(form.rbVendorAssignment)
            Ui.PickInLookup("Lockout Pump")
            Click(form.rbDefaultSafety)
            Ui.PickInLookup("Pump House")
            Click(form.rbPropertyAssignment)
            ' The three picks land in the current row's VendorID, SafetyInsID and PropertyID
            ' columns, checked without saving.
            Assert.Equal(vendor, Cur(form)("VendorID"))
            Assert.Equal(instruction, Cur(form)("SafetyInsID"))
            Assert.Equal(prop, Cur(form)("PropertyID"))
        End Using
    End Sub
#End Region

End Class
