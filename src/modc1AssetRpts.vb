' Turns asset, assembly, work-order, inventory, property and vehicle-log records from SQL Server
' into C1Preview print documents and passes them to prVue.ShowDocument for preview or printing. A
' public report routine runs its query through MainDataReader, rptMainDataReader or WODataReader,
' gets a document from rptBasicSettings, then appends RenderArea sections built with
' SectionHeader, InfoRow, rndrInfoRow or RndrCell. Section builders handed a reader expect the
' caller to have called Read and to close it later, while the row builders for tables run one
' lookup per record. GetAssemblyFields fills the shared AssFields array that AssemblyInfo reads,
' so they must be called in that order.
Imports C1.C1Preview
Imports JaltaVan.AssetsData
Imports JaltaVan.modAssets
Imports System.Data.SqlClient
Imports SSTPreview.sstPreview
Imports sstMainLookups.clsLookups
Imports SSTPrintWO.sstPrintWo

Module modc1AssetRpts

    Private UserFields(9) As String
    ''' <summary>
    ''' Eleven captions for the assembly report: index 0 is the group title, and indexes 1 to 10
    ''' label Value1 to Value10. GetAssemblyFields fills it and AssemblyInfo reads it. Because it
    ''' lives at module level, the values stay from one call to the next until they are overwritten.
    ''' </summary>
    Private AssFields(10) As String

    ''' <summary>
    ''' Basic Report settings
    ''' </summary>
    ''' <param name="rptTitle">Report's Title</param>
    ''' <param name="oLandscape">True to orient landscape.  Defauls to portrait style</param>
    ''' <returns>Instance of C1.Preview.C1PrintDocument</returns>
    ''' <remarks></remarks>
    Public Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1.C1Preview.C1PrintDocument
        ' Builds the common page frame: the title right-aligned above a rule in the page header, a
        ' right-aligned "Page n of m" footer below a rule, and the chosen orientation. Callers
        ' then append body content. AssetReport, AssetWOReport, the two bill-of-materials reports,
        ' PrintHistoryLog and TripReport pass True for landscape; the other reports keep portrait.
        Dim c1doc As New C1PrintDocument
        c1doc.Clear()
        '; Object for Header and Footer of Pages
        ' Header
        c1doc.PageLayout.PageHeader = New RenderText(rptTitle)
        c1doc.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
        ' The C1Preview style accepts measurements as unit strings; this half-centimetre gap keeps
        ' body content away from the header rule.
        c1doc.PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
        c1doc.PageLayout.PageHeader.Style.Borders.Bottom = C1.C1Preview.LineDef.Default
        ' Fotter
        c1doc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        c1doc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        c1doc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        c1doc.PageLayout.PageFooter.Style.Borders.Top = C1.C1Preview.LineDef.Default
        ' Settings
        c1doc.PageLayout.PageSettings.Landscape = oLandscape
        Return c1doc
    End Function

    ''' <summary>
    ''' Writes one table cell with its text, font size, weight, horizontal alignment and an optional
    ''' 1pt black border. Alignment and border are chosen by name. A name that is not listed, such
    ''' as the default "None" border, leaves that style as it was. Reaching Cells(cRow, cCol) grows
    ''' the RenderTable to that row and column, which is how the reports here build tables without
    ''' declaring their size.
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer, ByVal cCol As Integer,
                         Optional ByVal cText As String = "", Optional ByVal cSize As Integer = 10, Optional ByVal cBold As Boolean = False,
                         Optional ByVal cAlign As String = "Left", Optional ByVal cBorder As String = "None")
        Dim cCell As C1.C1Preview.TableCell = ctble.Cells(cRow, cCol)
        ' Text that is empty or only whitespace is stored as a single space. VB's Trim also turns
        ' Nothing into an empty string, so a Nothing argument becomes a space too.
        If Trim(cText) <> "" Then
            cCell.Text = cText
        Else
            cCell.Text = " "
        End If
        cCell.Style.FontSize = cSize
        cCell.Style.FontBold = cBold
        Select Case cAlign
            Case "Left"
                cCell.Style.TextAlignHorz = AlignHorzEnum.Left
            Case "Right"
                cCell.Style.TextAlignHorz = AlignHorzEnum.Right
            Case "Center"
                cCell.Style.TextAlignHorz = AlignHorzEnum.Center
            Case "Justify"
                cCell.Style.TextAlignHorz = AlignHorzEnum.Justify
        End Select
        ' "Top", "Bottom", "Left" and "Right" draw one edge each; "All" draws the full box that
        ' the column-heading cells use.
        Select Case cBorder
            Case "Top"
                cCell.Style.Borders.Top = New LineDef("1pt", Color.Black)
            Case "Bottom"
                cCell.Style.Borders.Bottom = New LineDef("1pt", Color.Black)
            Case "All"
                cCell.Style.Borders.All = New LineDef("1pt", Color.Black)
            Case "Left"
                cCell.Style.Borders.Left = New LineDef("1pt", Color.Black)
            Case "Right"
                cCell.Style.Borders.Right = New LineDef("1pt", Color.Black)
        End Select
    End Sub

    ''' <summary>
    ''' Adds a full-width title bar for a section. It is a one-row table whose single cell spans six
    ''' columns and is bold and centred on a lavender background, wrapped in its own RenderArea.
    ''' Because the bar sits in a separate area, the data table that follows is a sibling block and
    ''' not part of the same table.
    ''' </summary>
    Private Sub SectionHeader(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal strHeader As String)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        rtable.Rows.Insert(0, 1)
        ' Marks the table's first row as a header row, so C1Preview repeats it if the table
        ' continues onto another page.
        rtable.RowGroups(0, 1).PageHeader = True
        rtable.Cells(0, 0).SpanCols = 6
        rtable.Cells(0, 0).Text = strHeader
        rtable.Cells(0, 0).Style.FontBold = True
        rtable.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        rtable.Cells(0, 0).Style.BackColor = Color.Lavender
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
    End Sub

    ''' <summary>
    ''' Lays out one label/value line across eleven columns. The label goes in column 0 and spans
    ''' three columns at normal weight. The value goes in column 3, spans eight columns and is bold.
    ''' Both are 12pt. Passing " " as the title with the default value produces the spacer rows that
    ''' open and close each section. Callers number rows from 1 and leave row 0 untouched.
    ''' </summary>
    Private Sub rndrInfoRow(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer,
                        ByVal rTitle As String, Optional ByVal rValue As String = " ")
        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).SpanCols = 3
        ctble.Cells(cRow, 0).Style.FontSize = 12
        ctble.Cells(cRow, 0).Style.FontBold = False
        ctble.Cells(cRow, 3).Text = rValue
        ctble.Cells(cRow, 3).SpanCols = 8
        ctble.Cells(cRow, 3).Style.FontSize = 12
        ctble.Cells(cRow, 3).Style.FontBold = True
    End Sub
    ''' <summary>
    ''' Uses the same layout as rndrInfoRow, but reads the value from column FieldName of the
    ''' reader's current row. A DBNull value prints as a space. If the read fails, for example
    ''' because the column is not in the result set, a message box names the field. The row is still
    ''' written with a blank value, so one bad field does not stop the report.
    ''' </summary>
    Private Sub InfoRow(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer,
                        ByVal rTitle As String, ByVal rdr As SqlClient.SqlDataReader, ByVal FieldName As String)
        Dim rValue As String = " "
        Try
            ' This needs a current row. If the caller has not called Read, Item throws and the
            ' message-box path is taken.
            If Not IsDBNull(rdr.Item(FieldName)) Then
                rValue = rdr.Item(FieldName)
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message & vbCrLf & vbCrLf & FieldName
            MessageBox.Show(msg, "InfoRow Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).SpanCols = 3
        ctble.Cells(cRow, 0).Style.FontSize = 12
        ctble.Cells(cRow, 0).Style.FontBold = False
        ctble.Cells(cRow, 3).Text = rValue
        ctble.Cells(cRow, 3).SpanCols = 8
        ctble.Cells(cRow, 3).Style.FontSize = 12
        ctble.Cells(cRow, 3).Style.FontBold = True
    End Sub

#Region "Asset Record Report"

    ''' <summary>
    ''' Loads the group title and the ten captions for one assembly into AssFields. If the first
    ''' query finds no row, the reader is closed, CreateSettings is called and the same query runs
    ''' once more. If there is still no row, AssFields keeps whatever the previous call stored.
    ''' </summary>
    Private Sub GetAssemblyFields(ByVal AssGuid As Guid)
        Dim rdr As SqlDataReader
        Dim mSQL As String = "SELECT * FROM Assemblies WHERE AssemblyID = '" & AssGuid.ToString & "'"
        rdr = MainDataReader(mSQL)
        If rdr.HasRows = False Then
            rdr.Close()
            CreateSettings()
            rdr = MainDataReader(mSQL)
        End If
        If rdr.HasRows Then
            rdr.Read()
            ' Columns map by position: GroupTitle goes to index 0 and FieldN to index N. This
            ' matches the ValueN columns that AssemblyInfo prints beside them.
            AssFields(0) = rdr.Item("GroupTitle")
            AssFields(1) = rdr.Item("Field1")
            AssFields(2) = rdr.Item("Field2")
            AssFields(3) = rdr.Item("Field3")
            AssFields(4) = rdr.Item("Field4")
            AssFields(5) = rdr.Item("Field5")
            AssFields(6) = rdr.Item("Field6")
            AssFields(7) = rdr.Item("Field7")
            AssFields(8) = rdr.Item("Field8")
            AssFields(9) = rdr.Item("Field9")
            AssFields(10) = rdr.Item("Field10")
        End If
        rdr.Close()
    End Sub

    ' Asset Information
    ' --------------------------------------------
    ' Groups: Specifics
    ' Asset Specifics
    ' Report assumes the existence of an asset id
    '/// <param name="showPreview">Show the document.  Default = true.</param>
    Public Sub PrintAssetRecord(ByVal AssetGuid As Guid, Optional ByVal showPreview As Boolean = True,
                   Optional ByVal qwkPrint As Boolean = False)
        ' Builds the full record of one asset from its Equipment row. If the row is missing or the
        ' query throws, the routine returns without showing anything. All four sections read from
        ' the same current row of rdr. The reader is therefore advanced once and closed only after
        ' the last section has been added.
        Dim mSQL As String = "SELECT * FROM Equipment WHERE EquipID = '" & AssetGuid.ToString & "'"
        Dim rdr As SqlDataReader
        Try
            rdr = rptMainDataReader(mSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ' Get Asset Specifics
        rdr.Read()
        Dim rptTitle As String = rdr.Item("Description")
        ' The asset's description becomes the page-header title.
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, False)
        '     Header
        AssetGeneralInfo(doc, rdr)
        ' Print User Defined Fields
        PrintUserFields(doc, rdr)
        '     Warranty Information
        AssetWarranty(doc, rdr)
        '     Vehicle Information
        AssetVehicleInfo(doc, rdr)
        rdr.Close()
        ' Completed
        Dim rVal As Boolean = False
        Dim prVue As New SSTPreview.sstPreview
        ' Output mode: showPreview takes precedence. qwkPrint counts only when showPreview is
        ' False, and with both False the document goes to paPrint. For example,
        ' PrintAssetRecord(id, False, True) requests paQWIKPrint, while PrintAssetRecord(id, True,
        ' True) still previews.
        If showPreview Then
            rVal = prVue.ShowDocument(doc, pntAction.paPreview, "")
        ElseIf qwkPrint Then
            rVal = prVue.ShowDocument(doc, pntAction.paQWIKPrint, "")
        Else
            rVal = prVue.ShowDocument(doc, pntAction.paPrint, "")
        End If
        prVue = Nothing
    End Sub

    ''' <summary>
    '''     ' Add Asset, table, and meat
    ''' </summary>
    ''' <param name="doc">Print Document.</param>
    ''' <param name="rdr">Data reader of Equipment table.</param>
    ''' <remarks></remarks>
    Private Sub AssetGeneralInfo(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlDataReader)
        ' Adds the "Asset Specifics" section. Rows 2 to 10 copy text columns through InfoRow, row
        ' 11 shows the meter reading and row 12 the in-service flag, with spacer rows at 1 and 13.
        ' The empty paragraph is placed ahead of the table inside the area.
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        '     Add Sub Header
        SectionHeader(doc, "Asset Specifics")
        ' Blank Row
        rndrInfoRow(rtable, 1, " ")
        '     Description
        InfoRow(rtable, 2, "Description:", rdr, "Description")
        '     Reference
        InfoRow(rtable, 3, "Reference:", rdr, "Reference")
        '     Model Number
        InfoRow(rtable, 4, "Model No:", rdr, "ModelNo")
        '     Manufacturer
        InfoRow(rtable, 5, "Manufactuer:", rdr, "Manufacturer")
        '     Serial Number
        InfoRow(rtable, 6, "Serial No:", rdr, "SerialNo")
        '     Asset Number
        InfoRow(rtable, 7, "Asset No:", rdr, "AssetNo")
        '     Classification
        InfoRow(rtable, 8, "Classification:", rdr, "Classification")
        '     Account
        InfoRow(rtable, 9, "Account:", rdr, "Account")
        '     Special Instructions
        InfoRow(rtable, 10, "Special:", rdr, "Special")
        '     Current Meter
        If Not IsDBNull(rdr.Item("MeterValue")) Then
            ' FormatNumber with one decimal rounds and groups digits according to the current
            ' culture, so 12345.67 prints as 12,345.7 under US settings.
            rndrInfoRow(rtable, 11, "Current Meter:", FormatNumber(rdr.Item("MeterValue"), 1))
        Else
            rndrInfoRow(rtable, 11, "Current Meter:", " ")
        End If
        ' In Service
        If rdr.Item("InService") = True Then
            rndrInfoRow(rtable, 12, "In-Service:", "Yes")
        Else
            rndrInfoRow(rtable, 12, "In-Service:", "No")
        End If
        ' Blank Row
        rndrInfoRow(rtable, 13, " ")
        '     Add table to doc
        renArea.Children.Add(rPara)
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
    End Sub

    ''' <summary>
    ''' Code to retrieve and print any user defined fields.
    ''' </summary>
    ''' <param name="doc">Print Document.</param>
    ''' <param name="rdr">Data Reader with Asset field.</param>
    ''' <remarks></remarks>
    Private Sub PrintUserFields(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlDataReader)
        ' Print User Defined Fields
        Dim mSQL As String = "SELECT * FROM Special WHERE ParentUID = '" & rdr.Item("EquipID").ToString & "'"
        ' Finds the Special rows whose ParentUID equals this asset's EquipID and adds one section
        ' per row, in the order the reader returns them. With no rows, nothing is added. The
        ' caller's Equipment reader stays open while this second reader runs.
        Dim rdrSpecial As SqlDataReader = MainDataReader(mSQL)
        If rdrSpecial.HasRows = False Then
            rdrSpecial.Close()
            Exit Sub
        Else
            Do While rdrSpecial.Read
                AssetFieldFields(doc, rdrSpecial)
            Loop
            rdrSpecial.Close()
        End If
    End Sub

    ''' <summary>
    ''' ' Add Asset Fields tables and write data
    ''' </summary>
    ''' <param name="doc">Print Document.</param>
    ''' <param name="rdr">Data reader of Asset Fields table.</param>
    ''' <remarks></remarks>
    Private Sub AssetFieldFields(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlDataReader)
        ' Renders one Special row as its own section. The section title comes from GroupName and
        ' each label from TitleN, so each group carries its own captions. Field1 to Field8 fill
        ' rows 2 to 9, row 10 is not written, and row 11 is the closing spacer.
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        '     Add Sub Header
        SectionHeader(doc, rdr.Item("GroupName"))
        ' Blank Row
        rndrInfoRow(rtable, 1, " ")
        InfoRow(rtable, 2, rdr.Item("Title1"), rdr, "Field1")
        InfoRow(rtable, 3, rdr.Item("Title2"), rdr, "Field2")
        InfoRow(rtable, 4, rdr.Item("Title3"), rdr, "Field3")
        InfoRow(rtable, 5, rdr.Item("Title4"), rdr, "Field4")
        InfoRow(rtable, 6, rdr.Item("Title5"), rdr, "Field5")
        InfoRow(rtable, 7, rdr.Item("Title6"), rdr, "Field6")
        InfoRow(rtable, 8, rdr.Item("Title7"), rdr, "Field7")
        InfoRow(rtable, 9, rdr.Item("Title8"), rdr, "Field8")
        ' Blank Row
        rndrInfoRow(rtable, 11, " ")
        '     Add table to doc
        renArea.Children.Add(rPara)
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
    End Sub

    '     Vehicle Information
    ' Report assumes the existence of an asset id
    ''' <summary>
    ''' Code for handling Vehicle tag fields
    ''' </summary>
    ''' <param name="doc">Print Document.</param>
    ''' <param name="rdr">Asset Data Reader.</param>
    ''' <remarks></remarks>
    Private Sub AssetVehicleInfo(ByVal doc As C1PrintDocument, ByVal rdr As SqlDataReader)
        ' Adds the "Vehicle Information" section from the licence columns of the same Equipment
        ' row. Year, number and state go through InfoRow, the renewal date is formatted
        ' separately, and notes come last. Spacer rows sit at 1 and 7.
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rPara As New C1.C1Preview.RenderParagraph
        Dim rRichT As New C1.C1Preview.RenderRichText
        Dim rtable As New C1.C1Preview.RenderTable
        ' Add Sub Header; Vehicle Information
        SectionHeader(doc, "Vehicle Information")
        ' Blank Row
        rndrInfoRow(rtable, 1, " ")
        '     Year
        InfoRow(rtable, 2, "Year:", rdr, "LicYear")
        '     License Number
        InfoRow(rtable, 3, "License No:", rdr, "LicenseNo")
        '     State Licensed
        InfoRow(rtable, 4, "State Licensed:", rdr, "LicState")
        '     Renewal Date
        If Not IsDBNull(rdr.Item("LicRenewal")) Then
            ' The short-date format follows the current culture. A DBNull date prints as a space
            ' instead.
            rndrInfoRow(rtable, 5, "Renewal Date:", FormatDateTime(rdr.Item("LicRenewal"), DateFormat.ShortDate))
        Else
            rndrInfoRow(rtable, 5, "Renewal Date:", " ")
        End If
        '     Notes
        InfoRow(rtable, 6, "Notes:", rdr, "VehicleNotes")
        ' Blank Row
        rndrInfoRow(rtable, 7, " ")
        '     Add table to doc
        renArea.Children.Add(rPara)
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
    End Sub

    '     Warranty Information
    ' Report assumes the existence of an asset id
    Private Sub AssetWarranty(ByVal doc As C1PrintDocument, ByVal rdr As SqlDataReader)
        ' Adds the "Warranty Information" section. Each of the three values is tested for DBNull
        ' here instead of going through InfoRow, because the two dates are printed as short dates,
        ' which InfoRow does not do. A missing value prints as a space.
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        '     Add Sub Header: Warranty
        SectionHeader(doc, "Warranty Information")
        ' Blank Row
        rndrInfoRow(rtable, 1, " ")
        If Not IsDBNull(rdr.Item("WarrantyStart")) Then
            rndrInfoRow(rtable, 2, "Warranty Start:", FormatDateTime(rdr.Item("WarrantyStart"), DateFormat.ShortDate))
        Else
            rndrInfoRow(rtable, 2, "Warranty Start:", " ")
        End If
        If Not IsDBNull(rdr.Item("WarrantyEnd")) Then
            rndrInfoRow(rtable, 3, "Warranty End:", FormatDateTime(rdr.Item("WarrantyEnd"), DateFormat.ShortDate))
        Else
            rndrInfoRow(rtable, 3, "Warranty End:", " ")
        End If
        If Not IsDBNull(rdr.Item("WarrantyInfo")) Then
            ' WarrantyInfo is passed as the object read from the row and is converted to String
            ' for rndrInfoRow.
            rndrInfoRow(rtable, 4, "Warranty Info:", rdr.Item("WarrantyInfo"))
        Else
            rndrInfoRow(rtable, 4, "Warranty Info:", " ")
        End If
        ' Blank Row
        rndrInfoRow(rtable, 5, " ")
        '     Add table to doc
        renArea.Children.Add(rPara)
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
    End Sub

#End Region

#Region "Work Order Report"

    ''' <summary>
    ''' Takes a reader positioned on an Assemblies row and opens a second reader for the Equipment
    ''' row named by its AssetID. When that asset exists, an "Asset Information" section with six
    ''' identification rows is added. When it does not, nothing is added, not even the title bar.
    ''' rdrAsset is closed in both cases, and the caller's reader is left open.
    ''' </summary>
    Private Sub AssetHeader(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlDataReader)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rdrAsset As SqlDataReader
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        Dim lSQL As String = "SELECT * FROM Equipment WHERE EquipID = '" & rdr.Item("AssetID").ToString & "'"
        rdrAsset = MainDataReader(lSQL)
        If rdrAsset.HasRows Then
            rdrAsset.Read()
            '     Add Sub Header: Asset Information
            SectionHeader(doc, "Asset Information")
            ' Blank Row
            rndrInfoRow(rtable, 1, " ")
            '     Description
            InfoRow(rtable, 2, "Description:", rdrAsset, "Description")
            '     Reference
            InfoRow(rtable, 3, "Reference:", rdrAsset, "Reference")
            '     Model Number
            InfoRow(rtable, 4, "Model No:", rdrAsset, "ModelNo")
            '     Manufacturer
            InfoRow(rtable, 5, "Manufactuer:", rdrAsset, "Manufacturer")
            '     Serial Number
            InfoRow(rtable, 6, "Serial No:", rdrAsset, "SerialNo")
            '     Asset Number
            InfoRow(rtable, 7, "Asset No:", rdrAsset, "AssetNo")
            ' Blank Row
            rndrInfoRow(rtable, 8, " ")
            '     Add table to doc
            renArea.Children.Add(rPara)
            renArea.Children.Add(rtable)
            doc.Body.Children.Add(renArea)
        End If
        rdrAsset.Close()
    End Sub

    ''' <summary>
    ''' Prints the assembly's Value1 to Value10 columns under captions from AssFields, with
    ''' AssFields(0) as the section title. It has no lookup of its own. AssemblyHeader, which calls
    ''' GetAssemblyFields, must therefore run first for the same assembly, or the captions will
    ''' belong to an earlier one.
    ''' </summary>
    Private Sub AssemblyInfo(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlDataReader)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        '     Add Sub Header: Assembly Fields
        SectionHeader(doc, AssFields(0))
        ' Blank Row
        rndrInfoRow(rtable, 1, " ")
        InfoRow(rtable, 2, AssFields(1), rdr, "Value1")
        InfoRow(rtable, 3, AssFields(2), rdr, "Value2")
        InfoRow(rtable, 4, AssFields(3), rdr, "Value3")
        InfoRow(rtable, 5, AssFields(4), rdr, "Value4")
        InfoRow(rtable, 6, AssFields(5), rdr, "Value5")
        InfoRow(rtable, 7, AssFields(6), rdr, "Value6")
        InfoRow(rtable, 8, AssFields(7), rdr, "Value7")
        InfoRow(rtable, 9, AssFields(8), rdr, "Value8")
        InfoRow(rtable, 10, AssFields(9), rdr, "Value9")
        InfoRow(rtable, 11, AssFields(10), rdr, "Value10")
        ' Blank Row
        rndrInfoRow(rtable, 12, " ")
        '     Add table to doc
        renArea.Children.Add(rPara)
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
    End Sub

    Private Sub AssemblyHeader(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlDataReader)
        ' Loading the captions here, before AssemblyInfo is called, keeps AssFields in step with
        ' this assembly. The reader's AssemblyID value is converted to the Guid parameter.
        GetAssemblyFields(rdr.Item("AssemblyID"))
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        ' Add Sub Header; Sub-Assembly Information
        SectionHeader(doc, "Sub-Assembly Information")
        ' Blank Row
        rndrInfoRow(rtable, 1, " ")
        '     Description
        InfoRow(rtable, 2, "Description:", rdr, "Description")
        '     Reference
        InfoRow(rtable, 3, "Reference:", rdr, "Reference")
        '     Model Number
        InfoRow(rtable, 4, "Model No:", rdr, "ModelNo")
        '     Manufacturer
        InfoRow(rtable, 5, "Manufactuer:", rdr, "Manufacturer")
        '     Serial Number
        InfoRow(rtable, 6, "Serial No:", rdr, "SerialNo")
        ' Blank Row
        rndrInfoRow(rtable, 7, " ")
        '     Add table to doc
        renArea.Children.Add(rPara)
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
    End Sub

    ' Sub Assembly Information
    ' --------------------------------------------
    ' Groups: Fields
    '         Information
    '         Fields
    Public Sub PrintAssemblyRecord(ByVal AssGuid As Guid, Optional ByVal showPreview As Boolean = True,
                   Optional ByVal qwkPrint As Boolean = False)
        ' Builds the record of one sub-assembly from its Assemblies row. The three sections run in
        ' a fixed order: the parent asset first, then the assembly's own identification (which
        ' loads AssFields), then the assembly fields that read AssFields. A missing row or a
        ' failing query ends the routine with nothing shown.
        Dim mSQL As String = "SELECT * FROM Assemblies WHERE AssemblyID = '" & AssGuid.ToString & "'"
        Dim rdr As SqlDataReader
        Try
            rdr = rptMainDataReader(mSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        rdr.Read()
        Dim rptTitle As String = rdr.Item("Description")
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, False)
        AssetHeader(doc, rdr)
        '     Add Sub Header: Assembly Information
        AssemblyHeader(doc, rdr)
        '     Assembly Fields
        AssemblyInfo(doc, rdr)
        rdr.Close()
        ' Completed
        Dim rVal As Boolean = False
        Dim prVue As New SSTPreview.sstPreview
        ' Uses the same output choice as PrintAssetRecord: preview wins, quick print applies only
        ' without preview, and otherwise the document is printed normally.
        If showPreview Then
            rVal = prVue.ShowDocument(doc, pntAction.paPreview, "")
        ElseIf qwkPrint Then
            rVal = prVue.ShowDocument(doc, pntAction.paQWIKPrint, "")
        Else
            rVal = prVue.ShowDocument(doc, pntAction.paPrint, "")
        End If
        prVue = Nothing
    End Sub

#End Region

#Region "Assets Report"

    ''' <summary>
    ''' Writes either the column headings or one asset line into a shared table laid out on 18 grid
    ''' columns: Reference/Location 0-2, Description/Manufacturer 3-6, Asset No 7-8, Model No 9-10,
    ''' Serial No 11-12, Acquired 13-14, Appraised 15-16, In Service 17. The caller colours the
    ''' heading row afterwards.
    ''' </summary>
    Private Function ShowAssetRow(ByVal RecGuid As Guid, ByVal Doc As C1.C1Preview.C1PrintDocument, ByVal tbl As C1.C1Preview.RenderTable,
                    ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False) As Double
        Dim lCtr As Integer = 0
        Dim AmtCost As Double = 0.0
        Dim AmtApp As Double = 0.0
        Dim AmtAll As Double = 0.0
        Dim cSQL As String
        Dim rdr As SqlClient.SqlDataReader
        Dim cellVal As String
        ' Heading mode writes row 0 and ignores RecGuid and tRow. The row is marked to repeat on
        ' each page the table spans.
        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Reference" & vbCrLf & "Location", 8, True, "Center", "All")
            tbl.Cells(0, 0).SpanCols = 3
            RndrCell(tbl, 0, 3, "Description" & vbCrLf & "Manufacturer", 8, True, "Center", "All")
            tbl.Cells(0, 3).SpanCols = 4
            RndrCell(tbl, 0, 7, "Asset No", 8, True, "Center", "All")
            tbl.Cells(0, 7).SpanCols = 2
            RndrCell(tbl, 0, 9, "Model No", 8, True, "Center", "All")
            tbl.Cells(0, 9).SpanCols = 2
            RndrCell(tbl, 0, 11, "Serial No", 8, True, "Center", "All")
            tbl.Cells(0, 11).SpanCols = 2
            RndrCell(tbl, 0, 13, "Acquired Amount", 8, True, "Center", "All")
            tbl.Cells(0, 13).SpanCols = 2
            RndrCell(tbl, 0, 15, "Appraised Amount", 8, True, "Center", "All")
            tbl.Cells(0, 15).SpanCols = 2
            RndrCell(tbl, 0, 17, "In Service", 8, True, "Center", "All")
        Else
            lCtr = 0
            AmtCost = 0.0
            AmtApp = 0.0
            AmtAll = 0.0
            ' An empty Guid writes nothing, so row tRow stays blank in the table.
            If RecGuid = Guid.Empty Then
                Exit Function
            End If
            ' Each line costs one Equipment query. An id with no matching row also leaves the line
            ' blank.
            cSQL = "SELECT * FROM Equipment WHERE EquipID = '" & RecGuid.ToString & "'"
            rdr = MainDataReader(cSQL)
            If rdr.HasRows Then
                rdr.Read()
                cellVal = ""
                ' Two values share one cell, separated by a line break. When the first is DBNull
                ' and the second is present, the cell starts with the break, so the second value
                ' sits on the lower line.
                If Not IsDBNull(rdr.Item("Reference")) Then
                    cellVal = rdr.Item("Reference")
                End If
                If Not IsDBNull(rdr.Item("Location")) Then
                    cellVal += vbCrLf + rdr.Item("Location")
                End If
                RndrCell(tbl, tRow, 0, cellVal, 7, False, "Center")
                tbl.Cells(tRow, 0).SpanCols = 3
                cellVal = ""
                If Not IsDBNull(rdr.Item("Description")) Then
                    cellVal = rdr.Item("Description")
                End If
                If Not IsDBNull(rdr.Item("Manufacturer")) Then
                    cellVal += vbCrLf + rdr.Item("Manufacturer")
                End If
                RndrCell(tbl, tRow, 3, cellVal, 7, , "Left")
                tbl.Cells(tRow, 3).SpanCols = 4
                cellVal = ""
                If Not IsDBNull(rdr.Item("AssetNo")) Then
                    cellVal = rdr.Item("AssetNo")
                End If
                RndrCell(tbl, tRow, 7, cellVal, 7, , "Left")
                tbl.Cells(tRow, 7).SpanCols = 2
                cellVal = ""
                If Not IsDBNull(rdr.Item("ModelNo")) Then
                    cellVal = rdr.Item("ModelNo")
                End If
                RndrCell(tbl, tRow, 9, cellVal, 7, , "Left")
                tbl.Cells(tRow, 9).SpanCols = 2
                cellVal = ""
                If Not IsDBNull(rdr.Item("SerialNo")) Then
                    cellVal = rdr.Item("SerialNo")
                End If
                RndrCell(tbl, tRow, 11, cellVal, 7, , "Left")
                tbl.Cells(tRow, 11).SpanCols = 2
                cellVal = ""
                If Not IsDBNull(rdr.Item("Cost")) Then
                    ' Amounts use two decimals with digit grouping, so 1500 prints as 1,500.00
                    ' under US settings. DBNull leaves the cell as a space.
                    cellVal = FormatNumber(rdr.Item("Cost"), 2)
                End If
                RndrCell(tbl, tRow, 13, cellVal, 7, , "Right")
                tbl.Cells(tRow, 13).SpanCols = 2
                cellVal = ""
                If Not IsDBNull(rdr.Item("AppraisedValue")) Then
                    cellVal = FormatNumber(rdr.Item("AppraisedValue"), 2)
                End If
                RndrCell(tbl, tRow, 15, cellVal, 7, , "Right")
                tbl.Cells(tRow, 15).SpanCols = 2
                cellVal = ""
                ' A DBNull flag leaves the cell blank instead of printing No.
                If Not IsDBNull(rdr.Item("InService")) Then
                    If rdr.Item("InService") = True Then
                        cellVal = "Yes"
                    Else
                        cellVal = "No"
                    End If
                End If
                RndrCell(tbl, tRow, 17, cellVal, 7, , "Center")
            End If
            rdr.Close()
        End If
    End Function

    ''' <summary>
    ''' Lists assets from a caller-supplied query whose rows must include EquipID; the query's order
    ''' becomes the row order. The first record also triggers heading row 0, and records then fill
    ''' rows 1, 2, 3 and so on, so three records give a four-row table. ShowAssetRow looks each
    ''' record up again. If there are no rows or the query fails, the routine returns without a
    ''' preview; otherwise the report is previewed.
    ''' </summary>
    Public Sub AssetReport(ByVal rptSQL As String, Optional ByVal rptTitle As String = "Asset Report")
        Dim rdr As SqlDataReader
        Try
            rdr = rptMainDataReader(rptSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim renArea As New C1.C1Preview.RenderArea
        Dim cRow As Integer = 0
        Dim rtable As New C1.C1Preview.RenderTable
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
        If rdr.HasRows Then
            Do While rdr.Read
                If cRow = 0 Then
                    ShowAssetRow(rdr.Item("EquipID"), doc, rtable, 0, True)
                End If
                cRow += 1
                ShowAssetRow(rdr.Item("EquipID"), doc, rtable, cRow)
            Loop
            ' Grid lines are applied to the whole table once all rows exist. The heading row gets
            ' the Bisque background across columns 0 to 17, the same width ShowAssetRow uses.
            rtable.Style.GridLines.All = C1.C1Preview.LineDef.Default
            For c As Int16 = 0 To 17
                rtable.Cells(0, c).Style.BackColor = Color.Bisque
            Next
            renArea.Children.Add(rtable)
            doc.Body.Children.Add(renArea)
        End If
        rdr.Close()
        '' Add this last because it wraps things up nicely all around 
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(doc, pntAction.paPreview, "")
        prVue = Nothing
    End Sub

#End Region

#Region "Scheduling"

    ''' <summary>
    ''' Draws a compact identification block in 8-point cells. Labels sit in columns 0 and 4, and
    ''' values span columns 1-3 and 5-7 over three rows, followed by an empty bold line for spacing.
    ''' The reader must already be on a row: HasRows is checked here, but Read is not called. A
    ''' DBNull value leaves its cell unwritten, while its span is still set.
    ''' </summary>
    Private Sub EquipIDHeader(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlDataReader)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        ' PrintHeader
        If rdr.HasRows Then
            RndrCell(rtable, 0, 0, "Description:", 8)
            If Not IsDBNull(rdr.Item("Description")) Then
                RndrCell(rtable, 0, 1, rdr.Item("Description"), 8)
            End If
            rtable.Cells(0, 1).SpanCols = 3
            RndrCell(rtable, 0, 4, "Reference:", 8)
            If Not IsDBNull(rdr.Item("Reference")) Then
                RndrCell(rtable, 0, 5, rdr.Item("Reference"), 8)
            End If
            rtable.Cells(0, 5).SpanCols = 3
            RndrCell(rtable, 1, 0, "Manufacturer:", 8)
            If Not IsDBNull(rdr.Item("Manufacturer")) Then
                RndrCell(rtable, 1, 1, rdr.Item("Manufacturer"), 8)
            End If
            rtable.Cells(1, 1).SpanCols = 3
            RndrCell(rtable, 1, 4, "Serial No:", 8)
            If Not IsDBNull(rdr.Item("SerialNo")) Then
                RndrCell(rtable, 1, 5, rdr.Item("SerialNo"), 8)
            End If
            rtable.Cells(1, 5).SpanCols = 3
            RndrCell(rtable, 2, 0, "Model No:", 8)
            If Not IsDBNull(rdr.Item("ModelNo")) Then
                RndrCell(rtable, 2, 1, rdr.Item("ModelNo"), 8)
            End If
            rtable.Cells(2, 1).SpanCols = 3
            RndrCell(rtable, 2, 4, "Asset No:", 8)
            If Not IsDBNull(rdr.Item("AssetNo")) Then
                RndrCell(rtable, 2, 5, rdr.Item("AssetNo"), 8)
            End If
            rtable.Cells(2, 5).SpanCols = 3
            rtable.Cells(3, 0).SpanCols = 7
            ' The bold font is derived from the paragraph's own style font, keeping its family and
            ' size.
            Dim fBold As New Font(rPara.Style.Font, FontStyle.Bold)
            rPara.Content.AddText(" " & vbCrLf,
                                    fBold, Color.Black)
            renArea.Children.Add(rtable)
            renArea.Children.Add(rPara)
            doc.Body.Children.Add(renArea)
        End If
    End Sub

    ''' <summary>
    ''' Looks up one Equipment row by id and renders it with EquipIDHeader. The "Parent Asset
    ''' Information" bar comes first only when PrintHeader is True. A missing row or a failing query
    ''' adds nothing. The reader is opened, read and closed here, so callers need no reader of their
    ''' own.
    ''' </summary>
    Private Sub ParentIDHeader(ByVal doc As C1PrintDocument, ByVal AssetID As Guid, Optional ByVal PrintHeader As Boolean = True)
        Dim rdr As SqlDataReader
        Dim cSQL As String = "SELECT * FROM Equipment WHERE EquipID = '" & AssetID.ToString & "'"
        Try
            rdr = rptMainDataReader(cSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        If rdr.HasRows Then
            rdr.Read()
            If PrintHeader Then
                SectionHeader(doc, "Parent Asset Information")
            End If
            EquipIDHeader(doc, rdr)
        End If
        rdr.Close()
    End Sub

    ''' <summary>
    ''' Works like EquipIDHeader, but for an Assemblies row. The "Assembly Information" bar is added
    ''' before HasRows is checked. Description, reference, manufacturer, serial and model pairs then
    ''' follow in the same column layout. The caller must already have called Read.
    ''' </summary>
    Private Sub AssemblyIDHeader(ByVal doc As C1PrintDocument, ByVal rdr As SqlDataReader)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        '     Add Sub Header: Assembly
        SectionHeader(doc, "Assembly Information")
        If rdr.HasRows Then
            RndrCell(rtable, 0, 0, "Description:", 8)
            If Not IsDBNull(rdr.Item("Description")) Then
                RndrCell(rtable, 0, 1, rdr.Item("Description"), 8)
            End If
            rtable.Cells(0, 1).SpanCols = 3
            RndrCell(rtable, 0, 4, "Reference:", 8)
            If Not IsDBNull(rdr.Item("Reference")) Then
                RndrCell(rtable, 0, 5, rdr.Item("Reference"), 8)
            End If
            rtable.Cells(0, 5).SpanCols = 3
            RndrCell(rtable, 1, 0, "Manufacturer:", 8)
            If Not IsDBNull(rdr.Item("Manufacturer")) Then
                RndrCell(rtable, 1, 1, rdr.Item("Manufacturer"), 8)
            End If
            rtable.Cells(1, 1).SpanCols = 3
            RndrCell(rtable, 1, 4, "Serial No:", 8)
            If Not IsDBNull(rdr.Item("SerialNo")) Then
                RndrCell(rtable, 1, 5, rdr.Item("SerialNo"), 8)
            End If
            rtable.Cells(1, 5).SpanCols = 3
            RndrCell(rtable, 2, 0, "Model No:", 8)
            If Not IsDBNull(rdr.Item("ModelNo")) Then
                RndrCell(rtable, 2, 1, rdr.Item("ModelNo"), 8)
            End If
            rtable.Cells(2, 1).SpanCols = 3
            rtable.Cells(2, 5).SpanCols = 3
            rtable.Cells(3, 0).SpanCols = 7
            renArea.Children.Add(rPara)
            renArea.Children.Add(rtable)
            doc.Body.Children.Add(renArea)
        End If
    End Sub

    ''' <summary>
    ''' Prints an asset's identification block followed by one table line per work order returned by
    ''' rptSQL, which must expose UniqueID. The asset is checked first; without it, nothing is
    ''' shown. The work-order table is added to EqRec, the area already placed in the body after the
    ''' header, so it appears directly under the asset block. A failure opening the work-order query
    ''' returns without a preview.
    ''' </summary>
    Public Sub AssetWOReport(ByVal rptSQL As String, ByVal AssetID As Guid, Optional ByVal rptTitle As String = "Asset Report")
        Dim rdr As SqlDataReader
        Dim cSQL As String = "SELECT * FROM Equipment WHERE EquipID = '" & AssetID.ToString & "'"
        Try
            rdr = rptMainDataReader(cSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim EqRec As New C1.C1Preview.RenderArea
        Dim cRow As Integer = 0
        Dim itable As New C1.C1Preview.RenderTable
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
        If rdr.HasRows Then
            rdr.Read()
            EquipIDHeader(doc, rdr)
            EqRec.Children.Add(itable)
            doc.Body.Children.Add(EqRec)
        End If
        '    Create Header For every Work Order
        Dim rdrWO As SqlDataReader
        Try
            rdrWO = WODataReader(rptSQL)
        Catch ex As Exception
            Exit Sub
        End Try
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        If rdrWO.HasRows Then
            Do While rdrWO.Read
                '      Add table column heading
                If cRow = 0 Then
                    ' The first work order also writes heading row 0, and data lines then start at
                    ' row 1.
                    AssetWORow(rdrWO.Item("UniqueID"), doc, rtable, 0, True)
                End If
                cRow += 1
                '      Add table  and meat
                AssetWORow(rdrWO.Item("UniqueID"), doc, rtable, cRow)
            Loop
            rtable.Style.GridLines.All = C1.C1Preview.LineDef.Default
            EqRec.Children.Add(rtable)
            doc.Body.Children.Add(renArea)
        End If
        rdrWO.Close()
        rdr.Close()
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(doc, pntAction.paPreview, "")
        prVue = Nothing
    End Sub

    ''' <summary>
    ''' Writes the heading or one work-order line in a 12-column table: Task ID/Meter 0, Dates 1-2,
    ''' Subject 3-5, Parts Usage 6-8, Mechanics 9-11. Unlike ShowAssetRow, it colours its own
    ''' heading row. A data line reads the WorkOrders row by UniqueID and runs two more queries
    ''' through WOPartsUsed and WOMechanics, so each work order costs three queries.
    ''' </summary>
    Private Sub AssetWORow(ByVal RecGuid As Guid, ByVal Doc As C1.C1Preview.C1PrintDocument, ByVal tbl As C1.C1Preview.RenderTable,
                    ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False)
        Dim rdr As SqlDataReader
        Dim cSQL As String
        Dim c As Int16
        Dim cDesc As String
        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Task ID" & vbCrLf & "Meter", 8, True, "Center", "All")
            RndrCell(tbl, 0, 1, "Dates", 8, True, "Center", "All")
            tbl.Cells(0, 1).SpanCols = 2
            RndrCell(tbl, 0, 3, "Subject", 8, True, "Center", "All")
            tbl.Cells(0, 3).SpanCols = 3
            RndrCell(tbl, 0, 6, "Parts Usage", 8, True, "Center", "All")
            tbl.Cells(0, 6).SpanCols = 3
            RndrCell(tbl, 0, 9, "Mechanics", 8, True, "Center", "All")
            tbl.Cells(0, 9).SpanCols = 3
            For c = 0 To 11
                tbl.Cells(0, c).Style.BackColor = Color.Bisque
            Next
        Else
            If RecGuid = Guid.Empty Then
                Exit Sub
            End If
            cSQL = "SELECT * FROM WorkOrders WHERE UniqueID = '" & RecGuid.ToString & "'"
            rdr = WODataReader(cSQL)
            If rdr.HasRows Then
                rdr.Read()
                cDesc = ""
                If Not IsDBNull(rdr.Item("TaskID")) Then
                    cDesc = rdr.Item("TaskID")
                End If
                If Not IsDBNull(rdr.Item("MeterValue")) Then
                    cDesc += vbCrLf & FormatNumber(rdr.Item("MeterValue"), 1)
                End If
                RndrCell(tbl, tRow, 0, cDesc, 7, , "Left")
                ' The dates cell always holds three labelled lines: Start, End and Done. A DBNull
                ' date leaves its label with nothing after it.
                cDesc = "Start: "
                If Not IsDBNull(rdr.Item("StartDate")) Then
                    cDesc += FormatDateTime(rdr.Item("StartDate"), DateFormat.ShortDate)
                End If
                cDesc += vbCrLf & "End: "
                If Not IsDBNull(rdr.Item("EndDate")) Then
                    cDesc += FormatDateTime(rdr.Item("EndDate"), DateFormat.ShortDate)
                End If
                cDesc += vbCrLf & "Done: "
                If Not IsDBNull(rdr.Item("CompletionDate")) Then
                    cDesc += FormatDateTime(rdr.Item("CompletionDate"), DateFormat.ShortDate)
                End If
                RndrCell(tbl, tRow, 1, cDesc, 7, , "Left")
                tbl.Cells(tRow, 1).SpanCols = 2
                cDesc = ""
                If Not IsDBNull(rdr.Item("Subject")) Then
                    cDesc = rdr.Item("Subject")
                End If
                If Not IsDBNull(rdr.Item("WOType")) Then
                    ' The WOType code appears in parentheses on a second line, as the text
                    ' returned by TaskType.
                    cDesc += vbCrLf & "(" & TaskType(rdr.Item("WOType")) & ")"
                End If
                RndrCell(tbl, tRow, 3, cDesc, 7, , "Left")
                tbl.Cells(tRow, 3).SpanCols = 3
                cDesc = WOPartsUsed(RecGuid)
                RndrCell(tbl, tRow, 6, cDesc, 7, , "Left")
                tbl.Cells(tRow, 6).SpanCols = 3
                cDesc = WOMechanics(RecGuid)
                RndrCell(tbl, tRow, 9, cDesc, 7, , "Left")
                tbl.Cells(tRow, 9).SpanCols = 3
            End If
            rdr.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds the parts text for one work order, one line per WOParts row in the form "Description,
    ''' Qty Used: n" followed by a line break, so the result also ends with a break. A DBNull
    ''' description drops the "Description, " prefix. A quantity that IsNumeric rejects, including
    ''' DBNull, leaves the label without a number. A throwing or empty query gives an empty string.
    ''' For example, rows ("Filter", 2) and (null, 3) give "Filter, Qty Used: 2.00" and "Qty Used:
    ''' 3.00" under default settings.
    ''' </summary>
    Private Function WOPartsUsed(ByVal RecGuid As Guid) As String
        Dim rVal As String = ""
        Dim cSQL As String = "SELECT * FROM WOParts WHERE WorkID = '" & RecGuid.ToString & "'"
        Dim rdr As SqlDataReader
        Try
            rdr = WODataReader(cSQL)
        Catch ex As Exception
            Return rVal
        End Try
        Dim cDesc As String = ""
        If rdr.HasRows Then
            Do While rdr.Read
                If Not IsDBNull(rdr.Item("Description")) Then
                    cDesc += rdr.Item("Description") + ", "
                End If
                cDesc += "Qty Used: "
                If IsNumeric(rdr.Item("QtyUsed")) Then
                    ' A digit count of -1 takes the number of decimals from the regional settings
                    ' instead of fixing it.
                    cDesc += FormatNumber(rdr.Item("QtyUsed"), -1)
                End If
                cDesc += vbCrLf
            Loop
        End If
        rdr.Close()
        WOPartsUsed = cDesc
    End Function

    ''' <summary>
    ''' Builds the labour text the same way from WOLabor, one "Mechanic, Hours Used: h" line per row
    ''' with hours at one decimal, so 3 hours prints as 3.0. A DBNull name drops the prefix,
    ''' non-numeric hours leave the label bare, and an error or an empty result gives an empty
    ''' string.
    ''' </summary>
    Private Function WOMechanics(ByVal RecGuid As Guid) As String
        Dim rVal As String = ""
        Dim cSQL As String = "SELECT * FROM WOLabor WHERE WorkID = '" & RecGuid.ToString & "'"
        Dim rdr As SqlDataReader
        Try
            rdr = WODataReader(cSQL)
        Catch ex As Exception
            Return rVal
        End Try
        Dim cDesc As String = ""
        If rdr.HasRows Then
            Do While rdr.Read
                If Not IsDBNull(rdr.Item("Mechanic")) Then
                    cDesc += rdr.Item("Mechanic") + ", "
                End If
                cDesc += "Hours Used: "
                If IsNumeric(rdr.Item("HoursWorked")) Then
                    cDesc += FormatNumber(rdr.Item("HoursWorked"), 1)
                End If
                cDesc += vbCrLf
            Loop
        End If
        rdr.Close()
        WOMechanics = cDesc
    End Function


#End Region

#Region "Parts Usage"

    ''' <summary>
    ''' Writes the heading or one inventory line in a 15-column table: Reference 0-1,
    ''' Description/Manufacturer 2-5, Part No 6-7, then On Hand, Max Level, Min Level, Order Qty and
    ''' Unit Cost in columns 8 to 12, and Storage 13-14. A data line looks the part up in Inventory
    ''' by UniqueID. An empty Guid or a missing row leaves the line blank.
    ''' </summary>
    Private Function ShowPartRow(ByVal PartGuid As Guid, ByVal Doc As C1.C1Preview.C1PrintDocument, ByVal tbl As C1.C1Preview.RenderTable,
                    ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False) As Double
        Dim ItemQty As Integer = 0
        Dim AmtCost As Double = 0.0
        Dim AmtApp As Double = 0.0
        Dim AmtAll As Double = 0.0
        Dim cSQL As String
        Dim rdr As SqlClient.SqlDataReader
        Dim cellVal As String
        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Reference", 8, True, "Center", "All")
            tbl.Cells(0, 0).SpanCols = 2
            RndrCell(tbl, 0, 2, "Description", 8, True, "Center", "All")
            tbl.Cells(0, 2).SpanCols = 4
            RndrCell(tbl, 0, 6, "Part No", 8, True, "Center", "All")
            tbl.Cells(0, 6).SpanCols = 2
            RndrCell(tbl, 0, 8, "On Hand", 8, True, "Center", "All")
            RndrCell(tbl, 0, 9, "Max Level", 8, True, "Center", "All")
            RndrCell(tbl, 0, 10, "Min Level", 8, True, "Center", "All")
            RndrCell(tbl, 0, 11, "Order Qty", 8, True, "Center", "All")
            RndrCell(tbl, 0, 12, "Unit Cost", 8, True, "Center", "All")
            RndrCell(tbl, 0, 13, "Storage", 8, True, "Center", "All")
            tbl.Cells(0, 13).SpanCols = 2
        Else
            ItemQty = 0
            AmtCost = 0.0
            AmtApp = 0.0
            AmtAll = 0.0
            If PartGuid = Guid.Empty Then
                Exit Function
            End If
            cSQL = "SELECT * FROM Inventory WHERE UniqueID = '" & PartGuid.ToString & "'"
            rdr = MainDataReader(cSQL)
            If rdr.HasRows Then
                rdr.Read()
                If Not IsDBNull(rdr.Item("Reference")) Then
                    RndrCell(tbl, tRow, 0, rdr.Item("Reference"), 8, , "Center")
                Else
                    RndrCell(tbl, tRow, 0, " ", 8, , "Center")
                End If
                tbl.Cells(tRow, 0).SpanCols = 2
                cellVal = ""
                If Not IsDBNull(rdr.Item("Description")) Then
                    cellVal = rdr.Item("Description")
                End If
                If Not IsDBNull(rdr.Item("Manufacturer")) Then
                    cellVal += vbCrLf & rdr.Item("Manufacturer")
                End If
                RndrCell(tbl, tRow, 2, cellVal, 8, , "Left")
                tbl.Cells(tRow, 2).SpanCols = 4
                If Not IsDBNull(rdr.Item("PartNo")) Then
                    RndrCell(tbl, tRow, 6, rdr.Item("PartNo"), 8, , "Left")
                Else
                    RndrCell(tbl, tRow, 6, " ", 8, , "Left")
                End If
                tbl.Cells(tRow, 6).SpanCols = 2
                ' On Hand
                ItemQty = 0
                If Not IsDBNull(rdr.Item("InStockQty")) Then
                    ' The quantity and level columns print DBNull as "0" instead of a blank, and
                    ' otherwise show one decimal, so 12 shows as 12.0.
                    RndrCell(tbl, tRow, 8, FormatNumber(rdr.Item("InStockQty"), 1), 8, , "Right")
                    ItemQty = rdr.Item("InStockQty")
                Else
                    RndrCell(tbl, tRow, 8, "0", 8, , "Right")
                End If
                ' Max Level
                If Not IsDBNull(rdr.Item("MaxLevel")) Then
                    RndrCell(tbl, tRow, 9, FormatNumber(rdr.Item("MaxLevel"), 1), 8, , "Right")
                Else
                    RndrCell(tbl, tRow, 9, "0", 8, , "Right")
                End If
                ' Min Level
                If Not IsDBNull(rdr.Item("MinLevel")) Then
                    RndrCell(tbl, tRow, 10, FormatNumber(rdr.Item("MinLevel"), 1), 8, , "Right")
                Else
                    RndrCell(tbl, tRow, 10, "0", 8, , "Right")
                End If
                ' Order Qty
                If Not IsDBNull(rdr.Item("ReorderQty")) Then
                    RndrCell(tbl, tRow, 11, FormatNumber(rdr.Item("ReorderQty"), 1), 8, , "Right")
                Else
                    RndrCell(tbl, tRow, 11, "0", 8, , "Right")
                End If
                AmtCost = 0.0
                ' Unit Cost
                If Not IsDBNull(rdr.Item("UnitPrice")) Then
                    ' Unit price uses two decimals, so 4.5 prints as 4.50.
                    RndrCell(tbl, tRow, 12, FormatNumber(rdr.Item("UnitPrice"), 2), 8, , "Right")
                    AmtCost = rdr.Item("UnitPrice")
                Else
                    RndrCell(tbl, tRow, 12, "0", 8, , "Right")
                End If
                ' Total Value
                AmtApp = 0.0
                If ItemQty > 0 And AmtCost > 0.0 Then
                    AmtApp = ItemQty * AmtCost
                End If
                AmtAll += AmtApp
                If Not IsDBNull(rdr.Item("StorageLocation")) Then
                    RndrCell(tbl, tRow, 13, rdr.Item("StorageLocation"), 8, , "Left")
                Else
                    RndrCell(tbl, tRow, 13, " ", 8, , "Left")
                End If
                tbl.Cells(tRow, 13).SpanCols = 2
            End If
            rdr.Close()
        End If
    End Function

    ''' <summary>
    ''' Prints an asset's bill of materials. The page title is the asset description with "Asset
    ''' Bill of Materials" on a second line. The asset's identification block follows, then one line
    ''' per Asset_Parts entry joined to Inventory and sorted by Description. ShowPartRow looks each
    ''' line up again using the UniqueID column from the join. If the asset has no parts, the
    ''' routine returns before previewing, so the identification block is never shown.
    ''' </summary>
    Public Sub RptAssetMaterials(ByVal RecID As Guid)
        Dim rdr As SqlDataReader
        Dim cSQL As String = "SELECT * FROM Equipment WHERE EquipID = '" & RecID.ToString & "'"
        Try
            rdr = rptMainDataReader(cSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim EqRec As New C1.C1Preview.RenderArea
        Dim cRow As Integer = 0
        Dim etable As New C1.C1Preview.RenderTable
        rdr.Read()
        ' vbCrLf splits the page-header title into two lines.
        Dim rptTitle As String = rdr.Item("Description") + vbCrLf + "Asset Bill of Materials"
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
        If rdr.HasRows Then
            Call EquipIDHeader(doc:=doc, rdr:=rdr)
            EqRec.Children.Add(etable)
            doc.Body.Children.Add(EqRec)
        End If
        rdr.Close()
        cSQL = "SELECT Inventory.*, Asset_Parts.* "
        cSQL += "FROM Asset_Parts INNER JOIN Inventory ON Asset_Parts.PartID = Inventory.UniqueID "
        cSQL += "WHERE Asset_Parts.AssetID = '" & RecID.ToString & "' ORDER BY Description"
        Dim rdrParts As SqlDataReader
        Try
            rdrParts = rptMainDataReader(cSQL, False)
            If rdrParts.HasRows = False Then
                rdrParts.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim renArea As New C1.C1Preview.RenderArea
        cRow = 0
        Dim rtable As New C1.C1Preview.RenderTable
        If rdrParts.HasRows Then
            Do While rdrParts.Read
                '      Add Record
                If cRow = 0 Then
                    ShowPartRow(rdrParts.Item("UniqueID"), doc, rtable, 0, True)
                End If
                cRow += 1
                ShowPartRow(rdrParts.Item("UniqueID"), doc, rtable, cRow)
            Loop
            rtable.Style.GridLines.All = C1.C1Preview.LineDef.Default
            ' Lavender fills the 15 heading cells, matching ShowPartRow's layout.
            For c As Int16 = 0 To 14
                rtable.Cells(0, c).Style.BackColor = Color.Lavender
            Next
            renArea.Children.Add(rtable)
            doc.Body.Children.Add(renArea)
        End If
        rdrParts.Close()
        ' Completed
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(doc, pntAction.paPreview, "")
        prVue = Nothing
    End Sub

    ''' <summary>
    ''' Prints the same bill of materials for a sub-assembly. After the two-line title come the
    ''' parent asset block, found from the assembly's AssetID and shown with the "Parent Asset
    ''' Information" bar, and then the assembly block. The parts query matches Asset_Parts.AssetID
    ''' against the assembly's own id, so assembly parts are stored under that same column. If there
    ''' are no parts, nothing is previewed.
    ''' </summary>
    Public Sub RptAssemblyMaterials(ByVal RecID As Guid)
        Dim rdr As SqlDataReader
        Dim cSQL As String = "SELECT * FROM Assemblies WHERE AssemblyID = '" & RecID.ToString & "'"
        Try
            rdr = rptMainDataReader(cSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim EqRec As New C1.C1Preview.RenderArea
        Dim cRow As Integer = 0
        Dim etable As New C1.C1Preview.RenderTable
        rdr.Read()
        Dim rptTitle As String = rdr.Item("Description") + vbCrLf + "Sub-Assembly Bill of Materials"
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
        ' ParentIDHeader opens its own Equipment reader while rdr is still open on the Assemblies
        ' row.
        Call ParentIDHeader(doc:=doc, AssetID:=rdr.Item("AssetID"))
        If rdr.HasRows Then
            Call AssemblyIDHeader(doc:=doc, rdr:=rdr)
            EqRec.Children.Add(etable)
            doc.Body.Children.Add(EqRec)
        End If
        rdr.Close()
        cSQL = "SELECT Inventory.*, Asset_Parts.* "
        cSQL += "FROM Asset_Parts INNER JOIN Inventory ON Asset_Parts.PartID = Inventory.UniqueID "
        cSQL += "WHERE Asset_Parts.AssetID = '" & RecID.ToString & "' ORDER BY Description"
        Dim rdrParts As SqlDataReader
        Try
            rdrParts = rptMainDataReader(cSQL, False)
            If rdrParts.HasRows = False Then
                rdrParts.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim renArea As New C1.C1Preview.RenderArea
        cRow = 0
        Dim rtable As New C1.C1Preview.RenderTable
        If rdrParts.HasRows Then
            Do While rdrParts.Read
                '      Add Record
                If cRow = 0 Then
                    ShowPartRow(rdrParts.Item("UniqueID"), doc, rtable, 0, True)
                End If
                cRow += 1
                ShowPartRow(rdrParts.Item("UniqueID"), doc, rtable, cRow)
            Loop
            rtable.Style.GridLines.All = C1.C1Preview.LineDef.Default
            For c As Int16 = 0 To 14
                rtable.Cells(0, c).Style.BackColor = Color.Lavender
            Next
            renArea.Children.Add(rtable)
            doc.Body.Children.Add(renArea)
        End If
        rdrParts.Close()
        ' Completed
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(doc, pntAction.paPreview, "")
        prVue = Nothing
    End Sub

#End Region

#Region "History Log"

    ''' <summary>
    ''' Prints the EquipLog entries of one asset. The lookup dialog supplies a start date, an end
    ''' date and an all-dates choice. Unless all dates is chosen, both bounds are written into the
    ''' query as MM/dd/yyyy text and compared with &gt;= and &lt;=, so both ends are included.
    ''' Entries come back sorted by Date. If there are no entries or the query fails, the routine
    ''' ends without a preview.
    ''' </summary>
    Public Sub PrintHistoryLog(ByVal RecID As Guid)
        Dim pDR As New sstMainLookups.clsLookups
        Dim doc As C1PrintDocument
        Dim rptDate As String
        Dim rptFinish As String
        ' Proceeds only when the date dialog returns OK; any other result leaves without a report.
        If pDR.ShowDateRange(True, "", "") = DialogResult.OK Then
            rptDate = Format(pDR.DRStart, "MM/dd/yyyy")
            rptFinish = Format(pDR.DREnd, "MM/dd/yyyy")
            Dim pSQL As String = "SELECT * FROM EquipLog WHERE EquipID = '" & RecID.ToString & "' "
            If pDR.DRAll = False Then
                pSQL += "AND Date >= '" & rptDate & "' AND Date <= '" & rptFinish & "' "
            End If
            pSQL += "ORDER BY Date"
            Dim rdr As SqlDataReader
            Try
                rdr = AssetsData.rptMainDataReader(pSQL, False)
                If rdr.HasRows = False Then
                    rdr.Close()
                    Exit Sub
                End If
            Catch ex As Exception
                Exit Sub
            End Try
            Dim rptTitle As String = "Maintenance History Log"
            doc = rptBasicSettings(rptTitle, True)
            '' Add the asset's information to the report
            ParentIDHeader(doc, RecID, False)
            ' HistoryTable calls Read itself, so the reader is handed over before any Read and the
            ' output starts at the first entry.
            HistoryTable(doc, rdr)
            rdr.Close()
            Dim prVue As New SSTPreview.sstPreview
            prVue.ShowDocument(doc, pntAction.paPreview, "")
            prVue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Adds one small bordered table per log entry, each in its own area and followed by an empty
    ''' bold line. The table holds Entry Date, Entry Title and Entry Details, with the label in
    ''' column 0 and the value spanning six columns. A DBNull value leaves its cell unwritten. The
    ''' loop reads to the end of the reader, and closing it is left to the caller.
    ''' </summary>
    Private Sub HistoryTable(ByVal doc As C1PrintDocument, ByVal rdr As SqlDataReader)
        Do While rdr.Read
            Dim renArea As New C1.C1Preview.RenderArea
            Dim rtable As New C1.C1Preview.RenderTable
            Dim rPara As New C1.C1Preview.RenderParagraph
            ' Print Table with data
            ' Add table to doc
            ' Entry Date
            RndrCell(rtable, 0, 0, "Entry Date:", 10)
            If Not IsDBNull(rdr.Item("Date")) Then
                RndrCell(rtable, 0, 1, FormatDateTime(rdr.Item("Date"), DateFormat.ShortDate), 10)
            End If
            rtable.Cells(0, 1).SpanCols = 6
            '     Entry Title
            RndrCell(rtable, 1, 0, "Entry Title:", 10)
            If Not IsDBNull(rdr.Item("Entry")) Then
                RndrCell(rtable, 1, 1, rdr.Item("Entry"), 10)
            End If
            rtable.Cells(1, 1).SpanCols = 6
            '     Entry Details
            RndrCell(rtable, 2, 0, "Entry Details:", 10)
            If Not IsDBNull(rdr.Item("Details")) Then
                RndrCell(rtable, 2, 1, rdr.Item("Details"), 10)
            End If
            rtable.Cells(2, 1).SpanCols = 6
            '     Add Table
            rtable.Style.GridLines.All = C1.C1Preview.LineDef.Default
            Dim fBold As New Font(rPara.Style.Font, FontStyle.Bold)
            rPara.Content.AddText(" " & vbCrLf, fBold, Color.Black)
            renArea.Children.Add(rtable)
            renArea.Children.Add(rPara)
            doc.Body.Children.Add(renArea)
        Loop
    End Sub

#End Region

#Region "Predictive Testing"

    ''' <summary>
    ''' Lists the interval between consecutive replacements of the same inventory item. RptSql runs
    ''' through WODataReader and must return PartID, CompletionDate, TaskID and PName. Each record
    ''' is compared only with the one before it, so the intervals are meaningful only when the query
    ''' returns rows grouped by part and sorted by completion date. The parent asset block prints
    ''' without its title bar, and the heading row is written before any data.
    ''' </summary>
    Public Sub ReportPredictive(ByVal RecID As Guid, ByVal RptSql As String)
        Dim rdr As SqlDataReader
        Try
            rdr = WODataReader(RptSql)
        Catch ex As Exception
            Exit Sub
        End Try
        Dim renArea As New C1.C1Preview.RenderArea
        Dim cRow As Integer = 0
        Dim tbl As New C1.C1Preview.RenderTable
        Dim Doc As C1PrintDocument = rptBasicSettings("Predictive Maintenance", False)
        ' Print Parent Asset Information
        ParentIDHeader(Doc, RecID, False)
        ' cPartID and cFirst carry the previous record's part and date. cPartID starts as
        ' Guid.Empty, so the first record produces no line unless its PartID is empty.
        Dim cPartID As Guid = Guid.Empty
        Dim cFirst As Date = CDate("11/9/1959")
        Dim nPartGuid As Guid = Guid.Empty
        Dim nDate As Date = CDate("6/25/1954")
        ' Int16 limits the differences to 32767. A span of more days than that makes the
        ' assignment overflow and throw.
        Dim ndiff As Int16 = 0
        Dim mdiff As Int16 = 0
        Dim wTitle As String = ""
        Dim lTitle As String = ""
        PredictiveRow(Doc, tbl, 0, "Inventory Item", "Replace Date", "Replace Date", "Days Between", "Months Between")
        If rdr.HasRows Then
            Do While rdr.Read
                ' cRow advances only when a record prints a row, so the table holds no empty rows.
                nPartGuid = rdr.Item("PartID")
                nDate = rdr.Item("CompletionDate")
                ' wTitle is refreshed from PName only when TaskID is not DBNull; otherwise the
                ' previous record's title is kept.
                If Not IsDBNull(rdr.Item("TaskID")) Then
                    wTitle = rdr.Item("PName")
                End If
                '      Add desired info
                If nPartGuid = cPartID Then
                    cRow += 1
                    ndiff = DateDiff(DateInterval.Day, cFirst, nDate)
                    ' DateDiff by month counts the month boundaries crossed, so two dates one day
                    ' apart in different months give 1 month and 1 day. Both numbers print with
                    ' one decimal, so 90 prints as 90.0.
                    mdiff = DateDiff(DateInterval.Month, cFirst, nDate)
                    PredictiveRow(Doc, tbl, cRow, wTitle, FormatDateTime(cFirst, DateFormat.ShortDate), FormatDateTime(nDate, DateFormat.ShortDate),
                                  FormatNumber(ndiff, 1), FormatNumber(mdiff, 1))
                End If
                ' The current record becomes the previous one whether or not a line was printed.
                cPartID = nPartGuid
                cFirst = nDate
                lTitle = wTitle
            Loop
        End If
        renArea.Children.Add(tbl)
        Doc.Body.Children.Add(renArea)
        ' Completed
        rdr.Close()
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(Doc, pntAction.paPreview, "")
        prVue = Nothing
    End Sub

    ''' <summary>
    ''' Writes one line of the predictive table: the item name spanning columns 0-4, then the two
    ''' dates, the days and the months in columns 5 to 8, each at 10pt, centred and fully bordered.
    ''' </summary>
    Private Sub PredictiveRow(ByVal Doc As C1.C1Preview.C1PrintDocument, ByVal tbl As C1.C1Preview.RenderTable,
                    ByVal tRow As Integer, ByVal WOName As String, ByVal Date1 As String, ByVal Date2 As String, ByVal Days As String, ByVal Mons As String)
        RndrCell(tbl, tRow, 0, WOName, 10, , "Center", "All")
        tbl.Cells(tRow, 0).SpanCols = 5
        RndrCell(tbl, tRow, 5, Date1, 10, , "Center", "All")
        RndrCell(tbl, tRow, 6, Date2, 10, , "Center", "All")
        RndrCell(tbl, tRow, 7, Days, 10, , "Center", "All")
        RndrCell(tbl, tRow, 8, Mons, 10, , "Center", "All")
    End Sub

#End Region

#Region "Meter Collection Sheet"

    ''' <summary>
    ''' Heading mode writes the six-column heading row 0 in Bisque. Data mode queries the Equipment
    ''' rows with UseMeter = 'True', sorted by Description then Reference, and writes them from row
    ''' 1 on. Reference, description and last meter value are filled in, while the New Meter column
    ''' gets an empty two-line cell. Grid lines are set only when rows exist.
    ''' </summary>
    Private Sub MeterRow(ByVal Doc As C1.C1Preview.C1PrintDocument, ByVal tbl As C1.C1Preview.RenderTable, Optional ByVal IsHeader As Boolean = False)
        Dim rdr As SqlDataReader
        Dim cSQL As String
        Dim lCtr As Integer
        Dim c As Int16
        Dim lWord As String
        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Reference", 8, True, "Center", "All")
            RndrCell(tbl, 0, 1, "Asset Description", 8, True, "Center", "All")
            tbl.Cells(0, 1).SpanCols = 3
            RndrCell(tbl, 0, 4, "Last Meter", 8, True, "Center", "All")
            RndrCell(tbl, 0, 5, "New Meter", 8, True, "Center", "All")
            For c = 0 To 5
                tbl.Cells(0, c).Style.BackColor = Color.Bisque
            Next
        Else
            lCtr = 0
            cSQL = "SELECT * FROM Equipment WHERE UseMeter = 'True' ORDER BY Description, Reference"
            rdr = MainDataReader(cSQL)
            If rdr.HasRows Then
                Do While rdr.Read
                    lCtr += 1
                    lWord = ""
                    If Not IsDBNull(rdr.Item("Reference")) Then
                        lWord = rdr.Item("Reference")
                    End If
                    RndrCell(tbl, lCtr, 0, lWord, 8, False, "Center")
                    lWord = ""
                    If Not IsDBNull(rdr.Item("Description")) Then
                        lWord += rdr.Item("Description")
                    End If
                    RndrCell(tbl, lCtr, 1, lWord, 7, False, "Center")
                    tbl.Cells(lCtr, 1).SpanCols = 3
                    lWord = ""
                    If Not IsDBNull(rdr.Item("MeterValue")) Then
                        lWord = FormatNumber(rdr.Item("MeterValue"), 1)
                    End If
                    RndrCell(tbl, lCtr, 4, lWord, 7, False, "Center")
                    ' Two spaces separated by a line break give the cell the height of two text
                    ' lines, leaving room to write a reading.
                    RndrCell(tbl, lCtr, 5, " " & vbCrLf & " ", 7, False, "Center")
                Loop
                tbl.Style.GridLines.All = C1.C1Preview.LineDef.Default
            End If
            rdr.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds the meter collection sheet in one table: the heading call comes first, then the data
    ''' call fills rows from 1 onward. With no metered assets, the sheet still previews with just
    ''' the heading row.
    ''' </summary>
    Public Sub MeterCollection()
        Dim Doc As C1PrintDocument = rptBasicSettings("Meters Collection Sheet", False)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim tbl As New C1.C1Preview.RenderTable
        MeterRow(Doc, tbl, True)
        MeterRow(Doc, tbl, False)
        renArea.Children.Add(tbl)
        Doc.Body.Children.Add(renArea)
        ' Completed
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(Doc, pntAction.paPreview, "")
        prVue = Nothing
    End Sub

#End Region

#Region "Property Reports"

    ''' <summary>
    ''' Looks up one Properties row by UniqueID and adds a "Property Information" section of
    ''' thirteen InfoRow lines, rows 2 to 14, between spacer rows 1 and 15. A missing property adds
    ''' nothing. The State column is printed under the label "Region:".
    ''' </summary>
    Private Sub PropertyInfo(ByVal RecID As Guid, ByVal doc As C1.C1Preview.C1PrintDocument)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rdr As SqlDataReader
        Dim rPara As New C1.C1Preview.RenderParagraph
        Dim lSQL As String = "SELECT * FROM Properties WHERE UniqueID = '" & RecID.ToString & "'"
        rdr = MainDataReader(lSQL)
        If rdr.HasRows Then
            rdr.Read()
            '     Add Sub Header: Property
            SectionHeader(doc, "Property Information")
            ' Blank Row
            rndrInfoRow(rtable, 1, " ")
            '     Description
            InfoRow(rtable, 2, "Description:", rdr, "Description")
            '     Contact Name
            InfoRow(rtable, 3, "Contact Name:", rdr, "ContactName")
            '     Contact Title
            InfoRow(rtable, 4, "Contact Title:", rdr, "ContactTitle")
            '     Contact Phone
            InfoRow(rtable, 5, "Contact Phone:", rdr, "ContactPhone")
            '     Contact Ext
            InfoRow(rtable, 6, "Extension:", rdr, "ContactExt")
            '     Contact Email
            InfoRow(rtable, 7, "Contact Email:", rdr, "ContactEmail")
            '     Address 1
            InfoRow(rtable, 8, "Address:", rdr, "Address1")
            '     Address 2
            InfoRow(rtable, 9, "Address:", rdr, "Address2")
            '     City
            InfoRow(rtable, 10, "City:", rdr, "City")
            '     State
            InfoRow(rtable, 11, "Region:", rdr, "State")
            '     Postal Code
            InfoRow(rtable, 12, "Postal Code:", rdr, "PostalCode")
            '     Country
            InfoRow(rtable, 13, "Country:", rdr, "Country")
            '     Directions
            InfoRow(rtable, 14, "Directions:", rdr, "Directions")
            ' Blank Row
            rndrInfoRow(rtable, 15, " ")
            '     Add table to doc
            renArea.Children.Add(rPara)
            renArea.Children.Add(rtable)
            doc.Body.Children.Add(renArea)
        End If
        rdr.Close()
    End Sub

    ''' <summary>
    ''' Prints the asset's identification block without its title bar, then the property section,
    ''' and previews the result. Either part is simply absent when its row is missing, and the
    ''' preview opens regardless.
    ''' </summary>
    Public Sub AssetProperty(ByVal RecID As Guid, ByVal PropID As Guid)
        Dim rptTitle As String = "Asset Property"
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, False)
        ParentIDHeader(doc, RecID, False)
        PropertyInfo(PropID, doc)
        ' Completed
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(doc, pntAction.paPreview, "")
    End Sub

#End Region

#Region "Fuel Usage Report"

    ''' <summary>
    ''' Asks for a title with InputBox, prefilled with rptTitle. Cancel returns an empty string, so
    ''' cancelling or clearing the box ends the routine. Rows from rptSql need AssetUID, Date,
    ''' Meter, UnitsPurchased and Cost. Headings go in row 1 and data starts at row 2. Records with
    ''' a DBNull AssetUID are skipped without using a row or adding to the totals. With no rows, the
    ''' document is still previewed with an empty body.
    ''' </summary>
    Public Sub FuelUsageReport(ByVal rptSql As String, Optional ByVal rptTitle As String = "Fuel Usage Report")
        Dim nTitle As String = InputBox("Enter your report's title in the space provided and the click OK.", "Fuel Usage Report", rptTitle)
        If Trim(nTitle) = "" Then
            Exit Sub
        End If
        Dim doc As C1PrintDocument = rptBasicSettings(nTitle, False)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        Dim rdr As SqlClient.SqlDataReader = MainDataReader(rptSql)
        Dim ttlCtr As Integer
        Dim ttlActual As Double
        Dim ttlCost As Double
        If rdr.HasRows Then
            RndrCell(rtable, 1, 0, "Date", 8, True, "Center", "All")
            RndrCell(rtable, 1, 1, "Equipment", 8, True, "Center", "All")
            rtable.Cells(1, 1).SpanCols = 3
            RndrCell(rtable, 1, 4, "Reference", 8, True, "Center", "All")
            rtable.Cells(1, 4).SpanCols = 2
            RndrCell(rtable, 1, 6, "Odometer", 8, True, "Center", "All")
            RndrCell(rtable, 1, 7, "Fuel Qty", 8, True, "Center", "All")
            RndrCell(rtable, 1, 8, "Cost", 8, True, "Center", "All")
            ' ttlCtr starts at the heading row and is incremented before each write, so the first
            ' record lands on row 2.
            ttlCtr = 1
            ttlActual = 0.0
            ttlCost = 0.0
            Do While rdr.Read()
                If Not IsDBNull(rdr.Item("AssetUID")) Then
                    ttlCtr += 1
                    If Not IsDBNull(rdr.Item("Date")) Then
                        RndrCell(rtable, ttlCtr, 0, FormatDateTime(rdr.Item("Date"), DateFormat.ShortDate), 8, , "Left", "All")
                    End If
                    ' The equipment name and reference come from AssetName and EquipReference,
                    ' each given the AssetUID.
                    RndrCell(rtable, ttlCtr, 1, AssetName(rdr.Item("AssetUID")), 8, , "Left", "All")
                    rtable.Cells(ttlCtr, 1).SpanCols = 3
                    RndrCell(rtable, ttlCtr, 4, EquipReference(rdr.Item("AssetUID")), 8, , "Left", "All")
                    rtable.Cells(ttlCtr, 4).SpanCols = 2
                    If Not IsDBNull(rdr.Item("Meter")) Then
                        RndrCell(rtable, ttlCtr, 6, FormatNumber(rdr.Item("Meter"), 1), 8, , "Right", "All")
                    End If
                    If Not IsDBNull(rdr.Item("UnitsPurchased")) Then
                        RndrCell(rtable, ttlCtr, 7, FormatNumber(rdr.Item("UnitsPurchased"), 1), 8, , "Right", "All")
                        ' Only non-null quantities and costs are added, so a DBNull counts as zero
                        ' in the totals.
                        ttlActual += rdr.Item("UnitsPurchased")
                    End If
                    If Not IsDBNull(rdr.Item("Cost")) Then
                        ' FormatCurrency uses the current culture's currency symbol with two
                        ' decimals.
                        RndrCell(rtable, ttlCtr, 8, FormatCurrency(rdr.Item("Cost"), 2), 8, , "Right", "All")
                        ttlCost += rdr.Item("Cost")
                    End If
                End If
            Loop
            ' The totals row sits three rows below the last data line, leaving two empty rows.
            ' With four records on rows 2 to 5, the totals go on row 8: the label under Reference
            ' and the sums under Fuel Qty and Cost.
            ttlCtr = ttlCtr + 3
            RndrCell(rtable, ttlCtr, 4, "TOTALS", 8, True, "Left")
            rtable.Cells(ttlCtr, 4).SpanCols = 2
            RndrCell(rtable, ttlCtr, 7, FormatNumber(ttlActual, 1), 8, , "Right", "All")
            RndrCell(rtable, ttlCtr, 8, FormatCurrency(ttlCost, 2), 8, , "Right", "All")
        End If
        rdr.Close()
        renArea.Children.Add(rPara)
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
        ' Completed
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(doc, pntAction.paPreview, "")
        prVue = Nothing
    End Sub

    ''' <summary>
    ''' Prints a trip log in landscape, after the same title prompt as FuelUsageReport. Headings
    ''' take two rows, with group titles in row 1 over their sub-headings in row 2, across 13
    ''' columns ending with Total Miles in column 12. Heading cells have no border, while data cells
    ''' are boxed. Each trip fills one row starting at row 3. DBNull values print as a space, and
    ''' vehicle and driver names come from AssetName and EmployeeName.
    ''' </summary>
    Public Sub TripReport(ByVal rptSql As String, Optional ByVal rptTitle As String = "Trip Report")
        Dim nTitle As String = InputBox("Enter your report's title in the space provided and the click OK.", "Trip Usage Report", rptTitle)
        If Trim(nTitle) = "" Then
            Exit Sub
        End If
        Dim doc As C1PrintDocument = rptBasicSettings(nTitle, True)
        Dim renArea As New C1.C1Preview.RenderArea
        Dim rtable As New C1.C1Preview.RenderTable
        Dim rPara As New C1.C1Preview.RenderParagraph
        Dim rdr As SqlClient.SqlDataReader = MainDataReader(rptSql)
        Dim ttlCtr As Integer
        Dim ttlActual As Double
        Dim gWord As String
        If rdr.HasRows Then
            RndrCell(rtable, 1, 0, "Trip Dates", 8, True, "Center")
            rtable.Cells(1, 0).SpanCols = 2
            RndrCell(rtable, 1, 2, "Odometer", 8, True, "Center")
            rtable.Cells(1, 2).SpanCols = 2
            RndrCell(rtable, 1, 4, "Assignments", 8, True, "Center")
            rtable.Cells(1, 4).SpanCols = 4
            RndrCell(rtable, 1, 8, "General Information", 8, True, "Center")
            rtable.Cells(1, 8).SpanCols = 4
            RndrCell(rtable, 2, 0, "Start", 8, True, "Center")
            RndrCell(rtable, 2, 1, "End", 8, True, "Center")
            RndrCell(rtable, 2, 2, "Start", 8, True, "Center")
            RndrCell(rtable, 2, 3, "End", 8, True, "Center")
            RndrCell(rtable, 2, 4, "Vehicle", 8, True, "Center")
            rtable.Cells(2, 4).SpanCols = 2
            RndrCell(rtable, 2, 6, "Driver", 8, True, "Center")
            rtable.Cells(2, 6).SpanCols = 2
            RndrCell(rtable, 2, 8, "Designation", 8, True, "Center")
            rtable.Cells(2, 8).SpanCols = 2
            RndrCell(rtable, 2, 10, "Purpose", 8, True, "Center")
            rtable.Cells(2, 10).SpanCols = 2
            RndrCell(rtable, 2, 12, "Total Miles", 8, True, "Center")
            ' ttlCtr starts on the second heading row, so the first trip lands on row 3.
            ttlCtr = 2
            ttlActual = 0.0
            gWord = ""
            Do While rdr.Read()
                ttlCtr += 1
                '   TripStart
                gWord = " "
                If Not IsDBNull(rdr.Item("TripStart")) Then
                    gWord = FormatDateTime(rdr.Item("TripStart"), DateFormat.ShortDate)
                End If
                RndrCell(rtable, ttlCtr, 0, gWord, 8, , "Center", "All")
                '   TripEnd
                gWord = " "
                If Not IsDBNull(rdr.Item("TripEnd")) Then
                    gWord = FormatDateTime(rdr.Item("TripEnd"), DateFormat.ShortDate)
                End If
                RndrCell(rtable, ttlCtr, 1, gWord, 8, , "Center", "All")
                '   OdometerStart
                gWord = " "
                If Not IsDBNull(rdr.Item("OdometerStart")) Then
                    gWord = FormatNumber(rdr.Item("OdometerStart"), 1)
                End If
                RndrCell(rtable, ttlCtr, 2, gWord, 8, , "Right", "All")
                '   OdometerEnd
                gWord = " "
                If Not IsDBNull(rdr.Item("OdometerEnd")) Then
                    gWord = FormatNumber(rdr.Item("OdometerEnd"), 1)
                End If
                RndrCell(rtable, ttlCtr, 3, gWord, 8, , "Right", "All")
                '   Vehicle
                gWord = " "
                If Not IsDBNull(rdr.Item("AssetUID")) Then
                    gWord = AssetName(rdr.Item("AssetUID"))
                End If
                RndrCell(rtable, ttlCtr, 4, gWord, 8, , "Left", "All")
                rtable.Cells(ttlCtr, 4).SpanCols = 2
                '   Driver
                gWord = " "
                If Not IsDBNull(rdr.Item("EmployeeUID")) Then
                    gWord = EmployeeName(rdr.Item("EmployeeUID"))
                End If
                RndrCell(rtable, ttlCtr, 6, gWord, 8, , "Left", "All")
                rtable.Cells(ttlCtr, 6).SpanCols = 2
                '   Designation
                gWord = " "
                If Not IsDBNull(rdr.Item("Designation")) Then
                    gWord = rdr.Item("Designation")
                End If
                RndrCell(rtable, ttlCtr, 8, gWord, 8, , "Left", "All")
                rtable.Cells(ttlCtr, 8).SpanCols = 2
                '   Purpose
                gWord = " "
                If Not IsDBNull(rdr.Item("Purpose")) Then
                    gWord = rdr.Item("Purpose")
                End If
                RndrCell(rtable, ttlCtr, 10, gWord, 8, , "Left", "All")
                rtable.Cells(ttlCtr, 10).SpanCols = 2
                '   TotalMile
                gWord = " "
                If Not IsDBNull(rdr.Item("TotalMile")) Then
                    gWord = FormatNumber(rdr.Item("TotalMile"), 1)
                    ' Only non-null mileage is added to the total.
                    ttlActual += rdr.Item("TotalMile")
                End If
                RndrCell(rtable, ttlCtr, 12, gWord, 8, , "Right", "All")
            Loop
            ' The totals go two rows below the last trip, leaving one empty row. Five trips on
            ' rows 3 to 7 put TOTALS on row 9, with the label in column 10 and the sum under Total
            ' Miles.
            ttlCtr = ttlCtr + 2
            RndrCell(rtable, ttlCtr, 10, "TOTALS", 8, , "Left")
            RndrCell(rtable, ttlCtr, 12, FormatNumber(ttlActual, 1), 8, , "Right")
        End If
        rdr.Close()
        renArea.Children.Add(rPara)
        renArea.Children.Add(rtable)
        doc.Body.Children.Add(renArea)
        ' Completed
        Dim prVue As New SSTPreview.sstPreview
        prVue.ShowDocument(doc, pntAction.paPreview, "")
    End Sub

#End Region

End Module
