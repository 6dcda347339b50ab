Imports JaltaVan
Imports JaltaVan.EvvaRixDataSetTableAdapters

''' <summary>
''' The "Database" collection puts these tests with the others that share one test database, and
''' xUnit runs tests of one collection one after another, so no other test changes these rows while
''' this one runs; rows left by earlier tests stay, so each test here finds its own rows by a fresh
''' GUID.
''' </summary>
<Collection("Database")>
Public Class AdapterTests

    <Fact>
    Public Sub EquipmentAdapterInsertsFillsUpdatesAndDeletesRows()
        Dim ta As New EquipmentTableAdapter
        Dim ds As New EvvaRixDataSet
        Dim id As Guid = Guid.NewGuid
        Dim row As DataRow = ds.Equipment.NewRow()
        row("EquipID") = id
        row("Description") = "Adapter Pump"
        row("ServiceDate") = New DateTime(2025, 3, 4)
        row("InService") = True
        row("Cost") = 12.5
        row("PurchaseCost") = 18250.75D
        row("PurchaseDate") = New DateTime(2024, 1, 2)
        ds.Equipment.Rows.Add(row)
        ta.Update(ds.Equipment)
        ' The store's AFTER INSERT trigger stores the decimal rounded to the column's scale, here
        ' 0: round(18250.75, 0) = 18251. The assertion passes only if the adapter reads the stored
        ' value back into the row after the insert.
        Assert.Equal(18251D, row("PurchaseCost"))
        row("ModelNo") = "P-1"
        ' The row is already saved, so this second save goes through the adapter's UPDATE rather
        ' than its INSERT.
        ta.Update(ds.Equipment)
        ' A later login, after this session has closed, rounds as well.
        SqlClient.SqlConnection.ClearAllPools()
        ' After the pools are cleared, this save runs on a later login, and the rounding must
        ' still apply there; SQLite's round takes the halfway 500.5 away from zero to 501.
        row("PurchaseCost") = 500.5D
        ta.Update(ds.Equipment)
        Assert.Equal(501D, row("PurchaseCost"))

        Dim fresh As New EvvaRixDataSet
        ta.Fill(fresh.Equipment)
        ' Rows.Find by the GUID relies on EquipID being the table's key; a fresh dataset shows
        ' what the database holds, not what the first dataset kept in memory.
        Dim found As DataRow = fresh.Equipment.Rows.Find(id)
        Assert.Equal("Adapter Pump", found("Description"))
        ' The date is stored as text such as "2025-03-04 00:00:00.000" and must come back as the
        ' same DateTime, and the bit stored as 1 must come back as True.
        Assert.Equal(New DateTime(2025, 3, 4), found("ServiceDate"))
        Assert.Equal(True, found("InService"))

        found("Description") = "Adapter Pump II"
        ta.Update(fresh.Equipment)
        ' The edit is checked in the database itself rather than through the adapter.
        Assert.Equal("Adapter Pump II", TestDb.Scalar(TestDb.Main, "SELECT Description FROM Equipment WHERE EquipID = @id", "@id", id))

        found.Delete()
        ta.Update(fresh.Equipment)
        Assert.Equal(0, CInt(TestDb.Scalar(TestDb.Main, "SELECT COUNT(*) FROM Equipment WHERE EquipID = @id", "@id", id)))
    End Sub

    <Fact>
    Public Sub EquipmentUpdateOfARowChangedMeanwhileIsRefused()
        Dim id As Guid = TestDb.AddAsset("Shared Compressor")
        Dim ta As New EquipmentTableAdapter
        Dim first As New EvvaRixDataSet, second As New EvvaRixDataSet
        ta.Fill(first.Equipment)
        ta.Fill(second.Equipment)
        first.Equipment.Rows.Find(id)("Description") = "Changed First"
        ta.Update(first.Equipment)
        second.Equipment.Rows.Find(id)("Description") = "Changed Second"
        ' The second dataset still holds the description from before the first save, so its UPDATE
        ' matches no row and the adapter raises DBConcurrencyException instead of overwriting.
        Assert.Throws(Of DBConcurrencyException)(Sub() ta.Update(second.Equipment))
        ' The refused save leaves the first writer's value in place.
        Assert.Equal("Changed First", TestDb.Scalar(TestDb.Main, "SELECT Description FROM Equipment WHERE EquipID = @id", "@id", id))
    End Sub

    <Fact>
    Public Sub EquipLogAdapterFillsAndSavesEntries()
        Dim asset As Guid = TestDb.AddAsset("Logged Lift")
        Dim ta As New EquipLogTableAdapter
        Dim ds As New EvvaRixDataSet
        Dim logID As Guid = Guid.NewGuid
        ds.EquipLog.Rows.Add(logID, asset, "Oil change", Nothing, New DateTime(2025, 5, 6))
        ta.Update(ds.EquipLog)

        Dim fresh As New EvvaRixDataSet
        ta.Fill(fresh.EquipLog)
        Dim row As DataRow = fresh.EquipLog.Rows.Find(logID)
        Assert.Equal("Oil change", row("Entry"))
        row("Details") = "5 quarts"
        ta.Update(fresh.EquipLog)
        Assert.Equal("5 quarts", TestDb.Scalar(TestDb.Main, "SELECT Details FROM EquipLog WHERE LogID = @id", "@id", logID))
    End Sub

    <Fact>
    Public Sub Asset_PartsAdapterInsertsUpdatesAndDeletes()
        Dim ta As New Asset_PartsTableAdapter
        Dim subID As Guid = Guid.NewGuid, asset As Guid = Guid.NewGuid, part As Guid = Guid.NewGuid
        ' Insert, Update and Delete return the number of rows affected, so 1 shows that the
        ' statement reached just the new row.
        Assert.Equal(1, ta.Insert(subID, asset, part, 2))
        Assert.Equal(2, ta.GetData().Rows.Find(subID)("QtyNeed"))
        ' Update takes the new values and then the original ones; the originals, with QtyNeed 2,
        ' must match the stored row or nothing changes.
        Assert.Equal(1, ta.Update(subID, asset, part, 5, subID, asset, part, 2))
        Assert.Equal(5, ta.GetData().Rows.Find(subID)("QtyNeed"))
        ' Delete matches on the row as it is now stored, so after the update it must be given
        ' QtyNeed 5.
        Assert.Equal(1, ta.Delete(subID, asset, part, 5))
        Assert.Null(ta.GetData().Rows.Find(subID))
    End Sub

    <Fact>
    Public Sub FuelUsageAdapterInsertsUpdatesAndDeletes()
        Dim ta As New FuelUsageTableAdapter
        Dim id As Guid = Guid.NewGuid, asset As Guid = Guid.NewGuid
        Dim day As New DateTime(2025, 2, 3)
        Assert.Equal(1, ta.Insert(id, asset, day, 10.5, 40.25, 1200))
        Assert.Equal(40.25, ta.GetData().Rows.Find(id)("Cost"))
        Assert.Equal(1, ta.Update(id, asset, day, 11, 44, 1210, id, asset, day, 10.5, 40.25, 1200))
        ' Meter comes back as a Double, so the 1210 written is compared as 1210.0.
        Assert.Equal(1210.0, ta.GetData().Rows.Find(id)("Meter"))
        Assert.Equal(1, ta.Delete(id, asset, day, 11, 44, 1210))
        Assert.Null(ta.GetData().Rows.Find(id))
    End Sub

    <Fact>
    Public Sub TripLogAdapterInsertsUpdatesAndDeletes()
        Dim ta As New TripLogTableAdapter
        Dim id As Guid = Guid.NewGuid, asset As Guid = Guid.NewGuid, driver As Guid = Guid.NewGuid
        Dim day As New DateTime(2025, 6, 7)
        Assert.Equal(1, ta.Insert(id, asset, day, day, 100, 150, 50, "Depot", "Delivery", "North", driver, "Long notes", True))
        Assert.Equal("Delivery", ta.GetData().Rows.Find(id)("Purpose"))
        ' The originals have twelve values against thirteen new ones: the notes are left out, and
        ' the other twelve columns must match the stored row.
        Assert.Equal(1, ta.Update(id, asset, day, day, 100, 160, 60, "Depot", "Pickup", "North", driver, "Long notes", False,
                                  id, asset, day, day, 100, 150, 50, "Depot", "Delivery", "North", driver, True))
        Assert.Equal(False, ta.GetData().Rows.Find(id)("Billable"))
        ' Delete likewise takes the twelve values without the notes, as they stand after the
        ' update.
        Assert.Equal(1, ta.Delete(id, asset, day, day, 100, 160, 60, "Depot", "Pickup", "North", driver, False))
        Assert.Null(ta.GetData().Rows.Find(id))
    End Sub
End Class
