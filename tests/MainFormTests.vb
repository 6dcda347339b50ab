Imports JaltaVan

<Collection("Database")>
Public Class MainFormTests

    <Fact>
    Public Sub LoadingFillsTheAssetGridChildTablesAndQuickLists()
        Dim asset As Guid = TestDb.AddAsset("Aaa Loaded Forklift", "LF-1")
        ' The assembly is linked to the new asset through AssetID, so once that asset is current,
        ' bsAssemblies should hold exactly this one row.
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description, InService) VALUES (@id, @a, 'Mast', 1)", "@id", Guid.NewGuid, "@a", asset)
        ' The quick-list row with ListID 4010 is expected to show up among the manufacturer
        ' combo's items after the form loads.
        TestDb.Exec(TestDb.Main, "INSERT INTO QuickLists (ListID, ItemText) VALUES (4010, 'Loadmaker')")
        Using form = Ui.OpenMain()
            Dim rows = form.bsAssets.List.Cast(Of DataRowView)()
            Assert.Contains(rows, Function(r) r("Description").Equals("Aaa Loaded Forklift"))
            ' Find returns the index of the row whose EquipID matches, and setting Position makes
            ' that row current, so the child binding sources and labels follow it.
            form.bsAssets.Position = form.bsAssets.Find("EquipID", asset)
            Assert.Equal(1, form.bsAssemblies.Count)
            Assert.Equal("Mast", CType(form.bsAssemblies.Current, DataRowView)("Description"))
            Assert.Contains("Loadmaker", form.cboManufacturer.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
            ' The current-record caption joins the description and the reference as "Description
            ' (Reference)".
            Assert.Equal("Aaa Loaded Forklift (LF-1)", form.lblCurrentRecord.Caption)
        End Using
    End Sub

    <Fact>
    Public Sub MovingToAnotherAssetUpdatesTheStatusBarAndChildLists()
        Dim first As Guid = TestDb.AddAsset("Aab Moving First")
        Dim second As Guid = TestDb.AddAsset("Aac Moving Second", "MS-2")
        ' The first asset gets three log entries so that the log position can be moved past the
        ' first row before switching assets.
        For Each entry In {"First log", "First log 2", "First log 3"}
            TestDb.Exec(TestDb.Main, "INSERT INTO EquipLog (LogID, EquipID, Entry) VALUES (@id, @a, @e)", "@id", Guid.NewGuid, "@a", first, "@e", entry)
        Next
        TestDb.Exec(TestDb.Main, "INSERT INTO EquipLog (LogID, EquipID, Entry) VALUES (@id, @a, 'Second log')", "@id", Guid.NewGuid, "@a", second)
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description) VALUES (@id, @a, 'Moving Mast')", "@id", Guid.NewGuid, "@a", first)
        Using form = Ui.OpenMain()
            form.bsAssets.Position = form.bsAssets.Find("EquipID", first)
            ' The first of the three entries is expected to be current right after the asset is
            ' selected.
            Assert.Equal("First log", CType(form.bsEquipLog.Current, DataRowView)("Entry"))
            Assert.Equal("Moving Mast", form.txtChildDescription.Text)
            form.TabControl.SelectedTabPage = form.tabHistory
            ' Position 2 is the third and last log row of the first asset; after MoveNext the
            ' second asset has a single log, and pressing first ("|<") must land on it.
            form.bsEquipLog.Position = 2
            form.bsAssets.MoveNext()
            Ui.ClickNavigator(form.dataHistory, "|<")
            ' The second asset has no assemblies, so the child description box is expected to be
            ' blank.
            Assert.Equal("", form.txtChildDescription.Text)
            Assert.Equal("Aac Moving Second (MS-2)", form.lblCurrentRecord.Caption)
            ' The record label counts from one, so with Position 0 and, for example, 5 assets it
            ' reads "Record 1 of 5".
            Assert.Equal("Record " & (form.bsAssets.Position + 1) & " of " & form.bsAssets.Count, form.lblRecordxOFx.Caption)
            Assert.Equal(1, form.bsEquipLog.Count)
            Assert.Equal("Second log", CType(form.bsEquipLog.Current, DataRowView)("Entry"))
        End Using
    End Sub

    <Fact>
    Public Sub WithheldRightsDisableTheCommandsThatChangeData()
        TestDb.AddAsset("Rights Asset")
        ' With False passed, every command that changes data is expected to be disabled; the
        ' second opening with the default argument expects them enabled, so the disabled state
        ' does not carry over between openings.
        Using form = Ui.OpenMain(False)
            Assert.False(form.rbDBAddNew.Enabled)
            Assert.False(form.rbSaveChanges.Enabled)
            Assert.False(form.rbDBDelete.Enabled)
            Assert.False(form.dataAssemblies.Buttons.Append.Enabled)
            Assert.False(form.dataHistory.Buttons.Remove.Enabled)
            Assert.False(form.btnManufacturer.Enabled)
            Assert.False(form.btnMechanic.Enabled)
        End Using
        Using form = Ui.OpenMain()
            Assert.True(form.rbDBAddNew.Enabled)
            Assert.True(form.dataHistory.Buttons.Remove.Enabled)
            Assert.True(form.btnMechanic.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyDatabaseOpensWithNoRecords()
        ' Removing every asset makes the form open on an empty source, where both labels fall back
        ' to fixed placeholder text and no child rows are bound.
        TestDb.Exec(TestDb.Main, "DELETE FROM Equipment")
        Using form = Ui.OpenMain()
            Assert.Equal("No Records", form.lblRecordxOFx.Caption)
            Assert.Equal("No Current Record", form.lblCurrentRecord.Caption)
            Assert.Equal(0, form.bsAssemblies.Count)
        End Using
    End Sub
End Class
