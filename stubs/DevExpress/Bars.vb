' Stand-in for DevExpress WinForms: XtraBars (bar items, ribbon, ribbon status bar, application
' menu, docking) and XtraNavBar. The ribbon is a row of page tabs, the File menu and toolbar items
' above the selected page's groups; every linked item is a button or menu entry that raises its
' ItemClick and follows the item's Caption, Enabled and Visibility.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>A command; each place it is linked shows it, and all follow its Caption, Enabled and Visibility.</summary>
    Public MustInherit Class BarItem
        Inherits Component

        Private ReadOnly views As New List(Of ToolStripItem)
        Private captionValue As String = ""
        Private enabledValue As Boolean = True
        Private visibilityValue As BarItemVisibility
        Private tip As SuperToolTip

        Public Event ItemClick As ItemClickEventHandler

        Public Property Name As String
        Public Property Description As String
        Public Property Id As Integer
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property CategoryGuid As Guid
        Public Property ItemShortcut As BarShortcut
        Public Property ShortcutKeyDisplayString As String
        Public Property Alignment As BarItemLinkAlignment

        Public Property Caption As String
            Get
                Return captionValue
            End Get
            Set(value As String)
                captionValue = value
                ShowAll()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return enabledValue
            End Get
            Set(value As Boolean)
                enabledValue = value
                ShowAll()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return visibilityValue
            End Get
            Set(value As BarItemVisibility)
                visibilityValue = value
                ShowAll()
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return tip
            End Get
            Set(value As SuperToolTip)
                tip = value
                ShowAll()
            End Set
        End Property

        Public Sub PerformClick(link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

        ''' <summary>Makes a shown entry follow this item.</summary>
        Friend Sub Attach(view As ToolStripItem)
            views.Add(view)
            Show(view)
        End Sub

        Private Sub ShowAll()
            For Each v As ToolStripItem In views
                Show(v)
            Next
        End Sub

        Private Sub Show(v As ToolStripItem)
            v.Text = captionValue
            v.Enabled = enabledValue
            v.Available = visibilityValue = BarItemVisibility.Always OrElse visibilityValue = BarItemVisibility.OnlyInRuntime
            v.ToolTipText = If(tip IsNot Nothing, tip.ToString(), Description)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        ''' <summary>
        ''' Stored only; the status label's text alignment is not changed, unlike DevExpress, which
        ''' aligns the item's text by this setting.
        ''' </summary>
        Public Property TextAlignment As StringAlignment
    End Class

    ''' <summary>A menu button; its links open below it.</summary>
    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New ItemCollection(Of LinkPersistInfo)
    End Class

    Public Class BarItemLink
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    Public Class LinkPersistInfo
        Inherits BarItemLink

        Public Sub New(item As BarItem, Optional beginGroup As Boolean = False)
            MyBase.New(item, beginGroup)
        End Sub
    End Class

    Public Class BarItemLinkCollection
        Inherits ItemCollection(Of BarItemLink)

        Public Overloads Function Add(item As BarItem, Optional beginGroup As Boolean = False) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            Add(link)
            Return link
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
    End Enum

    ''' <summary>A form with a ribbon; the ribbon items' shortcuts work anywhere in it.</summary>
    Public Class RibbonForm
        Inherits XtraEditors.XtraForm

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DefaultBoolean

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If Ribbon IsNot Nothing Then
                For Each item As BarItem In Ribbon.Items
                    If item.ItemShortcut IsNot Nothing AndAlso item.ItemShortcut.Key = keyData AndAlso item.Enabled Then
                        item.PerformClick(Nothing)
                        Return True
                    End If
                Next
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    Public Class RibbonPage
        Public Property Name As String
        Public Property Text As String = ""
        Public ReadOnly Property Groups As New ItemCollection(Of RibbonPageGroup)
    End Class

    Public Class RibbonPageGroup
        Public Property Name As String
        Public Property Text As String = ""
        ''' <summary>
        ''' Stored only; no caption button is drawn on the group box, unlike DevExpress, which shows
        ''' one on the group caption while this is true.
        ''' </summary>
        Public Property ShowCaptionButton As Boolean = True
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
    End Class

    Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
    End Class

    ''' <summary>The menu under the ribbon's application (File) button.</summary>
    Public Class ApplicationMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A top strip with the File menu, the quick access toolbar items, one tab per page and the
    ''' page header items, over the selected page, whose groups are boxes of item buttons.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly header As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly body As New Panel() With {.Dock = DockStyle.Fill}
        Private ReadOnly pageViews As New Dictionary(Of RibbonPage, Control)
        Private ReadOnly pageTabs As New Dictionary(Of RibbonPage, ToolStripButton)
        Private selected As RibbonPage
        Private built As Boolean

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(body)
            Controls.Add(header)
        End Sub

        Public Property ApplicationButtonDropDownControl As Object
        Public Property ApplicationButtonText As String = "File"
        Public Property ApplicationCaption As String
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem()
        Public Property Images As ImageList
        Public Property LargeImages As ImageList
        Public ReadOnly Property Items As New ItemCollection(Of BarItem)
        Public Property MaxItemId As Integer
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property Pages As New ItemCollection(Of RibbonPage)
        Public ReadOnly Property RepositoryItems As New ItemCollection(Of RepositoryItem)
        ''' <summary>
        ''' RibbonStyle, ShowExpandCollapseButton, ApplicationCaption and RepositoryItems are only
        ''' stored; nothing in this stub draws or uses them, unlike DevExpress, where they change
        ''' how the ribbon looks and edits.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property StatusBar As RibbonStatusBar
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar()

        Public Property SelectedPage As RibbonPage
            Get
                Return selected
            End Get
            Set(value As RibbonPage)
                selected = value
                ShowPage()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Build()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Build()
        End Sub

        ''' <summary>
        ''' Runs once, at EndInit or handle creation, whichever comes first; pages, groups or links
        ''' added later never appear, unlike DevExpress, whose ribbon updates when its collections
        ''' change.
        ''' </summary>
        Private Sub Build()
            If built Then Return
            built = True
            Dim app As New ToolStripDropDownButton(ApplicationButtonText)
            Dim menu As ApplicationMenu = TryCast(ApplicationButtonDropDownControl, ApplicationMenu)
            If menu IsNot Nothing Then AddMenuItems(app.DropDownItems, menu.ItemLinks)
            header.Items.Add(app)
            For Each link As BarItemLink In Toolbar.ItemLinks
                header.Items.Add(MakeButton(link, False))
            Next
            header.Items.Add(New ToolStripSeparator())
            For Each page As RibbonPage In Pages
                Dim tab As New ToolStripButton(page.Text)
                AddHandler tab.Click, Sub() SelectedPage = page
                header.Items.Add(tab)
                pageTabs(page) = tab
                pageViews(page) = MakePage(page)
                body.Controls.Add(pageViews(page))
            Next
            For Each link As BarItemLink In PageHeaderItemLinks
                Dim v As ToolStripItem = MakeButton(link, False)
                v.Alignment = ToolStripItemAlignment.Right
                header.Items.Add(v)
            Next
            If selected Is Nothing AndAlso Pages.Count > 0 Then selected = Pages(0)
            ShowPage()
        End Sub

        Private Function MakePage(page As RibbonPage) As Control
            Dim flow As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True, .Visible = False}
            For Each grp As RibbonPageGroup In page.Groups
                Dim strip As New ToolStrip() With {.Dock = DockStyle.None, .AutoSize = True, .Location = New Point(3, 16),
                    .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(32, 32), .BackColor = Color.Transparent}
                For Each link As BarItemLink In grp.ItemLinks
                    strip.Items.Add(MakeButton(link, True))
                Next
                Dim box As New GroupBox() With {.Text = grp.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                box.Controls.Add(strip)
                flow.Controls.Add(box)
            Next
            Return flow
        End Function

        Private Sub ShowPage()
            If Not built Then Return
            For Each page As RibbonPage In pageViews.Keys
                pageViews(page).Visible = page Is selected
                pageTabs(page).Checked = page Is selected
            Next
        End Sub

        Private Function MakeButton(link As BarItemLink, large As Boolean) As ToolStripItem
            Dim v As ToolStripItem
            Dim subItem As BarSubItem = TryCast(link.Item, BarSubItem)
            If subItem IsNot Nothing Then
                Dim drop As New ToolStripDropDownButton()
                AddMenuItems(drop.DropDownItems, subItem.LinksPersistInfo)
                v = drop
            ElseIf TypeOf link.Item Is BarStaticItem Then
                v = New ToolStripLabel()
            Else
                v = New ToolStripButton()
                AddHandler v.Click, Sub() link.Item.PerformClick(link)
            End If
            v.Image = ImageOf(link.Item, large)
            If large Then v.TextImageRelation = TextImageRelation.ImageAboveText
            link.Item.Attach(v)
            Return v
        End Function

        Private Sub AddMenuItems(target As ToolStripItemCollection, links As IEnumerable(Of BarItemLink))
            For Each link As BarItemLink In links
                If link.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                Dim entry As New ToolStripMenuItem() With {.Image = ImageOf(link.Item, False)}
                Dim subItem As BarSubItem = TryCast(link.Item, BarSubItem)
                If subItem IsNot Nothing Then
                    AddMenuItems(entry.DropDownItems, subItem.LinksPersistInfo)
                Else
                    AddHandler entry.Click, Sub() link.Item.PerformClick(link)
                End If
                link.Item.Attach(entry)
                target.Add(entry)
            Next
        End Sub

        Private Function ImageOf(item As BarItem, large As Boolean) As Image
            Dim useLarge As Boolean = large AndAlso item.LargeImageIndex >= 0
            Dim list As ImageList = If(useLarge, LargeImages, Images)
            Dim index As Integer = If(useLarge, item.LargeImageIndex, item.ImageIndex)
            If list Is Nothing OrElse index < 0 OrElse index >= list.Images.Count Then Return Nothing
            Return list.Images(index)
        End Function
    End Class

    ''' <summary>A status strip showing its linked items' captions; right-aligned ones at the right end.</summary>
    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public Property Ribbon As RibbonControl
        Public Property HideWhenMerging As DefaultBoolean
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()

        ''' <summary>
        ''' Builds the labels once, when the handle is created and Items is still empty; links added
        ''' afterwards are not shown, unlike DevExpress, whose status bar follows its ItemLinks.
        ''' </summary>
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Items.Count > 0 Then Return
            For Each right As Boolean In {False, True}
                If right Then Items.Add(New ToolStripStatusLabel() With {.Spring = True})
                For Each link As BarItemLink In ItemLinks
                    If (link.Item.Alignment = BarItemLinkAlignment.Right) <> right Then Continue For
                    Dim v As New ToolStripStatusLabel()
                    link.Item.Attach(v)
                    Items.Add(v)
                Next
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking
    Public Enum DockingStyle
        ''' <summary>
        ''' Float maps to DockStyle.None, so a floating panel stays inside its parent at its own
        ''' bounds, unlike DevExpress, which moves it to a separate float window.
        ''' </summary>
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Form As ContainerControl
        ''' <summary>
        ''' RootPanels, TopZIndexControls and Form are only stored; each DockPanel docks through its
        ''' own Dock setting, not through this manager.
        ''' </summary>
        Public ReadOnly Property RootPanels As New List(Of DockPanel)
        Public ReadOnly Property TopZIndexControls As New List(Of String)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DockPanelOptions
        ''' <summary>
        ''' Stored only; DockPanel draws no close button, unlike DevExpress, which shows one on the
        ''' panel caption while this is true.
        ''' </summary>
        Public Property ShowCloseButton As Boolean = True
    End Class

    ''' <summary>A panel docked to one side of the form, its Text drawn as a caption above its contents.</summary>
    Public Class DockPanel
        Inherits Panel

        Public Sub New()
            Padding = New Padding(2, 22, 2, 2)
            ResizeRedraw = True
        End Sub

        Public Property ID As Guid
        Public ReadOnly Property Options As New DockPanelOptions()
        Public Property OriginalSize As Size

        Public Shadows Property Dock As DockingStyle
            Get
                Return CType(Array.IndexOf(Styles, MyBase.Dock), DockingStyle)
            End Get
            Set(value As DockingStyle)
                MyBase.Dock = Styles(value)
            End Set
        End Property

        Private Shared ReadOnly Styles As DockStyle() = {DockStyle.None, DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right, DockStyle.Fill}

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.FillRectangle(SystemBrushes.ControlDark, 0, 0, Width, 20)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(4, 0, Width - 8, 20), SystemColors.ControlLightLight, TextFormatFlags.VerticalCenter)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
    End Class

    Public Class ControlContainer
        Inherits Panel

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraNavBar
    Public Class NavBarLinkEventArgs
        Inherits EventArgs

        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub

        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarItem
        Inherits Component

        Public Event LinkClicked As NavBarLinkEventHandler

        Public Property Name As String
        Public Property Caption As String = ""
        Public Property SmallImageIndex As Integer = -1

        Friend Sub PerformClick(link As NavBarItemLink)
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem
    End Class

    Public Class NavBarGroup
        Inherits Component

        Public Property Name As String
        Public Property Caption As String = ""
        ''' <summary>
        ''' Ignored: EndInit lists every group's links whatever Expanded or ActiveGroup says, unlike
        ''' DevExpress, which hides the links of a collapsed group.
        ''' </summary>
        Public Property Expanded As Boolean
        Public Property LargeImageIndex As Integer = -1
        Public ReadOnly Property ItemLinks As New ItemCollection(Of NavBarItemLink)
    End Class

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    ''' <summary>Each group's caption with its items' links below it; a click raises the item's LinkClicked.</summary>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Property ActiveGroup As NavBarGroup
        Public Property LargeImages As ImageList
        Public Property SmallImages As ImageList
        Public ReadOnly Property Groups As New ItemCollection(Of NavBarGroup)
        Public ReadOnly Property Items As New ItemCollection(Of NavBarItem)
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Builds the labels from the collections as they stand; groups, links or captions changed
        ''' later show only when EndInit runs again, which clears and rebuilds everything.
        ''' SmallImageIndex, LargeImageIndex and the image lists are not shown, unlike DevExpress.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Controls.Clear()
            Dim y As Integer = 0
            For Each grp As NavBarGroup In Groups
                Controls.Add(New Label() With {.Text = grp.Caption, .Font = New Font(Font, FontStyle.Bold), .BackColor = SystemColors.ControlDark,
                             .ForeColor = SystemColors.ControlLightLight, .Bounds = New Rectangle(0, y, Width, 22), .TextAlign = ContentAlignment.MiddleLeft,
                             .Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right})
                y += 26
                For Each link As NavBarItemLink In grp.ItemLinks
                    Dim view As New LinkLabel() With {.Text = link.Item.Caption, .Bounds = New Rectangle(12, y, Width - 16, 20)}
                    AddHandler view.LinkClicked, Sub() link.Item.PerformClick(link)
                    Controls.Add(view)
                    y += 22
                Next
                y += 6
            Next
        End Sub
    End Class
End Namespace
