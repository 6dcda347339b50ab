' Stand-in for DevExpress WinForms: XtraEditors (forms, text, button, date, calc, combo, memo,
' check and picture editors, labels, buttons, panels, split container, data navigator), built
' plainly over System.Windows.Forms controls.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        Numeric
        RegEx
        Simple
    End Enum

    Public Class MaskProperties
        ''' <summary>
        ''' MaskType is only stored here, and nothing reads it, so typed text is neither restricted
        ''' nor reformatted. In DevExpress, the mask controls what the user can enter and how the
        ''' text is shown.
        ''' </summary>
        Public Property MaskType As MaskType
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph
        Ellipsis
        Combo
        Delete
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        Squeeze
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    ''' <summary>The items of a ComboBoxEdit, mirrored into its drop-down list.</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)

        Friend Owner As ComboBoxEdit

        Public Sub AddRange(items As Object())
            For Each i As Object In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            Owner.ChangeItems(Sub() Owner.Box.Items.Insert(index, item))
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Owner.ChangeItems(Sub() Owner.Box.Items.RemoveAt(index))
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.ChangeItems(Sub() Owner.Box.Items.Clear())
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            Owner.ChangeItems(Sub() Owner.Box.Items(index) = item)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Enum ExportMode
        [Default]
        Value
        DisplayText
    End Enum

    ''' <summary>An editor's settings; changes are applied to the editor that owns them.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Friend Owner As BaseEdit
        Private readOnlyValue As Boolean

        Public Property Name As String
        ''' <summary>
        ''' AutoHeight is only stored here and never changes the editor's height. In DevExpress, it
        ''' sizes the editor to fit its font and content.
        ''' </summary>
        Public Property AutoHeight As Boolean = True
        Public Property ExportMode As ExportMode

        Public Property [ReadOnly] As Boolean
            Get
                Return readOnlyValue
            End Get
            Set(value As Boolean)
                readOnlyValue = value
                Apply()
            End Set
        End Property

        Protected Sub Apply()
            If Owner IsNot Nothing Then Owner.ApplyProperties()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private maxLengthValue As Integer

        Public ReadOnly Property Mask As New Mask.MaskProperties()

        Public Property MaxLength As Integer
            Get
                Return maxLengthValue
            End Get
            Set(value As Integer)
                maxLengthValue = value
                Apply()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private style As TextEditStyles

        Public Sub New()
            Buttons.Changed = Sub() If Owner IsNot Nothing Then CType(Owner, ButtonEdit).ShowButtons()
        End Sub

        Public ReadOnly Property Buttons As New ItemCollection(Of EditorButton)

        ''' <summary>
        ''' Only ComboBoxEdit reads TextEditStyle here. A ButtonEdit or DateEdit set to
        ''' DisableTextEditor or HideTextEditor still lets the user type in its text box. In
        ''' DevExpress, those values block typing or hide the text box.
        ''' </summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return style
            End Get
            Set(value As TextEditStyles)
                style = value
                Apply()
            End Set
        End Property
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit()
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Items As New ComboBoxItemCollection()
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private captionValue As String = ""

        Public Property Caption As String
            Get
                Return captionValue
            End Get
            Set(value As String)
                captionValue = value
                Apply()
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private mode As PictureSizeMode

        Public Property SizeMode As PictureSizeMode
            Get
                Return mode
            End Get
            Set(value As PictureSizeMode)
                mode = value
                Apply()
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
    End Class

    ''' <summary>
    ''' An editor: a container around one WinForms control that shows EditValue. Text and EditValue
    ''' raise TextChanged and EditValueChanged, so WinForms data binding works both ways; what the
    ''' user changes is written to the bound fields at once.
    ''' </summary>
    Public MustInherit Class BaseEdit
        Inherits Control

        Protected ReadOnly editor As Control
        Protected ReadOnly repo As RepositoryItem
        ''' <summary>True while the inner control is being set from EditValue.</summary>
        Protected pushing As Boolean
        ''' <summary>True while typed text is being read, so the text is not rewritten under the user.</summary>
        Protected typing As Boolean
        Private current As Object
        ''' <summary>The value a binding last showed, and True while a binding is about to show one.</summary>
        Private boundValue As Object
        Private bindingShows As Boolean
        Private tip As SuperToolTip

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            repo = CreateProperties()
            repo.Owner = Me
            editor = CreateEditor()
            editor.Dock = DockStyle.Fill
            Controls.Add(editor)
            AddHandler DataBindings.CollectionChanged, AddressOf BindingAdded
        End Sub

        Protected MustOverride Function CreateEditor() As Control
        Protected MustOverride Function CreateProperties() As RepositoryItem

        Public Property MenuManager As Object
        ''' <summary>
        ''' MenuManager and StyleController are only stored here and have no effect. In DevExpress,
        ''' a style controller's appearance settings are applied to the editors that use it.
        ''' </summary>
        Public Property StyleController As Object

        Public Property SuperTip As SuperToolTip
            Get
                Return tip
            End Get
            Set(value As SuperToolTip)
                tip = value
                SuperToolTip.Apply(editor, value)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return current
            End Get
            Set(newValue As Object)
                If bindingShows Then boundValue = newValue
                bindingShows = False
                If Object.Equals(newValue, current) Then Return
                current = newValue
                ShowValue()
                OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return FormatValue(EditValue)
            End Get
            Set(s As String)
                EditValue = ParseText(s)
            End Set
        End Property

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            OnTextChanged(e)
        End Sub

        Protected Overridable Function FormatValue(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return v.ToString()
        End Function

        Protected Overridable Function ParseText(s As String) As Object
            Return s
        End Function

        ''' <summary>Shows EditValue in the inner control.</summary>
        Friend Overridable Sub ShowValue()
            Dim s As String = FormatValue(EditValue)
            If typing OrElse editor.Text = s Then Return
            pushing = True
            editor.Text = s
            pushing = False
        End Sub

        Friend Overridable Sub ApplyProperties()
        End Sub

        ''' <summary>A null field shows as no value (index -1, unchecked); no value is stored as DBNull.</summary>
        Private Sub BindingAdded(sender As Object, e As CollectionChangeEventArgs)
            Dim b As Binding = TryCast(e.Element, Binding)
            If e.Action <> CollectionChangeAction.Add OrElse b Is Nothing Then Return
            AddHandler b.Format, Sub(s, ce)
                                     bindingShows = b.PropertyName <> "Tag"
                                     If ce.Value IsNot Nothing AndAlso Not TypeOf ce.Value Is DBNull Then Return
                                     If ce.DesiredType Is GetType(Integer) Then ce.Value = -1
                                     If ce.DesiredType Is GetType(Boolean) Then ce.Value = False
                                 End Sub
            AddHandler b.Parse, Sub(s, ce) If ce.Value Is Nothing Then ce.Value = DBNull.Value
        End Sub

        ''' <summary>
        ''' A value the user gave: it becomes EditValue and goes to the bound fields at once (Mono's
        ''' Form.Validate does not validate controls, and toolbar clicks take no focus). As .NET's
        ''' CurrencyManager does for the current row, the write begins an edit of the row, so it stays
        ''' pending until the edit ends; the editor then shows what the field took.
        ''' </summary>
        Protected Sub UserChanged(newValue As Object)
            EditValue = newValue
            WriteBindings()
        End Sub

        Private Sub WriteBindings()
            For Each b As Binding In DataBindings
                If Not b.IsBinding OrElse b.DataSourceUpdateMode = DataSourceUpdateMode.Never OrElse b.BindingManagerBase.Count = 0 Then Continue For
                Dim row As IEditableObject = TryCast(b.BindingManagerBase.Current, IEditableObject)
                If row IsNot Nothing Then row.BeginEdit()
                b.WriteValue()
                b.ReadValue()
            Next
        End Sub

        ''' <summary>
        ''' Leaving the editor writes its value only when it differs from what a binding last showed:
        ''' Mono's Binding would write every bound value back on validation, changed or not, where
        ''' .NET writes only a changed one.
        ''' </summary>
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            If Not Object.Equals(EditValue, boundValue) Then MyBase.OnValidating(e)
        End Sub

        ''' <summary>An editor whose list has no rows shows no value, as in .NET; Mono's Binding leaves it as it was.</summary>
        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            For Each b As Binding In DataBindings
                If b.BindingManagerBase Is Nothing Then Continue For
                RemoveHandler b.BindingManagerBase.PositionChanged, AddressOf ListPositionChanged
                AddHandler b.BindingManagerBase.PositionChanged, AddressOf ListPositionChanged
            Next
        End Sub

        Private Sub ListPositionChanged(sender As Object, e As EventArgs)
            If CType(sender, BindingManagerBase).Count > 0 Then Return
            bindingShows = True
            EditValue = Nothing
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            editor.Focus()
        End Sub
    End Class

    Public Class TextEdit
        Inherits BaseEdit

        Public Sub New()
            AddHandler editor.TextChanged, AddressOf EditorTextChanged
            AddHandler editor.Validated, Sub() ShowValue()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return CType(repo, RepositoryItemTextEdit)
            End Get
        End Property

        Protected Overrides Function CreateEditor() As Control
            Return New TextBox()
        End Function

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        ''' <summary>Typed text is read as the value at once; the text is shown formatted again on leaving.</summary>
        Private Sub EditorTextChanged(sender As Object, e As EventArgs)
            If pushing Then Return
            typing = True
            UserChanged(ParseText(editor.Text))
            typing = False
        End Sub

        Friend Overrides Sub ApplyProperties()
            Dim box As TextBox = TryCast(editor, TextBox)
            If box Is Nothing Then Return
            box.ReadOnly = Properties.ReadOnly
            If Properties.MaxLength > 0 Then box.MaxLength = Properties.MaxLength
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(repo, RepositoryItemMemoEdit)
            End Get
        End Property

        Public Property UseOptimizedRendering As Boolean

        Protected Overrides Function CreateEditor() As Control
            Return New TextBox() With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical}
        End Function

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function
    End Class

    ''' <summary>A text editor with buttons at its right that raise ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly shown As New List(Of Button)

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(repo, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function

        ''' <summary>Combo and calc editors open their list in the inner control instead.</summary>
        Protected Overridable ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Sub ShowButtons()
            For Each b As Button In shown
                Controls.Remove(b)
                b.Dispose()
            Next
            shown.Clear()
            If Not ShowsButtons Then Return
            For Each eb As EditorButton In Properties.Buttons
                Dim b As New Button() With {.Dock = DockStyle.Right, .Width = 20, .TabStop = False, .Tag = eb}
                b.Text = If(eb.Kind = ButtonPredefines.Combo, "v", If(eb.Kind = ButtonPredefines.Delete, "x", "..."))
                AddHandler b.Click, Sub() OnButtonClick(New ButtonPressedEventArgs(eb))
                Controls.Add(b)
                shown.Add(b)
            Next
        End Sub

        Protected Overridable Sub OnButtonClick(e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub
    End Class

    ''' <summary>A date editor: EditValue is Nothing or DBNull when empty, else a Date.</summary>
    Public Class DateEdit
        Inherits ButtonEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(repo, RepositoryItemDateEdit)
            End Get
        End Property

        ''' <summary>The date shown, or Date.MinValue when empty.</summary>
        Public Property DateTime As Date
            Get
                If TypeOf EditValue Is Date Then Return CDate(EditValue)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function

        Protected Overrides Function FormatValue(v As Object) As String
            If TypeOf v Is Date Then Return CDate(v).ToShortDateString()
            Return MyBase.FormatValue(v)
        End Function

        Protected Overrides Function ParseText(s As String) As Object
            Dim d As Date
            If s.Trim() = "" Then Return Nothing
            If Date.TryParse(s, d) Then Return d
            Return EditValue
        End Function

        ''' <summary>The drop-down button opens a calendar; picking a day sets the value.</summary>
        Protected Overrides Sub OnButtonClick(e As ButtonPressedEventArgs)
            If Properties.ReadOnly Then Return
            Dim cal As New MonthCalendar() With {.MaxSelectionCount = 1}
            If TypeOf EditValue Is Date Then cal.SetDate(CDate(EditValue))
            Dim drop As New ToolStripDropDown()
            drop.Items.Add(New ToolStripControlHost(cal))
            AddHandler cal.DateSelected, Sub(s, de)
                                             UserChanged(de.Start.Date)
                                             drop.Close()
                                             editor.Focus()
                                         End Sub
            drop.Show(Me, 0, Height)
        End Sub
    End Class

    Public Class CalcEdit
        Inherits ButtonEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return CType(repo, RepositoryItemCalcEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCalcEdit()
        End Function

        ''' <summary>
        ''' CalcEdit shows no buttons here and opens no popup, so the value can only be typed and is
        ''' parsed as a Decimal. In DevExpress, CalcEdit's drop-down button opens a calculator.
        ''' </summary>
        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Function ParseText(s As String) As Object
            Dim d As Decimal
            If s.Trim() = "" Then Return Nothing
            If Decimal.TryParse(s, d) Then Return d
            Return EditValue
        End Function
    End Class

    ''' <summary>A combo box: EditValue is the text or chosen item, SelectedIndex its place in Properties.Items.</summary>
    Public Class ComboBoxEdit
        Inherits ButtonEdit

        Private lastIndex As Integer = -1

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Properties.Items.Owner = Me
            AddHandler Box.SelectedIndexChanged, Sub() If Not pushing AndAlso Box.SelectedIndex >= 0 Then UserChanged(Box.SelectedItem)
            ' Opening the list takes the focus, as in .NET, so that Escape then closes it.
            AddHandler Box.DropDown, Sub() Box.Focus()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return CType(repo, RepositoryItemComboBox)
            End Get
        End Property

        Friend ReadOnly Property Box As ComboBox
            Get
                Return CType(editor, ComboBox)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.IndexOf(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property

        Protected Overrides Function CreateEditor() As Control
            Return New ComboBox()
        End Function

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function

        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            If SelectedIndex = lastIndex Then Return
            lastIndex = SelectedIndex
            RaiseEvent SelectedIndexChanged(Me, e)
        End Sub

        ''' <summary>Changes the drop-down's items; the value stays, as a combo's value is its text, in the list or not.</summary>
        Friend Sub ChangeItems(change As Action)
            pushing = True
            change()
            pushing = False
            ShowValue()
        End Sub

        Friend Overrides Sub ShowValue()
            If Box.DropDownStyle <> ComboBoxStyle.DropDownList Then
                MyBase.ShowValue()
                Return
            End If
            pushing = True
            Box.SelectedIndex = Box.Items.IndexOf(If(EditValue, ""))
            pushing = False
        End Sub

        Friend Overrides Sub ApplyProperties()
            Dim hide As Boolean = Properties.TextEditStyle <> TextEditStyles.Standard
            Box.DropDownStyle = If(hide, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            ' ReadOnly disables the whole combo box here, so it cannot be focused and its text
            ' cannot be selected. In DevExpress, a read-only editor stays enabled and only blocks
            ' changes to its value.
            Box.Enabled = Not Properties.ReadOnly
            ShowValue()
        End Sub
    End Class

    Public Class CheckEdit
        Inherits BaseEdit

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            AddHandler Box.CheckedChanged, AddressOf BoxCheckedChanged
            EditValue = False
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return CType(repo, RepositoryItemCheckEdit)
            End Get
        End Property

        Private ReadOnly Property Box As CheckBox
            Get
                Return CType(editor, CheckBox)
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function CreateEditor() As Control
            Return New CheckBox()
        End Function

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function

        Friend Overrides Sub ShowValue()
            pushing = True
            Box.Checked = TypeOf EditValue Is Boolean AndAlso CBool(EditValue)
            pushing = False
        End Sub

        Private Sub BoxCheckedChanged(sender As Object, e As EventArgs)
            If Not pushing Then UserChanged(Box.Checked)
            RaiseEvent CheckedChanged(Me, e)
        End Sub

        Friend Overrides Sub ApplyProperties()
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
        End Sub
    End Class

    ''' <summary>
    ''' Shows an image. Image and EditValue are the same value: an Image, the bytes of one, or
    ''' Nothing/DBNull. Image is typed Object so that Mono's data binding can pass a null field to it.
    ''' </summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Public Event ImageChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return CType(repo, RepositoryItemPictureEdit)
            End Get
        End Property

        Public Property Image As Object
            Get
                Return EditValue
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function CreateEditor() As Control
            Return New PictureBox()
        End Function

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            RaiseEvent ImageChanged(Me, e)
        End Sub

        Friend Overrides Sub ShowValue()
            Dim bytes As Byte() = TryCast(EditValue, Byte())
            If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                CType(editor, PictureBox).Image = Drawing.Image.FromStream(New IO.MemoryStream(bytes))
            Else
                CType(editor, PictureBox).Image = TryCast(EditValue, Drawing.Image)
            End If
        End Sub

        Friend Overrides Sub ApplyProperties()
            ' The array is indexed by the enum's position, so Clip maps to Normal and both Zoom
            ' and Squeeze map to Zoom. As a result, a picture smaller than the box is enlarged
            ' under Squeeze. In DevExpress, Squeeze shows a smaller picture at its own size and
            ' shrinks only a larger one.
            Dim modes As PictureBoxSizeMode() = {PictureBoxSizeMode.Normal, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.Zoom}
            CType(editor, PictureBox).SizeMode = modes(Properties.SizeMode)
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public Property StyleController As Object
    End Class

    Public Class SimpleButton
        Inherits Button

        Private tip As SuperToolTip

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property StyleController As Object

        Public Property SuperTip As SuperToolTip
            Get
                Return tip
            End Get
            Set(value As SuperToolTip)
                tip = value
                SuperToolTip.Apply(Me, value)
            End Set
        End Property
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SplitGroupPanel
        Inherits Panel
    End Class

    ''' <summary>Two panels with a splitter between: side by side when Horizontal, else one above the other.</summary>
    Public Class SplitContainerControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly bar As New Splitter()
        Private isHorizontal As Boolean = True

        Public Sub New()
            Panel2.Dock = DockStyle.Fill
            Controls.AddRange(New Control() {Panel2, bar, Panel1})
            Arrange()
        End Sub

        Public ReadOnly Property Panel1 As New SplitGroupPanel()
        Public ReadOnly Property Panel2 As New SplitGroupPanel()

        Public Property Horizontal As Boolean
            Get
                Return isHorizontal
            End Get
            Set(value As Boolean)
                isHorizontal = value
                Arrange()
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return If(isHorizontal, Panel1.Width, Panel1.Height)
            End Get
            Set(value As Integer)
                If isHorizontal Then Panel1.Width = value Else Panel1.Height = value
            End Set
        End Property

        Private Sub Arrange()
            Panel1.Dock = If(isHorizontal, DockStyle.Left, DockStyle.Top)
            bar.Dock = Panel1.Dock
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum NavigatorButtonType
        Custom
        First
        Prev
        [Next]
        Last
        Append
        Remove
        EndEdit
        CancelEdit
    End Enum

    ''' <summary>A small glyph button, so that all of a navigator's buttons fit at its designed size.</summary>
    Public Class NavigatorButton
        Friend ReadOnly View As New ToolStripButton() With {.AutoSize = False, .Size = New Size(17, 17), .Margin = Padding.Empty, .Padding = Padding.Empty}
        Private shown As Boolean = True

        Friend Sub New(type As NavigatorButtonType, glyph As String)
            ButtonType = type
            View.Text = glyph
            View.ToolTipText = type.ToString()
        End Sub

        Public ReadOnly Property ButtonType As NavigatorButtonType

        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(value As Boolean)
                shown = value
                View.Available = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return View.Enabled
            End Get
            Set(value As Boolean)
                View.Enabled = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This stub has no NextPage or PrevPage buttons. DevExpress's DataNavigator has both.
    ''' </summary>
    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton(NavigatorButtonType.First, "|<")
        Public ReadOnly Property Prev As New NavigatorButton(NavigatorButtonType.Prev, "<")
        Public ReadOnly Property [Next] As New NavigatorButton(NavigatorButtonType.Next, ">")
        Public ReadOnly Property Last As New NavigatorButton(NavigatorButtonType.Last, ">|")
        Public ReadOnly Property Append As New NavigatorButton(NavigatorButtonType.Append, "+")
        Public ReadOnly Property Remove As New NavigatorButton(NavigatorButtonType.Remove, "-")
        Public ReadOnly Property EndEdit As New NavigatorButton(NavigatorButtonType.EndEdit, "ok")
        Public ReadOnly Property CancelEdit As New NavigatorButton(NavigatorButtonType.CancelEdit, "x")

        Friend Function All() As NavigatorButton()
            Return {First, Prev, [Next], Last, Append, Remove, EndEdit, CancelEdit}
        End Function
    End Class

    Public Class NavigatorButtonClickEventArgs
        Inherits EventArgs

        Public Sub New(button As NavigatorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As NavigatorButton
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub NavigatorButtonClickEventHandler(sender As Object, e As NavigatorButtonClickEventArgs)

    ''' <summary>
    ''' A strip of buttons that move through, add to, remove from, end or cancel the edit of its
    ''' DataSource, a BindingSource. Each raises ButtonClick first; one the handler leaves unhandled
    ''' then does the BindingSource's own action. The strip ends with the record number and count.
    ''' </summary>
    Public Class DataNavigator
        Inherits Control

        Private ReadOnly strip As New ToolStrip() With {.Dock = DockStyle.Fill, .AutoSize = False, .GripStyle = ToolStripGripStyle.Hidden, .Padding = Padding.Empty,
            .LayoutStyle = ToolStripLayoutStyle.Flow, .Font = New Font(FontFamily.GenericSansSerif, 7)}
        Private ReadOnly position As New ToolStripLabel()
        Private source As BindingSource

        Public Event ButtonClick As NavigatorButtonClickEventHandler

        Public Sub New()
            For Each b As NavigatorButton In Buttons.All()
                AddHandler b.View.Click, Sub() OnButtonClick(b)
                strip.Items.Add(b.View)
            Next
            strip.Items.Add(position)
            Controls.Add(strip)
        End Sub

        Public ReadOnly Property Buttons As New NavigatorButtons()
        Public Property StyleController As Object

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                If source IsNot Nothing Then
                    RemoveHandler source.PositionChanged, AddressOf ShowPosition
                    RemoveHandler source.ListChanged, AddressOf ListChanged
                End If
                ' Only a BindingSource is accepted here. Any other value, such as a DataTable or a
                ' plain list, leaves the navigator with no source, so its buttons take no action
                ' and no position is shown. In DevExpress, DataNavigator also accepts other list
                ' data sources directly.
                source = TryCast(value, BindingSource)
                If source IsNot Nothing Then
                    AddHandler source.PositionChanged, AddressOf ShowPosition
                    AddHandler source.ListChanged, AddressOf ListChanged
                End If
                ShowPosition(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowPosition(sender As Object, e As EventArgs)
            position.Text = If(source Is Nothing OrElse source.Count = 0, "", String.Format("{0} of {1}", source.Position + 1, source.Count))
        End Sub

        Private Sub ListChanged(sender As Object, e As ListChangedEventArgs)
            ShowPosition(sender, e)
        End Sub

        Private Sub OnButtonClick(b As NavigatorButton)
            Dim e As New NavigatorButtonClickEventArgs(b)
            RaiseEvent ButtonClick(Me, e)
            If e.Handled OrElse source Is Nothing Then Return
            Select Case b.ButtonType
                Case NavigatorButtonType.First : source.MoveFirst()
                Case NavigatorButtonType.Prev : source.MovePrevious()
                Case NavigatorButtonType.Next : source.MoveNext()
                Case NavigatorButtonType.Last : source.MoveLast()
                Case NavigatorButtonType.Append : source.AddNew()
                Case NavigatorButtonType.Remove : If source.Count > 0 Then source.RemoveCurrent()
                Case NavigatorButtonType.EndEdit : source.EndEdit()
                Case NavigatorButtonType.CancelEdit : source.CancelEdit()
            End Select
        End Sub
    End Class
End Namespace
