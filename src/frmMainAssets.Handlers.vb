Partial Class frmMainAssets

#Region " Shared helpers "
    ''' <summary>The current asset row, or Nothing after telling the user there is none.</summary>
    Private Function CurAsset() As DataRowView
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
        Try
            Me.Validate()
            For Each bs In New BindingSource() {bsAssets, bsAssemblies, bsAttachments, bsLinks, bsSpecial, bsEquipLog}
                bs.EndEdit()
            Next
            With EvvaRixDataSet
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
            AddingAsset = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>Lets the user pick an item of a quick list; returns Nothing on Cancel.</summary>
    Private Function PickList(ByVal listID As Int16) As String
        Dim lookup As New sstMainLookups.clsLookups
        If lookup.ShowLookup(AssetsData.MainConnect(), "List", listID) = DialogResult.OK Then Return lookup.recName
        Return Nothing
    End Function

    ''' <summary>
    ''' Lets the user pick a record of the given kind (Employees, Vendors, Properties, Equipment or
    ''' Instructions); returns False on Cancel.
    ''' </summary>
    Private Function PickRecord(ByVal kind As String, ByRef recID As Guid, ByRef recName As String) As Boolean
        Dim lookup As New sstMainLookups.clsLookups
        Dim connect As String = If(kind = "Instructions", AssetsData.WOConnect(), AssetsData.MainConnect())
        If lookup.ShowLookup(connect, kind) <> DialogResult.OK Then Return False
        recID = lookup.recUID
        recName = lookup.recName
        Return True
    End Function
#End Region

End Class
