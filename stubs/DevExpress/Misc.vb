' Stand-in for DevExpress WinForms: shared enums, super tooltips, look and feel, skins,
' the splash screen manager and XtraTab tabs, built plainly over System.Windows.Forms.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils
    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class ItemCollection(Of T)
        Inherits Collection(Of T)

        Friend Changed As Action

        Public Sub AddRange(items As IEnumerable(Of T))
            For Each i As T In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum Locations
        [Default]
        Top
        Bottom
        Left
        Right
    End Enum

    Public Class ToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    ''' <summary>A tooltip made of items; shown as their texts, one a line.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)

        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text))
        End Function

        ''' <summary>The one ToolTip component every stand-in control shows its super tip through.</summary>
        Friend Shared ReadOnly Tips As New ToolTip()

        Friend Shared Sub Apply(ctl As Control, tip As SuperToolTip)
            Tips.SetToolTip(ctl, If(tip Is Nothing, Nothing, tip.ToString()))
        End Sub
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    ''' <summary>Look and feel settings; only the skin name is kept.</summary>
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel()
        Public Property SkinName As String = "DevExpress Style"

        Public Overrides Function ToString() As String
            Return SkinName
        End Function
    End Class

    ''' <summary>Sets the application's default look and feel, which is UserLookAndFeel.Default.</summary>
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public NotInheritable Class BonusSkins
        ''' <summary>Skins are not drawn by the stand-in, so there is nothing to register.</summary>
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>Base form of a splash screen: borderless and centred.</summary>
    Public Class SplashScreen
        Inherits Form

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
        End Sub
    End Class

    ''' <summary>Shows a splash form of the given type at once and closes it when the parent form is shown or disposed.</summary>
    Public Class SplashScreenManager
        Inherits Component

        Private splash As Form

        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            splash = CType(Activator.CreateInstance(splashFormType), Form)
            splash.Show()
            splash.Update()
            AddHandler parentForm.Shown, AddressOf CloseSplash
            AddHandler parentForm.Disposed, AddressOf CloseSplash
        End Sub

        Private Sub CloseSplash(sender As Object, e As EventArgs)
            If splash IsNot Nothing Then splash.Close()
            splash = Nothing
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class
End Namespace
