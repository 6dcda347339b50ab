' Shows and edits the parts linked to one asset. LoadandConnect must run first: it stores the
' asset id and calls RefreshData. RefreshData loads the joined Asset_Parts and Inventory rows
' through GetData into bsAssetParts, which feeds both the grid and the navigator. The navigator's
' Append and Remove buttons add or delete link rows through CreateNewRecord and RemovePart, then
' reload through RefreshData.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid

Public Class frmAssetParts
  Dim AssetGuid As Guid = Guid.Empty
  Dim IsSub As Boolean = False
  ''' <summary>
  ''' Set to True by any Remove click, including a declined one, and cleared by CancelEdit.
  ''' </summary>
  Dim HasChanges As Boolean = False
  Dim dataAdapter As SqlDataAdapter = New SqlDataAdapter()
  Dim bsAssetParts As BindingSource = New BindingSource()

  Public Sub LoadandConnect(ByVal ParentID As Guid, Optional ByVal AssetName As String = "", Optional ByVal IsAssembly As Boolean = False)
    lblAssetName.Text = AssetName
    AssetGuid = ParentID
    IsSub = IsAssembly
    RefreshData()
    If IsAssembly = True Then
      lblFormTitle.Text = "      Sub-Assembly Bill of Materials"
    End If

    ' The query already limits rows to this asset, so this filter matches the same rows, e.g.
    ' AssetID = 'the asset GUID as text'.
    bsAssetParts.Filter = "AssetID = '" + AssetGuid.ToString + "'"
  End Sub
  Private Sub RefreshData()
    Dim strSelect As String = "SELECT Inventory.InStockQty, Inventory.Description, Inventory.PartNo, Inventory.UniqueID, " +
                              "Inventory.Reference, Asset_Parts.* " +
                              "FROM Asset_Parts INNER JOIN Inventory ON Asset_Parts.PartID = Inventory.UniqueID "
    ' @AssetID is bound from AssetGuid inside GetData, so AssetGuid must be set before this runs.
    strSelect += "WHERE Asset_Parts.AssetID = @AssetID ORDER BY Description"
    GridControl1.DataSource = bsAssetParts
    GetData(strSelect)
      Dim Columns As String()
      Dim DataCol As DevExpress.XtraGrid.Columns.GridColumn
      Try
        GridControl1.DataSource = bsAssetParts
        DataNavigator1.DataSource = bsAssetParts
        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = CType(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)

        Columns = New String() {"InStockQty", "Description", "PartNo", "Reference"}
        ' Columns are cleared and rebuilt on every refresh, so only these four fields show, with
        ' VisibleIndex 0 to 3 running from InStockQty to Reference.
        view.Columns.Clear()
        For i As Integer = 0 To Columns.Length - 1
          DataCol = view.Columns.AddField(Columns(i))
          DataCol.VisibleIndex = i
        Next
      Catch Excep As Exception
        MessageBox.Show(Excep.Message)
      End Try
    End Sub

    Private Sub frmAssetParts_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub
  ''' <summary>
  ''' Builds a row with a new SubID, the current AssetGuid and the chosen part in a new dataset, and
  ''' returns whatever PostMainChanges reports; it stays False if nothing sets it.
  ''' </summary>
  Private Function CreateNewRecord(ByVal PartGuid As Guid) As Boolean
    CreateNewRecord = False
    Dim tblSubAsset As DataTable
    Dim MainData As New EvvaRixDataSet
    tblSubAsset = MainData.Tables("Asset_Parts")
    Dim drSub As DataRow = tblSubAsset.NewRow
    drSub.BeginEdit()
    With drSub
      .Item("SubID") = Guid.NewGuid
      .Item("AssetId") = AssetGuid
      .Item("PartID") = PartGuid
    End With
    drSub.EndEdit()
    tblSubAsset.Rows.Add(drSub)
    CreateNewRecord = PostMainChanges("Asset_Parts", MainData)
  End Function

  ''' <summary>
  ''' Deletes the link row directly with a command. It returns False only when that DELETE throws; a
  ''' failure in the later adapter Update is shown but still returns True.
  ''' </summary>
  Private Function RemovePart(ByVal RecGuid As Guid) As Boolean
    RemovePart = False
    Dim strMainConnect As String = MainConnect()
    Dim strSelect As String = "SELECT SubID FROM Asset_Parts WHERE SubID = @SubID"
    Dim strDelete As String = "DELETE Asset_Parts WHERE SubID = @RecID_del"
    Dim adp As SqlDataAdapter = New SqlDataAdapter(strSelect, strMainConnect)
    adp.SelectCommand.Parameters.AddWithValue("@SubID", RecGuid)
    Dim tbl As DataTable = New DataTable("Asset_Parts")
    Dim dr As DataRow
    adp.Fill(tbl)
    Dim sqlCon As SqlConnection = New SqlConnection(strMainConnect)
    Dim cmd As SqlCommand = New SqlCommand(strDelete, sqlCon)
    cmd.Parameters.AddWithValue("RecID_del", RecGuid)
    ' RecGuid must match an existing row, because Rows(0) is read before any Try block.
    dr = tbl.Rows(0)
    sqlCon.Open()
    Try
      cmd.ExecuteNonQuery()
      ' The loaded row was never changed, so accepting changes leaves it Unchanged and the
      ' following adp.Update has no pending change to send for it.
      dr.AcceptChanges()
    Catch excep As Exception
      MessageBox.Show(excep.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
      sqlCon.Close()
      Exit Function
    End Try
    Try
      adp.Update(tbl)
    Catch excep As Exception
      MessageBox.Show(excep.Message, "Delete Record Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
    Finally
      sqlCon.Close()
    End Try
    RemovePart = True
  End Function
  Private Sub GetData(ByVal selectCommand As String)
    Try
      Dim connectionString As String = MainConnect()

      ' Each call replaces the adapter field, and the command builder is attached to that new
      ' adapter.
      dataAdapter = New SqlDataAdapter(selectCommand, connectionString)
      dataAdapter.SelectCommand.Parameters.AddWithValue("@AssetID", AssetGuid)

      Dim sqlBuilder As SqlCommandBuilder = New SqlCommandBuilder(dataAdapter)
      Dim Data As New DataTable
      Data.Locale = System.Globalization.CultureInfo.InvariantCulture
      dataAdapter.Fill(Data)
      bsAssetParts.DataSource = Data
    Catch ex As SqlException
        MessageBox.Show(ex.Message, "Load Data Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub DataNavigator1_ButtonClick1(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
    If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
      'Bill of Materials Remove
      e.Handled = True
      ' The guard keeps Current from being read when the list is empty.
      If bsAssetParts.Count > 0 Then
        Dim drCurView As DataRowView = bsAssetParts.Current
        Dim txtPart As String = drCurView.Item("Description")
        Dim qstMessage As String
        qstMessage = "Do you really want to remove the selected item?" + vbNewLine + vbNewLine + txtPart
        Dim WinResult = MessageBox.Show(qstMessage, "WARNING", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
        ' Only Yes deletes; No and Cancel leave the data as it is.
        If WinResult = Windows.Forms.DialogResult.Yes Then
          If RemovePart(CType(drCurView.Item("SubID"), Guid)) = True Then
            RefreshData()
          Else
          End If
        Else

        End If
      End If
      HasChanges = True
    ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
      'Bill of Materials Add
      e.Handled = True
      Dim lookup As New sstMainLookups.clsLookups()

      ' Only an OK result adds a record, using the lookup's recUID as the part id.
      If lookup.ShowParts(MainConnect, False, False, "") = DialogResult.OK Then
        If CreateNewRecord(lookup.recUID) = True Then
          RefreshData()
        End If
      End If
    ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
    ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
      ' CancelEdit only clears the flag and does not touch bsAssetParts.
      HasChanges = False
    Else

    End If

  End Sub

End Class
