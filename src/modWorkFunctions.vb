' Provides the work-order helpers: loading settings, allocating task numbers, turning stored
' indexes into labels, looking up single fields by GUID, totalling hours and costs, and writing a
' completed work order into an equipment history log. GetTaskTypes loads the WOSettings row chosen
' by SettingsGuid into the module's public set* fields and the TaskType array, and creates a
' default settings row when none exists. NewTaskID reads and advances the NextWO counter in that
' same row. Most lookups follow one pattern: quote the GUID into a SELECT, open a reader through
' AssetsData, take the first row, show any exception in a message box and return a default.
' SaveToHistory needs TaskType to be filled already, and it draws on GetActualManHours and on
' PartsUsed, which in turn uses WOPartsCosts and PartUnitPrice.
Imports System.Data
Imports System.Data.SqlClient
Imports sstDocs.modGeneralFunctions
Imports SSTPrintWO.PrintWorkOrder.Printing
Module modWorkFunctions
    ''' <summary>
    ''' Settings copied from the WOSettings row by GetTaskTypes. A field whose column is null keeps
    ''' its earlier value; only setDaysInAdvance falls back to a default (30).
    ''' </summary>
    Public setStartTime As String
    Public setEndTime As String
    Public setSkipWeekends As Boolean
    Public setInServiceOnly As Boolean
    Public setDaysInAdvance As Integer
    Public setWOControl As String
    Public setPMControl As String
    Public setUseUser As Boolean
    Public setUser1 As String
    Public setUser2 As String
    Public setUseCustom As Boolean
    Public setComments As String
    Public setPMOpts As String
    Public setWOOpts As String
    Public setUseAudit As Boolean
    ''' <summary>
    ''' Key of the WOSettings row that GetTaskTypes and NewTaskID read. It must be set before either
    ''' is called, because both build their WHERE clause from it.
    ''' </summary>
    Public SettingsGuid As Guid
    ''' <summary>
    ''' Task-type names indexed by a work order's WOType. GetTaskTypes writes indexes 0 to 11, so
    ''' the array must already hold at least twelve entries before that call. SaveToHistory reads
    ''' it.
    ''' </summary>
    Public TaskType() As String
    ''' <summary>
    ''' Maps a stored recurrence index to its display label; index 0 selects the first entry.
    ''' </summary>
    Public Function RecurFrequencies(ByVal FreqIndex As Integer) As String
        Dim RecurOptions() As String = {"None", _
                                        "Every XX Meters", _
                                        "Every XX Days", _
                                        "XX Days (Mon-Fri)", _
                                        "Daily", _
                                        "Daily (Mon-Fri)", _
                                        "Weekly", _
                                        "Bi-Weekly", _
                                        "Every XX Weeks", _
                                        "Monthly", _
                                        "Bi-Monthly", _
                                        "Every XX Months", _
                                        "Quarterly", _
                                        "Semi-Annually", _
                                        "Annually", _
                                        "Every XX Years"}
        ' Choose is one-based, hence the +1: FreqIndex 2 selects the third entry, "Every XX Days".
        ' An index below 0 or past the last entry makes Choose return Nothing rather than throw.
        Return Choose(FreqIndex + 1, RecurOptions)
    End Function
    ''' <summary>
    ''' Maps a stored status index to its label, using the same zero-based scheme as
    ''' RecurFrequencies.
    ''' </summary>
    Public Function WOStatus(ByVal StatusIndex As Integer) As String
        Dim statusOptions() As String = {"New Request", _
                                         "Waiting Approval", _
                                         "Waiting on Parts", _
                                         "Waiting on Labor", _
                                         "Waiting on Production", _
                                         "Waiting on Contractor", _
                                         "On Hold (General)", _
                                         "Ready", _
                                         "In-Progress", _
                                         "Completed", _
                                         "Disapproved", _
                                         "Other"}
        ' StatusIndex 9 becomes Choose(10, ...), which is "Completed"; an index out of range
        ' yields Nothing.
        Return Choose(StatusIndex + 1, statusOptions)
    End Function
    ''' <summary>
    ''' Loads the settings row for SettingsGuid into TaskType and the set* fields. When no row
    ''' matches, it writes default names into TaskType and creates a settings row.
    ''' </summary>
    Public Sub GetTaskTypes()
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        SearchString = "SELECT * FROM WOSettings " & _
                       "WHERE SettingsID = " & "'" & SettingsGuid.ToString & "'"
        AssetDR = AssetsData.WODataReader(SearchString)
        Try
            ' With no matching row, only TaskType is filled and the set* fields keep whatever they
            ' held; CreateWOSettings then inserts a default settings row.
            If Not AssetDR.HasRows Then
                'Setup defaults
                TaskType(0) = "Planned Maintenance"
                TaskType(1) = "Recurring Inspection"
                TaskType(2) = "Recurring Calibration"
                TaskType(3) = "Recurring Mini-PM"
                TaskType(4) = "Contracted PM"
                TaskType(5) = "Contracted Work Order"
                TaskType(6) = "Safety - Imminent Danger"
                TaskType(7) = "Safety - Safety Hazard"
                TaskType(8) = "Safety - Safety Concern"
                TaskType(9) = "Standard Work Order"
                TaskType(10) = "Emergency Repair"
                TaskType(11) = "Urgent Repair"
                AssetDR.Close()
                Dim createTask As Boolean = CreateWOSettings()
                AssetDR.Close()
                Exit Sub
            End If
            AssetDR.Read()
            ' Column mapping: PM1-PM4 fill indexes 0-3, Contract1-Contract2 fill 4-5, and WO1-WO6
            ' fill 6-11. These twelve columns are read without null checks, so a null in any of
            ' them throws; the Catch below reports it and every later setting is left unread.
            TaskType(0) = AssetDR.Item("PM1")
            TaskType(1) = AssetDR.Item("PM2")
            TaskType(2) = AssetDR.Item("PM3")
            TaskType(3) = AssetDR.Item("PM4")
            TaskType(4) = AssetDR.Item("Contract1")
            TaskType(5) = AssetDR.Item("Contract2")
            TaskType(6) = AssetDR.Item("WO1")
            TaskType(7) = AssetDR.Item("WO2")
            TaskType(8) = AssetDR.Item("WO3")
            TaskType(9) = AssetDR.Item("WO4")
            TaskType(10) = AssetDR.Item("WO5")
            TaskType(11) = AssetDR.Item("WO6")
            ' DaysAdvance is the only setting with a fallback: null gives 30, the same value
            ' CreateWOSettings writes.
            If Not IsDBNull(AssetDR.Item("DaysAdvance")) Then
                setDaysInAdvance = CType(AssetDR.Item("DaysAdvance"), Integer)
            Else
                setDaysInAdvance = 30
            End If
            If Not IsDBNull(AssetDR.Item("DefEnd")) Then
                setEndTime = CStr(AssetDR.Item("DefEnd"))
            End If
            If Not IsDBNull(AssetDR.Item("InServiceOnly")) Then
                setInServiceOnly = AssetDR.Item("InServiceOnly")
            End If
            If Not IsDBNull(AssetDR.Item("PMControlNo")) Then
                setPMControl = AssetDR.Item("PMControlNo")
            End If
            If Not IsDBNull(AssetDR.Item("WOControlNo")) Then
                setWOControl = AssetDR.Item("WOControlNo")
            End If
            If Not IsDBNull(AssetDR.Item("PMOpts")) Then
                setPMOpts = CStr(AssetDR.Item("PMOpts"))
            End If
            If Not IsDBNull(AssetDR.Item("SkipWeekends")) Then
                setSkipWeekends = CType(AssetDR.Item("SkipWeekends"), Boolean)
            End If
            If Not IsDBNull(AssetDR.Item("DefStart")) Then
                setStartTime = CStr(AssetDR.Item("DefStart"))
            End If
            If Not IsDBNull(AssetDR.Item("UseAudits")) Then
                setUseAudit = CType(AssetDR.Item("UseAudits"), Boolean)
            End If
            If Not IsDBNull(AssetDR.Item("PMUseComments")) Then
                setUseCustom = CType(AssetDR.Item("PMUseComments"), Boolean)
            End If
            If Not IsDBNull(AssetDR.Item("User1")) Then
                setUser1 = CStr(AssetDR.Item("User1"))
            End If
            If Not IsDBNull(AssetDR.Item("User2")) Then
                setUser2 = CStr(AssetDR.Item("User2"))
            End If
            If Not IsDBNull(AssetDR.Item("UseDefined")) Then
                setUseUser = CType(AssetDR.Item("UseDefined"), Boolean)
            End If
            If Not IsDBNull(AssetDR.Item("WOOpts")) Then
                setWOOpts = CStr(AssetDR.Item("WOOpts"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Task Types (Read)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Closes the reader on both the normal path and the caught-exception path; the early exit
        ' above closes it itself.
        AssetDR.Close()
    End Sub
    ''' <summary>
    ''' Returns the next task ID and moves the stored NextWO counter. On any failure it returns the
    ''' string "Error", which callers must test for.
    ''' </summary>
    Public Function NewTaskID(Optional ByVal RowBack As Boolean = False) As String
        Dim searchString As String
        Dim assetDRSR As SqlDataReader
        Dim NewDR As DataRow
        Dim WODataSet As MCWorkDataSet
        Dim da As SqlDataAdapter
        Dim cb As SqlCommandBuilder
        Dim newWONumber As String
        Dim NewNumber As Integer
        Dim setID As Guid

        searchString = "SELECT * FROM WOSettings " & _
                     "WHERE SettingsID = " & "'" & SettingsGuid.ToString & "'"
        newWONumber = "Error"
        assetDRSR = AssetsData.WODataReader(searchString)
        Try
            ' With no settings row for SettingsGuid there is no counter to draw from.
            If Not assetDRSR.HasRows Then
                newWONumber = "Error"
                assetDRSR.Close()
                Return newWONumber
            End If
            assetDRSR.Read()
            setID = CType(assetDRSR.Item("SettingsID"), Guid)
            ' NewNumber is the value written back: NextWO + 1 normally, NextWO - 1 when RowBack is
            ' set. The returned ID always uses the counter as it was read, before this change.
            If RowBack Then
                NewNumber = assetDRSR.Item("NextWO") - 1
            Else
                NewNumber = assetDRSR.Item("NextWO") + 1
            End If
            ' The ID is the two-digit year and month of the current clock, a dash, then NextWO.
            ' With NextWO = 57 the ID ends in -57 and the stored counter becomes 58, or 56 with
            ' RowBack.
            newWONumber = Format(Now(), "yyMM") & "-" & Trim(assetDRSR.Item("NextWO").ToString)
        Catch ex As Exception
            newWONumber = "Error"
            MessageBox.Show(ex.Message, "New Task ID (Read)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return newWONumber
        End Try
        assetDRSR.Close()

        'setup objects for SQL update
        searchString = "SELECT NextWO, SettingsID FROM WOSettings " & _
                       "WHERE SettingsID = " & "'" & setID.ToString & "'"
        ' A second, narrow query: the SqlCommandBuilder derives its UPDATE from this SELECT, so it
        ' needs the key column SettingsID alongside NextWO.
        da = New SqlDataAdapter(searchString, AssetsData.WOConnect())
        WODataSet = New MCWorkDataSet
        ' loads data into the First Table of Data set (Name WO Settings)
        Try
            ' Fill loads the row into the typed data set's WOSettings table, where it can be
            ' edited and sent back.
            da.Fill(WODataSet, "WOSettings")
            ' Assign DataTable pointer to the table in the data set
            Dim GroupTable As Data.DataTable = WODataSet.Tables("WOSettings")
            ' Rows.Find searches by the table's primary key. If nothing is found, NewDR is
            ' Nothing, the edit below throws into the Catch, and the caller receives "Error".
            Dim index As String = setID.ToString
            ' Find row
            NewDR = GroupTable.Rows.Find(index)
            ' make changes to dataRow
            NewDR.BeginEdit()
            NewDR("NextWO") = NewNumber
            NewDR.EndEdit()
            ' make certain update goes to proper table
            cb = New SqlCommandBuilder(da)
            ' GetUpdateCommand compares the original values in its WHERE clause, so the Update
            ' throws if NextWO changed between Fill and Update. That throw also ends in the Catch.
            da.UpdateCommand = cb.GetUpdateCommand
            ' update the table
            da.Update(WODataSet, "WOSettings")
            ' AcceptChanges marks the saved row unchanged, so the data set holds no pending edits.
            WODataSet.AcceptChanges()

        Catch ex As Exception
            ' A failed save replaces the already built ID with "Error", so no ID is handed out
            ' when the counter was not moved.
            newWONumber = "Error"
            MessageBox.Show(ex.Message, "New Task ID (Save)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Try
        End Try
        Return newWONumber
    End Function
    ''' <summary>
    ''' Maps a reminder index to its label. The return type is not declared, so the result comes
    ''' back as Object.
    ''' </summary>
    Public Function WOReminders(ByVal rIndex As Int16)
        Dim ReminderOptions() As String = {"None", _
                                           "5 minutes", _
                                           "10 minutes", _
                                           "15 minutes", _
                                           "30 minutes", _
                                           "1 hour", _
                                           "2 hours", _
                                           "3 hours", _
                                           "4 hours", _
                                           "5 hours", _
                                           "6 hours", _
                                           "7 hours", _
                                           "8 hours", _
                                           "9 hours", _
                                           "10 hours", _
                                           "11 hours", _
                                           "1 day", _
                                           "2 days", _
                                           "3 days", _
                                           "4 days", _
                                           "6 days", _
                                           "7 days"}
        ' rIndex 5 selects the sixth entry, "1 hour"; an index outside the table returns Nothing.
        Return (Choose(rIndex + 1, ReminderOptions))

    End Function
    ''' <summary>
    ''' Returns the instruction's Title. When no row matches, it returns "" for Guid.Empty and
    ''' "Error: unknown" for any other ID.
    ''' </summary>
    Public Function InstructionTitle(ByVal InsID As Guid) As String
        Dim searchstring As String
        Dim assetDR As SqlDataReader
        searchstring = "SELECT * FROM Instructions " & _
                   "WHERE InstructID = " & "'" & InsID.ToString & "'"
        InstructionTitle = "Error: unknown"
        ' The empty GUID only changes the default; the query still runs, and a matching row would
        ' still overwrite the result.
        If InsID = Guid.Empty Then
            InstructionTitle = ""
        End If
        assetDR = AssetsData.WODataReader(searchstring)
        Try
            If assetDR.HasRows Then
                assetDR.Read()
                ' A null Title fails this cast; the Catch reports it and the default stays.
                InstructionTitle = CType(assetDR.Item("Title"), String)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Instruction Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        assetDR.Close()
    End Function
    ''' <summary>
    ''' Returns the Instructions text for the ID, or "" when no row matches or reading fails.
    ''' GetPMGroup, GetRepairCode and GetAuditGroup follow the same pattern against their own tables
    ''' and columns.
    ''' </summary>
    Public Function GetInstructions(ByVal RecGuid As Guid) As String
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM Instructions " & _
                       "WHERE InstructID = " & "'" & RecGuid.ToString & "'"
        GetInstructions = ""
        AssetDR = AssetsData.WODataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                ' A null column cannot convert to String; the exception is shown and the empty
                ' default is kept.
                GetInstructions = AssetDR.Item("Instructions")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Instructions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    Public Function GetPMGroup(ByVal RecGuid As Guid) As String
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM PM_Groups " & _
                       "WHERE GroupID = " & "'" & RecGuid.ToString & "'"
        GetPMGroup = ""
        AssetDR = AssetsData.WODataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                GetPMGroup = AssetDR.Item("Title")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get PM Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    ''' <summary>
    ''' Reads Description from RepairCodes, keyed on RepairID.
    ''' </summary>
    Public Function GetRepairCode(ByVal RecGuid As Guid) As String
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM RepairCodes " & _
                       "WHERE RepairID = " & "'" & RecGuid.ToString & "'"
        GetRepairCode = ""
        AssetDR = AssetsData.WODataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                GetRepairCode = AssetDR.Item("Description")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Repair Code", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    ''' <summary>
    ''' Reads Description from AuditGroups, keyed on GroupID.
    ''' </summary>
    Public Function GetAuditGroup(ByVal RecGuid As Guid) As String
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM AuditGroups " & _
                       "WHERE GroupID = " & "'" & RecGuid.ToString & "'"
        GetAuditGroup = ""
        AssetDR = AssetsData.WODataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                GetAuditGroup = AssetDR.Item("Description")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get PM Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    ''' <summary>
    ''' Inserts a default WOSettings row keyed by the fixed GUID literal below. Returns True on
    ''' success, or False after showing the error.
    ''' </summary>
    Public Function CreateWOSettings() As Boolean
        CreateWOSettings = False

        Dim da As SqlDataAdapter
        Dim newRow As DataRow
        Dim WODataSet As MCWorkDataSet
        WODataSet = New MCWorkDataSet
        ' NewRow takes its columns from the typed data set's schema, so every column name set
        ' below must exist there.
        newRow = WODataSet.Tables("WOSettings").NewRow
        newRow.BeginEdit()
        newRow.Item("SettingsID") = New Guid("2AAAAAAA-BBBB-CCCC-DDDD-1EEEEEEEEEEE")
        newRow.Item("NextWO") = 1
        newRow.Item("DaysAdvance") = 30
        newRow.Item("PMOpts") = "11111111100000000000"
        newRow.Item("WOOpts") = "11111111100000000000"
        newRow.Item("MiscOpts") = "00000000000000000000"
        newRow.Item("DefStart") = "8:00 AM"
        newRow.Item("DefEnd") = "5:00 PM"
        newRow.Item("PMComments") = "Comments"
        newRow.Item("PMUseComments") = False
        newRow.Item("UseDefined") = False
        newRow.Item("InServiceOnly") = False
        newRow.Item("SkipWeekends") = False
        newRow.Item("UseAudits") = False
        newRow.Item("PM1") = "Planned Maintenance"
        newRow.Item("PM2") = "Recurring Inspection"
        newRow.Item("PM3") = "Recurring Calibration"
        newRow.Item("PM4") = "Recurring Mini-PM"
        newRow.Item("Contract1") = "Contracted PM"
        newRow.Item("Contract2") = "Contracted Work Order"
        newRow.Item("WO1") = "Safety - Imminent Danger"
        newRow.Item("WO2") = "Safety - Safety Hazard"
        newRow.Item("WO3") = "Safety - Safety Concern"
        newRow.Item("WO4") = "Standard Work Orders"
        newRow.Item("WO5") = "Emergency Repair"
        newRow.Item("WO6") = "Urgent Repair"
        newRow.EndEdit()
        ' Adding the row gives it the Added state, so the Update below issues only an INSERT.
        WODataSet.Tables("WOSettings").Rows.Add(newRow)
        Try
            Dim cn As String = AssetsData.WOConnect()
            ' This SELECT only lets the command builder learn the table's columns and key; no data
            ' rows are loaded.
            Dim SearchString As String = "SELECT * FROM WOSettings "
            da = New SqlDataAdapter(SearchString, cn)
            Dim cb As New SqlCommandBuilder(da)
            da.InsertCommand = cb.GetInsertCommand
            ' Each call inserts the same SettingsID, so whether a repeat call succeeds depends on
            ' the table's constraints. Any rejected insert lands in the Catch and returns False.
            da.Update(WODataSet, "WOSettings")
            WODataSet.AcceptChanges()
            CreateWOSettings = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create WO Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CreateWOSettings = False
        End Try
        Return CreateWOSettings
    End Function
    ''' <summary>
    ''' Builds a short display summary of one work order (task ID, short start date and subject).
    ''' Returns "error" when no row matches or reading fails.
    ''' </summary>
    Public Function TaskInformation(ByVal WorkID As Guid) As String
        Dim searchString As String
        Dim TaskDR As SqlDataReader
        Dim TaskText As String
        searchString = "SELECT * FROM WorkOrders " & _
                     "WHERE UniqueID = " & "'" & WorkID.ToString & "'"
        TaskInformation = "error"
        ' Guid.Empty leaves the same default and the query still runs.
        If WorkID = Guid.Empty Then
            TaskInformation = "error"
        End If
        TaskDR = AssetsData.WODataReader(searchString)
        Try
            If Not TaskDR.HasRows Then
                TaskDR.Close()
                Exit Function
            End If
            TaskDR.Read()
            ' Example result: "Work Order Information:", a blank line, "Task ID: T100", "Start
            ' Date:" in the short date format, then "Subject: Pump leak". A null StartDate fails
            ' CDate, so the result stays "error".
            TaskText = "Work Order Information: " & vbCrLf & vbCrLf & "Task ID: " & TaskDR.Item("TaskID") & vbCrLf
            TaskText += "Start Date: " & FormatDateTime(CDate(TaskDR.Item("StartDate")), DateFormat.ShortDate) & vbCrLf & _
                    "Subject: " & TaskDR.Item("Subject")
            TaskInformation = TaskText
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Task Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        TaskDR.Close()
    End Function
    ''' <summary>
    ''' Returns True when no work order other than WorkGuid already uses IDtoCheck as its TaskID.
    ''' Returns False when another one does, or when either input is missing.
    ''' </summary>
    Public Function UniqueTaskID(ByVal IDtoCheck As String, ByVal WorkGuid As Guid) As Boolean
        Dim searchString As String
        Dim RecDR As SqlDataReader
        UniqueTaskID = False
        If WorkGuid = Guid.Empty Then
            MessageBox.Show("There is no work order supplied to test the Task ID against.", "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        ' A whitespace-only ID counts as missing, because Trim reduces it to "".
        If Trim(IDtoCheck) = "" Then
            MessageBox.Show("There is no valid 'Task ID' supplied to test against.", "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        ' Single quotes are doubled so the ID can sit inside the SQL literal: A'1 becomes 'A''1'.
        searchString = "SELECT * FROM WorkOrders " & _
                       "WHERE TaskID = " & "'" & Replace(IDtoCheck, "'", "''") & "'"
        RecDR = AssetsData.WODataReader(searchString)
        If RecDR.HasRows Then
            Try
                While RecDR.Read
                    ' Rows that belong to WorkGuid itself are ignored, so a work order keeping its
                    ' own ID passes. The first row owned by another record returns False at once.
                    If CType(RecDR.Item("UniqueID"), Guid) <> WorkGuid Then
                        RecDR.Close()
                        Return False
                    End If
                End While

            Catch ex As Exception
                ' After an exception here, the method falls through and returns True.
                MessageBox.Show(ex.Message, "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        RecDR.Close()
        Return True
    End Function
    ''' <summary>
    ''' Reads MeterValue through MainDataReader rather than WODataReader, and returns 0 when no row
    ''' matches. The value is implicitly converted to Integer; a null fails that conversion, is
    ''' reported, and leaves 0.
    ''' </summary>
    Public Function EquipMeterValue(ByVal RecGuid As Guid) As Integer
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM Equipment " & _
                       "WHERE EquipID = " & "'" & RecGuid.ToString & "'"
        EquipMeterValue = 0
        AssetDR = AssetsData.MainDataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                EquipMeterValue = AssetDR.Item("MeterValue")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Meter Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    ''' <summary>
    ''' Returns the equipment's trimmed Reference, or "" when the row or the value is missing.
    ''' </summary>
    Public Function EquipReference(ByVal RecGuid As Guid) As String
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM Equipment " & _
                       "WHERE EquipID = " & "'" & RecGuid.ToString & "'"
        EquipReference = ""
        AssetDR = AssetsData.MainDataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                If Not IsDBNull(AssetDR.Item("Reference")) Then
                    EquipReference = Trim(AssetDR.Item("Reference"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    Public Sub AddEditInstructions(ByVal InsType As Int16)

    End Sub
    ''' <summary>
    ''' Replaces the Instructions text of one row, passing the new text as a parameter of a
    ''' hand-written UPDATE.
    ''' </summary>
    Public Sub UpdateInstructions(ByVal InstructGuid As Guid, ByVal NewInstructions As String)
        Dim cn As SqlConnection
        Dim cb As SqlCommand
        Dim da As SqlDataAdapter
        Dim updateDR As DataRow
        Dim connectString As String
        connectString = AssetsData.WOConnect()
        Dim getString As String = "SELECT InstructID,  Instructions FROM Instructions WHERE InstructID = @InstructID"
        Dim updateString As String = "UPDATE Instructions  SET InstructID = @InstructID_New, " & _
                                            "Instructions = @Instructions_New " & _
                                            "WHERE InstructID = '" & InstructGuid.ToString & "'"
        ' The parameterised SELECT loads the existing row. If the ID matches nothing, Rows(0)
        ' below throws outside any Try, so the exception reaches the caller.
        da = New SqlDataAdapter(getString, connectString)
        da.SelectCommand.Parameters.AddWithValue("InstructID", InstructGuid)
        Dim updateTable As New DataTable("Instructions")
        da.Fill(updateTable)
        cn = New SqlConnection(connectString)
        cb = New SqlCommand(updateString, cn)
        updateDR = updateTable.Rows(0)
        cn.Open()
        updateDR("Instructions") = NewInstructions
        ' InstructID is written back with its own value, so the UPDATE's SET leaves the key
        ' unchanged.
        updateDR("InstructID") = InstructGuid
        ' Parameter values come from the edited row, so they match the values just set.
        cb.Parameters.AddWithValue("@InstructID_New", updateDR("InstructID"))
        cb.Parameters.AddWithValue("@Instructions_New", updateDR("Instructions"))
        Try
            ' The connection opened above is closed both on this failure path and in the Finally
            ' below.
            cb.ExecuteNonQuery()
            updateDR.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Instructions Error 1", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            Exit Sub
        End Try
        Try
            da.Update(updateTable)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Instructions Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Sums labor hours for a work order: HoursWorked when UseActual is True, HoursNeed otherwise.
    ''' Rows whose chosen column is null add nothing, and Guid.Empty or no labor rows give 0.
    ''' Example: HoursWorked values 2.5, null and 1.0 give 3.5.
    ''' </summary>
    Public Function GetActualManHours(ByVal WorkGuid As Guid, Optional ByVal UseActual As Boolean = True) As Double
        GetActualManHours = 0
        If WorkGuid = Guid.Empty Then Exit Function
        Dim SearchString As String
        Dim LaborDR As SqlDataReader
        Dim LaborHours As Double
        SearchString = "SELECT * FROM WOLabor " & _
                       "WHERE WorkID = " & "'" & WorkGuid.ToString & "'"
        ' Unlike the single-row lookups, there is no Try here, so a database or conversion error
        ' propagates to the caller.
        LaborDR = AssetsData.WODataReader(SearchString)
        If LaborDR.HasRows Then
            While LaborDR.Read
                ' And evaluates both sides, which is harmless because IsDBNull does not throw; the
                ' UseActual test decides which column a row contributes.
                If Not IsDBNull(LaborDR.Item("HoursWorked")) And UseActual Then
                    LaborHours += LaborDR.Item("HoursWorked")
                ElseIf Not IsDBNull(LaborDR.Item("HoursNeed")) And Not UseActual Then
                    LaborHours += LaborDR.Item("HoursNeed")
                End If
            End While
        End If
        LaborDR.Close()
        GetActualManHours = LaborHours
        Return GetActualManHours
    End Function

    ''' <summary>
    ''' Fills four ByRef outputs from one Equipment row. Each output starts empty or zero, so a
    ''' missing row or a null column leaves that default. RecGuid is passed ByRef but only read.
    ''' </summary>
    Public Sub GetAssetInfo(ByRef RecGuid As Guid, _
                          ByRef aRef As String, _
                          ByRef aSerial As String, _
                          ByRef aMaker As String, _
                          ByRef aMeter As Int32)
        aRef = ""
        aSerial = ""
        aMaker = ""
        aMeter = 0
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM Equipment " & _
                       "WHERE EquipID = " & "'" & RecGuid.ToString & "'"
        AssetDR = AssetsData.MainDataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                If Not IsDBNull(AssetDR.Item("Reference")) Then
                    aRef = Trim(AssetDR.Item("Reference"))
                End If
                If Not IsDBNull(AssetDR.Item("SerialNo")) Then
                    aSerial = Trim(AssetDR.Item("SerialNo"))
                End If
                If Not IsDBNull(AssetDR.Item("Manufacturer")) Then
                    aMaker = Trim(AssetDR.Item("Manufacturer"))
                End If
                If Not IsDBNull(AssetDR.Item("MeterValue")) Then
                    ' Trim turns the meter value into text, which is converted back to Int32 on
                    ' assignment, so a fractional value is rounded: 12.7 becomes 13.
                    aMeter = Trim(AssetDR.Item("MeterValue"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Sub
    ''' <summary>
    ''' Returns the employee's Name, or "". Guid.Empty returns before any query, and a null Name
    ''' fails the String conversion while the Catch keeps "".
    ''' </summary>
    Public Function EmployeeName(ByVal EmployGuid As Guid) As String
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM Employees " & _
                       "WHERE EmployID = " & "'" & EmployGuid.ToString & "'"
        EmployeeName = ""
        If EmployGuid = Guid.Empty Then Exit Function
        AssetDR = AssetsData.MainDataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                EmployeeName = AssetDR.Item("Name")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    ''' <summary>
    ''' Returns the name and hourly pay rate through ByRef arguments. Both are reset first, so each
    ''' stays "" or 0.0 when the row or its column is missing.
    ''' </summary>
    Public Sub EmployeeNamePay(ByVal EmployGuid As Guid, ByRef empName As String, ByRef empHourRate As Double)
        Dim SearchString As String
        Dim EmploymentDR As SqlDataReader
        SearchString = "SELECT * FROM Employees " & _
                       "WHERE EmployID = " & "'" & EmployGuid.ToString & "'"
        empName = ""
        empHourRate = 0.0
        If EmployGuid = Guid.Empty Then Exit Sub
        EmploymentDR = AssetsData.MainDataReader(SearchString)
        Try
            If EmploymentDR.HasRows Then
                EmploymentDR.Read()
                If Not IsDBNull(EmploymentDR.Item("Name")) Then
                    empName = CType(EmploymentDR.Item("Name"), String)
                End If
                If Not IsDBNull(EmploymentDR.Item("PayRate")) Then
                    empHourRate = CType(EmploymentDR.Item("PayRate"), Double)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name and Pay", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        EmploymentDR.Close()
    End Sub
    ''' <summary>
    ''' Unit price of an inventory item matched on UniqueID. Returns 0.0 for Guid.Empty, no row, a
    ''' null price or a read error, and WOPartsCosts treats 0.0 as having no price.
    ''' </summary>
    Public Function PartUnitPrice(ByVal PartGuid As Guid) As Double
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM Inventory " & _
                       "WHERE UniqueID = " & "'" & PartGuid.ToString & "'"
        PartUnitPrice = 0.0
        If PartGuid = Guid.Empty Then Exit Function
        AssetDR = AssetsData.MainDataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                If Not IsDBNull(AssetDR.Item("UnitPrice")) Then
                    PartUnitPrice = AssetDR.Item("UnitPrice")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Part Unit Price", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    ''' <summary>
    ''' Same lookup as EmployeeNamePay but for PayRate alone. With no declared type it returns
    ''' Object, which WOLaborCosts multiplies and compares with 0.
    ''' </summary>
    Public Function EmployeePayRate(ByVal EmployGuid As Guid)
        Dim SearchString As String
        Dim AssetDR As SqlDataReader
        'set initial condition
        SearchString = "SELECT * FROM Employees " & _
                       "WHERE EmployID = " & "'" & EmployGuid.ToString & "'"
        EmployeePayRate = 0
        If EmployGuid = Guid.Empty Then Exit Function
        AssetDR = AssetsData.MainDataReader(SearchString)
        Try
            If AssetDR.HasRows Then
                AssetDR.Read()
                If Not IsDBNull(AssetDR.Item("PayRate")) Then
                    EmployeePayRate = AssetDR.Item("PayRate")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name and Pay", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AssetDR.Close()
    End Function
    ''' <summary>
    ''' Totals labor cost for a work order: for each WOLabor row, hours (HoursWorked when UseActual,
    ''' else HoursNeed) times the pay rate of the employee in its LaborID. Example: 3 hours at a
    ''' rate of 20, plus 1.5 hours for an employee with no rate, gives 60.
    ''' </summary>
    Public Function WOLaborCosts(ByVal WorkGuid As Guid, Optional ByVal UseActual As Boolean = True) As Double
        WOLaborCosts = 0
        If WorkGuid = Guid.Empty Then Exit Function
        Dim SearchString As String
        Dim LaborDR As SqlDataReader
        Dim LaborCost As Double
        Dim EmployCost As Double
        Dim TotalCosts As Double
        Dim EmployID As Guid
        SearchString = "SELECT * FROM WOLabor " & _
                       "WHERE WorkID = " & "'" & WorkGuid.ToString & "'"
        LaborCost = 0.0
        TotalCosts = 0.0
        LaborDR = AssetsData.WODataReader(SearchString)
        If LaborDR.HasRows Then
            While LaborDR.Read
                ' Reset for each row, so a row that fails the checks adds 0 rather than the
                ' previous row's cost.
                LaborCost = 0.0
                ' A null LaborID fails this cast, and with no Try the exception reaches the
                ' caller.
                EmployID = CType(LaborDR.Item("LaborID"), Guid)
                ' Runs one Employees query per labor row, while the labor reader is still open.
                EmployCost = EmployeePayRate(EmployID)
                If UseActual Then
                    ' A rate of 0 (unknown employee, Guid.Empty or a null rate) skips the row.
                    If Not IsDBNull(LaborDR.Item("HoursWorked")) And EmployCost > 0 Then
                        LaborCost = LaborDR.Item("HoursWorked") * EmployCost
                    End If
                Else
                    If Not IsDBNull(LaborDR.Item("HoursNeed")) And EmployCost > 0 Then
                        LaborCost = LaborDR.Item("HoursNeed") * EmployCost
                    End If
                End If
                TotalCosts += LaborCost
            End While
        End If
        LaborDR.Close()
        WOLaborCosts = TotalCosts
    End Function
    ''' <summary>
    ''' Parts counterpart of WOLaborCosts: QtyUsed (or QtyNeed when UseActual is False) times
    ''' PartUnitPrice, for each WOParts row. Example: 4 used at 2.50, plus 2 used of an unpriced
    ''' part, totals 10.0.
    ''' </summary>
    Public Function WOPartsCosts(ByVal WorkGuid As Guid, Optional ByVal UseActual As Boolean = True) As Double
        WOPartsCosts = 0
        If WorkGuid = Guid.Empty Then Exit Function
        Dim SearchString As String
        Dim PartsDR As SqlDataReader
        Dim PartCosts As Double
        Dim PartPrice As Double
        Dim TotalCosts As Double
        Dim PartID As Guid
        SearchString = "SELECT * FROM WOParts " & _
                       "WHERE WorkID = " & "'" & WorkGuid.ToString & "'"
        PartCosts = 0.0
        PartPrice = 0.0
        TotalCosts = 0.0
        PartsDR = AssetsData.WODataReader(SearchString)
        If PartsDR.HasRows Then
            While PartsDR.Read
                ' Reset for each row, as in WOLaborCosts.
                PartCosts = 0.0
                PartID = CType(PartsDR.Item("PartID"), Guid)
                PartPrice = PartUnitPrice(PartID)
                If UseActual Then
                    If Not IsDBNull(PartsDR.Item("QtyUsed")) And PartPrice > 0.0 Then
                        PartCosts = PartsDR.Item("QtyUsed") * PartPrice
                    End If
                Else
                    If Not IsDBNull(PartsDR.Item("QtyNeed")) And PartPrice > 0.0 Then
                        PartCosts = PartsDR.Item("QtyNeed") * PartPrice
                    End If
                End If
                TotalCosts += PartCosts
            End While
        End If
        PartsDR.Close()
        WOPartsCosts = TotalCosts
    End Function
    ''' <summary>
    ''' Writes a work order into the EquipLog of its asset and returns True when the insert
    ''' succeeds. Returns False for Guid.Empty, an unknown work order, a work order without AssetID
    ''' (with a message unless HideFeedback is set), or a failed save.
    ''' </summary>
    Public Function SaveToHistory(ByVal WorkGuid As Guid, Optional ByVal HideFeedback As Boolean = False) As Boolean
        Dim RecDR As SqlDataReader
        ' 0 converts to False, which is the result for every path that does not reach a successful
        ' save.
        SaveToHistory = 0
        If WorkGuid = Guid.Empty Then Exit Function
        Dim HistoryText As String = ""
        Dim SearchString As String = "SELECT * FROM WorkOrders " & _
                                       "WHERE UniqueID = '" & WorkGuid.ToString & "'"
        RecDR = AssetsData.WODataReader(SearchString)
        If RecDR.HasRows Then
            Dim da As SqlDataAdapter
            Dim addNew As DataRow
            Dim EquipDataSet As EvvaRixDataSet
            RecDR.Read()
            If Not IsDBNull(RecDR.Item("AssetID")) Then
                Dim logString As String = "SELECT * FROM EquipLog " & _
                                            "WHERE EquipID = " & "'" & RecDR.Item("AssetID").ToString & "'"
                ' The adapter's SELECT scopes the command builder to EquipLog. The data set is not
                ' filled, so the only row it holds is the new one.
                da = New SqlDataAdapter(logString, AssetsData.MainConnect())
                EquipDataSet = New EvvaRixDataSet
                addNew = EquipDataSet.Tables("EquipLog").NewRow
                addNew.BeginEdit()
                addNew("LogID") = Guid.NewGuid
                addNew("EquipID") = RecDR.Item("AssetID")
                If Not IsDBNull(RecDR.Item("CompletionDate")) Then
                    addNew("Date") = RecDR.Item("CompletionDate")
                Else
                    ' Without a completion date, the log entry is dated with the current clock.
                    addNew("Date") = Now()
                End If
                addNew("LogType") = "Work Order"
                addNew("ParentID") = RecDR.Item("UniqueID")
                'The service
                HistoryText = TaskType(RecDR.Item("WOType"))
                If Not IsDBNull(RecDR.Item("TaskID")) Then
                    ' Entry example: "Emergency Repair-T100-Pump leak". A missing TaskID or
                    ' Subject is left out together with its dash.
                    HistoryText += "-" & RecDR.Item("TaskID")
                End If
                If Not IsDBNull(RecDR.Item("Subject")) Then
                    HistoryText += "-" & RecDR.Item("Subject")
                End If
                addNew("Entry") = HistoryText
                'the dates
                HistoryText = "Scheduled Start: "
                If Not IsDBNull(RecDR.Item("StartDate")) Then
                    HistoryText += FormatDateTime(CDate(RecDR.Item("StartDate")), DateFormat.ShortDate)
                End If
                If Not IsDBNull(RecDR.Item("StartTime")) Then
                    HistoryText += " " & RecDR.Item("StartTime")
                End If
                HistoryText += vbCrLf & "Scheduled End: "
                If Not IsDBNull(RecDR.Item("EndDate")) Then
                    HistoryText += FormatDateTime(CDate(RecDR.Item("EndDate")), DateFormat.ShortDate)
                End If
                If Not IsDBNull(RecDR.Item("EndTime")) Then
                    HistoryText += " " & RecDR.Item("EndTime")
                End If
                HistoryText += vbCrLf & "Completion Date: "
                If Not IsDBNull(RecDR.Item("CompletionDate")) Then
                    HistoryText += FormatDateTime(CDate(RecDR.Item("CompletionDate")), DateFormat.ShortDate)
                End If
                HistoryText += vbCrLf
                If Not IsDBNull(RecDR.Item("ActualDownTime")) Then
                    HistoryText += "Recorded Down Time: " & modGeneralFunctions.TimeToString(RecDR.Item("ActualDownTime")) & vbCrLf
                End If
                Dim ActualHours As Double
                ' Uses actual hours only; zero hours leave out the man-hours line.
                ActualHours = GetActualManHours(WorkGuid)
                If ActualHours > 0 Then
                    HistoryText += "Recorded Man-Hours: " & FormatNumber(ActualHours, 2) & vbCrLf
                End If
                If Not IsDBNull(RecDR.Item("MeterValue")) Then
                    HistoryText += "Recorded Meter Value: " & FormatNumber(RecDR.Item("MeterValue"), 2) & vbCrLf
                End If
                ' PartsUsed appends its own heading, one line per part and a total cost line.
                HistoryText += PartsUsed(WorkGuid)
                addNew("Details") = HistoryText
                addNew.EndEdit()
                EquipDataSet.Tables("EquipLog").Rows.Add(addNew)
                Try
                    Dim cb As New SqlCommandBuilder(da)
                    ' The row is Added, so Update runs an INSERT, which the command builder
                    ' generates when the adapter needs it.
                    da.UpdateCommand = cb.GetUpdateCommand
                    da.Update(EquipDataSet, "EquipLog")
                    EquipDataSet.AcceptChanges()
                    SaveToHistory = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save To History", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    SaveToHistory = False
                    Exit Try
                End Try
            Else
                If Not HideFeedback Then
                    MessageBox.Show("There is no asset assigned to this work order. Action Aborted.", "Save History", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If
        RecDR.Close()
    End Function

    ''' <summary>
    ''' Formats the parts block for SaveToHistory: a "PARTS USEAGE:" heading, one line per WOParts
    ''' row with the quantity used and the trimmed description, then a currency total from
    ''' WOPartsCosts when it is above zero. Returns "" when there are no part rows, since the total
    ''' is then 0 as well.
    ''' </summary>
    Private Function PartsUsed(ByVal WorkGuid As Guid) As String
        PartsUsed = ""
        If WorkGuid = Guid.Empty Then Exit Function
        Dim Appender As String = ""
        Dim RecDR As SqlDataReader
        Dim SearchString As String
        Dim PartsCost As Double = 0.0
        SearchString = "SELECT * FROM WOParts " & _
                       "WHERE WorkID = '" & WorkGuid.ToString & "'"
        RecDR = AssetsData.WODataReader(SearchString)
        If RecDR.HasRows Then
            Appender = vbCrLf & "PARTS USEAGE:" & vbCrLf
            While RecDR.Read
                If Not IsDBNull(RecDR.Item("QtyUsed")) Then
                    ' Each line is "Qty Used: ", the formatted quantity, ", " and then the
                    ' description. A row with neither value still adds an empty line.
                    Appender += "Qty Used: " & FormatNumber(RecDR.Item("QtyUsed")) & ", "
                End If
                If Not IsDBNull(RecDR.Item("Description")) Then
                    Appender &= Trim(RecDR.Item("Description"))
                End If
                Appender = Appender & vbCrLf
            End While
        End If
        ' WOPartsCosts runs its own query with actual quantities while this reader is still open.
        PartsCost = WOPartsCosts(WorkGuid)
        If PartsCost > 0.0 Then
            Appender &= vbCrLf & "TOTAL PARTS COSTS: " & FormatCurrency(PartsCost, 2) & vbCrLf
        End If
        PartsUsed = Appender
        RecDR.Close()
    End Function

End Module
