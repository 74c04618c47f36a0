' Stand-in for ComponentOne C1.Win.C1Ribbon (the vendor's library can't be had here): only the members the
' program uses, written from its callers. The ribbon is a plain WinForms TabControl; each tab page holds its
' groups (group boxes), each group its items. Every ribbon item keeps its own state (pressed, checked, text,
' value) and shows it on a plain WinForms control; a click changes the state first and then raises the item's
' event with the item itself as sender.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace C1.Win.C1Ribbon

    ''' <summary>
    ''' Only two styles are defined in this stub, while the real VisualStyle enumeration of the
    ''' ribbon library has many more, so a style outside these two cannot be named here.
    ''' </summary>
    Public Enum VisualStyle
        Custom
        Office2010Blue
    End Enum

    ''' <summary>Base of every ribbon item; each item owns the WinForms control that shows it.</summary>
    Public MustInherit Class RibbonItem
        Inherits Component

        Private Shared ReadOnly _toolTips As New ToolTip()
        Private _text As String = ""
        Private _toolTip As String = ""
        Private _enabled As Boolean = True
        Private _smallImage As Image

        ''' <summary>The group or toolbar the item was added to.</summary>
        Friend Property Owner As Object

        Friend MustOverride ReadOnly Property View As Control

        Public Property Name As String = ""
        Public Property Tag As Object

        Public Overridable Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                OnTextChanged()
            End Set
        End Property

        Protected Overridable Sub OnTextChanged()
            View.Text = _text
        End Sub

        Public Property SmallImage As Image
            Get
                Return _smallImage
            End Get
            Set(value As Image)
                _smallImage = value
                Dim button = TryCast(View, ButtonBase)
                If button IsNot Nothing Then
                    button.Image = value
                    button.TextImageRelation = TextImageRelation.ImageBeforeText
                End If
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                _toolTips.SetToolTip(View, _toolTip)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                View.Enabled = value
            End Set
        End Property

        ''' <summary>The ribbon the item sits in (through its group and tab, or its toolbar), if any.</summary>
        Friend ReadOnly Property Ribbon As C1Ribbon
            Get
                Dim group = TryCast(Owner, RibbonGroup)
                If group IsNot Nothing AndAlso group.Tab IsNot Nothing Then Return group.Tab.Ribbon
                Dim toolBar = TryCast(Owner, RibbonToolBarBase)
                If toolBar IsNot Nothing Then Return toolBar.Ribbon
                Return Nothing
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return _text
        End Function

        Protected Shared Function MakeButton(Of T As {ButtonBase, New})() As T
            Dim button As New T()
            button.AutoSize = True
            button.FlatStyle = FlatStyle.Flat
            button.Margin = New Padding(1)
            Return button
        End Function
    End Class

    ''' <summary>Items of a group or toolbar; adding an item puts its control into the owner's view.</summary>
    Public Class RibbonItemCollection
        Inherits Collection(Of RibbonItem)

        Private ReadOnly _owner As Object
        Private ReadOnly _host As Control

        Friend Sub New(ByVal owner As Object, ByVal host As Control)
            _owner = owner
            _host = host
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RibbonItem)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _host.Controls.Add(item.View)
            _host.Controls.SetChildIndex(item.View, index)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item = Me(index)
            MyBase.RemoveItem(index)
            item.Owner = Nothing
            _host.Controls.Remove(item.View)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each ribbonItem As RibbonItem In Me
                ribbonItem.Owner = Nothing
            Next
            MyBase.ClearItems()
            _host.Controls.Clear()
        End Sub
    End Class

    Public Class RibbonButton
        Inherits RibbonItem

        Private ReadOnly _button As Button = MakeButton(Of Button)()

        Public Event Click As EventHandler

        Public Sub New()
            AddHandler _button.Click, Sub() PerformClick()
        End Sub

        Friend Overrides ReadOnly Property View As Control
            Get
                Return _button
            End Get
        End Property

        Public Property ShortcutKeys As Keys

        Public Sub PerformClick()
            If Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' A button that stays pressed. Buttons sharing a ToggleGroupName within one ribbon (or one group when the
    ''' group is not on a ribbon) act as radio buttons: pressing one releases the others, and clicking the
    ''' pressed one leaves it pressed. Without a group name a click toggles the state.
    ''' </summary>
    Public Class RibbonToggleButton
        Inherits RibbonItem

        Private Shared ReadOnly PressedColor As Color = Color.FromArgb(255, 214, 140)
        Private ReadOnly _box As CheckBox = MakeButton(Of CheckBox)()
        Private _pressed As Boolean

        Public Event Click As EventHandler

        Public Sub New()
            _box.Appearance = Appearance.Button
            _box.AutoCheck = False
            AddHandler _box.Click, Sub() PerformClick()
        End Sub

        Friend Overrides ReadOnly Property View As Control
            Get
                Return _box
            End Get
        End Property

        Public Property ToggleGroupName As String = ""

        Public Property Pressed As Boolean
            Get
                Return _pressed
            End Get
            Set(value As Boolean)
                _pressed = value
                _box.Checked = value
                _box.BackColor = If(value, PressedColor, SystemColors.Control)
                If value AndAlso Not String.IsNullOrEmpty(ToggleGroupName) Then
                    For Each other In ToggleGroupMembers()
                        If other IsNot Me Then other.Pressed = False
                    Next
                End If
            End Set
        End Property

        ''' <summary>The toggle buttons with the same ToggleGroupName in this button's ribbon or group.</summary>
        Private Function ToggleGroupMembers() As IEnumerable(Of RibbonToggleButton)
            Dim items As IEnumerable(Of RibbonItem)
            Dim ribbon = Me.Ribbon
            If ribbon IsNot Nothing Then
                items = ribbon.AllItems()
            ElseIf TypeOf Owner Is RibbonGroup Then
                items = DirectCast(Owner, RibbonGroup).Items
            Else
                items = New RibbonItem() {}
            End If
            Return items.OfType(Of RibbonToggleButton)().Where(Function(b) b.ToggleGroupName = ToggleGroupName)
        End Function

        ''' <summary>What a mouse click does: change the pressed state, then raise Click.</summary>
        Public Sub PerformClick()
            If Not Enabled Then Return
            If String.IsNullOrEmpty(ToggleGroupName) Then
                Pressed = Not Pressed
            Else
                Pressed = True
            End If
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonCheckBox
        Inherits RibbonItem

        Private ReadOnly _box As CheckBox = MakeButton(Of CheckBox)()

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            _box.FlatStyle = FlatStyle.Standard
            AddHandler _box.CheckedChanged, Sub() RaiseEvent CheckedChanged(Me, EventArgs.Empty)
        End Sub

        Friend Overrides ReadOnly Property View As Control
            Get
                Return _box
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return _box.Checked
            End Get
            Set(value As Boolean)
                _box.Checked = value
            End Set
        End Property
    End Class

    ''' <summary>A thin vertical line between items.</summary>
    Public Class RibbonSeparator
        Inherits RibbonItem

        Private ReadOnly _line As New Label() With {.Width = 2, .Height = 60, .BorderStyle = BorderStyle.Fixed3D, .Margin = New Padding(3, 1, 3, 1)}

        Friend Overrides ReadOnly Property View As Control
            Get
                Return _line
            End Get
        End Property

        Protected Overrides Sub OnTextChanged()
        End Sub
    End Class

    ''' <summary>Base of the items shown as a label followed by an edit field.</summary>
    Public MustInherit Class RibbonLabeledItem
        Inherits RibbonItem

        Private ReadOnly _panel As New FlowLayoutPanel() With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                                                                .WrapContents = False, .Margin = New Padding(1)}
        Private ReadOnly _label As New Label() With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft, .Margin = New Padding(0, 3, 2, 0)}

        Protected Sub New(ByVal editor As Control)
            editor.Margin = New Padding(0)
            _panel.Controls.Add(_label)
            _panel.Controls.Add(editor)
        End Sub

        Friend Overrides ReadOnly Property View As Control
            Get
                Return _panel
            End Get
        End Property

        Protected MustOverride ReadOnly Property Editor As Control

        Public Property Label As String
            Get
                Return _label.Text
            End Get
            Set(value As String)
                _label.Text = value
            End Set
        End Property

        Public Property LabelWidth As Integer
            Get
                Return _label.Width
            End Get
            Set(value As Integer)
                _label.AutoSize = False
                _label.Width = value
            End Set
        End Property

        Public Property TextAreaWidth As Integer
            Get
                Return Editor.Width
            End Get
            Set(value As Integer)
                Editor.Width = value
            End Set
        End Property
    End Class

    Public Class RibbonTextBox
        Inherits RibbonLabeledItem

        Private ReadOnly _textBox As TextBox

        Public Event KeyPress As KeyPressEventHandler

        Public Sub New()
            Me.New(New TextBox())
        End Sub

        Private Sub New(ByVal textBox As TextBox)
            MyBase.New(textBox)
            _textBox = textBox
            AddHandler _textBox.KeyPress, Sub(s, e) RaiseEvent KeyPress(Me, e)
        End Sub

        Protected Overrides ReadOnly Property Editor As Control
            Get
                Return _textBox
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return _textBox.Text
            End Get
            Set(value As String)
                _textBox.Text = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A number field that may be empty (ValueIsNull). Typed text is taken on Enter or when the field is left;
    ''' ValueChanged is raised whenever Value changes, by typing or by code.
    ''' </summary>
    Public Class RibbonNumericBox
        Inherits RibbonLabeledItem

        Private ReadOnly _textBox As TextBox
        Private _value As Decimal
        Private _valueIsNull As Boolean = True
        Private _format As String = ""

        Public Event ValueChanged As EventHandler

        Public Sub New()
            Me.New(New TextBox() With {.TextAlign = HorizontalAlignment.Right})
        End Sub

        Private Sub New(ByVal textBox As TextBox)
            MyBase.New(textBox)
            _textBox = textBox
            AddHandler _textBox.KeyDown, Sub(s, e)
                                             If e.KeyCode = Keys.Enter Then TakeTypedText()
                                         End Sub
            AddHandler _textBox.Leave, Sub() TakeTypedText()
        End Sub

        Protected Overrides ReadOnly Property Editor As Control
            Get
                Return _textBox
            End Get
        End Property

        Public Property Maximum As Decimal = 100D

        Public Property Format As String
            Get
                Return _format
            End Get
            Set(value As String)
                _format = If(value, "")
                ShowValue()
            End Set
        End Property

        Public Property Value As Decimal
            Get
                Return _value
            End Get
            Set(value As Decimal)
                Dim changed = _valueIsNull OrElse value <> _value
                _value = value
                _valueIsNull = False
                ShowValue()
                If changed Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ValueIsNull As Boolean
            Get
                Return _valueIsNull
            End Get
            Set(value As Boolean)
                _valueIsNull = value
                ShowValue()
            End Set
        End Property

        Private Sub ShowValue()
            _textBox.Text = If(_valueIsNull, "", _value.ToString(_format))
        End Sub

        Private Sub TakeTypedText()
            Dim typed = _textBox.Text.Trim()
            Dim number As Decimal
            If typed = "" Then
                If Not _valueIsNull Then
                    _valueIsNull = True
                    RaiseEvent ValueChanged(Me, EventArgs.Empty)
                End If
            ElseIf Decimal.TryParse(typed, number) Then
                Value = Math.Min(Maximum, Math.Max(0D, number))
            Else
                ShowValue()
            End If
        End Sub
    End Class

    ''' <summary>A combo box whose items may be any objects, ribbon buttons among them (shown by their Text).</summary>
    Public Class RibbonComboBox
        Inherits RibbonLabeledItem

        Private ReadOnly _combo As ComboBox

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Me.New(New ComboBox())
        End Sub

        Private Sub New(ByVal combo As ComboBox)
            MyBase.New(combo)
            _combo = combo
            AddHandler _combo.SelectedIndexChanged, Sub() RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides ReadOnly Property Editor As Control
            Get
                Return _combo
            End Get
        End Property

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return _combo.Items
            End Get
        End Property

        Public Property MaxDropDownItems As Integer
            Get
                Return _combo.MaxDropDownItems
            End Get
            Set(value As Integer)
                _combo.MaxDropDownItems = value
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _combo.SelectedIndex
            End Get
            Set(value As Integer)
                _combo.SelectedIndex = value
            End Set
        End Property

        Public ReadOnly Property SelectedItem As Object
            Get
                Return _combo.SelectedItem
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return _combo.Text
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then _combo.SelectedIndex = -1
                _combo.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A group of items on a tab, shown as a group box; the launcher button raises DialogLauncherClick.</summary>
    Public Class RibbonGroup
        Inherits Component

        ''' <summary>The height of the item area: items stand top-down in columns of this height.</summary>
        Private Const ItemAreaHeight As Integer = 63
        Private ReadOnly _box As New GroupBox() With {.Margin = New Padding(2, 0, 2, 0), .Height = 15 + ItemAreaHeight + 4}
        Private ReadOnly _itemArea As New Panel() With {.Location = New Point(3, 15), .Height = ItemAreaHeight}
        Private ReadOnly _launcher As New Button() With {.Text = "...", .Size = New Size(18, 13), .FlatStyle = FlatStyle.Flat,
                                                         .Visible = False, .Font = New Font(FontFamily.GenericSansSerif, 6.0!)}
        Private _arranging As Boolean

        Public Event DialogLauncherClick As EventHandler

        Public Sub New()
            _launcher.FlatAppearance.BorderSize = 0
            _box.Controls.Add(_itemArea)
            _box.Controls.Add(_launcher)
            Items = New RibbonItemCollection(Me, _itemArea)
            AddHandler _launcher.Click, Sub() RaiseEvent DialogLauncherClick(Me, EventArgs.Empty)
            AddHandler _itemArea.ControlAdded, Sub(s, e)
                                                   AddHandler e.Control.SizeChanged, AddressOf Item_SizeChanged
                                                   ArrangeItems()
                                               End Sub
            AddHandler _itemArea.ControlRemoved, Sub(s, e)
                                                     RemoveHandler e.Control.SizeChanged, AddressOf Item_SizeChanged
                                                     ArrangeItems()
                                                 End Sub
            ArrangeItems()
        End Sub

        Private Sub Item_SizeChanged(ByVal sender As Object, ByVal e As EventArgs)
            ArrangeItems()
        End Sub

        ''' <summary>
        ''' Places the items top-down in columns, sizes the box around them and its caption, and puts the
        ''' launcher button at the right end of the caption line.
        ''' </summary>
        Friend Sub ArrangeItems()
            If _arranging Then Return
            _arranging = True
            Try
                Dim x = 0, y = 0, columnWidth = 0
                For Each item In Items
                    Dim view = item.View
                    Dim size = If(view.AutoSize, view.PreferredSize, view.Size)
                    If y > 0 AndAlso y + size.Height > ItemAreaHeight Then
                        x += columnWidth + 3
                        y = 0
                        columnWidth = 0
                    End If
                    view.Location = New Point(x, y)
                    y += size.Height + 1
                    columnWidth = Math.Max(columnWidth, size.Width)
                Next
                _itemArea.Width = Math.Max(1, x + columnWidth)
                Dim captionWidth = TextRenderer.MeasureText(_box.Text, _box.Font).Width + 12 + If(_launcher.Visible, _launcher.Width, 0)
                _box.Width = Math.Max(_itemArea.Right + 3, captionWidth)
                ' The dialog launcher is placed at the right end of the caption line, at the top
                ' of the group, while the real ribbon draws the launcher in the group's
                ' bottom-right corner.
                _launcher.Location = New Point(_box.Width - _launcher.Width - 3, 0)
            Finally
                _arranging = False
            End Try
        End Sub

        Friend ReadOnly Property View As Control
            Get
                Return _box
            End Get
        End Property

        Friend Property Tab As RibbonTab

        Public ReadOnly Property Items As RibbonItemCollection
        Public Property Name As String = ""
        Public Property Tag As Object

        Public Property Text As String
            Get
                Return _box.Text
            End Get
            Set(value As String)
                _box.Text = value
                ArrangeItems()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _box.Visible
            End Get
            Set(value As Boolean)
                _box.Visible = value
            End Set
        End Property

        Public Property HasLauncherButton As Boolean
            Get
                Return _launcher.Visible
            End Get
            Set(value As Boolean)
                _launcher.Visible = value
                ArrangeItems()
            End Set
        End Property

        Public Sub PerformDialogLauncherClick()
            RaiseEvent DialogLauncherClick(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonGroupCollection
        Inherits Collection(Of RibbonGroup)

        Private ReadOnly _tab As RibbonTab
        Private ReadOnly _host As Control

        Friend Sub New(ByVal tab As RibbonTab, ByVal host As Control)
            _tab = tab
            _host = host
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal group As RibbonGroup)
            MyBase.InsertItem(index, group)
            group.Tab = _tab
            _host.Controls.Add(group.View)
            _host.Controls.SetChildIndex(group.View, index)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim group = Me(index)
            MyBase.RemoveItem(index)
            group.Tab = Nothing
            _host.Controls.Remove(group.View)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each group In Me
                group.Tab = Nothing
            Next
            MyBase.ClearItems()
            _host.Controls.Clear()
        End Sub
    End Class

    ''' <summary>A ribbon tab, shown as a tab page; Select is raised when the page is chosen.</summary>
    Public Class RibbonTab
        Inherits Component

        Private ReadOnly _page As New TabPage()
        Private ReadOnly _flow As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}

        Public Event [Select] As EventHandler

        Public Sub New()
            _page.Controls.Add(_flow)
            _page.Tag = Me
            Groups = New RibbonGroupCollection(Me, _flow)
        End Sub

        Friend ReadOnly Property Page As TabPage
            Get
                Return _page
            End Get
        End Property

        Friend Property Ribbon As C1Ribbon

        Public ReadOnly Property Groups As RibbonGroupCollection
        Public Property Name As String = ""

        Public Property Text As String
            Get
                Return _page.Text
            End Get
            Set(value As String)
                _page.Text = value
            End Set
        End Property

        Friend Sub OnSelect()
            RaiseEvent [Select](Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonTabCollection
        Inherits Collection(Of RibbonTab)

        Private ReadOnly _ribbon As C1Ribbon

        Friend Sub New(ByVal ribbon As C1Ribbon)
            _ribbon = ribbon
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal tab As RibbonTab)
            MyBase.InsertItem(index, tab)
            tab.Ribbon = _ribbon
            _ribbon.TabControl.TabPages.Insert(index, tab.Page)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim tab = Me(index)
            MyBase.RemoveItem(index)
            tab.Ribbon = Nothing
            _ribbon.TabControl.TabPages.Remove(tab.Page)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each ribbonTab As RibbonTab In Me
                ribbonTab.Ribbon = Nothing
            Next
            MyBase.ClearItems()
            _ribbon.TabControl.TabPages.Clear()
        End Sub
    End Class

    ''' <summary>Base of the ribbon's toolbars; the items of a toolbar that has any are shown above the tabs.</summary>
    Public MustInherit Class RibbonToolBarBase
        Inherits Component

        Private ReadOnly _flow As New FlowLayoutPanel() With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False}

        Protected Sub New()
            Items = New RibbonItemCollection(Me, _flow)
        End Sub

        Friend ReadOnly Property View As Control
            Get
                Return _flow
            End Get
        End Property

        Friend Property Ribbon As C1Ribbon

        Public ReadOnly Property Items As RibbonItemCollection
        Public Property Name As String = ""

        Public Property Visible As Boolean
            Get
                Return _flow.Visible
            End Get
            Set(value As Boolean)
                _flow.Visible = value
            End Set
        End Property
    End Class

    Public Class RibbonConfigToolBar
        Inherits RibbonToolBarBase
    End Class

    Public Class RibbonQat
        Inherits RibbonToolBarBase
    End Class

    Public Class RibbonTopToolBar
        Inherits RibbonToolBarBase
    End Class

    Public Class RibbonBottomToolBar
        Inherits RibbonToolBarBase
    End Class

    ''' <summary>
    ''' In this stub the application menu is never shown: its properties are only stored and no
    ''' button or menu appears, unlike the real ribbon, which shows the application menu as a button
    ''' at the ribbon's left.
    ''' </summary>
    Public Class RibbonApplicationMenu
        Inherits Component
        Public Property Name As String = ""
        Public Property SmallImage As Image
        Public Property Visible As Boolean = True
        Public Property Win7Look As Boolean
    End Class

    ''' <summary>
    ''' The ribbon: a tab control with the tabs, the toolbars at the right of its tab header line. Keys set as ShortcutKeys on a
    ''' ribbon button click that button anywhere on the ribbon's form.
    ''' </summary>
    Public Class C1Ribbon
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _tabControl As New TabControl() With {.Dock = DockStyle.Fill}
        Private ReadOnly _toolStrip As New FlowLayoutPanel() With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False,
                                                                   .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
        Private _applicationMenu As RibbonApplicationMenu
        Private ReadOnly _toolBars(3) As RibbonToolBarBase

        Public Sub New()
            Dock = DockStyle.Top
            Height = 132
            Controls.Add(_toolStrip)
            Controls.Add(_tabControl)
            Tabs = New RibbonTabCollection(Me)
            AddHandler _toolStrip.SizeChanged, Sub() PlaceToolStrip()
            AddHandler _tabControl.SelectedIndexChanged, AddressOf TabControl_SelectedIndexChanged
        End Sub

        Friend ReadOnly Property TabControl As TabControl
            Get
                Return _tabControl
            End Get
        End Property

        Public ReadOnly Property Tabs As RibbonTabCollection
        ''' <summary>
        ''' In this stub the style is only stored and nothing repaints when it changes, unlike the
        ''' real C1Ribbon, which changes its look to the chosen style.
        ''' </summary>
        Public Property VisualStyle As VisualStyle

        Public Property ApplicationMenuHolder As RibbonApplicationMenu
            Get
                Return _applicationMenu
            End Get
            Set(value As RibbonApplicationMenu)
                _applicationMenu = value
            End Set
        End Property

        Public Property ConfigToolBarHolder As RibbonConfigToolBar
            Get
                Return DirectCast(_toolBars(0), RibbonConfigToolBar)
            End Get
            Set(value As RibbonConfigToolBar)
                SetToolBar(0, value)
            End Set
        End Property

        Public Property QatHolder As RibbonQat
            Get
                Return DirectCast(_toolBars(1), RibbonQat)
            End Get
            Set(value As RibbonQat)
                SetToolBar(1, value)
            End Set
        End Property

        Public Property TopToolBarHolder As RibbonTopToolBar
            Get
                Return DirectCast(_toolBars(2), RibbonTopToolBar)
            End Get
            Set(value As RibbonTopToolBar)
                SetToolBar(2, value)
            End Set
        End Property

        Public Property BottomToolBarHolder As RibbonBottomToolBar
            Get
                Return DirectCast(_toolBars(3), RibbonBottomToolBar)
            End Get
            Set(value As RibbonBottomToolBar)
                SetToolBar(3, value)
            End Set
        End Property

        ''' <summary>The toolbars stand at the right end of the tab header line.</summary>
        Private Sub PlaceToolStrip()
            _toolStrip.Location = New Point(Math.Max(0, ClientSize.Width - _toolStrip.Width - 2), 0)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            PlaceToolStrip()
        End Sub

        Private Sub SetToolBar(ByVal index As Integer, ByVal toolBar As RibbonToolBarBase)
            If _toolBars(index) IsNot Nothing Then
                _toolBars(index).Ribbon = Nothing
                _toolStrip.Controls.Remove(_toolBars(index).View)
            End If
            _toolBars(index) = toolBar
            If toolBar IsNot Nothing Then
                toolBar.Ribbon = Me
                _toolStrip.Controls.Add(toolBar.View)
            End If
        End Sub

        ''' <summary>Every item on the ribbon's toolbars and in its groups.</summary>
        Friend Function AllItems() As IEnumerable(Of RibbonItem)
            Dim result As New List(Of RibbonItem)
            For Each toolBar In _toolBars
                If toolBar IsNot Nothing Then result.AddRange(toolBar.Items)
            Next
            For Each ribbonTab As RibbonTab In Tabs
                For Each group As RibbonGroup In ribbonTab.Groups
                    result.AddRange(group.Items)
                Next
            Next
            Return result
        End Function

        Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim page = _tabControl.SelectedTab
            If page IsNot Nothing Then DirectCast(page.Tag, RibbonTab).OnSelect()
        End Sub

        Private _keyForm As Form

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim form = FindForm()
            If form Is Nothing OrElse form Is _keyForm Then Return
            If _keyForm IsNot Nothing Then RemoveHandler _keyForm.KeyDown, AddressOf Form_KeyDown
            _keyForm = form
            form.KeyPreview = True
            AddHandler form.KeyDown, AddressOf Form_KeyDown
        End Sub

        Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If Not Visible Then Return
            For Each button In AllItems().OfType(Of RibbonButton)()
                If button.ShortcutKeys <> Keys.None AndAlso button.ShortcutKeys = e.KeyData AndAlso button.Enabled Then
                    e.Handled = True
                    button.PerformClick()
                    Return
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
