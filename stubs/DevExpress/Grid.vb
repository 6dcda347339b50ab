' Stand-in for DevExpress WinForms: XtraGrid. A GridControl shows its DataSource's rows in a
' DataGridView, in the main view's visible columns; sharing the data source's CurrencyManager, it
' follows and moves the current row. Also the auto filter row, a plain group panel, column layouts
' kept in the registry and a print preview that lists the visible rows.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Text
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    ''' <summary>A column; visible when VisibleIndex is 0 or more, shown in VisibleIndex order.</summary>
    Public Class GridColumn
        Inherits Component

        Friend View As ColumnView
        Friend IndexValue As Integer = -1
        Friend WidthValue As Integer = 75
        Private fieldNameValue As String = ""
        Private captionValue As String = ""

        Public Property Name As String
        Public ReadOnly Property OptionsColumn As New OptionsColumn()

        Public Property FieldName As String
            Get
                Return fieldNameValue
            End Get
            Set(value As String)
                fieldNameValue = value
                Changed()
            End Set
        End Property

        ''' <summary>The header text; when not set, the field name with spaces before its inner capitals.</summary>
        Public Property Caption As String
            Get
                If captionValue <> "" Then Return captionValue
                Dim sb As New StringBuilder()
                For i As Integer = 0 To fieldNameValue.Length - 1
                    If i > 0 AndAlso Char.IsUpper(fieldNameValue(i)) AndAlso Char.IsLower(fieldNameValue(i - 1)) Then sb.Append(" "c)
                    sb.Append(fieldNameValue(i))
                Next
                Return sb.ToString()
            End Get
            Set(value As String)
                captionValue = value
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return IndexValue
            End Get
            Set(value As Integer)
                IndexValue = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return IndexValue >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                VisibleIndex = If(Not value, -1, If(View Is Nothing, 0, View.Columns.Where(Function(c) c.Visible).Count()))
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return WidthValue
            End Get
            Set(value As Integer)
                WidthValue = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If View IsNot Nothing Then View.ColumnsChanged()
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits ItemCollection(Of GridColumn)

        ''' <summary>Adds a column for the field; it stays hidden until given a VisibleIndex.</summary>
        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn() With {.Name = "col" & fieldName, .FieldName = fieldName}
            Add(c)
            Return c
        End Function
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As ColumnSortOrder
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property GridControl As GridControl

        Public MustOverride Sub SaveLayoutToRegistry(path As String)
        Public MustOverride Sub RestoreLayoutFromRegistry(path As String)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ColumnView
        Inherits BaseView

        Private restoring As Boolean

        Public Sub New()
            Columns.Changed = Sub()
                                  For Each c As GridColumn In Columns
                                      c.View = Me
                                  Next
                                  ColumnsChanged()
                              End Sub
        End Sub

        Public ReadOnly Property Columns As New GridColumnCollection()
        Public ReadOnly Property SortInfo As New ItemCollection(Of GridColumnSortInfo)

        Friend Sub ColumnsChanged()
            If Not restoring AndAlso GridControl IsNot Nothing Then GridControl.ShowColumns()
        End Sub

        ''' <summary>Keeps each column's place, width and visibility as "index,width" under the column's name.</summary>
        Public Overrides Sub SaveLayoutToRegistry(path As String)
            ' Only each column's place and width are written here, as one string per column. The
            ' library's saved layout also carries view settings such as sorting, grouping and
            ' filtering, which this stub neither saves nor restores.
            If GridControl IsNot Nothing Then GridControl.ReadBackColumns()
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath(path))
                For Each c As GridColumn In Columns
                    key.SetValue(c.Name, c.IndexValue & "," & c.WidthValue)
                Next
            End Using
        End Sub

        Public Overrides Sub RestoreLayoutFromRegistry(path As String)
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(KeyPath(path))
                If key Is Nothing Then Return
                restoring = True
                For Each c As GridColumn In Columns
                    Dim saved As String() = Convert.ToString(key.GetValue(c.Name, "")).Split(","c)
                    If saved.Length <> 2 Then Continue For
                    c.VisibleIndex = CInt(saved(0))
                    c.Width = CInt(saved(1))
                Next
                restoring = False
            End Using
            ColumnsChanged()
        End Sub

        Private Shared Function KeyPath(path As String) As String
            Const prefix As String = "HKEY_CURRENT_USER\"
            If path.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then Return path.Substring(prefix.Length)
            Return path
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridOptionsView
        Friend View As GridView
        Private filterRowShown As Boolean
        Private groupPanelShown As Boolean = True

        Public Property ShowAutoFilterRow As Boolean
            Get
                Return filterRowShown
            End Get
            Set(value As Boolean)
                filterRowShown = value
                View.ColumnsChanged()
            End Set
        End Property

        Public Property ShowGroupPanel As Boolean
            Get
                Return groupPanelShown
            End Get
            Set(value As Boolean)
                groupPanelShown = value
                View.ColumnsChanged()
            End Set
        End Property
    End Class

    Public Class GridOptionsCustomization
        ''' <summary>
        ''' Nothing in this stub reads this option. In XtraGrid, setting it to False stops the user
        ''' from grouping by columns, while the group panel here still offers every visible column.
        ''' </summary>
        Public Property AllowGroup As Boolean = True
    End Class

    Public Class GridView
        Inherits ColumnView

        Public Sub New()
            OptionsView.View = Me
        End Sub

        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public Property CustomizationFormBounds As Rectangle
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly grid As New DataGridView() With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .AllowUserToOrderColumns = True, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            .MultiSelect = False, .RowHeadersWidth = 24, .BackgroundColor = SystemColors.Window}
        Private ReadOnly filterRow As New Panel() With {.Dock = DockStyle.Top, .Height = 22, .Visible = False}
        Private ReadOnly groupPanel As New FlowLayoutPanel() With {.Dock = DockStyle.Top, .Height = 28, .Visible = False}
        Private ReadOnly groupBy As New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 180}
        Private source As Object
        Private view As BaseView
        Private initializing As Boolean
        Private filterShown As Boolean
        Private rebuilding As Boolean
        Private baseFilter As String
        Private appliedFilter As String

        Public Sub New()
            groupPanel.Controls.Add(New Label() With {.Text = "Group by column:", .AutoSize = True, .Margin = New Padding(3, 7, 3, 0)})
            groupPanel.Controls.Add(groupBy)
            Controls.AddRange(New Control() {grid, filterRow, groupPanel})
            AddHandler groupBy.SelectionChangeCommitted, AddressOf GroupByChosen
            AddHandler grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler grid.ColumnHeaderMouseClick, AddressOf HeaderClicked
            AddHandler grid.Scroll, Sub() PlaceFilterBoxes()
            AddHandler grid.ColumnWidthChanged, AddressOf ColumnMoved
            AddHandler grid.ColumnDisplayIndexChanged, AddressOf ColumnMoved
            AddHandler grid.RowsRemoved, AddressOf RowsRemoved
        End Sub

        Public Property MenuManager As Object
        Public ReadOnly Property ViewCollection As New ItemCollection(Of BaseView)

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                Bind()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return view
            End Get
            Set(value As BaseView)
                view = value
                view.GridControl = Me
                Bind()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Bind()
        End Sub

        Private Sub Bind()
            If initializing Then Return
            ShowColumns()
            grid.DataSource = source
            ApplySortInfo()
        End Sub

        ''' <summary>The view's first sort column orders a BindingSource that has no sort of its own yet.</summary>
        Private Sub ApplySortInfo()
            ' XtraGrid sorts rows inside the view by every SortInfo entry and leaves the data
            ' source untouched. This stub uses only the first entry and writes it into the
            ' BindingSource's own Sort, so the program sees that sort on its source.
            Dim cv As ColumnView = TryCast(view, ColumnView)
            Dim bs As BindingSource = TryCast(source, BindingSource)
            If cv Is Nothing OrElse bs Is Nothing OrElse cv.SortInfo.Count = 0 OrElse Not String.IsNullOrEmpty(bs.Sort) Then Return
            Dim s As GridColumnSortInfo = cv.SortInfo(0)
            If bs.GetItemProperties(Nothing).Find(s.Column.FieldName, False) Is Nothing Then Return
            bs.Sort = s.Column.FieldName & If(s.SortOrder = ColumnSortOrder.Descending, " DESC", "")
        End Sub

        ''' <summary>Rebuilds the grid's columns from the view's visible ones; a view without columns shows every field.</summary>
        Friend Sub ShowColumns()
            Dim cv As ColumnView = TryCast(view, ColumnView)
            If initializing OrElse cv Is Nothing Then Return
            rebuilding = True
            grid.Columns.Clear()
            grid.AutoGenerateColumns = cv.Columns.Count = 0
            Dim fields As PropertyDescriptorCollection = If(TypeOf source Is ITypedList, CType(source, ITypedList).GetItemProperties(Nothing), Nothing)
            For Each c As GridColumn In cv.Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
                Dim field As PropertyDescriptor = If(fields Is Nothing, Nothing, fields.Find(c.FieldName, False))
                Dim col As DataGridViewColumn
                If field IsNot Nothing AndAlso field.PropertyType Is GetType(Boolean) Then col = New DataGridViewCheckBoxColumn() Else col = New DataGridViewTextBoxColumn()
                col.Name = c.Name
                col.DataPropertyName = c.FieldName
                col.HeaderText = c.Caption
                col.Width = c.WidthValue
                col.ReadOnly = Not c.OptionsColumn.AllowEdit
                col.Tag = c
                grid.Columns.Add(col)
            Next
            rebuilding = False
            Dim gv As GridView = TryCast(view, GridView)
            groupPanel.Visible = gv IsNot Nothing AndAlso gv.OptionsView.ShowGroupPanel
            groupBy.Items.Clear()
            For Each col As DataGridViewColumn In grid.Columns
                groupBy.Items.Add(col.HeaderText)
            Next
            filterShown = gv IsNot Nothing AndAlso gv.OptionsView.ShowAutoFilterRow
            filterRow.Visible = filterShown
            filterRow.Controls.Clear()
            For Each col As DataGridViewColumn In grid.Columns
                Dim box As New TextBox() With {.Tag = col}
                AddHandler box.TextChanged, Sub() ApplyFilter()
                filterRow.Controls.Add(box)
            Next
            PlaceFilterBoxes()
            ApplyFilter()
        End Sub

        Private Sub ColumnMoved(sender As Object, e As DataGridViewColumnEventArgs)
            If rebuilding Then Return
            ReadBackColumns()
            PlaceFilterBoxes()
        End Sub

        ''' <summary>
        ''' Mono's grid, removing its current row, moves the source to the row after it as counted before
        ''' the removal, one past the row it then shows; the shown row is made current again.
        ''' </summary>
        Private Sub RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs)
            Dim bs As BindingSource = TryCast(source, BindingSource)
            If bs IsNot Nothing AndAlso grid.CurrentRow IsNot Nothing Then bs.Position = grid.CurrentRow.Index
        End Sub

        ''' <summary>Takes the user's column order and widths from the grid back into the view's columns.</summary>
        Friend Sub ReadBackColumns()
            For Each col As DataGridViewColumn In grid.Columns
                Dim c As GridColumn = TryCast(col.Tag, GridColumn)
                If c Is Nothing Then Continue For
                c.IndexValue = col.DisplayIndex
                c.WidthValue = col.Width
            Next
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            PlaceFilterBoxes()
        End Sub

        Private Sub PlaceFilterBoxes()
            If Not filterShown Then Return
            Dim x As Integer = If(grid.RowHeadersVisible, grid.RowHeadersWidth, 0) - grid.HorizontalScrollingOffset + 1
            For Each box As Control In filterRow.Controls.Cast(Of Control)().OrderBy(Function(b) CType(b.Tag, DataGridViewColumn).DisplayIndex).ToList()
                Dim col As DataGridViewColumn = CType(box.Tag, DataGridViewColumn)
                box.SetBounds(x, 0, col.Width, filterRow.Height)
                x += col.Width
            Next
        End Sub

        ''' <summary>
        ''' Rows must begin with what is typed in each filter box. The filter is set on the
        ''' BindingSource, together with any filter the program gave it itself.
        ''' </summary>
        Private Sub ApplyFilter()
            ' XtraGrid's auto filter row filters inside the view without changing the data
            ' source's Filter. Here the typed text becomes part of BindingSource.Filter, and a
            ' source that is not a filtering BindingSource is not filtered at all.
            Dim bs As BindingSource = TryCast(source, BindingSource)
            If bs Is Nothing OrElse Not bs.SupportsFiltering Then Return
            If bs.Filter <> appliedFilter Then baseFilter = bs.Filter
            Dim parts As New List(Of String)
            If Not String.IsNullOrEmpty(baseFilter) Then parts.Add("(" & baseFilter & ")")
            If filterShown Then
                For Each box As Control In filterRow.Controls
                    If box.Text = "" Then Continue For
                    Dim pattern As New StringBuilder()
                    For Each ch As Char In box.Text
                        pattern.Append(If(ch = "'"c, "''", If("*%[]".IndexOf(ch) >= 0, "[" & ch & "]", ch.ToString())))
                    Next
                    parts.Add(String.Format("Convert([{0}], 'System.String') LIKE '{1}*'", CType(box.Tag, DataGridViewColumn).DataPropertyName, pattern))
                Next
            End If
            appliedFilter = String.Join(" AND ", parts)
            If bs.Filter = appliedFilter Then Return
            bs.EndEdit() ' as a grid moving its focused row, the row being edited is posted first
            bs.Position = 0 ' Mono leaves the position past the end of a list the filter shortens
            bs.Filter = appliedFilter
        End Sub

        ''' <summary>The group panel orders the rows by the chosen column, so rows of one value come together.</summary>
        Private Sub GroupByChosen(sender As Object, e As EventArgs)
            ' XtraGrid groups rows under collapsible group rows, with one header per value. This
            ' stub only moves the chosen column to the front and sorts ascending, and it shows no
            ' group rows.
            Dim col As DataGridViewColumn = grid.Columns(groupBy.SelectedIndex)
            col.DisplayIndex = 0
            If col.SortMode <> DataGridViewColumnSortMode.NotSortable AndAlso grid.DataSource IsNot Nothing Then grid.Sort(col, ListSortDirection.Ascending)
        End Sub

        ''' <summary>A right click on a header lists the columns to show or hide.</summary>
        Private Sub HeaderClicked(sender As Object, e As DataGridViewCellMouseEventArgs)
            ' XtraGrid's column header menu also offers sorting, grouping and other commands. This
            ' stub's menu only toggles the visibility of columns.
            Dim cv As ColumnView = TryCast(view, ColumnView)
            If e.Button <> MouseButtons.Right OrElse cv Is Nothing Then Return
            Dim menu As New ContextMenuStrip()
            For Each c As GridColumn In cv.Columns.Where(Function(x) x.OptionsColumn.ShowInCustomizationForm)
                Dim entry As New ToolStripMenuItem(c.Caption) With {.Checked = c.Visible}
                AddHandler entry.Click, Sub() c.Visible = Not c.Visible
                menu.Items.Add(entry)
            Next
            menu.Show(Cursor.Position)
        End Sub

        ''' <summary>Lists the rows the grid shows, in its visible columns, in a window.</summary>
        Public Sub ShowPrintPreview()
            ' XtraGrid opens a printing-system preview from which the user can print and export.
            ' This stub only lists the rows in a plain, non-modal window and prints nothing.
            Dim cols As List(Of DataGridViewColumn) = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim list As New ListView() With {.Dock = DockStyle.Fill, .View = System.Windows.Forms.View.Details, .FullRowSelect = True, .GridLines = True}
            For Each c As DataGridViewColumn In cols
                list.Columns.Add(c.HeaderText, c.Width)
            Next
            For Each row As DataGridViewRow In grid.Rows
                If row.Visible AndAlso cols.Count > 0 Then list.Items.Add(New ListViewItem(cols.Select(Function(c) Convert.ToString(row.Cells(c.Index).FormattedValue)).ToArray()))
            Next
            Dim preview As New Form() With {.Text = "Print Preview", .Size = New Size(800, 600), .StartPosition = FormStartPosition.CenterParent}
            preview.Controls.Add(list)
            preview.Show(FindForm())
        End Sub
    End Class
End Namespace
