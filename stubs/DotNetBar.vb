' Stand-in for the DotNetBar UI library (DevComponents.DotNetBar), which can't be had here.
' Each control derives from the Windows Forms control it resembles; a Bar and its items are built on
' Windows Forms' ToolStrip classes so that a bar shows its items and they work. Members that only
' style are plain properties. Only the members that the project's files use.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        OfficeXP
        Office2003
        VS2005
        Office2007
        StyleManagerControlled
    End Enum
    Public Enum eButtonColor
        Flat
        Office2007WithBackground
        OrangeWithBackground
        Office2010White
    End Enum
    Public Enum eCornerType
        Inherit
        Square
        Rounded
        Diagonal
    End Enum
    Public Enum eBorderType
        None
        SingleLine
    End Enum
    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum
    Public Enum eDockSide
        None
        Left
        Right
        Top
        Bottom
        Document
    End Enum
    Public Enum eBarType
        Toolbar
        MenuBar
        StatusBar
        DockWindow
    End Enum

    ''' <summary>A colour setting of a style.</summary>
    Public Class ColorProperty
        Public Property Color As Color
    End Class

    ''' <summary>Look of a control or item; kept, not drawn.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerTypeTopLeft As eCornerType
        Public Property CornerTypeTopRight As eCornerType
        Public Property CornerTypeBottomLeft As eCornerType
        Public Property CornerTypeBottomRight As eCornerType
        Public Property GradientAngle As Integer
        Public Property Border As eBorderType
        Public Property Alignment As StringAlignment
        Public ReadOnly Property ForeColor As New ColorProperty
        Public ReadOnly Property BorderColor As New ColorProperty
        Public ReadOnly Property BackColor1 As New ColorProperty
        Public ReadOnly Property BackColor2 As New ColorProperty
    End Class

    Public Class ColorScheme
        Public Property DockSiteBackColor1 As Color
        Public Property DockSiteBackColor2 As Color
    End Class

    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class ButtonX
        Inherits Button
        ''' <summary>Draws the caption itself: Mono leaves it out where a tall fallback font overflows the button.</summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using f As New StringFormat(StringFormatFlags.NoClip) With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center},
                  b As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                e.Graphics.DrawString(Text, Font, b, ClientRectangle, f)
            End Using
        End Sub
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property SymbolColor As Color
        Public Property SymbolSize As Single
        Public Property FocusCuesEnabled As Boolean
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
    End Class

    Public Class PanelX
        Inherits PanelEx
    End Class

    ''' <summary>The items that a bar or an item holds; adding one shows it in the holder's ToolStrip items.</summary>
    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)
        Private ReadOnly target As Func(Of ToolStripItemCollection)
        Friend Sub New(ByVal target As Func(Of ToolStripItemCollection))
            Me.target = target
        End Sub
        Public Sub AddRange(ByVal items As BaseItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            target().Insert(index, item.ToolItem)
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            target().Remove(Me(index).ToolItem)
            MyBase.RemoveItem(index)
        End Sub
        Protected Overrides Sub ClearItems()
            For Each i In Me
                target().Remove(i.ToolItem)
            Next
            MyBase.ClearItems()
        End Sub
        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As BaseItem)
            RemoveItem(index)
            InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>An item of a bar, shown through the ToolStrip item that it wraps.</summary>
    Public MustInherit Class BaseItem
        Inherits Component
        Public ReadOnly ToolItem As ToolStripItem
        Public Event Click As EventHandler
        Protected Sub New(ByVal tool As ToolStripItem)
            ToolItem = tool
            AddHandler tool.Click, Sub(s, e) RaiseEvent Click(Me, e)
        End Sub
        Public Property Name As String
            Get
                Return ToolItem.Name
            End Get
            Set(ByVal value As String)
                ToolItem.Name = value
            End Set
        End Property
        Public Overridable Property Text As String
            Get
                Return ToolItem.Text
            End Get
            Set(ByVal value As String)
                ToolItem.Text = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return ToolItem.Available
            End Get
            Set(ByVal value As Boolean)
                ToolItem.Available = value
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return ToolItem.Enabled
            End Get
            Set(ByVal value As Boolean)
                ToolItem.Enabled = value
            End Set
        End Property
        Public Property Tooltip As String
            Get
                Return ToolItem.ToolTipText
            End Get
            Set(ByVal value As String)
                ToolItem.ToolTipText = value
            End Set
        End Property
        Public Property Image As Image
            Get
                Return ToolItem.Image
            End Get
            Set(ByVal value As Image)
                ToolItem.Image = value
            End Set
        End Property
        Public Property Tag As Object
            Get
                Return ToolItem.Tag
            End Get
            Set(ByVal value As Object)
                ToolItem.Tag = value
            End Set
        End Property
        ''' <summary>
        ''' This is kept, not drawn: no separator shows before the item here. DotNetBar draws a
        ''' group line ahead of an item whose BeginGroup is set.
        ''' </summary>
        Public Property BeginGroup As Boolean
        Public Property Stretch As Boolean
        Public Property AccessibleName As String
        Public Property AccessibleDescription As String
        Public Property AccessibleRole As AccessibleRole
        ''' <summary>A width of its own, in place of the one that fits the item's content.</summary>
        Protected Property FixedWidth As Integer
            Get
                Return ToolItem.Width
            End Get
            Set(ByVal value As Integer)
                ToolItem.AutoSize = False
                ToolItem.Width = value
            End Set
        End Property
        ''' <summary>Clicks the item as the user would.</summary>
        Public Sub PerformClick()
            ToolItem.PerformClick()
        End Sub
    End Class

    ''' <summary>A clickable item; its SubItems drop down as a menu.</summary>
    Public Class ButtonItem
        Inherits BaseItem
        Public ReadOnly SubItems As SubItemsCollection
        Public Sub New()
            MyBase.New(New ToolStripMenuItem)
            SubItems = New SubItemsCollection(Function() CType(ToolItem, ToolStripMenuItem).DropDownItems)
        End Sub
        Public Sub New(ByVal name As String, ByVal text As String)
            Me.New()
            Me.Name = name
            Me.Text = text
        End Sub
        Public Property SubItemsExpandWidth As Integer
        Public Property ImagePaddingWidth As Integer
        Public Property ButtonStyle As Integer
        Public Property FontBold As Boolean
            Get
                Return ToolItem.Font.Bold
            End Get
            Set(ByVal value As Boolean)
                ToolItem.Font = New Font(ToolItem.Font, If(value, FontStyle.Bold, FontStyle.Regular))
            End Set
        End Property
    End Class

    ''' <summary>Shows a line of text.</summary>
    Public Class LabelItem
        Inherits BaseItem
        Public Sub New()
            MyBase.New(New ToolStripLabel)
        End Sub
        Public Sub New(ByVal name As String, ByVal text As String)
            Me.New()
            Me.Name = name
            Me.Text = text
        End Sub
        Public Property Width As Integer
            Get
                Return FixedWidth
            End Get
            Set(ByVal value As Integer)
                FixedWidth = value
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return ToolItem.ForeColor
            End Get
            Set(ByVal value As Color)
                ToolItem.ForeColor = value
            End Set
        End Property
        Public Property TextAlignment As StringAlignment
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property BorderType As eBorderType
        Public Property SymbolColor As Color
        Public Property SymbolSize As Single
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>Hosts a Windows Forms control in a bar.</summary>
    Public MustInherit Class HostItem
        Inherits BaseItem
        Protected Sub New(ByVal control As Control)
            MyBase.New(New ToolStripControlHost(control))
            ' Under Mono a hidden item leaves its control showing; hide it with the item.
            AddHandler ToolItem.AvailableChanged, Sub(s, e) control.Visible = ToolItem.Available
        End Sub
        Protected ReadOnly Property Hosted As Control
            Get
                Return CType(ToolItem, ToolStripControlHost).Control
            End Get
        End Property
        ''' <summary>The hosted control's text.</summary>
        Public Overrides Property Text As String
            Get
                Return Hosted.Text
            End Get
            Set(ByVal value As String)
                Hosted.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A check box in a bar.</summary>
    Public Class CheckBoxItem
        Inherits HostItem
        Public Event CheckedChanged As EventHandler
        Public Sub New()
            MyBase.New(New CheckBox With {.AutoSize = True})
            AddHandler Hosted.TextChanged, Sub(s, e) ToolItem.Width = Hosted.PreferredSize.Width
            AddHandler CType(Hosted, CheckBox).CheckedChanged, Sub(s, e) RaiseEvent CheckedChanged(Me, e)
            ' The host doesn't pass a click of its control on under Mono: the item's Click follows the check.
            AddHandler Hosted.Click, Sub(s, e) ToolItem.PerformClick()
        End Sub
        Public Property Checked As Boolean
            Get
                Return CType(Hosted, CheckBox).Checked
            End Get
            Set(ByVal value As Boolean)
                CType(Hosted, CheckBox).Checked = value
            End Set
        End Property
    End Class

    ''' <summary>A drop-down list in a bar.</summary>
    Public Class ComboBoxItem
        Inherits HostItem
        Public Event TextChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            MyBase.New(New ComboBox)
            AddHandler Combo.TextChanged, Sub(s, e) RaiseEvent TextChanged(Me, e)
            AddHandler Combo.SelectedIndexChanged, Sub(s, e) RaiseEvent SelectedIndexChanged(Me, e)
        End Sub
        Public ReadOnly Property Combo As ComboBox
            Get
                Return CType(Hosted, ComboBox)
            End Get
        End Property
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return Combo.Items
            End Get
        End Property
        Public Property SelectedIndex As Integer
            Get
                Return Combo.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                Combo.SelectedIndex = value
            End Set
        End Property
        Public Property DropDownStyle As ComboBoxStyle
            Get
                Return Combo.DropDownStyle
            End Get
            Set(ByVal value As ComboBoxStyle)
                Combo.DropDownStyle = value
            End Set
        End Property
        Public Property ComboWidth As Integer
            Get
                Return FixedWidth
            End Get
            Set(ByVal value As Integer)
                FixedWidth = value
            End Set
        End Property
        Public Property ComboBoxWidth As Integer
            Get
                Return ComboWidth
            End Get
            Set(ByVal value As Integer)
                ComboWidth = value
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return Combo.DisplayMember
            End Get
            Set(ByVal value As String)
                Combo.DisplayMember = value
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return Combo.ValueMember
            End Get
            Set(ByVal value As String)
                Combo.ValueMember = value
            End Set
        End Property
        Public Property DropDownHeight As Integer
            Get
                Return Combo.DropDownHeight
            End Get
            Set(ByVal value As Integer)
                Combo.DropDownHeight = value
            End Set
        End Property
        ''' <summary>Kept, not passed on: under Mono a list with its own item height drops down blank.</summary>
        Public Property ItemHeight As Integer
        Public Property DropDownWidth As Integer
            Get
                Return Combo.DropDownWidth
            End Get
            Set(ByVal value As Integer)
                Combo.DropDownWidth = value
            End Set
        End Property
    End Class

    ''' <summary>A text box in a bar.</summary>
    Public Class TextBoxItem
        Inherits HostItem
        Public Sub New()
            MyBase.New(New TextBox)
        End Sub
        Public ReadOnly Property TextBox As TextBox
            Get
                Return CType(Hosted, TextBox)
            End Get
        End Property
        Public Property TextBoxWidth As Integer
            Get
                Return FixedWidth
            End Get
            Set(ByVal value As Integer)
                FixedWidth = value
            End Set
        End Property
    End Class

    ''' <summary>A slider in a bar.</summary>
    Public Class SliderItem
        Inherits HostItem
        Public Sub New()
            MyBase.New(New TrackBar With {.AutoSize = False, .Height = 22})
        End Sub
        Public Property Value As Integer
            Get
                Return CType(Hosted, TrackBar).Value
            End Get
            Set(ByVal value As Integer)
                CType(Hosted, TrackBar).Value = value
            End Set
        End Property
    End Class

    ''' <summary>Shows its Control in a bar.</summary>
    Public Class ControlContainerItem
        Inherits HostItem
        Public Sub New()
            MyBase.New(New Panel With {.Size = New Size(1, 1)})
        End Sub
        Public Property AllowItemResize As Boolean
        Public Property Control As Control
            Get
                Dim p = Hosted
                Return If(p.Controls.Count > 0, p.Controls(0), Nothing)
            End Get
            Set(ByVal value As Control)
                Hosted.Controls.Clear()
                If value IsNot Nothing Then
                    Hosted.Size = value.Size
                    value.Location = Point.Empty
                    Hosted.Controls.Add(value)
                    AddHandler value.Resize, Sub(s, e) Hosted.Size = value.Size
                    ' A hidden control takes no room in the bar.
                    AddHandler Hosted.Layout, Sub(s, e) Hosted.Size = Hosted.GetPreferredSize(Size.Empty)
                End If
            End Set
        End Property
    End Class

    ''' <summary>Holds items side by side (or one above the other) inside a bar.</summary>
    Public Class ItemContainer
        Inherits HostItem
        Public ReadOnly SubItems As SubItemsCollection
        Public Sub New()
            MyBase.New(New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True, .BackColor = Color.Transparent})
            Dim strip = CType(Hosted, ToolStrip)
            SubItems = New SubItemsCollection(Function() strip.Items)
            AddHandler strip.SizeChanged, Sub(s, e) ToolItem.Size = strip.Size
        End Sub
        Public Property LayoutOrientation As eOrientation
            Get
                Return If(CType(Hosted, ToolStrip).LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow, eOrientation.Vertical, eOrientation.Horizontal)
            End Get
            Set(ByVal value As eOrientation)
                CType(Hosted, ToolStrip).LayoutStyle = If(value = eOrientation.Vertical, ToolStripLayoutStyle.VerticalStackWithOverflow, ToolStripLayoutStyle.HorizontalStackWithOverflow)
            End Set
        End Property
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ItemSpacing As Integer
        Public Property MinimumSize As Size
    End Class

    ''' <summary>A bar: menu bar, tool bar or status bar, on a ToolStrip.</summary>
    Public Class Bar
        Inherits ToolStrip
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Shadows ReadOnly Items As SubItemsCollection
        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Items = New SubItemsCollection(Function() MyBase.Items)
            GripStyle = ToolStripGripStyle.Hidden
        End Sub
        Public Property AntiAlias As Boolean
        Public Property BarType As eBarType
        Public Property DockSide As eDockSide
        Public Property DockLine As Integer
        Public Property DockOffset As Integer
        Public Property DockTabAlignment As eDockSide
        Public Property FadeEffect As Boolean
        Public Property IsMaximized As Boolean
        Public Property MenuBar As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property ItemSpacing As Integer
        ''' <summary>
        ''' These Can... settings are only kept. The user can't move, dock elsewhere, undock or hide
        ''' this bar, all of which DotNetBar's Bar allows.
        ''' </summary>
        Public Property CanCustomize As Boolean
        Public Property CanDockTop As Boolean
        Public Property CanDockBottom As Boolean
        Public Property CanDockLeft As Boolean
        Public Property CanDockRight As Boolean
        Public Property CanHide As Boolean
        Public Property CanUndock As Boolean
        Public Property CanMove As Boolean
        Public Property RoundCorners As Boolean
        Public Property SingleLineColor As Color
        Public Property TabNavigation As Boolean
        Public Property AccessibleRoleX As AccessibleRole
        Public Property HideWhenInactive As Boolean
        Public Property LayoutOrientation As eOrientation
        Public Property CanMultiSelectItems As Boolean
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        ''' <summary>A horizontal bar is as high as its items, whatever height the designer set.</summary>
        Public Overrides Function GetPreferredSize(ByVal proposedSize As Size) As Size
            Dim fit = MyBase.GetPreferredSize(proposedSize)
            If Orientation = Orientation.Horizontal AndAlso MyBase.Items.Count > 0 Then
                fit.Height = 0
                For Each i As ToolStripItem In MyBase.Items
                    fit.Height = Math.Max(fit.Height, i.GetPreferredSize(Size.Empty).Height + i.Margin.Vertical)
                Next
                fit.Height += Padding.Vertical
            End If
            Return fit
        End Function
        Public ReadOnly Property ColorScheme As New ColorScheme
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>A bar whose items pop up as a context menu.</summary>
    Public Class ContextMenuBar
        Inherits Bar
    End Class

    Public Class DockSite
        Inherits Panel
        Public Property DocumentDockContainer As Object
    End Class

    Public Class PanelDockContainer
        Inherits PanelEx
    End Class

    Public Class DockContainerItem
        Inherits HostItem
        Public Sub New()
            MyBase.New(New Panel)
        End Sub
        ''' <summary>
        ''' This is a plain property here, so the control set on it is never placed in the item's
        ''' panel and doesn't show. DotNetBar's DockContainerItem shows its Control as the item's
        ''' content.
        ''' </summary>
        Public Property Control As Control
    End Class

    ''' <summary>
    ''' In this stub the manager only holds its properties and arranges no bars or dock sites.
    ''' DotNetBar's manager does arrange them for ParentForm.
    ''' </summary>
    Public Class DotNetBarManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ParentForm As Form
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class ExpandableSplitter
        Inherits Splitter
        ''' <summary>
        ''' This is only kept: a click on the splitter doesn't collapse or expand this control, as
        ''' it does with DotNetBar's ExpandableSplitter.
        ''' </summary>
        Public Property ExpandableControl As Control
    End Class

    Public Class ExplorerBar
        Inherits Panel
    End Class

    Public Class ExplorerBarGroupItem
        Inherits ButtonItem
    End Class

    ''' <summary>A tab's button in its TabControl's header; clicking it brings its AttachedControl to the front.</summary>
    Public Class TabItem
        Inherits BaseItem
        Public Sub New()
            MyBase.New(New ToolStripButton)
            AddHandler ToolItem.Click, Sub(s, e) AttachedControl.BringToFront()
        End Sub
        Public Property AttachedControl As Control
    End Class

    Public Class TabControlPanel
        Inherits PanelEx
        Public Property TabItem As TabItem
    End Class

    ''' <summary>Shows its Tabs in a header strip above its panels; the first panel added shows first.</summary>
    Public Class TabControl
        Inherits Panel
        Private ReadOnly Header As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
        Public ReadOnly Tabs As SubItemsCollection
        Public Sub New()
            Controls.Add(Header)
            Tabs = New SubItemsCollection(Function() Header.Items)
        End Sub
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Header.SendToBack()
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' This is kept, not shown, so an empty box shows no watermark here. DotNetBar's TextBoxX
        ''' draws this text in the box while it is empty.
        ''' </summary>
        Public Property WatermarkText As String
        Public Property PreventEnterBeep As Boolean
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CheckValue As Object
        Public Property TrueValue As Object
        Public Property FalseValue As Object
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    Public Class GroupPanel
        Inherits DevComponents.DotNetBar.PanelEx
    End Class

    Public Class ListViewEx
        Inherits ListView
        Public ReadOnly Property Border As New ElementStyle
    End Class

    Public Class ReflectionLabel
        Inherits Label
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Ribbon
    Public Class RibbonClientPanel
        Inherits DevComponents.DotNetBar.PanelEx
        Public ReadOnly Property StyleMouseDown As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property StyleMouseOver As New DevComponents.DotNetBar.ElementStyle
    End Class
