' Stand-in for DevExpress WinForms: XtraLayout. A LayoutControl keeps the designer's places of its
' controls and draws, around them, each item's Text as a label, each group's frame and caption, and
' the page headers of tabbed groups; a click on a header selects that page. Hidden items, pages
' not selected and their groups' controls are hidden.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum
End Namespace

Namespace DevExpress.XtraLayout
    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
        AutoSizeInGroups
    End Enum

    Public Class OptionsItemText
        Public Property TextToControlDistance As Integer
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    ''' <summary>
    ''' An item of a layout: Location and Size are within its group's client area. Its Text can be
    ''' bound like a control's.
    ''' </summary>
    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize, IBindableComponent

        Friend Parent As BaseLayoutItem
        Friend OwnerControl As LayoutControl
        Private textValue As String = ""
        Private textShown As Boolean = True
        Private shownState As LayoutVisibility
        Private bindings As ControlBindingsCollection
        Private context As BindingContext

        Public Event TextChanged As EventHandler

        Public Property Name As String
        Public Property CustomizationFormText As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextLocation As Locations
        ''' <summary>
        ''' TextToControlDistance is stored but never read, so the stub adds no gap between an
        ''' item's label and its control, unlike DevExpress, which puts this many pixels between an
        ''' item's text and its control.
        ''' </summary>
        Public Property TextToControlDistance As Integer = 5
        Public Property AllowHotTrack As Boolean

        Public Property Text As String
            Get
                Return textValue
            End Get
            Set(value As String)
                textValue = If(value, "")
                RaiseEvent TextChanged(Me, EventArgs.Empty)
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public Property TextVisible As Boolean
            Get
                Return textShown
            End Get
            Set(value As Boolean)
                textShown = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public Property Visibility As LayoutVisibility
            Get
                Return shownState
            End Get
            Set(value As LayoutVisibility)
                shownState = value
                Rearrange()
            End Set
        End Property

        Friend ReadOnly Property Shown As Boolean
            Get
                Return shownState = LayoutVisibility.Always OrElse shownState = LayoutVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>The LayoutControl whose Root this item is under, if any.</summary>
        Friend ReadOnly Property Owner As LayoutControl
            Get
                Dim item As BaseLayoutItem = Me
                Do While item.Parent IsNot Nothing
                    item = item.Parent
                Loop
                Return item.OwnerControl
            End Get
        End Property

        Friend Overridable Function Children() As IList(Of BaseLayoutItem)
            Return New BaseLayoutItem() {}
        End Function

        Protected Sub Rearrange()
            If Owner IsNot Nothing Then Owner.Arrange()
        End Sub

        Protected Sub Adopt(items As IList(Of BaseLayoutItem))
            For Each i As BaseLayoutItem In items
                i.Parent = Me
            Next
            Rearrange()
        End Sub

        Public ReadOnly Property DataBindings As ControlBindingsCollection Implements IBindableComponent.DataBindings
            Get
                If bindings Is Nothing Then
                    bindings = New ControlBindingsCollection(Me)
                    AddHandler bindings.CollectionChanged, AddressOf BindingAdded
                End If
                Return bindings
            End Get
        End Property

        ''' <summary>A text bound to a list with no rows shows none, as in .NET; Mono's Binding leaves it as it was.</summary>
        Private Sub BindingAdded(sender As Object, e As CollectionChangeEventArgs)
            Dim b As Binding = TryCast(e.Element, Binding)
            If e.Action <> CollectionChangeAction.Add OrElse b Is Nothing OrElse b.BindingManagerBase Is Nothing Then Return
            AddHandler b.BindingManagerBase.PositionChanged, Sub(s, pe) If CType(s, BindingManagerBase).Count = 0 Then Text = ""
        End Sub

        ''' <summary>An item has a context of its own, so its bindings start as they are added.</summary>
        Public Property BindingContext As BindingContext Implements IBindableComponent.BindingContext
            Get
                If context Is Nothing Then context = New BindingContext()
                Return context
            End Get
            Set(value As BindingContext)
                context = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As Control
        ''' <summary>
        ''' TextAlignMode is only stored. DevExpress uses it to size an item's label; this stub
        ''' sizes the label from TextSize or, when TextSize has no width, from the measured text.
        ''' </summary>
        Public Property TextAlignMode As TextAlignModeItem
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Public Sub New()
            Items.Changed = Sub() Adopt(Items)
        End Sub

        Public ReadOnly Property Items As New ItemCollection(Of BaseLayoutItem)
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        ''' <summary>
        ''' ExpandButtonVisible is only stored, so no expand button is drawn and a group cannot be
        ''' collapsed. DevExpress shows that button in the group's caption when this is True.
        ''' </summary>
        Public Property ExpandButtonVisible As Boolean
        Public ReadOnly Property OptionsItemText As New OptionsItemText()

        Friend Overrides Function Children() As IList(Of BaseLayoutItem)
            Return Items
        End Function
    End Class

    ''' <summary>Groups shown as tab pages; only the selected page's items are shown.</summary>
    Public Class TabbedControlGroup
        Inherits BaseLayoutItem

        Private selected As LayoutControlGroup

        Public Sub New()
            TabPages.Changed = Sub() Adopt(TabPages)
        End Sub

        Public ReadOnly Property TabPages As New ItemCollection(Of BaseLayoutItem)

        Public Property SelectedTabPage As LayoutControlGroup
            Get
                If selected Is Nothing AndAlso TabPages.Count > 0 Then Return TryCast(TabPages(0), LayoutControlGroup)
                Return selected
            End Get
            Set(value As LayoutControlGroup)
                selected = value
                Rearrange()
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TryCast(TabPages(value), LayoutControlGroup)
            End Set
        End Property

        Friend Overrides Function Children() As IList(Of BaseLayoutItem)
            Return TabPages
        End Function
    End Class

    Public Class LayoutControl
        Inherits Control
        Implements ISupportInitialize

        Private rootGroup As LayoutControlGroup
        Private initializing As Boolean
        ''' <summary>The form's auto-scaling moves and sizes the controls; item places follow by this factor.</summary>
        Private scaling As New SizeF(1, 1)
        Private captionFont As Font
        ''' <summary>Where each shown item is, in this control's coordinates.</summary>
        Private ReadOnly places As New Dictionary(Of BaseLayoutItem, Rectangle)
        Private ReadOnly headers As New List(Of Tuple(Of Rectangle, TabbedControlGroup, BaseLayoutItem))

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()

        Public Property Root As LayoutControlGroup
            Get
                Return rootGroup
            End Get
            Set(value As LayoutControlGroup)
                rootGroup = value
                value.OwnerControl = Me
                Arrange()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Arrange()
        End Sub

        ''' <summary>Works out where every item is and shows or hides the items' controls.</summary>
        Friend Sub Arrange()
            If initializing OrElse rootGroup Is Nothing Then Return
            places.Clear()
            headers.Clear()
            Place(rootGroup, New Rectangle(rootGroup.Location, rootGroup.Size), True)
            For Each item As BaseLayoutItem In places.Keys.ToList()
                Dim r As Rectangle = places(item)
                places(item) = Rectangle.FromLTRB(CInt(r.Left * scaling.Width), CInt(r.Top * scaling.Height), CInt(r.Right * scaling.Width), CInt(r.Bottom * scaling.Height))
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            scaling = New SizeF(scaling.Width * factor.Width, scaling.Height * factor.Height)
            Arrange()
        End Sub

        ''' <summary>
        ''' A group's items fill its client area, which sits centred across the group with the
        ''' caption (or page headers) above it; so the client offset follows from the items' extent.
        ''' </summary>
        Private Sub Place(item As BaseLayoutItem, r As Rectangle, parentShown As Boolean)
            Dim shown As Boolean = parentShown AndAlso item.Shown
            If shown Then places(item) = r
            Dim ci As LayoutControlItem = TryCast(item, LayoutControlItem)
            If ci IsNot Nothing AndAlso ci.Control IsNot Nothing Then ci.Control.Visible = shown
            Dim kids As IList(Of BaseLayoutItem) = item.Children()
            If kids.Count = 0 Then Return
            Dim dx As Integer = Math.Max(0, (r.Width - kids.Max(Function(k) k.Location.X + k.Size.Width)) \ 2)
            Dim dy As Integer = Math.Max(0, r.Height - kids.Max(Function(k) k.Location.Y + k.Size.Height) - dx)
            Dim tabs As TabbedControlGroup = TryCast(item, TabbedControlGroup)
            For Each k As BaseLayoutItem In kids
                Dim kr As New Rectangle(r.X + dx + k.Location.X, r.Y + dy + k.Location.Y, k.Size.Width, k.Size.Height)
                Place(k, kr, shown AndAlso (tabs Is Nothing OrElse k Is tabs.SelectedTabPage))
            Next
            If tabs Is Nothing OrElse Not shown Then Return
            Dim x As Integer = CInt((r.X + dx) * scaling.Width)
            For Each k As BaseLayoutItem In kids
                Dim w As Integer = TextRenderer.MeasureText(k.Text, Font).Width + 16
                headers.Add(Tuple.Create(New Rectangle(x, CInt((r.Y + dy - 24) * scaling.Height), w, CInt(22 * scaling.Height)), tabs, k))
                x += w
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            If captionFont Is Nothing Then captionFont = New Font(Font, FontStyle.Bold)
            For Each p As KeyValuePair(Of BaseLayoutItem, Rectangle) In places
                Dim r As Rectangle = p.Value
                Dim grp As LayoutControlGroup = TryCast(p.Key, LayoutControlGroup)
                Dim ci As LayoutControlItem = TryCast(p.Key, LayoutControlItem)
                If grp IsNot Nothing AndAlso grp.GroupBordersVisible AndAlso Not TypeOf grp.Parent Is TabbedControlGroup Then
                    g.DrawRectangle(SystemPens.ControlDark, r.X + 2, r.Y + 2, r.Width - 5, r.Height - 5)
                    If grp.TextVisible Then TextRenderer.DrawText(g, grp.Text, captionFont, New Point(r.X + 8, r.Y + 8), ForeColor)
                ElseIf TypeOf p.Key Is TabbedControlGroup Then
                    g.DrawRectangle(SystemPens.ControlDark, r.X + 2, r.Y + 2, r.Width - 5, r.Height - 5)
                ElseIf ci IsNot Nothing AndAlso ci.TextVisible AndAlso ci.Text <> "" Then
                    Dim tr As Rectangle
                    If ci.TextLocation = Locations.Top OrElse ci.Control Is Nothing Then
                        tr = New Rectangle(r.X + 2, r.Y + 2, r.Width - 4, Math.Max(ci.TextSize.Height, Font.Height))
                    Else
                        Dim w As Integer = If(ci.TextSize.Width > 0, ci.TextSize.Width, TextRenderer.MeasureText(ci.Text, Font).Width)
                        tr = New Rectangle(r.X + 2, ci.Control.Top, w, Math.Min(ci.Control.Height, 24))
                    End If
                    TextRenderer.DrawText(g, ci.Text, Font, tr, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End If
            Next
            For Each h As Tuple(Of Rectangle, TabbedControlGroup, BaseLayoutItem) In headers
                Dim isSelected As Boolean = h.Item3 Is h.Item2.SelectedTabPage
                g.FillRectangle(If(isSelected, SystemBrushes.Window, SystemBrushes.ControlLight), h.Item1)
                g.DrawRectangle(SystemPens.ControlDark, h.Item1)
                TextRenderer.DrawText(g, h.Item3.Text, If(isSelected, captionFont, Font), h.Item1, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For Each h As Tuple(Of Rectangle, TabbedControlGroup, BaseLayoutItem) In headers
                If h.Item1.Contains(e.Location) Then
                    h.Item2.SelectedTabPage = TryCast(h.Item3, LayoutControlGroup)
                    Return
                End If
            Next
        End Sub
    End Class
End Namespace
