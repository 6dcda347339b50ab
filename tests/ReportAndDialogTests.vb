Imports JaltaVan

<Collection("Database")>
Public Class ReportAndDialogTests

    <Fact>
    Public Sub QuickPrintOfAnAssetHoldsItsFieldsSpecialFieldsAndWarranty()
        Dim asset As Guid = TestDb.AddAsset("Printed Generator", "GEN-7")
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET ModelNo = 'G-500', WarrantyEnd = @end, WarrantyInfo = 'Five years parts' WHERE EquipID = @id",
                    "@end", New DateTime(2027, 1, 31), "@id", asset)
        ' The Special row is linked to the asset through ParentUID; only Title1 and Field1 are
        ' checked in the output, together with the group name.
        TestDb.Exec(TestDb.Main, "INSERT INTO Special (UniqueID, ParentUID, GroupName, Title1, Title2, Title3, Title4, Title5, Title6, Title7, Title8, Field1) " &
                    "VALUES (@id, @a, 'Generator Extras', 'Fuel', 'T2', 'T3', 'T4', 'T5', 'T6', 'T7', 'T8', 'Diesel')", "@id", Guid.NewGuid, "@a", asset)
        ' Ui.Printed runs the print call and returns the printed pages as one string for the text
        ' checks below.
        Dim pages As String = Ui.Printed(Sub() modc1AssetRpts.PrintAssetRecord(asset, False, True))
        ' The warranty date is expected in the current culture's short-date form, so the check
        ' does not depend on the machine's locale.
        For Each expected In {"Printed Generator", "GEN-7", "G-500", "Generator Extras", "Fuel", "Diesel",
                              "Warranty End:", FormatDateTime(New DateTime(2027, 1, 31), DateFormat.ShortDate), "Five years parts"}
            Assert.Contains(expected, pages)
        Next
    End Sub

    <Fact>
    Public Sub QuickPrintOfAnAssemblyHoldsItsFieldNamesAndValues()
        Dim asset As Guid = TestDb.AddAsset("Assembly Owner")
        Dim assembly As Guid = Guid.NewGuid
        ' All ten field names and the first value are set, and the print must show the group
        ' title, the first field name and its value.
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description, Reference, InService, GroupTitle, Field1, Field2, Field3, Field4, Field5, " &
                    "Field6, Field7, Field8, Field9, Field10, Value1) VALUES (@id, @a, 'Drive Motor', 'DM-1', 1, 'Motor Information', 'Horse Power (HP)', " &
                    "'F2', 'F3', 'F4', 'F5', 'F6', 'F7', 'F8', 'F9', 'F10', '40 HP')", "@id", assembly, "@a", asset)
        Dim pages As String = Ui.Printed(Sub() modc1AssetRpts.PrintAssemblyRecord(assembly, False, True))
        For Each expected In {"Drive Motor", "DM-1", "Motor Information", "Horse Power (HP)", "40 HP"}
            Assert.Contains(expected, pages)
        Next
    End Sub

    <Fact>
    Public Sub AssemblyFieldsFallBackToTheDefaultNames()
        Dim unnamed As Guid = Guid.NewGuid
        ' This assembly has no AssetID and no field names, so it relies on the default names being
        ' filled in.
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, Description, InService) VALUES (@id, 'Unnamed Gearbox', 1)", "@id", unnamed)
        ' An assembly that is not (or no longer) in the database makes GetAssemblyFields give the
        ' assemblies without field names the default ones before it reads again.
        GetType(modc1AssetRpts).GetMethod("GetAssemblyFields", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).
            Invoke(Nothing, New Object() {Guid.NewGuid})
        ' GroupTitle is read straight from the table to show that the default was written to the
        ' row, not just used when printing.
        Assert.Equal("Assemby Information", TestDb.Scalar(TestDb.Main, "SELECT GroupTitle FROM Assemblies WHERE AssemblyID = @id", "@id", unnamed))
        Dim pages As String = Ui.Printed(Sub() modc1AssetRpts.PrintAssemblyRecord(unnamed, False, True))
        ' "Sub-Field 10" is the tenth default field name and must reach the printed assembly page.
        Assert.Contains("Sub-Field 10", pages)
    End Sub

    <Fact>
    Public Sub AReportOnAMissingAssetPrintsNothing()
        ' A new Guid matches no row, so both reports are expected to produce no printed text at
        ' all.
        Assert.Equal("", Ui.Printed(Sub() modc1AssetRpts.PrintAssetRecord(Guid.NewGuid, False, True)))
        Assert.Equal("", Ui.Printed(Sub() modc1AssetRpts.PrintAssemblyRecord(Guid.NewGuid, False, False)))
    End Sub

    <Fact>
    Public Sub BillOfMaterialsAddsAPartFromTheLookupAndRemovesIt()
        Dim asset As Guid = TestDb.AddAsset("Parts Owner")
        Dim part As Guid = Guid.NewGuid
        ' The description carries the Guid text so that the lookup search below can only match
        ' this part.
        TestDb.Exec(TestDb.Main, "INSERT INTO Inventory (UniqueID, Description, PartNo) VALUES (@id, @d, 'DB-9')", "@id", part, "@d", "Drive Belt " & part.ToString)
        ' The lambda queries again on each call, so it can count the link row after the add and
        ' again after the removal.
        Dim countParts = Function() CInt(TestDb.Scalar(TestDb.Main, "SELECT COUNT(*) FROM Asset_Parts WHERE AssetID = @a AND PartID = @p", "@a", asset, "@p", part))
        Using parts As New frmAssetParts
            parts.LoadandConnect(asset, "Parts Owner")
            parts.Show()
            Ui.PickInLookup(part.ToString)
            Ui.ClickNavigator(parts.DataNavigator1, "+")
            Assert.Equal(1, countParts())

            Dim question As String = ""
            ' The handler for the box titled WARNING is registered before the remove click that
            ' raises it; it keeps the message text and confirms with Yes.
            Ui.Answer("WARNING", Sub(box)
                                     question = Ui.MessageText(box)
                                     Ui.Press(box, "Yes")
                                 End Sub)
            Ui.ClickNavigator(parts.DataNavigator1, "-")
            Assert.Contains("Drive Belt", question)
            Assert.Equal(0, countParts())
        End Using
    End Sub

    ''' <summary>Types the text into the title as a user would, then presses Accept.</summary>
    Private Shared Sub Type(ByVal history As frmAssetHistory, ByVal box As Control, ByVal text As String)
        ' Focusing the box and then the Accept button copies how a user leaves the field, so the
        ' focus-change handling runs before the click.
        box.Focus()
        box.Text = text
        history.btnAccept.Focus()
        history.btnAccept.PerformClick()
    End Sub

    Private Shared Function HistoryEntry(ByVal logID As Guid) As Object
        Return TestDb.Scalar(TestDb.Main, "SELECT Entry FROM EquipLog WHERE LogID = @id", "@id", logID)
    End Function

    <Fact>
    Public Sub HistoryDialogSavesNewAndEditedEntriesOnlyWithTheRightToUpdate()
        Dim asset As Guid = TestDb.AddAsset("History Owner")
        ' AllowUpdate is global state shared by every form, so the test sets it before each dialog
        ' and puts it back to True at the end.
        MCGlobals.AllowUpdate = True
        Using history As New frmAssetHistory
            ' Passing True with Guid.Empty opens the dialog on a new log entry for the asset.
            history.LoadandConnect(asset, True, Guid.Empty)
            history.Show()
            Type(history, history.txtLogTitle, "Belt replaced")
        End Using
        ' The asset has only the one log saved above, so the scalar query finds its LogID.
        Dim logID As Guid = CType(TestDb.Scalar(TestDb.Main, "SELECT LogID FROM EquipLog WHERE EquipID = @a", "@a", asset), Guid)
        Assert.Equal("Belt replaced", HistoryEntry(logID))

        ' The True pass must save "Edited True", and the False pass types "Edited False", which
        ' must not replace the saved entry.
        For Each allowed In {True, False}
            MCGlobals.AllowUpdate = allowed
            Using history As New frmAssetHistory
                history.LoadandConnect(asset, False, logID)
                history.Show()
                Type(history, history.txtLogTitle, "Edited " & allowed)
            End Using
        Next
        MCGlobals.AllowUpdate = True
        Assert.Equal("Edited True", HistoryEntry(logID))
    End Sub

    <Fact>
    Public Sub AssemblyFieldPresetsFillTheTitleAndFields()
        Using fields As New frmAssemblies
            fields.Show()
            ' The preset at index 2 is expected to be the pump preset, and btnSetFields copies its
            ' title and ten field names into the text boxes.
            fields.cboPreDefined.SelectedIndex = 2
            fields.btnSetFields.PerformClick()
            Assert.Equal("Pump Information", fields.txtGroupTitle.Text)
            Assert.Equal("Gallons Per Minute (GPM)", fields.txtUser3.Text)
            Assert.Equal("Last Rebuild", fields.txtUser10.Text)
        End Using
    End Sub
End Class
