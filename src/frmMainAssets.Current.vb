Imports System.Data.SqlClient

Partial Class frmMainAssets

    ''' <summary>
    ''' Shows the current asset: the status captions, the child lists filtered to it, its safety
    ''' instruction title and its property.
    ''' </summary>
    Private Sub UpdateCurrent()
        Dim drv As DataRowView = CType(bsAssets.Current, DataRowView)
        Dim id As Guid = Guid.Empty
        If drv Is Nothing Then
            lblRecordxOFx.Caption = "No Records"
            lblCurrentRecord.Caption = "No Current Record"
        Else
            id = CType(drv.Item("EquipID"), Guid)
            lblRecordxOFx.Caption = "Record " & (bsAssets.Position + 1) & " of " & bsAssets.Count
            lblCurrentRecord.Caption = drv.Item("Description").ToString
            If Not IsDBNull(drv.Item("Reference")) Then lblCurrentRecord.Caption &= " (" & drv.Item("Reference") & ")"
        End If
        AssetGuid = id
        SetFilter(bsAssemblies, "AssetID = '" & id.ToString & "'")
        SetFilter(bsAttachments, "ParentID = '" & id.ToString & "'")
        SetFilter(bsLinks, "ParentID = '" & id.ToString & "'")
        SetFilter(bsSpecial, "ParentUID = '" & id.ToString & "'")
        SetFilter(bsEquipLog, "EquipID = '" & id.ToString & "'")
        txtSafetyIns.Text = ""
        If drv IsNot Nothing AndAlso Not IsDBNull(drv.Item("SafetyInsID")) Then
            txtSafetyIns.Text = modWorkFunctions.InstructionTitle(drv.Item("SafetyInsID"))
        End If
        picBarcode.Image = Nothing
        If drv IsNot Nothing AndAlso Not IsDBNull(drv.Item("Barcode")) Then
            picBarcode.Image = Image.FromStream(New IO.MemoryStream(CType(drv.Item("Barcode"), Byte())))
        End If
        ShowProperty()
    End Sub

    ''' <summary>
    ''' Filters a list from its first row: Mono keeps a list's position when a filter shortens the
    ''' list, past its end, where the first row stays inside. The current row's edit ends first, so
    ''' that a row the filter hides keeps no edit that the next save would miss.
    ''' </summary>
    Private Sub SetFilter(ByVal bs As BindingSource, ByVal filter As String)
        If bs.Filter = filter Then Exit Sub
        bs.EndEdit()
        bs.Position = 0
        bs.Filter = filter
    End Sub

    ''' <summary>
    ''' Mono raises these also while the position is outside the list (-1 with rows), where Current
    ''' would throw; an event with the position inside follows.
    ''' </summary>
    Private Sub bsAssets_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsAssets.PositionChanged, bsAssets.CurrentChanged, bsAssets.ListChanged
        If Not AddingRecord AndAlso (bsAssets.Position >= 0) = (bsAssets.Count > 0) Then UpdateCurrent()
    End Sub

    ''' <summary>Fills the read-only property fields from the current asset's property.</summary>
    Private Sub ShowProperty()
        Dim fields() As DevExpress.XtraEditors.TextEdit = {txtPropertyDescription, txtPropertyAddress1, txtPropertyAddress2,
            txtPropertyCity, txtPropertyState, txtPropertyPostal, txtPropertyContact, txtPropertyContactTitle, txtPropertyPhone}
        Dim columns() As String = {"Description", "Address1", "Address2", "City", "State", "PostalCode", "ContactName",
            "ContactTitle", "ContactPhone"}
        For Each field In fields
            field.Text = ""
        Next
        Dim drv As DataRowView = CType(bsAssets.Current, DataRowView)
        If drv Is Nothing OrElse IsDBNull(drv.Item("PropertyID")) Then Exit Sub
        Using cn As New SqlConnection(AssetsData.MainConnect()),
              cmd As New SqlCommand("SELECT * FROM Properties WHERE UniqueID = @UniqueID", cn)
            cmd.Parameters.AddWithValue("@UniqueID", drv.Item("PropertyID"))
            cn.Open()
            Using rdr As SqlDataReader = cmd.ExecuteReader()
                If rdr.Read() Then
                    For i As Integer = 0 To fields.Length - 1
                        fields(i).Text = rdr.Item(columns(i)).ToString
                    Next
                End If
            End Using
        End Using
        If txtPropertyDescription.Text = "" Then txtPropertyDescription.Text = drv.Item("PropertyName").ToString
    End Sub

    Private Sub btnClearProperty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearProperty.Click
        Dim drv As DataRowView = CurAsset()
        If drv Is Nothing Then Exit Sub
        drv.Item("PropertyID") = DBNull.Value
        drv.Item("PropertyName") = DBNull.Value
        bsAssets.EndEdit()
        ShowProperty()
    End Sub

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ckFilterRow.CheckedChanged
        GridView3.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub ckShowGrouping_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ckShowGrouping.CheckedChanged
        GridView3.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub

    ''' <summary>
    ''' Enables the commands that add, save and delete, the navigators' Append and Remove, and the
    ''' Manage and Lookup buttons by the user's rights.
    ''' </summary>
    Private Sub ApplyUserRights()
        rbDBAddNew.Enabled = AllowAdd
        rbAddRecord.Enabled = AllowAdd
        rbDBPostChanges.Enabled = AllowUpdate
        rbSaveChanges.Enabled = AllowUpdate
        rbDBDelete.Enabled = AllowDelete
        For Each nav In New DevExpress.XtraEditors.DataNavigator() {dataAssemblies, dataAttachments, dataHistory, dataLinked, dataSpecial}
            nav.Buttons.Append.Enabled = AllowAdd
            nav.Buttons.Remove.Enabled = AllowDelete
        Next
        For Each btn In New DevExpress.XtraEditors.SimpleButton() {btnManufacturer, btnClassification, btnAccount, btnLocation,
                btnBuilding, btnRoom, btnLeaseCompany, btnSpecial, btnSubManufacturer, btnMechanic, btnVendor,
                btnSafetyInstructions, btnPurchaseVendor, btnSelectProperty, btnSelParentAsset}
            btn.Enabled = AllowUpdate
        Next
    End Sub
End Class
