Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Class frmMainAssets

#Region " Shared helpers "
    ''' <summary>The current asset row, or Nothing after telling the user there is none.</summary>
    Private Function CurAsset() As DataRowView
        ' Current is Nothing when the list is empty, so every caller tests the result for Nothing
        ' and stops, the message having been shown.
        CurAsset = CType(bsAssets.Current, DataRowView)
        If CurAsset Is Nothing Then MessageBox.Show("No current record", "Assets", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    ''' <summary>The current sub-assembly row, or Nothing after telling the user there is none.</summary>
    Private Function CurAssembly() As DataRowView
        CurAssembly = CType(bsAssemblies.Current, DataRowView)
        If CurAssembly Is Nothing Then MessageBox.Show("No current record", "Sub-Assemblies", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    ''' <summary>
    ''' Ends every edit and writes all changes: child deletions first, then the assets, then the
    ''' remaining child changes.
    ''' </summary>
    Private Sub SaveAll()
        ' Each Update below is a separate call with no surrounding transaction, so an exception
        ' shows its message while the tables written before it stay written in the database and
        ' AddingAsset keeps its value.
        Try
            EndEdits()
            With EvvaRixDataSet
                ' Deleted child rows go first, then the assets, then the other child changes, so a
                ' deleted asset's children leave before it and new children arrive after a new
                ' asset they refer to; each deleted row sent here is accepted, so the whole-table
                ' Updates below skip it.
                taEquipLog.Update(.EquipLog.Select("", "", DataViewRowState.Deleted))
                taSpecial.Update(.Special.Select("", "", DataViewRowState.Deleted))
                taRec_Links.Update(.Rec_Links.Select("", "", DataViewRowState.Deleted))
                taAttachments.Update(.Attachments.Select("", "", DataViewRowState.Deleted))
                taAssemblies.Update(.Assemblies.Select("", "", DataViewRowState.Deleted))
                taAssets.Update(.Equipment)
                taEquipLog.Update(.EquipLog)
                taSpecial.Update(.Special)
                taRec_Links.Update(.Rec_Links)
                taAttachments.Update(.Attachments)
                taAssemblies.Update(.Assemblies)
            End With
            ' Cleared only once every table has been written.
            AddingAsset = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>Validates the form and ends the edit of every binding source.</summary>
    Private Sub EndEdits()
        ' Validate pushes the focused editor's text into its binding; without it the last typed
        ' value would not be in the row when EndEdit commits.
        Me.Validate()
        For Each bs In New BindingSource() {bsAssets, bsAssemblies, bsAttachments, bsLinks, bsSpecial, bsEquipLog}
            bs.EndEdit()
        Next
    End Sub

    ''' <summary>Lets the user pick an item of a quick list; returns Nothing on Cancel.</summary>
    Private Function PickList(ByVal listID As Int16) As String
        Dim lookup As New sstMainLookups.clsLookups
        ' Only an OK result yields a name, so Nothing always means the user backed out.
        If lookup.ShowLookup(AssetsData.MainConnect(), "List", listID) = DialogResult.OK Then Return lookup.recName
        Return Nothing
    End Function

    ''' <summary>
    ''' Lets the user pick a record of the given kind (Employees, Vendors, Properties, Equipment or
    ''' Instructions); returns False on Cancel.
    ''' </summary>
    Private Function PickRecord(ByVal kind As String, ByRef recID As Guid, ByRef recName As String) As Boolean
        Dim lookup As New sstMainLookups.clsLookups
        ' Safety instructions are looked up in the work-order database, every other kind in the
        ' main one.
        Dim connect As String = If(kind = "Instructions", AssetsData.WOConnect(), AssetsData.MainConnect())
        If lookup.ShowLookup(connect, kind) <> DialogResult.OK Then Return False
        ' recID and recName are written only on OK, so on Cancel callers keep the values they
        ' passed in.
        recID = lookup.recUID
        recName = lookup.recName
        Return True
    End Function
#End Region

#Region " Handler helpers "
    ''' <summary>The current row of a child list, or Nothing after telling the user there is none.</summary>
    Private Function CurRow(ByVal bs As BindingSource, ByVal title As String) As DataRowView
        CurRow = CType(bs.Current, DataRowView)
        If CurRow Is Nothing Then MessageBox.Show("No current record", title, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    ''' <summary>
    ''' Ends the edit of a row written in code, keeps it current where the sort has moved it, and
    ''' shows it in the bound editors again; Mono's CurrencyManager refreshes them on a reset only
    ''' once the position has moved.
    ''' </summary>
    Private Sub EndRowEdit(ByVal drv As DataRowView, ByVal bs As BindingSource)
        drv.EndEdit()
        ' Committing the edit can re-sort the list; IndexOf finds where the row now sits, so the
        ' same row stays current rather than whichever row took its old index.
        bs.Position = bs.IndexOf(drv)
        ' False keeps the schema and only re-reads values, which is enough for the editors to show
        ' what code wrote into the row.
        bs.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' True when no other row of the row's table (Equipment or Assemblies), saved or not, has this
    ''' reference.
    ''' </summary>
    Private Function ReferenceUnique(ByVal drv As DataRowView, ByVal key As String, ByVal reference As String) As Boolean
        ' Scans the loaded rows first, so rows added or changed but not yet saved count; deleted
        ' rows are skipped because their current values cannot be read, and the row itself is
        ' skipped by its key. Case is ignored: "pump1" clashes with "PUMP1".
        For Each row As DataRow In drv.Row.Table.Rows
            If row.RowState <> DataRowState.Deleted AndAlso Not row.Item(key).Equals(drv.Item(key)) AndAlso
               String.Compare(row.Item("Reference").ToString, reference, True) = 0 Then Return False
        Next
        ' The database is asked as well, since saved rows differ from loaded ones until the next
        ' save, and the reference must pass both checks; here the comparison follows the
        ' database's collation, not the case rule above.
        Using cn As New SqlConnection(AssetsData.MainConnect()),
              cmd As New SqlCommand("SELECT COUNT(*) FROM " & drv.Row.Table.TableName & " WHERE Reference = @Reference AND " & key & " <> @ID", cn)
            cmd.Parameters.AddWithValue("@Reference", reference)
            cmd.Parameters.AddWithValue("@ID", drv.Item(key))
            cn.Open()
            Return CInt(cmd.ExecuteScalar()) = 0
        End Using
    End Function

    ''' <summary>Moves to the asset whose column holds the value, removing the list's filter if it hides it.</summary>
    Private Sub MoveToAsset(ByVal column As String, ByVal value As Object, ByVal notFound As String)
        ' Find searches only the rows the current filter lets through and gives -1 when none
        ' matches.
        Dim pos As Integer = bsAssets.Find(column, value)
        ' Nothing and "" compare equal in Visual Basic, so an unset filter skips the second
        ' search.
        If pos = -1 AndAlso bsAssets.Filter <> "" Then
            bsAssets.RemoveFilter()
            pos = bsAssets.Find(column, value)
        End If
        If pos = -1 Then
            MessageBox.Show(notFound, "Find Asset", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Changing the position raises the asset list's events, which refresh the child lists
            ' for the asset moved to.
            bsAssets.Position = pos
        End If
    End Sub

    ''' <summary>The image stored as bytes in a column of the row, or Nothing.</summary>
    Private Function RowImage(ByVal drv As DataRowView, ByVal column As String) As Image
        ' TryCast turns DBNull, or any value that is not a byte array, into Nothing, which counts
        ' as no image just as an empty array does.
        Dim bytes() As Byte = TryCast(drv.Item(column), Byte())
        If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
        ' The stream is left open because GDI+ reads from it for as long as the image lives.
        Return Image.FromStream(New IO.MemoryStream(bytes))
    End Function

    ''' <summary>The image as PNG bytes, the form the Picture and Barcode columns store.</summary>
    Private Function ImageBytes(ByVal img As Image) As Byte()
        Using ms As New IO.MemoryStream
            ' PNG keeps the pixels exactly, so a picture loaded from a JPEG is stored without
            ' further loss.
            img.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray
        End Using
    End Function

    ''' <summary>Saves the asset's image (Picture or Barcode) to a file the user names.</summary>
    Private Sub ExportImage(ByVal column As String, ByVal title As String)
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        Dim img As Image = RowImage(drv, column)
        If img Is Nothing Then
            MessageBox.Show("There is no image to export.", title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        SaveFileDialog1.Title = title
        SaveFileDialog1.Filter = "PNG Image (*.png)|*.png|JPEG Image (*.jpg)|*.jpg|Bitmap Image (*.bmp)|*.bmp"
        ' The suggested file name is the asset's reference; a DBNull reference gives an empty
        ' name.
        SaveFileDialog1.FileName = drv.Item("Reference").ToString
        If SaveFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        ' The format follows the extension typed: "Tag.JPG" lowers to ".jpg" and saves as JPEG,
        ' while any other extension, or none, saves PNG data.
        Select Case IO.Path.GetExtension(SaveFileDialog1.FileName).ToLower
            Case ".jpg", ".jpeg" : img.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Jpeg)
            Case ".bmp" : img.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Bmp)
            Case Else : img.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Png)
        End Select
    End Sub

    ''' <summary>Opens a file with the program the system gives it; a failure shows a message.</summary>
    Private Sub OpenFile(ByVal path As String, ByVal title As String)
        Try
            Process.Start(path)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & path, title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Edits (or, with Guid.Empty, adds) a history entry of the current asset in frmAssetHistory,
    ''' which saves it; pending history changes are saved first, as the list is read again after.
    ''' </summary>
    Private Sub EditHistory(ByVal logID As Guid)
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        bsEquipLog.EndEdit()
        ' Saved before the dialog because the Fill below clears the table first, which would throw
        ' away history rows not yet written.
        taEquipLog.Update(EvvaRixDataSet.EquipLog)
        Using frm As New frmAssetHistory
            ' The second argument is True for a new entry, that is when logID is Guid.Empty.
            frm.LoadandConnect(drv.Item("EquipID"), logID = Guid.Empty, logID)
            If frm.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' Read while the form is still alive: the id of the row the dialog ended on, new or
            ' edited, used to find it again below.
            logID = CType(frm.bsEquipLog.Current, DataRowView).Item("LogID")
        End Using
        ' The dialog wrote to the database through its own data, so the history table is read
        ' again to show that.
        taEquipLog.Fill(EvvaRixDataSet.EquipLog)
        bsEquipLog.Filter = "EquipID = '" & drv.Item("EquipID").ToString & "'"
        ' Find gives -1 when the entry is not among the filtered rows.
        bsEquipLog.Position = bsEquipLog.Find("LogID", logID)
    End Sub
#End Region

#Region " Details: Manage and Lookup buttons "
    ''' <summary>Picks an item of the button's quick list into its asset column and refills the combo.</summary>
    Private Sub btnManage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnManufacturer.Click, btnClassification.Click,
            btnAccount.Click, btnLocation.Click, btnBuilding.Click, btnRoom.Click, btnLeaseCompany.Click, btnSpecial.Click
        Dim buttons() As Object = {btnManufacturer, btnClassification, btnAccount, btnLocation, btnBuilding, btnRoom, btnLeaseCompany, btnSpecial}
        ' The four arrays are parallel: the sender's index in buttons picks its list, column and
        ' combo, so a button added to the Handles clause must be added at the same place in each
        ' array.
        Dim lists() As Int16 = {Asset_Maker, Gen_Class, Asset_Account, Gen_Location, Asset_Building, Asset_Room, Asset_LeaseCo, Asset_Special}
        Dim columns() As String = {"Manufacturer", "Classification", "Account", "Location", "Building", "Room", "LeaseCompany", "Special"}
        Dim combos() As ComboBoxEdit = {cboManufacturer, cboClassification, cboAccount, cboLocation, cboBuilding, cboRoom, cboLeaseCompany, cboSpecialField}
        Dim i As Integer = Array.IndexOf(buttons, sender)
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        Dim item As String = PickList(lists(i))
        If item Is Nothing Then Exit Sub
        drv.Item(columns(i)) = item
        EndRowEdit(drv, bsAssets)
        modAssets.FillQuickCombo(combos(i), lists(i), False)
    End Sub

    Private Sub btnSubManufacturer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSubManufacturer.Click
        Dim drv As DataRowView = CurAssembly()
        If drv Is Nothing Then Exit Sub
        Dim item As String = PickList(Asset_Maker)
        If item Is Nothing Then Exit Sub
        drv.Item("Manufacturer") = item
        EndRowEdit(drv, bsAssemblies)
    End Sub

    Private Sub btnMechanic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMechanic.Click, txtAssignedTo.ButtonClick
        Dim drv As DataRowView = CurAsset()
        Dim id As Guid, name As String = ""
        If drv Is Nothing OrElse Not PickRecord("Employees", id, name) Then Exit Sub
        drv.Item("EmployID") = id
        ' The assigned name is fetched from the chosen id through modWorkFunctions.EmployeeName,
        ' not taken from the lookup's name.
        drv.Item("AssignedTo") = modWorkFunctions.EmployeeName(id)
        EndRowEdit(drv, bsAssets)
    End Sub

    ''' <summary>Picks a record of the kind into the asset's ID column and, given one, its name column.</summary>
    Private Function PickIntoAsset(ByVal kind As String, ByVal idColumn As String, ByVal nameColumn As String) As Boolean
        Dim drv As DataRowView = CurAsset()
        Dim id As Guid, name As String = ""
        ' OrElse stops before the lookup opens when there is no current asset, so False covers
        ' both no asset and Cancel.
        If drv Is Nothing OrElse Not PickRecord(kind, id, name) Then Return False
        drv.Item(idColumn) = id
        If nameColumn IsNot Nothing Then drv.Item(nameColumn) = name
        EndRowEdit(drv, bsAssets)
        Return True
    End Function

    Private Sub btnVendor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVendor.Click
        PickIntoAsset("Vendors", "VendorID", "VendorName")
    End Sub

    Private Sub btnSafetyInstructions_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSafetyInstructions.Click
        If PickIntoAsset("Instructions", "SafetyInsID", Nothing) Then
            ' CurAsset is not Nothing here, since PickIntoAsset returns True only with a current
            ' asset, and EndRowEdit kept that asset current.
            txtSafetyIns.Text = modWorkFunctions.InstructionTitle(CurAsset().Item("SafetyInsID"))
        End If
    End Sub

    Private Sub btnPurchaseVendor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPurchaseVendor.Click
        PickIntoAsset("Vendors", "BuyVendorUID", "BuyVendor")
    End Sub

    Private Sub btnSelectProperty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectProperty.Click
        If PickIntoAsset("Properties", "PropertyID", "PropertyName") Then ShowProperty()
    End Sub

    Private Sub btnSelParentAsset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelParentAsset.Click
        Dim drv As DataRowView = CurAsset()
        Dim id As Guid, name As String = ""
        If drv Is Nothing OrElse Not PickRecord("Equipment", id, name) Then Exit Sub
        ' Both values are boxed Guids, so Equals compares their values; picking the asset itself
        ' stops before anything is written.
        If drv.Item("EquipID").Equals(id) Then
            MessageBox.Show("An asset cannot be its own parent.", "Parent Asset", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        drv.Item("ParentUID") = id
        drv.Item("ParentName") = name
        ' Choosing a parent also marks the asset as a sub-asset.
        drv.Item("IsSub") = True
        EndRowEdit(drv, bsAssets)
    End Sub

    Private Sub txtVendor_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles txtVendor.ButtonClick
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        ' The field's button clears the vendor: both the id and the shown name become DBNull.
        drv.Item("VendorID") = DBNull.Value
        drv.Item("VendorName") = DBNull.Value
        EndRowEdit(drv, bsAssets)
    End Sub

    Private Sub txtSafetyIns_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles txtSafetyIns.ButtonClick
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        drv.Item("SafetyInsID") = DBNull.Value
        EndRowEdit(drv, bsAssets)
        txtSafetyIns.Text = ""
    End Sub
#End Region

#Region " References "
    ''' <summary>Tells whether the asset's (or sub-assembly's) reference is used by no other record.</summary>
    Private Sub btnCheckReference_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCheckReference.Click, btnCheckChildReference.Click
        ' One handler serves both buttons; the sender picks the row, the reference box and the key
        ' column.
        Dim isSub As Boolean = sender Is btnCheckChildReference
        Dim drv As DataRowView = If(isSub, CurAssembly(), CurAsset())
        If drv Is Nothing Then Exit Sub
        ' The reference is read from the editor, not the row, so text typed but not yet committed
        ' is what gets checked; surrounding spaces are dropped.
        Dim reference As String = If(isSub, txtChildReference, txtReference).Text.Trim
        If reference = "" Then
            MessageBox.Show("There is no reference ID to check.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf ReferenceUnique(drv, If(isSub, "AssemblyID", "EquipID"), reference) Then
            MessageBox.Show("The reference ID '" & reference & "' is unique.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("The reference ID '" & reference & "' is already used by another record.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Makes a reference from the description: its letters and digits, upper-cased, at most eight,
    ''' with "-2", "-3", ... added until no other record uses it.
    ''' </summary>
    Private Sub btnAutoReference_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAutoReference.Click, btnAutoChildReference.Click
        Dim isSub As Boolean = sender Is btnAutoChildReference
        Dim drv As DataRowView = If(isSub, CurAssembly(), CurAsset())
        If drv Is Nothing Then Exit Sub
        ' Keeps letters and digits only, upper-cased: "Fork Lift #3" gives "FORKLIFT3", which the
        ' next step cuts to "FORKLIFT".
        Dim stem As String = New String(If(isSub, txtChildDescription, txtDescription).Text.Where(AddressOf Char.IsLetterOrDigit).ToArray).ToUpper
        If stem = "" Then
            MessageBox.Show("Enter a description first; the reference ID is made from it.", "Auto Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The cut applies to the stem only; a suffix makes the reference longer, as in
        ' "FORKLIFT-2".
        If stem.Length > 8 Then stem = stem.Substring(0, 8)
        Dim reference As String = stem
        Dim n As Integer = 1
        ' n starts at 1, so the first suffix tried is "-2"; every pass asks the database again.
        Do Until ReferenceUnique(drv, If(isSub, "AssemblyID", "EquipID"), reference)
            n += 1
            reference = stem & "-" & n
        Loop
        drv.Item("Reference") = reference
        EndRowEdit(drv, If(isSub, bsAssemblies, bsAssets))
    End Sub
#End Region

#Region " Sub-assemblies "
    ''' <summary>Edits the current sub-assembly's group title and its ten field names in frmAssemblies.</summary>
    Private Sub btnSetAssemblyFields_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetAssemblyFields.Click
        Dim drv As DataRowView = CurAssembly()
        ' Passing Nothing keeps frmAssemblies' designed caption.
        If drv IsNot Nothing Then EditFieldNames(drv, bsAssemblies, "GroupTitle", "Field", Nothing)
    End Sub

    ''' <summary>
    ''' Edits a row's group title and its ten field names (titleColumn, fieldPrefix 1 to 10) in
    ''' frmAssemblies, captioned as given (or as designed), and writes them back on OK.
    ''' </summary>
    Private Sub EditFieldNames(ByVal drv As DataRowView, ByVal bs As BindingSource, ByVal titleColumn As String,
                               ByVal fieldPrefix As String, ByVal caption As String)
        Using frm As New frmAssemblies
            Dim fields() As TextEdit = {frm.txtUser1, frm.txtUser2, frm.txtUser3, frm.txtUser4, frm.txtUser5,
                frm.txtUser6, frm.txtUser7, frm.txtUser8, frm.txtUser9, frm.txtUser10}
            If caption IsNot Nothing Then frm.Text = caption
            frm.txtGroupTitle.Text = drv.Item(titleColumn).ToString
            For i As Integer = 0 To 9
                ' Column names are built from the prefix and number: prefix "Field" and i = 0 give
                ' "Field1", up to "Field10".
                fields(i).Text = drv.Item(fieldPrefix & (i + 1)).ToString
            Next
            ' Cancel leaves the row as it was; OK writes every box back, an empty box as "" rather
            ' than DBNull.
            If frm.ShowDialog() <> DialogResult.OK Then Exit Sub
            drv.Item(titleColumn) = frm.txtGroupTitle.Text
            For i As Integer = 0 To 9
                drv.Item(fieldPrefix & (i + 1)) = fields(i).Text
            Next
            EndRowEdit(drv, bs)
        End Using
    End Sub

    ''' <summary>Picks an item of the field's quick list into the current sub-assembly's ValueN.</summary>
    Private Sub txtValue_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles txtValue1.ButtonClick, txtValue2.ButtonClick,
            txtValue3.ButtonClick, txtValue4.ButtonClick, txtValue5.ButtonClick, txtValue6.ButtonClick, txtValue7.ButtonClick,
            txtValue8.ButtonClick, txtValue9.ButtonClick, txtValue10.ButtonClick
        Dim boxes() As Object = {txtValue1, txtValue2, txtValue3, txtValue4, txtValue5, txtValue6, txtValue7, txtValue8, txtValue9, txtValue10}
        Dim lists() As Int16 = {Sub_Use1, Sub_Use2, Sub_Use3, Sub_Use4, Sub_Use5, Sub_Use6, Sub_Use7, Sub_Use8, Sub_Use9, Sub_Use10}
        ' The box's index picks both its quick list and its column: txtValue3 gives index 2, list
        ' Sub_Use3 and column Value3.
        Dim i As Integer = Array.IndexOf(boxes, sender)
        Dim drv As DataRowView = CurAssembly()
        If drv Is Nothing Then Exit Sub
        Dim item As String = PickList(lists(i))
        If item Is Nothing Then Exit Sub
        drv.Item("Value" & (i + 1)) = item
        EndRowEdit(drv, bsAssemblies)
    End Sub
#End Region

#Region " Options: special fields, appraisal, barcode, picture, attachments, links "
    ''' <summary>Picks an item of the field's quick list into the current Special row's FieldN.</summary>
    Private Sub txtUser_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles txtUser1.ButtonClick, txtUser2.ButtonClick,
            txtUser3.ButtonClick, txtUser4.ButtonClick, txtUser5.ButtonClick, txtUser6.ButtonClick, txtUser7.ButtonClick, txtUser8.ButtonClick
        ' Eight boxes map to Field1 to Field8 by the same index rule as the sub-assembly values.
        Dim boxes() As Object = {txtUser1, txtUser2, txtUser3, txtUser4, txtUser5, txtUser6, txtUser7, txtUser8}
        Dim lists() As Int16 = {Asset_Use1, Asset_Use2, Asset_Use3, Asset_Use4, Asset_Use5, Asset_Use6, Asset_Use7, Asset_Use8}
        Dim i As Integer = Array.IndexOf(boxes, sender)
        Dim drv As DataRowView = CurRow(bsSpecial, "Special Fields")
        If drv Is Nothing Then Exit Sub
        Dim item As String = PickList(lists(i))
        If item Is Nothing Then Exit Sub
        drv.Item("Field" & (i + 1)) = item
        EndRowEdit(drv, bsSpecial)
    End Sub

    ''' <summary>
    ''' Values the asset by its age from purchase to appraisal date (today when empty), straight-line
    ''' or double-declining over its useful life, never below the salvage value.
    ''' </summary>
    Private Sub btnAppraisal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAppraisal.Click
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        If IsDBNull(drv.Item("PurchaseDate")) Then
            MessageBox.Show("Enter the purchase date first; the asset's age is counted from it.", "Calculate Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' A DBNull column counts as 0; CDbl also converts the Decimal and Int16 columns, so all
        ' the arithmetic is in Double.
        Dim num As Func(Of String, Double) = Function(column) If(IsDBNull(drv.Item(column)), 0, CDbl(drv.Item(column)))
        Dim cost As Double = num("Cost")
        Dim salvage As Double = num("SalvageValue")
        Dim life As Double = num("LifeTime")
        ' Life divides in both formulas, so zero or negative life stops here.
        If life <= 0 Then
            MessageBox.Show("Enter the asset's useful life in years first.", "Calculate Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' An empty appraisal date is filled with today in the row itself, so it is saved along
        ' with the value.
        If IsDBNull(drv.Item("AppDate")) Then drv.Item("AppDate") = Today
        ' Age in years of 365.25 days; an appraisal date before the purchase date counts as age 0,
        ' giving the full cost.
        Dim age As Double = Math.Max(0, (CDate(drv.Item("AppDate")) - CDate(drv.Item("PurchaseDate"))).TotalDays / 365.25)
        Dim value As Double
        If num("AppraisalType") = 1 Then
            ' Double-declining, AppraisalType 1: with cost 10000, life 5 and age 2 the factor is 1
            ' - 2/5 = 0.6, and 10000 × 0.6^2 = 3600. A life of 2 years or less makes the factor 0,
            ' so past age 0 the value falls to the salvage floor.
            value = cost * Math.Max(0, 1 - 2 / life) ^ age
        Else
            ' Any other type is straight-line, stopping at the end of life: cost 10000, salvage
            ' 1000, life 5, age 2 gives 10000 - 9000 × 2/5 = 6400, and any age past 5 gives 1000.
            value = cost - (cost - salvage) * Math.Min(age, life) / life
        End If
        ' The salvage value is the floor for both methods, and the result is rounded to cents.
        drv.Item("AppraisedValue") = Math.Round(Math.Max(value, salvage), 2)
        EndRowEdit(drv, bsAssets)
    End Sub

    Private Sub btnBarcode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBarcode.Click
        ' Searches BarcodeText, the text the bar code image is designed from, not the image
        ' itself.
        MoveToAsset("BarcodeText", txtBarcodeFind.Text.Trim, "No asset has the bar code '" & txtBarcodeFind.Text.Trim & "'.")
    End Sub

    Private Sub btnBarcodeGetSerial_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBarcodeGetSerial.Click
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        ' Copies the serial number as it is, DBNull included.
        drv.Item("BarcodeText") = drv.Item("SerialNo")
        EndRowEdit(drv, bsAssets)
    End Sub

    Private Sub btnBarcodeDesigner_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBarcodeDesigner.Click
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        Dim designer As New sstBarCodes.clsBarCodes
        ' The designer starts from the asset's bar code text; only on OK is its image stored, as
        ' PNG bytes.
        If designer.ShowDesigner(drv.Item("BarcodeText").ToString) <> DialogResult.OK Then Exit Sub
        drv.Item("Barcode") = ImageBytes(designer.BarcodeImage)
        EndRowEdit(drv, bsAssets)
    End Sub

    Private Sub btnBarcodeExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBarcodeExport.Click
        ExportImage("Barcode", "Export Bar Code")
    End Sub

    Private Sub btnExportPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExportPicture.Click
        ExportImage("Picture", "Export Image")
    End Sub

    ''' <summary>Stores a picture file's image in the asset; the file is copied, so it stays unlocked.</summary>
    Private Sub btnSetPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetPicture.Click
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        OpenFileDialog.Title = "Set Image"
        OpenFileDialog.Filter = "Image Files (*.jpg;*.jpeg;*.png;*.bmp;*.gif)|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        OpenFileDialog.FileName = ""
        If OpenFileDialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        ' Image.FromFile keeps the file locked until disposal; drawing it into a new Bitmap lets
        ' both be disposed here while the bytes remain in the row.
        Using img As Image = Image.FromFile(OpenFileDialog.FileName), copy As New Bitmap(img)
            drv.Item("Picture") = ImageBytes(copy)
        End Using
        EndRowEdit(drv, bsAssets)
    End Sub

    ''' <summary>Opens the asset's picture, saved as a PNG file in the temp folder, in the system's viewer.</summary>
    Private Sub btnOpenPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpenPicture.Click
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        Dim img As Image = RowImage(drv, "Picture")
        If img Is Nothing Then
            MessageBox.Show("There is no picture to open.", "Open Picture", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The temp file is named by the asset's id, so opening the same asset's picture again
        ' writes over the same file.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath, drv.Item("EquipID").ToString & ".png")
        img.Save(file, Imaging.ImageFormat.Png)
        OpenFile(file, "Open Picture")
    End Sub

    Private Sub btnOpenAttachment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpenAttachment.Click
        Dim drv As DataRowView = CurRow(bsAttachments, "Attachments")
        If drv Is Nothing Then Exit Sub
        Dim link As String = drv.Item("Link").ToString
        ' Checked before opening so that a path that does not exist gets this message instead of
        ' the error OpenFile would show; a folder path passes and opens too.
        If link = "" OrElse Not (IO.File.Exists(link) OrElse IO.Directory.Exists(link)) Then
            MessageBox.Show("The attached file cannot be found." & vbNewLine & link, "Open Link", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        OpenFile(link, "Open Link")
    End Sub

    ''' <summary>Points the current attachment at another file, starting in its present file's folder.</summary>
    Private Sub btnEditAttachment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEditAttachment.Click
        Dim drv As DataRowView = CurRow(bsAttachments, "Attachments")
        If drv Is Nothing Then Exit Sub
        Dim link As String = drv.Item("Link").ToString
        OpenFileDialog.Title = "Edit Link"
        OpenFileDialog.Filter = "All Files (*.*)|*.*"
        OpenFileDialog.FileName = ""
        ' With no link yet, an empty folder leaves the dialog's usual starting place.
        OpenFileDialog.InitialDirectory = If(link = "", "", IO.Path.GetDirectoryName(link))
        If OpenFileDialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        drv.Item("Link") = OpenFileDialog.FileName
        ' A description the user has already given is kept; only an empty one takes the file's
        ' name.
        If drv.Item("Description").ToString = "" Then drv.Item("Description") = IO.Path.GetFileName(OpenFileDialog.FileName)
        EndRowEdit(drv, bsAttachments)
    End Sub

    Private Sub btnOpenLinkedAsset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpenLinkedAsset.Click
        Dim drv As DataRowView = CurRow(bsLinks, "Linked Assets")
        ' Follows ChildID to the linked asset, clearing the asset filter if that hides it.
        If drv IsNot Nothing Then MoveToAsset("EquipID", drv.Item("ChildID"), "The linked asset cannot be found.")
    End Sub

    Private Sub btnOpenParentAsset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpenParentAsset.Click
        Dim drv As DataRowView = CurAsset()
        If drv IsNot Nothing Then MoveToAsset("EquipID", drv.Item("ParentUID"), "The parent asset cannot be found.")
    End Sub
#End Region

#Region " History "
    Private Sub btnEditHistory_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEditHistory.Click
        Dim drv As DataRowView = CurRow(bsEquipLog, "History")
        If drv IsNot Nothing Then EditHistory(drv.Item("LogID"))
    End Sub
#End Region

#Region " Navigators "
    ''' <summary>
    ''' Append adds a row of the current asset to the navigator's list, Remove deletes the current
    ''' row after asking, End Edit saves everything; Cancel Edit is the navigator's own.
    ''' </summary>
    Private Sub dataNavigator_ButtonClick(ByVal sender As Object, ByVal e As NavigatorButtonClickEventArgs) Handles dataAssemblies.ButtonClick,
            dataAttachments.ButtonClick, dataHistory.ButtonClick, dataLinked.ButtonClick, dataSpecial.ButtonClick
        ' Every handled navigator is bound to a BindingSource, which this cast relies on; the
        ' Remove case works through it.
        Dim bs As BindingSource = CType(CType(sender, DataNavigator).DataSource, BindingSource)
        Select Case e.Button.ButtonType
            Case NavigatorButtonType.Append
                ' Handled stops the navigator's own action, so only this code adds rows; history
                ' entries are added through the history dialog rather than as a blank row.
                e.Handled = True
                If sender Is dataAssemblies Then AppendAssembly()
                If sender Is dataAttachments Then AppendAttachment()
                If sender Is dataHistory Then EditHistory(Guid.Empty)
                If sender Is dataLinked Then AppendLink()
                If sender Is dataSpecial Then AppendSpecial()
            Case NavigatorButtonType.Remove
                e.Handled = True
                Dim drv As DataRowView = CType(bs.Current, DataRowView)
                If drv Is Nothing Then Exit Sub
                ' The prompt shows the list's own label column: Entry for history, GroupName for
                ' special fields, Description otherwise.
                Dim text As String = drv.Item(If(bs Is bsEquipLog, "Entry", If(bs Is bsSpecial, "GroupName", "Description"))).ToString
                ' Any answer but Yes, Cancel included, keeps the row.
                If MessageBox.Show("Do you really want to remove the selected item?" & vbNewLine & vbNewLine & text, "WARNING",
                                   MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub
                ' The removal is saved at once through SaveAll, which writes the pending changes
                ' of every table, not just this one.
                bs.RemoveCurrent()
                SaveAll()
            Case NavigatorButtonType.EndEdit
                e.Handled = True
                ' End Edit likewise saves every table.
                SaveAll()
        End Select
    End Sub

    ''' <summary>Adds a row to the child list with the values given as column, value pairs.</summary>
    Private Sub AddChild(ByVal bs As BindingSource, ByVal ParamArray values() As Object)
        ' While AddingRecord is True the asset list's change handler skips UpdateCurrent, so the
        ' child lists are not re-filtered while the row is being built.
        AddingRecord = True
        Dim drv As DataRowView = CType(bs.AddNew(), DataRowView)
        ' Values come in column, value pairs: eight values give i = 0, 2, 4, 6; an odd last value
        ' has no partner and is skipped.
        For i As Integer = 0 To values.Length - 2 Step 2
            drv.Item(values(i)) = values(i + 1)
        Next
        ' The parent id must be among the pairs: the list is filtered to the current asset, and a
        ' row without it would drop out of view once its edit ends.
        EndRowEdit(drv, bs)
        AddingRecord = False
    End Sub

    Private Sub AppendAssembly()
        Dim asset As DataRowView = CurAsset()
        If asset Is Nothing Then Exit Sub
        ' The key is a fresh Guid because the table's key column refuses nulls and duplicates.
        Dim values As New List(Of Object) From {"AssemblyID", Guid.NewGuid, "AssetID", asset.Item("EquipID"),
            "Description", "New Sub-Assembly", "InService", True, "GroupTitle", "Assemby Information"}
        For n As Integer = 1 To 10
            ' Field1 to Field10 get placeholder names "Sub-Field 1" onward; the values stay empty.
            values.AddRange({"Field" & n, "Sub-Field " & n})
        Next
        AddChild(bsAssemblies, values.ToArray)
    End Sub

    Private Sub AppendAttachment()
        Dim asset As DataRowView = CurAsset()
        If asset Is Nothing Then Exit Sub
        OpenFileDialog.Title = "Add Attachment"
        OpenFileDialog.Filter = "All Files (*.*)|*.*"
        OpenFileDialog.FileName = ""
        If OpenFileDialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        ' The file's name alone, without its folder, becomes the description.
        AddChild(bsAttachments, "AttachID", Guid.NewGuid, "ParentID", asset.Item("EquipID"), "Link", OpenFileDialog.FileName,
                 "Description", IO.Path.GetFileName(OpenFileDialog.FileName))
    End Sub

    Private Sub AppendLink()
        Dim asset As DataRowView = CurAsset()
        Dim id As Guid, name As String = ""
        If asset Is Nothing OrElse Not PickRecord("Equipment", id, name) Then Exit Sub
        If asset.Item("EquipID").Equals(id) Then
            MessageBox.Show("An asset cannot be linked to itself.", "Linked Assets", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        AddChild(bsLinks, "LinkID", Guid.NewGuid, "ParentID", asset.Item("EquipID"), "ChildID", id, "Description", name)
    End Sub

    ''' <summary>Adds the current asset's Special Fields row, then offers to name its fields.</summary>
    Private Sub AppendSpecial()
        Dim asset As DataRowView = CurAsset()
        If asset Is Nothing Then Exit Sub
        Dim values As New List(Of Object) From {"UniqueID", Guid.NewGuid, "ParentUID", asset.Item("EquipID"), "GroupName", "Special Fields"}
        For n As Integer = 1 To 10
            ' Titles get placeholders "User Field 1" to "User Field 10"; the Field columns stay
            ' empty.
            values.AddRange({"Title" & n, "User Field " & n})
        Next
        AddChild(bsSpecial, values.ToArray)
        If MessageBox.Show("Do you want to name the special fields now?", "Special Field Names", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then CurrentFields()
    End Sub
#End Region

#Region " Navigation bar "
    ''' <summary>
    ''' Each navigation bar link only calls the form routine of the same purpose.
    ''' </summary>
    Private Sub nbPrintPreview_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPrintPreview.LinkClicked
        PrintPreviewAsset()
    End Sub

    Private Sub nbMainReportWizard_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbMainReportWizard.LinkClicked
        ReportWizard()
    End Sub

    Private Sub nbSortMeters_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSortMeters.LinkClicked
        FilterMeters()
    End Sub

    Private Sub nbDefaultSort_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbDefaultSort.LinkClicked
        DefaultSort()
    End Sub
#End Region

End Class
