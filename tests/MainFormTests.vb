Imports JaltaVan

<Collection("Database")>
Public Class MainFormTests

    <Fact>
    Public Sub LoadingFillsTheAssetGridChildTablesAndQuickLists()
        Dim asset As Guid = TestDb.AddAsset("Aaa Loaded Forklift", "LF-1")
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description, InService) VALUES (@id, @a, 'Mast', 1)", "@id", Guid.NewGuid, "@a", asset)
        TestDb.Exec(TestDb.Main, "INSERT INTO QuickLists (ListID, ItemText) VALUES (4010, 'Loadmaker')")
        Using form = Ui.OpenMain()
            Dim rows = form.bsAssets.List.Cast(Of DataRowView)()
            Assert.Contains(rows, Function(r) r("Description").Equals("Aaa Loaded Forklift"))
            form.bsAssets.Position = form.bsAssets.Find("EquipID", asset)
            Assert.Equal(1, form.bsAssemblies.Count)
            Assert.Equal("Mast", CType(form.bsAssemblies.Current, DataRowView)("Description"))
            Assert.Contains("Loadmaker", form.cboManufacturer.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
            Assert.Equal("Aaa Loaded Forklift (LF-1)", form.lblCurrentRecord.Caption)
        End Using
    End Sub
End Class
