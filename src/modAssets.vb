Imports System.Data.SqlClient

''' <summary>
''' Asset-module helpers: the quick lists behind the combos, asset names, and the default field
''' names of sub-assemblies.
''' </summary>
Module modAssets

    ''' <summary>
    ''' Fills the combo with the items of one quick list (table QuickLists), in order, with a blank
    ''' first entry when AddBlank is set.
    ''' </summary>
    Public Sub FillQuickCombo(ByVal combo As DevExpress.XtraEditors.ComboBoxEdit, ByVal ListID As Int16, ByVal AddBlank As Boolean)
        combo.Properties.Items.Clear()
        If AddBlank Then combo.Properties.Items.Add("")
        Using cn As New SqlConnection(AssetsData.MainConnect()),
              cmd As New SqlCommand("SELECT ItemText FROM QuickLists WHERE ListID = @ListID ORDER BY ItemText", cn)
            cmd.Parameters.AddWithValue("@ListID", ListID)
            cn.Open()
            Using rdr As SqlDataReader = cmd.ExecuteReader()
                While rdr.Read()
                    If Not IsDBNull(rdr.Item("ItemText")) Then combo.Properties.Items.Add(rdr.Item("ItemText"))
                End While
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Returns the trimmed Description of the asset, or "" when the asset is missing or the field is
    ''' null.
    ''' </summary>
    Public Function AssetName(ByVal RecGuid As Guid) As String
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        SearchString = "SELECT * FROM Equipment " & _
                       "WHERE EquipID = " & "'" & RecGuid.ToString & "'"
        AssetName = ""
        AssetDR = AssetsData.MainDataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                If Not IsDBNull(AssetDR.Item("Description")) Then
                    AssetName = Trim(AssetDR.Item("Description"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function

    ''' <summary>
    ''' Gives every sub-assembly that has no field names the default section title and field
    ''' names, the same captions a new sub-assembly gets.
    ''' </summary>
    Public Sub CreateSettings()
        Using cn As New SqlConnection(AssetsData.MainConnect()),
              cmd As New SqlCommand("UPDATE Assemblies SET GroupTitle = @GroupTitle, Field1 = @Field1, Field2 = @Field2, " &
                  "Field3 = @Field3, Field4 = @Field4, Field5 = @Field5, Field6 = @Field6, Field7 = @Field7, " &
                  "Field8 = @Field8, Field9 = @Field9, Field10 = @Field10 WHERE GroupTitle IS NULL", cn)
            cmd.Parameters.AddWithValue("@GroupTitle", "Assemby Information")
            For i As Integer = 1 To 10
                cmd.Parameters.AddWithValue("@Field" & i, "Sub-Field " & i)
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
