' Stand-in for the maker's sstMainLookups library (clsLookups): pick lists over the database
' (ShowParts, ShowLookup) and a date range dialog (ShowDateRange).
Imports System.Data.SqlClient
Imports System.Windows.Forms

Namespace sstMainLookups

    Public Class clsLookups
        ''' <summary>The chosen row's key (Guid.Empty for a list item).</summary>
        Public Property recUID As Guid
        ''' <summary>The chosen row's name, description or title, or the list item's text.</summary>
        Public Property recName As String = ""
        Public Property DRStart As Date = Today
        Public Property DREnd As Date = Today
        Public Property DRAll As Boolean

        ''' <summary>Picks an Inventory part; recUID is its UniqueID. The flags and filter are not used here.</summary>
        Public Function ShowParts(ConnectString As String, multiSelect As Boolean, showAll As Boolean, filter As String) As DialogResult
            Return Pick(ConnectString, "Parts", "SELECT UniqueID, Description, PartNo FROM Inventory ORDER BY Description", -1)
        End Function

        ''' <summary>
        ''' Picks a row of the table LookupType names (Employees, Vendors, Properties, Equipment,
        ''' Instructions) or, for "List", an item of QuickLists list ListID; a new list item typed
        ''' in is added to QuickLists.
        ''' </summary>
        Public Function ShowLookup(ConnectString As String, LookupType As String, Optional ListID As Int16 = 0) As DialogResult
            Select Case LookupType
                Case "List"
                    Return Pick(ConnectString, LookupType, "SELECT ItemText FROM QuickLists WHERE ListID = @ListID ORDER BY ItemText", ListID)
                Case "Employees"
                    Return Pick(ConnectString, LookupType, "SELECT EmployID, Name FROM Employees ORDER BY Name", -1)
                Case "Vendors"
                    Return Pick(ConnectString, LookupType, "SELECT VendorID, Name FROM Vendors ORDER BY Name", -1)
                Case "Properties"
                    Return Pick(ConnectString, LookupType, "SELECT UniqueID, Description FROM Properties ORDER BY Description", -1)
                Case "Equipment"
                    Return Pick(ConnectString, LookupType, "SELECT EquipID, Description FROM Equipment ORDER BY Description", -1)
                Case "Instructions"
                    Return Pick(ConnectString, LookupType, "SELECT InstructID, Title FROM Instructions ORDER BY Title", -1)
            End Select
            Return DialogResult.Cancel
        End Function

        ''' <summary>
        ''' Modal dialog "frmLookup" (Text "Lookup - " and the type) listing the rows in ListBox
        ''' "lstItems" (name, then " - " and a third column if any); for a list (listID >= 0) the
        ''' TextBox "txtNewItem" takes a new item. OK sets recUID and recName.
        ''' </summary>
        Private Function Pick(connect As String, kind As String, sql As String, listID As Int16) As DialogResult
            Dim ids As New List(Of Object)
            Dim names As New List(Of String)
            Using dlg As New MakerDialog("frmLookup", "Lookup - " & kind), lst As New ListBox With {.Name = "lstItems"},
                    txt As New TextBox With {.Name = "txtNewItem", .Dock = DockStyle.Top}
                Using con As New SqlConnection(connect), cmd As New SqlCommand(sql, con)
                    If listID >= 0 Then cmd.Parameters.AddWithValue("@ListID", listID)
                    con.Open()
                    Using rdr As SqlDataReader = cmd.ExecuteReader()
                        Do While rdr.Read()
                            Dim one As Boolean = rdr.FieldCount = 1
                            ids.Add(If(one, Guid.Empty, rdr(0)))
                            names.Add(If(rdr.IsDBNull(If(one, 0, 1)), "", rdr(If(one, 0, 1)).ToString()))
                            Dim shown As String = names(names.Count - 1)
                            If rdr.FieldCount > 2 AndAlso Not rdr.IsDBNull(2) Then shown &= " - " & rdr(2).ToString()
                            lst.Items.Add(shown)
                        Loop
                    End Using
                End Using
                dlg.AddFill(lst)
                If listID >= 0 Then
                    dlg.Controls.Add(txt)
                    dlg.Controls.Add(New Label With {.Text = "New item:", .Dock = DockStyle.Top})
                End If
                If dlg.ShowDialog() <> DialogResult.OK Then Return DialogResult.Cancel
                If listID >= 0 AndAlso txt.Text.Trim() <> "" Then
                    recUID = Guid.Empty
                    recName = txt.Text.Trim()
                    If Not names.Contains(recName) Then
                        Using con As New SqlConnection(connect),
                                cmd As New SqlCommand("INSERT INTO QuickLists (ListID, ItemText) VALUES (@ListID, @ItemText)", con)
                            cmd.Parameters.AddWithValue("@ListID", listID)
                            cmd.Parameters.AddWithValue("@ItemText", recName)
                            con.Open()
                            cmd.ExecuteNonQuery()
                        End Using
                    End If
                    Return DialogResult.OK
                End If
                If lst.SelectedIndex < 0 Then Return DialogResult.Cancel
                recUID = ids(lst.SelectedIndex)
                recName = names(lst.SelectedIndex)
                Return DialogResult.OK
            End Using
        End Function

        ''' <summary>
        ''' Modal dialog "frmDateRange" (Text "Select Date Range") with DateTimePickers "dtStart"
        ''' and "dtEnd" (preset from startDate and endDate when they are dates) and, when showAll,
        ''' CheckBox "ckAll" ("All Dates"). OK (1) sets DRStart, DREnd and DRAll.
        ''' </summary>
        Public Function ShowDateRange(showAll As Boolean, startDate As String, endDate As String) As DialogResult
            Using dlg As New MakerDialog("frmDateRange", "Select Date Range"), pnl As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown},
                    dtStart As New DateTimePicker With {.Name = "dtStart", .Format = DateTimePickerFormat.Short},
                    dtEnd As New DateTimePicker With {.Name = "dtEnd", .Format = DateTimePickerFormat.Short},
                    ckAll As New CheckBox With {.Name = "ckAll", .Text = "All Dates", .Visible = showAll}
                dtStart.Value = If(IsDate(startDate), CDate(startDate), DRStart)
                dtEnd.Value = If(IsDate(endDate), CDate(endDate), DREnd)
                pnl.Controls.AddRange(New Control() {New Label With {.Text = "Start:"}, dtStart, New Label With {.Text = "End:"}, dtEnd, ckAll})
                dlg.AddFill(pnl)
                dlg.Size = New Drawing.Size(260, 260)
                If dlg.ShowDialog() <> DialogResult.OK Then Return DialogResult.Cancel
                DRStart = dtStart.Value.Date
                DREnd = dtEnd.Value.Date
                DRAll = ckAll.Checked
                Return DialogResult.OK
            End Using
        End Function
    End Class

End Namespace
