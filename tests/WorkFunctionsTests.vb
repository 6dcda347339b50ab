Imports JaltaVan

''' <summary>
''' Joining the "Database" collection makes the TestDatabases fixture redirect both connection
''' strings to the test server before any test here runs, so the deletes and inserts below never
''' touch a live database.
''' </summary>
<Collection("Database")>
Public Class WorkFunctionsTests
    ''' <summary>
    ''' A fixed settings ID, so the WOSettings row that one call creates is the same row the next
    ''' call, and the count query, look up.
    ''' </summary>
    Private Shared ReadOnly DefaultSettings As New Guid("2AAAAAAA-BBBB-CCCC-DDDD-1EEEEEEEEEEE")

    Private Shared Sub UseDefaultSettings()
        ' ReDim clears any task names left by an earlier test and gives twelve slots, 0 to 11, so
        ' index 9 exists.
        ReDim modWorkFunctions.TaskType(11)
        modWorkFunctions.SettingsGuid = DefaultSettings
    End Sub

    <Fact>
    Public Sub GetTaskTypesCreatesTheDefaultSettingsRowThenReadsItBack()
        ' With no WOSettings rows left, the first GetTaskTypes call has to create the default row
        ' rather than read an existing one.
        TestDb.Exec(TestDb.Work, "DELETE FROM WOSettings")
        UseDefaultSettings()
        modWorkFunctions.GetTaskTypes()
        ' The first call leaves the singular name. The second call reads back the stored row,
        ' which the test expects to hold the plural name, 30 days in advance and an 8:00 AM start.
        Assert.Equal("Standard Work Order", modWorkFunctions.TaskType(9))
        Assert.Equal(1, CInt(TestDb.Scalar(TestDb.Work, "SELECT COUNT(*) FROM WOSettings WHERE SettingsID = @id", "@id", DefaultSettings)))

        modWorkFunctions.GetTaskTypes()
        Assert.Equal("Standard Work Orders", modWorkFunctions.TaskType(9))
        Assert.Equal(30, modWorkFunctions.setDaysInAdvance)
        Assert.Equal("8:00 AM", modWorkFunctions.setStartTime)
    End Sub

    <Fact>
    Public Sub NewTaskIDCountsUpAndRowBackCountsDown()
        TestDb.Exec(TestDb.Work, "DELETE FROM WOSettings")
        UseDefaultSettings()
        Assert.True(modWorkFunctions.CreateWOSettings())
        ' The IDs are the current year and month plus a counter. For April 2025 the prefix is
        ' "2504-", so the first ID after CreateWOSettings is "2504-1".
        Dim prefix As String = Format(Now(), "yyMM") & "-"
        Assert.Equal(prefix & "1", modWorkFunctions.NewTaskID())
        Assert.Equal(prefix & "2", modWorkFunctions.NewTaskID())
        Assert.Equal(prefix & "3", modWorkFunctions.NewTaskID(True))
        ' The test expects NextWO to be 2 after the call with True, even though that call returned
        ' the third number.
        Assert.Equal(2, TestDb.Scalar(TestDb.Work, "SELECT NextWO FROM WOSettings"))
    End Sub

    ''' <summary>A work order on a new asset, with two labor rows and two part rows.</summary>
    Private Shared Function AddWorkOrder(ByRef asset As Guid) As Guid
        asset = TestDb.AddAsset("History Truck")
        Dim work As Guid = Guid.NewGuid, mechanic As Guid = Guid.NewGuid, filter As Guid = Guid.NewGuid
        TestDb.Exec(TestDb.Main, "INSERT INTO Employees (EmployID, Name, PayRate) VALUES (@id, 'Ada Wrench', 20)", "@id", mechanic)
        TestDb.Exec(TestDb.Main, "INSERT INTO Inventory (UniqueID, Description, UnitPrice) VALUES (@id, 'Oil Filter', 12.5)", "@id", filter)
        ' The TaskID takes the first six characters of the new Guid so that it differs between
        ' tests. WOType 9 selects TaskType(9) for the history entry name, and the completion date
        ' becomes the log date.
        TestDb.Exec(TestDb.Work, "INSERT INTO WorkOrders (UniqueID, TaskID, Subject, AssetID, WOType, StartDate, CompletionDate, ActualDownTime, MeterValue) " &
                    "VALUES (@id, @task, 'Replace filter', @asset, 9, @start, @done, 2.5, 1500)",
                    "@id", work, "@task", "T-" & work.ToString.Substring(0, 6), "@asset", asset,
                    "@start", New DateTime(2025, 4, 1), "@done", New DateTime(2025, 4, 2))
        TestDb.Exec(TestDb.Work, "INSERT INTO WOLabor (UniqueID, WorkID, LaborID, Mechanic, HoursWorked, HoursNeed) VALUES (@id, @w, @m, 'Ada', 1.5, 2)",
                    "@id", Guid.NewGuid, "@w", work, "@m", mechanic)
        TestDb.Exec(TestDb.Work, "INSERT INTO WOLabor (UniqueID, WorkID, LaborID, Mechanic, HoursWorked, HoursNeed) VALUES (@id, @w, @m, 'Ada', 0.5, 1)",
                    "@id", Guid.NewGuid, "@w", work, "@m", mechanic)
        TestDb.Exec(TestDb.Work, "INSERT INTO WOParts (UniqueID, WorkID, PartID, Description, QtyUsed, QtyNeed) VALUES (@id, @w, @p, 'Oil Filter', 3, 4)",
                    "@id", Guid.NewGuid, "@w", work, "@p", filter)
        ' This PartID matches no Inventory row, so the part has no price and adds nothing to
        ' either parts cost.
        TestDb.Exec(TestDb.Work, "INSERT INTO WOParts (UniqueID, WorkID, PartID, Description, QtyUsed, QtyNeed) VALUES (@id, @w, @p, 'Unpriced part', 1, 1)",
                    "@id", Guid.NewGuid, "@w", work, "@p", Guid.NewGuid)
        Return work
    End Function

    <Fact>
    Public Sub LaborAndPartsCostsUseActualOrNeededFigures()
        Dim asset As Guid
        Dim work As Guid = AddWorkOrder(asset)
        ' Labor is 1.5 + 0.5 = 2 recorded hours × 20 = 40, or 2 + 1 = 3 needed hours × 20 = 60.
        ' Parts are 3 used × 12.5 = 37.5, or 4 needed × 12.5 = 50.
        Assert.Equal(40.0, modWorkFunctions.WOLaborCosts(work))
        Assert.Equal(60.0, modWorkFunctions.WOLaborCosts(work, False))
        Assert.Equal(37.5, modWorkFunctions.WOPartsCosts(work))
        Assert.Equal(50.0, modWorkFunctions.WOPartsCosts(work, False))
        ' An ID with no labor rows costs zero rather than failing.
        Assert.Equal(0.0, modWorkFunctions.WOLaborCosts(Guid.Empty))
    End Sub

    <Fact>
    Public Sub SaveToHistoryWritesAnEquipLogEntryFromTheWorkOrder()
        UseDefaultSettings()
        modWorkFunctions.TaskType(9) = "Standard Work Order"
        Dim asset As Guid
        Dim work As Guid = AddWorkOrder(asset)
        Assert.True(modWorkFunctions.SaveToHistory(work, True))

        Dim log As New DataTable
        Using da As New SqlDataAdapter("SELECT * FROM EquipLog WHERE EquipID = @id", TestDb.Main)
            da.SelectCommand.Parameters.AddWithValue("@id", asset)
            da.Fill(log)
        End Using
        ' The asset was created just for this test, so exactly one log row is expected.
        Assert.Equal(1, log.Rows.Count)
        Dim entry As DataRow = log.Rows(0)
        ' The entry name is TaskType(9), set just above, then a hyphen, then the TaskID, which
        ' starts with "T-".
        Assert.StartsWith("Standard Work Order-T-", CStr(entry("Entry")))
        Assert.Equal("Work Order", entry("LogType"))
        Assert.Equal(work, entry("ParentID"))
        Assert.Equal(New DateTime(2025, 4, 2), entry("Date"))
        Dim details As String = CStr(entry("Details"))
        ' 2.00 is the sum of the two recorded labor rows, 1.5 + 0.5.
        Assert.Contains("Recorded Man-Hours: 2.00", details)
        Assert.Contains("Qty Used: 3.00, Oil Filter", details)
        Assert.Contains("TOTAL PARTS COSTS: ", details)
        Assert.Contains("Recorded Down Time: ", details)
    End Sub

    <Fact>
    Public Sub UniqueTaskIDIgnoresTheWorkOrderItselfButNotOthers()
        Dim asset As Guid
        Dim work As Guid = AddWorkOrder(asset)
        ' The TaskID is read back because AddWorkOrder builds it from a random Guid.
        Dim taskID As String = CStr(TestDb.Scalar(TestDb.Work, "SELECT TaskID FROM WorkOrders WHERE UniqueID = @id", "@id", work))
        ' A TaskID counts as unique when the only row holding it is the work order being checked.
        ' It does not when another ID is given, and it does when no row holds it.
        Assert.True(modWorkFunctions.UniqueTaskID(taskID, work))
        Assert.False(modWorkFunctions.UniqueTaskID(taskID, Guid.NewGuid))
        Assert.True(modWorkFunctions.UniqueTaskID("NO-SUCH-" & work.ToString, Guid.NewGuid))
    End Sub

    <Fact>
    Public Sub LookupsReturnBlankOrUnknownForMissingRecords()
        Dim instruct As Guid = Guid.NewGuid
        TestDb.Exec(TestDb.Work, "INSERT INTO Instructions (InstructID, Title) VALUES (@id, 'Lock out power')", "@id", instruct)
        Assert.Equal("Lock out power", modWorkFunctions.InstructionTitle(instruct))
        ' An empty Guid yields a blank title, while an ID with no matching row yields "Error:
        ' unknown". The other lookups give a blank for a missing record.
        Assert.Equal("", modWorkFunctions.InstructionTitle(Guid.Empty))
        Assert.Equal("Error: unknown", modWorkFunctions.InstructionTitle(Guid.NewGuid))
        Assert.Equal("", modWorkFunctions.EmployeeName(Guid.NewGuid))
        Assert.Equal("", modWorkFunctions.EquipReference(Guid.NewGuid))
        Assert.Equal("", modWorkFunctions.GetPMGroup(Guid.NewGuid))
    End Sub
End Class
