Imports System.Drawing
Imports DevExpress.XtraEditors
Imports JaltaVan

''' <summary>The buttons, navigators, editor buttons and navigation links of the main form, clicked as a user would.</summary>
<Collection("Database")>
Public Class MainFormHandlerTests

    ''' <summary>
    ''' Casts the current item to DataRowView so a test can read the row's columns by name; CType
    ''' throws if the source holds any other kind of item.
    ''' </summary>
    Private Function Cur(ByVal bs As BindingSource) As DataRowView
        Return CType(bs.Current, DataRowView)
    End Function

    ''' <summary>A word no other test's rows contain.</summary>
    Private Function Tag() As String
        ' Six upper-case hex digits taken from a fresh GUID; tests append them to names and list
        ' items, so lookups, COUNT queries and Contains checks match only the rows their own test
        ' made, even with older rows still in the shared database.
        Return Guid.NewGuid.ToString("N").Substring(0, 6).ToUpper
    End Function

    ''' <summary>Shows a page of the form and, inside the Options page, one of its tabs.</summary>
    Private Sub Show(ByVal form As frmMainAssets, ByVal page As DevExpress.XtraTab.XtraTabPage, Optional ByVal tab As DevExpress.XtraLayout.LayoutControlGroup = Nothing)
        ' Setting SelectedTabPage switches the page as a tab click would; DoEvents then lets the
        ' page-change handlers and the layout run before the test uses controls on that page.
        form.TabControl.SelectedTabPage = page
        ' The optional group is a tab inside the Options page's tabbed group, so it is selected
        ' after the page.
        If tab IsNot Nothing Then form.TabbedControlGroup2.SelectedTabPage = tab
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a button, which must be showing and enabled.</summary>
    Private Sub Click(ByVal button As Button)
        ' CanSelect is false for a hidden or disabled button, and for one whose parent is hidden,
        ' so clicking a button on a page that was not shown fails here with the button's name and
        ' text.
        Assert.True(button.CanSelect, button.Name & button.Text & " cannot be clicked")
        ' PerformClick raises Click as a user's click would; DoEvents lets queued messages be
        ' handled before the assertions run.
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the button at the right of an editor.</summary>
    Private Sub ClickEditorButton(ByVal edit As ButtonEdit)
        ' The editor's own button is the child Button whose Tag holds a Controls.EditorButton;
        ' going through Click also asserts that it is showing and enabled.
        Click(Ui.Find(Of Button)(edit, Function(b) TypeOf b.Tag Is Controls.EditorButton))
    End Sub

    ''' <summary>Clicks a link of the navigation bar by its caption.</summary>
    Private Sub NavLink(ByVal form As frmMainAssets, ByVal caption As String)
        ' Only links under the ngFilters bar are searched, by exact caption.
        Dim link As LinkLabel = Ui.Find(Of LinkLabel)(form.ngFilters, Function(l) l.Text = caption)
        ' OnLinkClicked is protected, so it is invoked by reflection with the label's first link,
        ' which raises LinkClicked as a mouse click on that link would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
    End Sub

    ''' <summary>Answers the next quick-list lookup by typing a new item.</summary>
    Private Sub NewListItem(ByVal item As String)
        ' The answer is registered before the click that opens the "Lookup - List" dialog: it
        ' types the item into txtNewItem and presses btnOK, so the form gets the new item as the
        ' picked value.
        Ui.Answer("Lookup - List", Sub(f)
                                       Ui.Find(Of TextBox)(f, Function(t) t.Name = "txtNewItem").Text = item
                                       Ui.Press(f, "btnOK")
                                   End Sub)
    End Sub

    ''' <summary>The list a quick-list item was added to.</summary>
    Private Function ListOf(ByVal item As String) As Integer
        ' Reads which ListID the item was filed under; items carry a Tag, so one QuickLists row
        ' matches.
        Return CInt(TestDb.Scalar(TestDb.Main, "SELECT ListID FROM QuickLists WHERE ItemText = @t", "@t", item))
    End Function

    ''' <summary>Answers the next file dialog with this title by typing the path as file name and pressing button.</summary>
    Private Sub AnswerFile(ByVal title As String, ByVal path As String, ByVal button As String)
        Ui.Answer(title, Sub(f)
                             ' The file-name box is the combo of exactly type ComboBox with
                             ' DropDown style; the exact type check skips controls derived from
                             ' ComboBox and the style skips drop-down lists. Pressing the named
                             ' button, "Open" or "Save", then completes the dialog with that path.
                             Ui.Find(Of ComboBox)(f, Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                             Ui.Press(f, button)
                         End Sub)
    End Sub

    Private Function TempFile(ByVal extension As String) As String
        ' A GUID name keeps the files of separate tests and runs apart; the file is only named
        ' here, not created.
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString & extension)
    End Function

    Private Function AddAssembly(ByVal asset As Guid, ByVal description As String, Optional ByVal reference As String = Nothing) As Guid
        Dim id As Guid = Guid.NewGuid
        ' The assembly is in service, with group title "Motor Information" and Field1 "HP", values
        ' the fields dialog test expects to see; a Nothing reference is passed as the @r value.
        TestDb.Exec(TestDb.Main, "INSERT INTO Assemblies (AssemblyID, AssetID, Description, Reference, InService, GroupTitle, Field1) " &
                    "VALUES (@id, @a, @d, @r, 1, 'Motor Information', 'HP')", "@id", id, "@a", asset, "@d", description, "@r", reference)
        Return id
    End Function

    Private Function Count(ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        ' args are parameter name and value pairs handed on to TestDb.Scalar; CInt turns the
        ' COUNT(*) result into an Integer.
        Return CInt(TestDb.Scalar(TestDb.Main, sql, args))
    End Function

    <Fact>
    Public Sub ManageButtonsWriteThePickedListItemAndRefillTheirCombo()
        Dim asset As Guid = TestDb.AddAsset("Manage Asset")
        ' The assembly gives bsAssemblies a current row, which the sub-assembly manufacturer
        ' button at the end writes to.
        AddAssembly(asset, "Manage Mast")
        Dim word As String = Tag()
        Using form = Ui.OpenMain(asset)
            ' The four arrays run in parallel: index i pairs a manage button with its combo, the
            ' asset column it writes and the ListID its item must be filed under.
            Dim buttons() As Button = {form.btnManufacturer, form.btnClassification, form.btnAccount, form.btnLocation,
                form.btnBuilding, form.btnRoom, form.btnLeaseCompany, form.btnSpecial}
            Dim combos() As ComboBoxEdit = {form.cboManufacturer, form.cboClassification, form.cboAccount, form.cboLocation,
                form.cboBuilding, form.cboRoom, form.cboLeaseCompany, form.cboSpecialField}
            Dim columns() As String = {"Manufacturer", "Classification", "Account", "Location", "Building", "Room", "LeaseCompany", "Special"}
            Dim lists() As Integer = {4010, 20, 4008, 10, 4014, 4016, 4034, 4012}
            Show(form, form.tabDetails)
            ' Each round queues the new item, clicks the button, then checks the asset row,
            ' QuickLists and the combo's items.
            For i As Integer = 0 To 7
                Dim item As String = columns(i) & " " & word
                ' NewListItem has to come before Click because it answers the dialog that the
                ' click opens.
                NewListItem(item)
                Click(buttons(i))
                Assert.Equal(item, Cur(form.bsAssets)(columns(i)))
                Assert.Equal(lists(i), ListOf(item))
                Assert.Contains(item, combos(i).Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
                ' The inner ComboBox of the editor is opened directly; Escape pressed on the form
                ' must close the drop-down, and focus then goes back to the manage button before
                ' the next round.
                Dim box As ComboBox = Ui.Find(Of ComboBox)(combos(i), Function(c) True)
                box.DroppedDown = True
                Application.DoEvents()
                Ui.PressKey(form, Keys.Escape)
                Assert.False(box.DroppedDown)
                buttons(i).Focus()
                Application.DoEvents()
            Next
            ' Saving from the ribbon writes the changed asset row; two of the eight columns are
            ' checked in Equipment.
            form.rbSaveChanges.PerformClick(Nothing)
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id AND Classification = @c AND Account = @a", "@id", asset,
                                  "@c", "Classification " & word, "@a", "Account " & word))
            Show(form, form.tabSubs)
            NewListItem("Sub Maker " & word)
            Click(form.btnSubManufacturer)
            Assert.Equal("Sub Maker " & word, Cur(form.bsAssemblies)("Manufacturer"))
            ' The sub-assembly manufacturer item is filed under 4010, the same list as the asset's
            ' Manufacturer button.
            Assert.Equal(4010, ListOf("Sub Maker " & word))
        End Using
    End Sub

    <Fact>
    Public Sub LookupsWriteTheChosenRecordsIdAndNameIntoTheAsset()
        Dim word As String = Tag()
        Dim asset As Guid = TestDb.AddAsset("Lookup Asset " & word)
        Dim parent As Guid = TestDb.AddAsset("Lookup Parent " & word)
        ' Employees, Vendors and Properties are in the Main database and Instructions in the Work
        ' database; every name carries the Tag, so each lookup finds just these records.
        Dim employee As Guid = Guid.NewGuid, vendor As Guid = Guid.NewGuid, instruction As Guid = Guid.NewGuid, prop As Guid = Guid.NewGuid
        TestDb.Exec(TestDb.Main, "INSERT INTO Employees (EmployID, Name) VALUES (@id, @n)", "@id", employee, "@n", "Erin " & word)
        TestDb.Exec(TestDb.Main, "INSERT INTO Vendors (VendorID, Name) VALUES (@id, @n)", "@id", vendor, "@n", "Vera " & word)
        TestDb.Exec(TestDb.Work, "INSERT INTO Instructions (InstructID, Title) VALUES (@id, @n)", "@id", instruction, "@n", "Lockout " & word)
        TestDb.Exec(TestDb.Main, "INSERT INTO Properties (UniqueID, Description, City) VALUES (@id, @n, 'Springfield')", "@id", prop, "@n", "Plant " & word)
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabDetails)
            ' Each PickInLookup is set up ahead of the click that opens the lookup, like the other
            ' Ui answers.
            Ui.PickInLookup("Erin " & word)
            Click(form.btnMechanic)
            Assert.Equal(employee, Cur(form.bsAssets)("EmployID"))
            ' The mechanic lookup writes both the employee's id and name into the asset row.
            Assert.Equal("Erin " & word, Cur(form.bsAssets)("AssignedTo"))
            Ui.PickInLookup("Vera " & word)
            Click(form.btnVendor)
            Assert.Equal(vendor, Cur(form.bsAssets)("VendorID"))
            ' For the vendor and the safety instruction the row's id is checked, and the name is
            ' checked in the text box.
            Assert.Equal("Vera " & word, form.txtVendor.Text)
            Ui.PickInLookup("Lockout " & word)
            Click(form.btnSafetyInstructions)
            Assert.Equal(instruction, Cur(form.bsAssets)("SafetyInsID"))
            Assert.Equal("Lockout " & word, form.txtSafetyIns.Text)

            ' The appraisal group's purchase vendor fills BuyVendorUID and BuyVendor, apart from
            ' the VendorID set above.
            Show(form, form.tabOptions, form.grpAppraisal)
            Ui.PickInLookup("Vera " & word)
            Click(form.btnPurchaseVendor)
            Assert.Equal(vendor, Cur(form.bsAssets)("BuyVendorUID"))
            Assert.Equal("Vera " & word, Cur(form.bsAssets)("BuyVendor"))
            Show(form, form.tabOptions, form.groupProperty)
            Ui.PickInLookup("Plant " & word)
            Click(form.btnSelectProperty)
            Assert.Equal(prop, Cur(form.bsAssets)("PropertyID"))
            Assert.Equal("Plant " & word, Cur(form.bsAssets)("PropertyName"))
            ' The property's city is shown as well, though only PropertyID and PropertyName are
            ' checked in the row.
            Assert.Equal("Springfield", form.txtPropertyCity.Text)

            Show(form, form.tabOptions, form.tabLinks)
            ' Picking the asset itself as its parent is refused with a message titled "Parent
            ' Asset", answered by Reply, and ParentUID stays null.
            Ui.PickInLookup("Lookup Asset " & word)
            Ui.Reply("Parent Asset")
            Click(form.btnSelParentAsset)
            Assert.Contains("own parent", Ui.LastMessage)
            Assert.True(IsDBNull(Cur(form.bsAssets)("ParentUID")))
            Ui.PickInLookup("Lookup Parent " & word)
            Click(form.btnSelParentAsset)
            ' A proper parent sets ParentUID, shows the parent's description and ticks the
            ' sub-assembly box.
            Assert.Equal(parent, Cur(form.bsAssets)("ParentUID"))
            Assert.Equal("Lookup Parent " & word, form.txtParentAsset.Text)
            Assert.True(form.ckIsSubAssembly.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ReferencesAreCheckedAndMadeForAssetsAndSubAssemblies()
        Dim word As String = Tag()
        Dim asset As Guid = TestDb.AddAsset("Ref Pump #7")
        ' Another asset holds TAKEN plus the Tag, for the duplicate check below.
        TestDb.AddAsset("Ref Other", "TAKEN" & word)
        ' The expected REFPUMP7-2 follows from "Ref Pump #7" upper-cased without blanks or "#":
        ' REFPUMP7 is held by this asset, so the suffix -2 is added.
        TestDb.AddAsset("Ref Same Stem", "REFPUMP7")
        AddAssembly(asset, "Gear box 9")
        ' This asset's assembly is "Gear box 9" and another asset's assembly holds GEARBOX9, so
        ' child references are checked across all assets and the auto child reference becomes
        ' GEARBOX9-2.
        AddAssembly(TestDb.AddAsset("Ref Other Owner"), "Other gear", "GEARBOX9")
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabDetails)
            Ui.Reply("Check Reference")
            ' The asset has no reference yet, so the check answers with a "no reference" message.
            Click(form.btnCheckReference)
            Assert.Contains("no reference", Ui.LastMessage)
            ' The lower-case "taken" still matches the upper-case stored reference, so the check
            ' ignores case.
            Ui.TypeInto(form.txtReference, "taken" & word)
            Ui.Reply("Check Reference")
            Click(form.btnCheckReference)
            Assert.Contains("already used", Ui.LastMessage)
            Ui.TypeInto(form.txtReference, "FREE" & word)
            Ui.Reply("Check Reference")
            Click(form.btnCheckReference)
            Assert.Contains("is unique", Ui.LastMessage)
            ' Auto reference shows no message: it writes the new reference into both the row and
            ' the text box.
            Click(form.btnAutoReference)
            Assert.Equal("REFPUMP7-2", Cur(form.bsAssets)("Reference"))
            Assert.Equal("REFPUMP7-2", form.txtReference.Text)

            Show(form, form.tabSubs)
            Ui.TypeInto(form.txtChildReference, "gearbox9")
            Ui.Reply("Check Reference")
            Click(form.btnCheckChildReference)
            Assert.Contains("already used", Ui.LastMessage)
            Click(form.btnAutoChildReference)
            Assert.Equal("GEARBOX9-2", Cur(form.bsAssemblies)("Reference"))
            ' Once the auto reference is in place, the same check reports it unique.
            Ui.Reply("Check Reference")
            Click(form.btnCheckChildReference)
            Assert.Contains("is unique", Ui.LastMessage)
            ' With the description cleared there is nothing to build a reference from, and the
            ' message says so.
            Ui.TypeInto(form.txtChildDescription, "")
            Ui.Reply("Auto Reference")
            Click(form.btnAutoChildReference)
            Assert.Contains("description", Ui.LastMessage)
        End Using
    End Sub

    <Fact>
    Public Sub SetupFieldsEditsTheSubAssemblyFieldNamesInTheAssembliesDialog()
        Dim asset As Guid = TestDb.AddAsset("Fields Asset")
        AddAssembly(asset, "Fields Motor")
        Dim bare As Guid = TestDb.AddAsset("Fields Bare")
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabSubs)
            Dim shown As String = Nothing
            ' The answer records what the dialog opens with, types a new group title and a name
            ' for field 10, then presses OK.
            Ui.Answer("Sub-Assemblies", Sub(f)
                                            Dim dlg As frmAssemblies = CType(f, frmAssemblies)
                                            shown = dlg.txtGroupTitle.Text & "|" & dlg.txtUser1.Text
                                            Ui.TypeInto(dlg.txtGroupTitle, "Drive Data")
                                            Ui.TypeInto(dlg.txtUser10, "Belt Size")
                                            Ui.Press(f, "btnOK")
                                        End Sub)
            Click(form.btnSetAssemblyFields)
            ' The dialog opened with the current assembly's group title and first field name, as
            ' AddAssembly wrote them.
            Assert.Equal("Motor Information|HP", shown)
            Assert.Equal("Drive Data", Cur(form.bsAssemblies)("GroupTitle"))
            ' Field1 was not typed into, so it keeps "HP".
            Assert.Equal("HP", Cur(form.bsAssemblies)("Field1"))
            Assert.Equal("Belt Size", Cur(form.bsAssemblies)("Field10"))
            ' Cancel discards the typed title.
            Ui.Answer("Sub-Assemblies", Sub(f)
                                            Ui.TypeInto(CType(f, frmAssemblies).txtGroupTitle, "Not Kept")
                                            Ui.Press(f, "btnCancel")
                                        End Sub)
            Click(form.btnSetAssemblyFields)
            Assert.Equal("Drive Data", Cur(form.bsAssemblies)("GroupTitle"))
            ' The group caption and the tenth label follow the assembly's GroupTitle and Field10.
            Assert.Equal("Drive Data|Belt Size", form.groupSubInformation.Text & "|" & form.lblSub10.Text)
            ' Find gives the bare asset's index in the list and Position makes it current; it has
            ' no assemblies, so both captions become empty.
            form.bsAssets.Position = form.bsAssets.Find("EquipID", bare)
            Assert.Equal("|", form.groupSubInformation.Text & "|" & form.lblSub10.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AppraisalValuesTheAssetStraightLineOrDoubleDeclining()
        ' One UPDATE gives every appraised asset Cost 10000, salvage 1000 and a life of 10 years;
        ' type, purchase date and appraisal date vary per asset.
        Dim sql As String = "UPDATE Equipment SET Cost = 10000, SalvageValue = 1000, LifeTime = 10, AppraisalType = @t, PurchaseDate = @p, AppDate = @d WHERE EquipID = @id"
        Dim straight As Guid = TestDb.AddAsset("Appraise Straight")
        ' Type 0 with five years from purchase to the set AppDate gives 10000 − 9000 × 5/10 =
        ' 5500; the expected range holds only if the age is counted up to AppDate rather than to
        ' today.
        TestDb.Exec(TestDb.Main, sql, "@t", 0, "@p", #1/1/2015#, "@d", #1/1/2020#, "@id", straight)
        Dim declining As Guid = TestDb.AddAsset("Appraise Declining")
        ' Type 1 without AppDate: the age runs to today, five years, and with a 10-year life the
        ' yearly factor is 1 − 2/10 = 0.8.
        TestDb.Exec(TestDb.Main, sql, "@t", 1, "@p", Today.AddYears(-5), "@d", Nothing, "@id", declining)
        Dim undated As Guid = TestDb.AddAsset("Appraise Undated")
        ' Type 0 with neither date, for the refused case at the end.
        TestDb.Exec(TestDb.Main, sql, "@t", 0, "@p", Nothing, "@d", Nothing, "@id", undated)
        Using form = Ui.OpenMain(straight)
            Show(form, form.tabOptions, form.grpAppraisal)
            Click(form.btnAppraisal)
            ' Half of the 9000 lost over ten years is gone after five.
            Assert.InRange(CDbl(Cur(form.bsAssets)("AppraisedValue")), 5490, 5510)
            ' Find gives the asset's index in the list; setting Position makes it the current row
            ' for the next click.
            form.bsAssets.Position = form.bsAssets.Find("EquipID", declining)
            Click(form.btnAppraisal)
            ' 10000 x 0.8^5 = 3276.8
            Assert.InRange(CDbl(Cur(form.bsAssets)("AppraisedValue")), 3260, 3290)
            ' With AppDate empty, the appraisal sets it to today.
            Assert.Equal(Today, Cur(form.bsAssets)("AppDate"))
            form.bsAssets.Position = form.bsAssets.Find("EquipID", undated)
            Ui.Reply("Calculate Value")
            Click(form.btnAppraisal)
            Assert.Contains("purchase date", Ui.LastMessage)
            ' The refusal leaves AppraisedValue null.
            Assert.True(IsDBNull(Cur(form.bsAssets)("AppraisedValue")))
        End Using
    End Sub

    <Fact>
    Public Sub BarcodeIsFoundTakenFromTheSerialDesignedAndExported()
        Dim word As String = Tag()
        Dim target As Guid = TestDb.AddAsset("Barcode Target")
        ' The target's serial and barcode text carry the Tag, so the search and the serial copy
        ' find only this asset.
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET SerialNo = @s, BarcodeText = @b WHERE EquipID = @id", "@s", "SN-" & word, "@b", "BC-" & word, "@id", target)
        Dim meter As Guid = TestDb.AddAsset("Barcode Meter")
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET UseMeter = 1 WHERE EquipID = @id", "@id", meter)
        Dim file As String = TempFile(".bmp")
        Using form = Ui.OpenMain(meter)
            ' The filter keeps meter assets only, and finding the target must clear it so that the
            ' target's row can become current.
            form.bsAssets.Filter = "UseMeter = True"
            Show(form, form.tabLookup)
            Ui.TypeInto(form.txtBarcodeFind, "BC-" & word)
            Click(form.btnBarcode)
            Assert.Equal(target, Cur(form.bsAssets)("EquipID"))
            Assert.True(String.IsNullOrEmpty(form.bsAssets.Filter))
            ' An unknown code is reported with the searched text, and the current row stays on the
            ' target.
            Ui.TypeInto(form.txtBarcodeFind, "NONE-" & word)
            Ui.Reply("Find Asset")
            Click(form.btnBarcode)
            Assert.Contains("NONE-" & word, Ui.LastMessage)
            Assert.Equal(target, Cur(form.bsAssets)("EquipID"))

            Show(form, form.tabOptions, form.tabBarcode)
            ' Get Serial copies the current asset's SerialNo into the barcode text.
            Click(form.btnBarcodeGetSerial)
            Assert.Equal("SN-" & word, form.txtBarcode.Text)
            Ui.Reply("Export Bar Code")
            ' Exporting before any barcode image exists gives a "no image" message.
            Click(form.btnBarcodeExport)
            Assert.Contains("no image", Ui.LastMessage)
            ' OK in the designer stores the barcode image as bytes in the Barcode column and shows
            ' it in picBarcode.
            Ui.Answer("Barcode Designer", Sub(f) Ui.Press(f, "btnOK"))
            Click(form.btnBarcodeDesigner)
            Assert.IsType(Of Byte())(Cur(form.bsAssets)("Barcode"))
            Assert.NotNull(form.picBarcode.Image)
            ' The Save dialog is answered with the temp path; the file is read only after the form
            ' is closed.
            AnswerFile("Export Bar Code", file, "Save")
            Click(form.btnBarcodeExport)
        End Using
        Using img As Image = Image.FromFile(file)
            ' The exported file is a bitmap 300 pixels wide.
            Assert.Equal(Imaging.ImageFormat.Bmp, img.RawFormat)
            Assert.Equal(300, img.Width)
        End Using
    End Sub

    <Fact>
    Public Sub PictureIsSetExportedAndOpened()
        Dim asset As Guid = TestDb.AddAsset("Picture Asset")
        Dim source As String = TempFile(".png"), export As String = TempFile(".jpg")
        ' At 17 × 11 the image has an unusual size, so matching sizes show that the same picture
        ' came through each step.
        Using bmp As New Bitmap(17, 11)
            bmp.Save(source, Imaging.ImageFormat.Png)
        End Using
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabOptions, form.tabImage)
            Ui.Reply("Open Picture")
            ' Open Picture with no stored picture gives a "no picture" message.
            Click(form.btnOpenPicture)
            Assert.Contains("no picture", Ui.LastMessage)
            AnswerFile("Set Image", source, "Open")
            Click(form.btnSetPicture)
            ' Set Image stores the file's bytes in the Picture column, and they decode to the 17 ×
            ' 11 image.
            Using img As Image = Image.FromStream(New IO.MemoryStream(CType(Cur(form.bsAssets)("Picture"), Byte())))
                Assert.Equal(New Size(17, 11), img.Size)
            End Using
            AnswerFile("Export Image", export, "Save")
            ' Export with a .jpg name writes a JPEG of the same size.
            Click(form.btnExportPicture)
            Using img As Image = Image.FromFile(export)
                Assert.Equal(Imaging.ImageFormat.Jpeg, img.RawFormat)
                Assert.Equal(New Size(17, 11), img.Size)
            End Using
            ' No viewer starts under Mono here; the failure is told in a message box.
            Ui.Answer("Open Picture", Sub(f) Ui.Press(f, "OK"))
            Click(form.btnOpenPicture)
        End Using
        ' Opening the picture writes it to the temp folder, named by the asset's GUID with a .png
        ' extension, before any viewer is started, so the file exists even though no viewer ran.
        Using img As Image = Image.FromFile(IO.Path.Combine(IO.Path.GetTempPath(), asset.ToString & ".png"))
            Assert.Equal(New Size(17, 11), img.Size)
        End Using
    End Sub

    <Fact>
    Public Sub AttachmentLinkIsEditedAndAMissingFileIsReported()
        Dim asset As Guid = TestDb.AddAsset("Attach Asset")
        ' The link points at a path that does not exist.
        TestDb.Exec(TestDb.Main, "INSERT INTO Attachments (AttachID, ParentID, Link) VALUES (@id, @a, '/no/such/manual.pdf')", "@id", Guid.NewGuid, "@a", asset)
        Dim file As String = TempFile(".txt")
        IO.File.WriteAllText(file, "manual")
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabOptions, form.layTabAttachments)
            Ui.Reply("Open Link")
            ' Opening it reports that the file cannot be found.
            Click(form.btnOpenAttachment)
            Assert.Contains("cannot be found", Ui.LastMessage)
            AnswerFile("Edit Link", file, "Open")
            ' Edit Link replaces Link with the picked path and sets Description to its file name.
            Click(form.btnEditAttachment)
            Assert.Equal(file, Cur(form.bsAttachments)("Link"))
            Assert.Equal(IO.Path.GetFileName(file), Cur(form.bsAttachments)("Description"))
        End Using
    End Sub

    <Fact>
    Public Sub LinkedAndParentAssetsAreOpenedEvenWhenFilteredOut()
        Dim parent As Guid = TestDb.AddAsset("Open Parent")
        Dim linked As Guid = TestDb.AddAsset("Open Linked")
        Dim child As Guid = TestDb.AddAsset("Open Child")
        ' Only the child uses a meter, so the filter set below shows the child alone and hides its
        ' parent and the linked asset.
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET UseMeter = 1, ParentUID = @p WHERE EquipID = @id", "@p", parent, "@id", child)
        ' The Rec_Links row ties the child to the linked asset.
        TestDb.Exec(TestDb.Main, "INSERT INTO Rec_Links (LinkID, ParentID, ChildID, Description) VALUES (@id, @p, @c, 'Open Linked')",
                    "@id", Guid.NewGuid, "@p", child, "@c", linked)
        Using form = Ui.OpenMain(child)
            form.bsAssets.Filter = "UseMeter = True"
            Show(form, form.tabOptions, form.tabLinks)
            ' Opening the linked asset clears the filter so that the hidden row can become
            ' current.
            Click(form.btnOpenLinkedAsset)
            Assert.Equal(linked, Cur(form.bsAssets)("EquipID"))
            Assert.True(String.IsNullOrEmpty(form.bsAssets.Filter))
            ' Back on the child, the parent button moves to the parent.
            form.bsAssets.Position = form.bsAssets.Find("EquipID", child)
            Click(form.btnOpenParentAsset)
            Assert.Equal(parent, Cur(form.bsAssets)("EquipID"))
            ' The parent has no parent of its own, so a second click reports that with a "parent
            ' asset" message.
            Ui.Reply("Find Asset")
            Click(form.btnOpenParentAsset)
            Assert.Contains("parent asset", Ui.LastMessage)
        End Using
    End Sub

    <Fact>
    Public Sub HistoryEntryIsEditedInTheHistoryDialog()
        Dim asset As Guid = TestDb.AddAsset("History Asset")
        Dim log As Guid = Guid.NewGuid
        TestDb.Exec(TestDb.Main, "INSERT INTO EquipLog (LogID, EquipID, Entry, Date) VALUES (@id, @a, 'Oil change', @d)", "@id", log, "@a", asset, "@d", Today)
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabHistory)
            Ui.Answer("Edit History", Sub(f)
                                          Ui.TypeInto(CType(f, frmAssetHistory).txtLogTitle, "Oil and filter change")
                                          Ui.Press(f, "btnAccept")
                                      End Sub)
            ' Accepting the dialog writes the new title straight to EquipLog, and the same entry
            ' stays current in bsEquipLog with the new text.
            Click(form.btnEditHistory)
            Assert.Equal("Oil and filter change", TestDb.Scalar(TestDb.Main, "SELECT Entry FROM EquipLog WHERE LogID = @id", "@id", log))
            Assert.Equal(log, Cur(form.bsEquipLog)("LogID"))
            Assert.Equal("Oil and filter change", Cur(form.bsEquipLog)("Entry"))
        End Using
    End Sub

#Region " Navigators "
    <Fact>
    Public Sub AssembliesNavigatorAppendsSavesWithANewAssetAndRemoves()
        Dim word As String = Tag()
        Using form = Ui.OpenMain()
            ' A new asset is added from the ribbon and saved only later; its unsaved row already
            ' has an EquipID.
            form.rbAddRecord.PerformClick(Nothing)
            Ui.TypeInto(form.txtDescription, "Nav New Asset " & word)
            Dim asset As Guid = Cur(form.bsAssets)("EquipID")
            Show(form, form.tabSubs)
            ' "+" appends an assembly tied to the current asset, with default description and
            ' field names.
            Ui.ClickNavigator(form.dataAssemblies, "+")
            Assert.Equal(asset, Cur(form.bsAssemblies)("AssetID"))
            Assert.Equal("New Sub-Assembly", Cur(form.bsAssemblies)("Description"))
            Assert.Equal("Sub-Field 10", Cur(form.bsAssemblies)("Field10"))
            ' "ok" saves the assembly and, since the asset was not yet in the database, the asset
            ' row too.
            Ui.ClickNavigator(form.dataAssemblies, "ok")
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id", "@id", asset))
            ' The saved assembly is in service and has the form's default group title.
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Assemblies WHERE AssetID = @id AND InService = 1 AND GroupTitle = 'Assemby Information'", "@id", asset))
            Dim first As Guid = Cur(form.bsAssemblies)("AssemblyID")
            ' A second "+" gives a new AssemblyID.
            Ui.ClickNavigator(form.dataAssemblies, "+")
            Assert.NotEqual(first, Cur(form.bsAssemblies)("AssemblyID"))
            Ui.TypeInto(form.txtChildDescription, "Pressure Valve")
            Ui.ClickNavigator(form.dataAssemblies, "ok")
            ' The unsaved edit is undone by "x", back to the last saved text, and the first
            ' assembly's stored description is untouched.
            Ui.TypeInto(form.txtChildDescription, "XXX temp")
            Ui.ClickNavigator(form.dataAssemblies, "x")
            Assert.Equal("Pressure Valve", Cur(form.bsAssemblies)("Description"))
            Assert.Equal("Pressure Valve", form.txtChildDescription.Text)
            Assert.Equal("New Sub-Assembly", TestDb.Scalar(TestDb.Main, "SELECT Description FROM Assemblies WHERE AssemblyID = @id", "@id", first))
            ' Answering No keeps both rows; the warning names the assembly that would be removed.
            Ui.Reply("WARNING", "No")
            Ui.ClickNavigator(form.dataAssemblies, "-")
            Assert.Contains("Pressure Valve", Ui.LastMessage)
            Assert.Equal(2, form.bsAssemblies.Count)
            ' Yes removes the current assembly, Pressure Valve, from the list and the database,
            ' and the first one stays.
            Ui.Reply("WARNING", "Yes")
            Ui.ClickNavigator(form.dataAssemblies, "-")
            Assert.Equal(1, form.bsAssemblies.Count)
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Assemblies WHERE AssetID = @id AND Description = 'New Sub-Assembly'", "@id", asset))
        End Using
    End Sub

    <Fact>
    Public Sub AttachmentsNavigatorAppendsAFileSavesAndRemoves()
        Dim asset As Guid = TestDb.AddAsset("Nav Attach Asset")
        Dim file As String = TempFile(".pdf")
        IO.File.WriteAllText(file, "drawing")
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabOptions, form.layTabAttachments)
            ' Cancelling the file dialog adds no row.
            Ui.Answer("Add Attachment", Sub(f) Ui.Press(f, "Cancel"))
            Ui.ClickNavigator(form.dataAttachments, "+")
            Assert.Equal(0, form.bsAttachments.Count)
            ' A picked file gives a row with its path as Link and its file name as Description.
            AnswerFile("Add Attachment", file, "Open")
            Ui.ClickNavigator(form.dataAttachments, "+")
            Assert.Equal(file, Cur(form.bsAttachments)("Link"))
            Assert.Equal(IO.Path.GetFileName(file), Cur(form.bsAttachments)("Description"))
            ' "ok" writes the attachment to the database under the asset.
            Ui.ClickNavigator(form.dataAttachments, "ok")
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Attachments WHERE ParentID = @id AND Link = @l", "@id", asset, "@l", file))
            ' After Yes the removal leaves the asset with no attachment.
            Ui.Reply("WARNING", "Yes")
            Ui.ClickNavigator(form.dataAttachments, "-")
            Assert.Equal(0, Count("SELECT COUNT(*) FROM Attachments WHERE ParentID = @id", "@id", asset))
        End Using
    End Sub

    <Fact>
    Public Sub HistoryNavigatorAddsThroughTheDialogSavesInlineEditsAndRemoves()
        Dim asset As Guid = TestDb.AddAsset("Nav History Asset")
        Dim other As Guid = TestDb.AddAsset("Nav History Other")
        Dim otherLog As Guid = Guid.NewGuid
        ' An entry of another asset, to show that saving this asset's history leaves it with its
        ' own asset.
        TestDb.Exec(TestDb.Main, "INSERT INTO EquipLog (LogID, EquipID, Entry) VALUES (@id, @a, 'Other entry')", "@id", otherLog, "@a", other)
        Dim title As String = Nothing
        Using form = Ui.OpenMain(asset)
            ' Queues the answer to the "New Log Entry" dialog, recording the title it opens with,
            ' then clicks "+".
            Dim append = Sub(entry As String)
                             Ui.Answer("New Log Entry", Sub(f)
                                                            title = CType(f, frmAssetHistory).txtLogTitle.Text
                                                            Ui.TypeInto(CType(f, frmAssetHistory).txtLogTitle, entry)
                                                            Ui.Press(f, "btnAccept")
                                                        End Sub)
                             Ui.ClickNavigator(form.dataHistory, "+")
                         End Sub
            Show(form, form.tabHistory)
            append("Belt replaced")
            ' The entry added through the dialog is current and already saved under this asset.
            Assert.Equal("Belt replaced", Cur(form.bsEquipLog)("Entry"))
            Dim log As Guid = Cur(form.bsEquipLog)("LogID")
            Assert.Equal(asset, TestDb.Scalar(TestDb.Main, "SELECT EquipID FROM EquipLog WHERE LogID = @id", "@id", log))
            ' Details edited in place are saved by "ok".
            Ui.TypeInto(form.memoHistoryDetails, "New V-belt fitted")
            Ui.ClickNavigator(form.dataHistory, "ok")
            Assert.Equal("New V-belt fitted", TestDb.Scalar(TestDb.Main, "SELECT Details FROM EquipLog WHERE LogID = @id", "@id", log))
            append("Belt checked")
            ' The second dialog, like the first, opens with the title "New".
            Assert.Equal("New", title)
            Assert.Equal("Belt checked", Cur(form.bsEquipLog)("Entry"))
            ' This asset has two entries, and the other asset's entry still belongs to it.
            Assert.Equal(2, Count("SELECT COUNT(*) FROM EquipLog WHERE EquipID = @id", "@id", asset))
            Assert.Equal(other, TestDb.Scalar(TestDb.Main, "SELECT EquipID FROM EquipLog WHERE LogID = @id", "@id", otherLog))
            Ui.Reply("WARNING", "Yes")
            Ui.ClickNavigator(form.dataHistory, "-")
            ' The warning names the current entry, the last one added, and Yes removes only that
            ' one.
            Assert.Contains("Belt checked", Ui.LastMessage)
            Assert.Equal(1, Count("SELECT COUNT(*) FROM EquipLog WHERE EquipID = @id", "@id", asset))
        End Using
    End Sub

    <Fact>
    Public Sub LinkedNavigatorAppendsAnotherAssetSavesAndRemoves()
        Dim word As String = Tag()
        Dim asset As Guid = TestDb.AddAsset("Nav Link Asset " & word)
        Dim other As Guid = TestDb.AddAsset("Nav Link Other " & word)
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabOptions, form.tabLinks)
            ' Picking the asset itself as a link is refused with a message, and no row is added.
            Ui.PickInLookup("Nav Link Asset " & word)
            Ui.Reply("Linked Assets")
            Ui.ClickNavigator(form.dataLinked, "+")
            Assert.Contains("itself", Ui.LastMessage)
            Assert.Equal(0, form.bsLinks.Count)
            Ui.PickInLookup("Nav Link Other " & word)
            ' Picking another asset adds a row with that asset's id as ChildID and its
            ' description.
            Ui.ClickNavigator(form.dataLinked, "+")
            Assert.Equal(other, Cur(form.bsLinks)("ChildID"))
            Assert.Equal("Nav Link Other " & word, Cur(form.bsLinks)("Description"))
            ' "ok" saves the link with this asset as ParentID.
            Ui.ClickNavigator(form.dataLinked, "ok")
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Rec_Links WHERE ParentID = @id AND ChildID = @c", "@id", asset, "@c", other))
            Ui.Reply("WARNING", "Yes")
            ' Removing it leaves the asset with no links.
            Ui.ClickNavigator(form.dataLinked, "-")
            Assert.Equal(0, Count("SELECT COUNT(*) FROM Rec_Links WHERE ParentID = @id", "@id", asset))
        End Using
    End Sub

    <Fact>
    Public Sub SpecialNavigatorAppendsOffersTheFieldNamesSavesAndRemoves()
        Dim asset As Guid = TestDb.AddAsset("Nav Special Asset")
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabOptions)
            ' Answers Yes to the field-names question, types the first title in the dialog, then
            ' appends and saves; the new row must carry that title as Title1.
            Dim appendNamed = Sub(title As String)
                                  Ui.Reply("Special Field Names", "Yes")
                                  Ui.Answer("Special Fields", Sub(f)
                                                                  Ui.TypeInto(CType(f, frmAssemblies).txtUser1, title)
                                                                  Ui.Press(f, "btnOK")
                                                              End Sub)
                                  Ui.ClickNavigator(form.dataSpecial, "+")
                                  Assert.Equal(title, Cur(form.bsSpecial)("Title1"))
                                  Ui.ClickNavigator(form.dataSpecial, "ok")
                              End Sub
            appendNamed("Paint Colour")
            ' The titles not typed keep their defaults, such as "User Field 10".
            Assert.Equal("Special Fields", Cur(form.bsSpecial)("GroupName"))
            Assert.Equal("User Field 10", Cur(form.bsSpecial)("Title10"))
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Special WHERE ParentUID = @id AND Title1 = 'Paint Colour'", "@id", asset))
            ' A second append adds a separate row, and the first row keeps "Paint Colour".
            appendNamed("Size")
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Special WHERE ParentUID = @id AND Title1 = 'Paint Colour'", "@id", asset))
            Ui.Reply("WARNING", "Yes")
            ' Yes removes the current row, "Size".
            Ui.ClickNavigator(form.dataSpecial, "-")
            Assert.Equal(0, Count("SELECT COUNT(*) FROM Special WHERE ParentUID = @id AND Title1 = 'Size'", "@id", asset))
        End Using
    End Sub
#End Region

    <Fact>
    Public Sub EditorButtonsPickOrClearTheirValues()
        Dim word As String = Tag()
        Dim asset As Guid = TestDb.AddAsset("Editor Asset")
        Dim employee As Guid = Guid.NewGuid
        TestDb.Exec(TestDb.Main, "INSERT INTO Employees (EmployID, Name) VALUES (@id, @n)", "@id", employee, "@n", "Edna " & word)
        ' The asset starts with a vendor and a safety instruction for the clear buttons to remove.
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET VendorID = @v, VendorName = 'Old Vendor', SafetyInsID = @s WHERE EquipID = @id",
                    "@v", Guid.NewGuid, "@s", Guid.NewGuid, "@id", asset)
        ' A Special row gives the user fields a current row to write to.
        TestDb.Exec(TestDb.Main, "INSERT INTO Special (UniqueID, ParentUID, GroupName) VALUES (@id, @a, 'Special Fields')", "@id", Guid.NewGuid, "@a", asset)
        ' An assembly gives the value fields on the sub-assemblies page a current row.
        AddAssembly(asset, "Editor Mast")
        Using form = Ui.OpenMain(asset)
            Show(form, form.tabDetails)
            Ui.PickInLookup("Edna " & word)
            ' The assigned-to button picks an employee and writes both id and name.
            ClickEditorButton(form.txtAssignedTo)
            Assert.Equal(employee, Cur(form.bsAssets)("EmployID"))
            Assert.Equal("Edna " & word, form.txtAssignedTo.Text)
            ' The vendor button clears the vendor; moving focus away lets the cleared value reach
            ' the row.
            form.txtVendor.Focus()
            ClickEditorButton(form.txtVendor)
            form.txtModelNo.Focus()
            Application.DoEvents()
            Assert.True(IsDBNull(Cur(form.bsAssets)("VendorID")))
            Assert.Equal("", form.txtVendor.Text)
            Show(form, form.tabOptions)
            ' Focus enters the method combo and leaves without a choice, which must leave
            ' AppraisalType null when the asset is saved.
            form.cboMethod.Focus()
            Application.DoEvents()
            form.txtSalvageValue.Focus()
            Show(form, form.tabDetails)
            form.rbSaveChanges.PerformClick(Nothing)
            ' The saved row has VendorName null along with the vendor, and AppraisalType still
            ' null.
            Assert.Equal(1, Count("SELECT COUNT(*) FROM Equipment WHERE EquipID = @id AND VendorName IS NULL AND AppraisalType IS NULL", "@id", asset))
            ' The safety instruction button clears its id and text as the vendor button did.
            ClickEditorButton(form.txtSafetyIns)
            Assert.True(IsDBNull(Cur(form.bsAssets)("SafetyInsID")))
            Assert.Equal("", form.txtSafetyIns.Text)

            Show(form, form.tabOptions)
            Dim users() As ButtonEdit = {form.txtUser1, form.txtUser2, form.txtUser3, form.txtUser4, form.txtUser5, form.txtUser6, form.txtUser7, form.txtUser8}
            ' User field i + 1 writes Field i + 1 of the Special row and files its item under list
            ' 4018 + 2i: 4018 for the first field, 4032 for the eighth.
            For i As Integer = 0 To 7
                NewListItem("User " & (i + 1) & " " & word)
                ClickEditorButton(users(i))
                Assert.Equal("User " & (i + 1) & " " & word, Cur(form.bsSpecial)("Field" & (i + 1)))
                Assert.Equal(4018 + 2 * i, ListOf("User " & (i + 1) & " " & word))
            Next

            Show(form, form.tabSubs)
            Dim values() As ButtonEdit = {form.txtValue1, form.txtValue2, form.txtValue3, form.txtValue4, form.txtValue5,
                form.txtValue6, form.txtValue7, form.txtValue8, form.txtValue9, form.txtValue10}
            Dim lists() As Integer = {4038, 4040, 4042, 4044, 4046, 4048, 4050, 4052, 5054, 5056}
            ' Value fields are checked on the editor's text, and the list each item is filed under
            ' comes from the array.
            For i As Integer = 0 To 9
                NewListItem("Value " & (i + 1) & " " & word)
                ClickEditorButton(values(i))
                Assert.Equal("Value " & (i + 1) & " " & word, values(i).Text)
                Assert.Equal(lists(i), ListOf("Value " & (i + 1) & " " & word))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NavigationLinksRunTheirRibbonCommands()
        Dim word As String = Tag()
        Dim meter As Guid = TestDb.AddAsset("Link Meter " & word)
        TestDb.Exec(TestDb.Main, "UPDATE Equipment SET UseMeter = 1 WHERE EquipID = @id", "@id", meter)
        Dim plain As Guid = TestDb.AddAsset("Link Plain " & word)
        Using form = Ui.OpenMain(plain)
            ' Gives the descriptions of the rows the binding source shows, after any filter.
            Dim rows = Function() form.bsAssets.List.Cast(Of DataRowView).Select(Function(r) r("Description").ToString).ToList
            ' "Uses Meters" filters the list down to meter assets.
            NavLink(form, "Uses Meters")
            Assert.Contains("Link Meter " & word, rows())
            Assert.DoesNotContain("Link Plain " & word, rows())
            Dim pages As String = Nothing
            ' The answer captures the preview's page text and closes the preview.
            Ui.Answer("Print Preview", Sub(f)
                                           pages = Ui.Find(Of TextBox)(f, Function(t) t.Name = "txtPages").Text
                                           Ui.Press(f, "btnClose")
                                       End Sub)
            NavLink(form, "Main Report Wizard")
            ' The report wizard previews the filtered list: the meter asset is in it and the plain
            ' one is not.
            Assert.Contains("Link Meter " & word, pages)
            Assert.DoesNotContain("Link Plain " & word, pages)
            ' The default link clears the filter and sorts by Description.
            NavLink(form, "Default Sort - Filter")
            Assert.Contains("Link Plain " & word, rows())
            Assert.Equal("Description", form.bsAssets.Sort)
            form.bsAssets.Position = form.bsAssets.Find("EquipID", plain)
            Ui.Answer("Print Preview", Sub(f)
                                           pages = Ui.Find(Of TextBox)(f, Function(t) t.Name = "txtPages").Text
                                           Ui.Press(f, "btnClose")
                                       End Sub)
            ' Print Preview includes the asset made current just before.
            NavLink(form, "Print Preview")
            Assert.Contains("Link Plain " & word, pages)
        End Using
    End Sub
End Class