End Namespace

Namespace DevComponents.Editors

    Public Class IntegerInput
        Inherits NumericUpDown
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        ''' <summary>
        ''' This is kept, not passed on: the NumericUpDown underneath always shows its up and down
        ''' buttons. DotNetBar's IntegerInput shows them only when ShowUpDown is True.
        ''' </summary>
        Public Property ShowUpDown As Boolean
        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(ByVal v As Integer)
                MyBase.Value = v
            End Set
        End Property
        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(ByVal v As Integer)
                Minimum = v
            End Set
        End Property
        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(ByVal v As Integer)
                Maximum = v
            End Set
        End Property
        ''' <summary>Takes the typed number when focus leaves, as the library's control does; Mono's keeps only the text.</summary>
        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            ValidateEditText()
            MyBase.OnLostFocus(e)
        End Sub
    End Class

    Public Class ComboItem
        Public Property Text As String
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    ''' <summary>The calendar that drops down from a date input; kept, not drawn.</summary>
    Public Class MonthCalendarSettings
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public Property CalendarDimensions As Size
        Public Property TodayButtonVisible As Boolean
    End Class

    Public Class DropDownButtonSettings
        Public Property Visible As Boolean
    End Class

    Public Class DateTimeInput
        Inherits DateTimePicker
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        ''' <summary>
        ''' Its Visible is only kept, since the DateTimePicker underneath always shows its drop-down
        ''' button. DotNetBar's DateTimeInput shows that button only when ButtonDropDown.Visible is
        ''' True.
        ''' </summary>
        Public ReadOnly Property ButtonDropDown As New DropDownButtonSettings
        ''' <summary>
        ''' This is a plain flag here: setting it opens no calendar, and it doesn't follow the
        ''' drop-down. In DotNetBar it opens and closes the popup calendar.
        ''' </summary>
        Public Property IsPopupCalendarOpen As Boolean
        Private empty As Boolean
        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub
        ''' <summary>DateTime.MinValue is no date: the box then shows empty until a date is picked.</summary>
        Public Shadows Property Value As Date
            Get
                Return If(empty, Date.MinValue, MyBase.Value)
            End Get
            Set(ByVal v As Date)
                empty = (v = Date.MinValue)
                CustomFormat = If(empty, " ", Nothing)
                Format = If(empty, DateTimePickerFormat.Custom, DateTimePickerFormat.Short)
                If Not empty Then MyBase.Value = v
            End Set
        End Property
        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            If empty Then Value = MyBase.Value
            MyBase.OnValueChanged(e)
        End Sub
    End Class

End Namespace
