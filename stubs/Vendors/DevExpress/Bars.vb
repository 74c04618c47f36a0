' Stand-in for DevExpress.XtraBars (bar items of the ribbon): only the members the program calls.
' An item keeps its caption, enabled and checked state and radio group, and raises ItemClick /
' CheckedChanged / EditValueChanged with itself as sender. On a shown RibbonControl each link of an
' item is a plain WinForms control (button, toggle button, check box, text box, date picker).
Imports System.ComponentModel
Imports DevExpress.StandIn
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As BarItem, ByVal link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Enum BarCheckStyles
        Standard
        Radio
    End Enum

    Public Enum CheckBoxVisibility
        None
        BeforeText
        AfterText
    End Enum

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
    End Class

    ''' <summary>Base of every bar item. The views are the controls that show the item's links on a ribbon.</summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private ReadOnly _views As New List(Of Control)
        Friend OwnerRibbon As RibbonControl

        Public Sub New()
            Links = New BarItemLinkCollection(Nothing)
        End Sub

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                SyncViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                SyncViews()
            End Set
        End Property

        Public Property Id As Integer
        Public Property Name As String
        Public Property Tag As Object
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property RibbonStyle As RibbonItemStyles
        Public Property ShowItemShortcut As DevExpress.Utils.DefaultBoolean

        ''' <summary>The links that show this item (one per ItemLinks.Add).</summary>
        Public ReadOnly Property Links As BarItemLinkCollection

        ''' <summary>Does what a click on the item does.</summary>
        Public Sub PerformClick()
            OnUserClick(If(Links.Count > 0, Links(0), Nothing))
        End Sub

        Friend Overridable Sub OnUserClick(ByVal link As BarItemLink)
            If Not Enabled Then Return
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

        Friend Overridable Function CreateLink() As BarItemLink
            Return New BarItemLink(Me)
        End Function

        ''' <summary>The ribbon this item belongs to: from RibbonControl.Items or through a link's group and page.</summary>
        Friend Function FindRibbon() As RibbonControl
            If OwnerRibbon IsNot Nothing Then Return OwnerRibbon
            For Each link As BarItemLink In Links
                If link.Links IsNot Nothing Then
                    Dim ribbon As RibbonControl = link.Links.FindRibbon()
                    If ribbon IsNot Nothing Then Return ribbon
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>Events wait while the ribbon runs its designer initialisation (BeginInit to EndInit).</summary>
        Friend Function EventsSuspended() As Boolean
            Dim ribbon As RibbonControl = FindRibbon()
            Return ribbon IsNot Nothing AndAlso ribbon.IsInitializing
        End Function

        Friend Function CreateView(ByVal link As BarItemLink) As Control
            Dim view As Control = NewView(link)
            view.Tag = link
            _views.Add(view)
            AddHandler view.Disposed, Sub(s, e) _views.Remove(CType(s, Control))
            UpdateView(view)
            Return view
        End Function

        Protected Friend Overridable Function NewView(ByVal link As BarItemLink) As Control
            Dim b As New Button With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FlatStyle = FlatStyle.Flat,
                                      .TextImageRelation = TextImageRelation.ImageBeforeText, .ImageAlign = ContentAlignment.MiddleLeft}
            b.FlatAppearance.BorderSize = 0
            AddHandler b.Click, Sub(s, e) OnUserClick(link)
            Return b
        End Function

        Protected Friend Overridable Sub UpdateView(ByVal view As Control)
            view.Text = Caption
            view.Enabled = Enabled
            Dim b As ButtonBase = TryCast(view, ButtonBase)
            ' Only ImageOptions.Image is shown, only when it is at most 24 pixels high, and only
            ' if the button has no image yet. LargeImage is never shown, whereas the ribbon shows
            ' the large image for large items.
            If b IsNot Nothing AndAlso b.Image Is Nothing AndAlso ImageOptions.Image IsNot Nothing AndAlso ImageOptions.Image.Height <= 24 Then
                b.Image = ImageOptions.Image
            End If
        End Sub

        Friend Sub SyncViews()
            For Each view As Control In _views.ToList()
                UpdateView(view)
                If view.Parent IsNot Nothing Then view.Parent.PerformLayout()
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                For Each link As BarItemLink In Links.ToList()
                    If link.Links IsNot Nothing Then link.Links.Remove(link)
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ''' <summary>A check button. Items with the same GroupIndex (not 0) in one ribbon form a radio group;
    ''' AllowAllUp lets a click uncheck the checked one of a group.</summary>
    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If value = _checked Then Return
                _checked = value
                SyncViews()
                If value AndAlso GroupIndex <> 0 Then
                    For Each other As BarCheckItem In GroupMembers()
                        If other IsNot Me Then other.Checked = False
                    Next
                End If
                If Not EventsSuspended() Then
                    RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, If(Links.Count > 0, Links(0), Nothing)))
                End If
            End Set
        End Property

        Public Property BindableChecked As Boolean
            Get
                Return Checked
            End Get
            Set(ByVal value As Boolean)
                Checked = value
            End Set
        End Property

        Public Property GroupIndex As Integer
        Public Property AllowAllUp As Boolean
        Public Property CheckStyle As BarCheckStyles
        Public Property CheckBoxVisibility As CheckBoxVisibility
        Public ReadOnly Property BarAppearanceHovered As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property BarAppearancePressed As New DevExpress.Utils.AppearanceObject

        ''' <summary>The checked items of the same GroupIndex: in the same ribbon, or else in the same link lists.</summary>
        Private Function GroupMembers() As List(Of BarCheckItem)
            Dim items As New List(Of BarItem)
            Dim ribbon As RibbonControl = FindRibbon()
            If ribbon IsNot Nothing Then
                items.AddRange(ribbon.AllItems())
            Else
                For Each link As BarItemLink In Links
                    If link.Links IsNot Nothing Then items.AddRange(link.Links.Select(Function(l) l.Item))
                Next
            End If
            Return items.OfType(Of BarCheckItem).Where(Function(i) i.GroupIndex = GroupIndex AndAlso i.Checked).Distinct().ToList()
        End Function

        Friend Overrides Sub OnUserClick(ByVal link As BarItemLink)
            If Not Enabled Then Return
            If Not (Checked AndAlso GroupIndex <> 0 AndAlso Not AllowAllUp) Then Checked = Not Checked
            MyBase.OnUserClick(link)
        End Sub

        Friend Overrides Function CreateLink() As BarItemLink
            Return New BarCheckItemLink(Me)
        End Function

        Protected Friend Overrides Function NewView(ByVal link As BarItemLink) As Control
            Dim c As New CheckBox With {.AutoSize = True, .AutoCheck = False, .TextImageRelation = TextImageRelation.ImageBeforeText}
            If CheckBoxVisibility = CheckBoxVisibility.None AndAlso CheckStyle <> BarCheckStyles.Radio Then
                c.Appearance = Appearance.Button
                c.FlatStyle = FlatStyle.Flat
                c.FlatAppearance.BorderColor = SystemColors.ControlDark
            End If
            AddHandler c.Click, Sub(s, e) OnUserClick(link)
            Return c
        End Function

        Protected Friend Overrides Sub UpdateView(ByVal view As Control)
            MyBase.UpdateView(view)
            Dim c As CheckBox = TryCast(view, CheckBox)
            If c IsNot Nothing Then
                c.Checked = Checked
                ' A pressed toggle button is shown by its colour.
                If c.Appearance = Appearance.Button Then c.BackColor = If(Checked, Color.LightSteelBlue, SystemColors.Control)
            End If
        End Sub
    End Class

    ''' <summary>An on/off switch item.</summary>
    Public Class BarToggleSwitchItem
        Inherits BarItem

        Private _checked As Boolean

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                ' Sets the state and refreshes the views without comparing against the old value,
                ' and no event reports the change. The library's switch item raises a
                ' CheckedChanged event when it is toggled.
                _checked = value
                SyncViews()
            End Set
        End Property

        Public Property OnText As String = "On"
        Public Property OffText As String = "Off"

        Friend Overrides Sub OnUserClick(ByVal link As BarItemLink)
            If Not Enabled Then Return
            Checked = Not Checked
            MyBase.OnUserClick(link)
        End Sub

        Protected Friend Overrides Function NewView(ByVal link As BarItemLink) As Control
            Dim c As New CheckBox With {.AutoSize = True, .AutoCheck = False}
            AddHandler c.Click, Sub(s, e) OnUserClick(link)
            Return c
        End Function

        Protected Friend Overrides Sub UpdateView(ByVal view As Control)
            MyBase.UpdateView(view)
            view.Text = Caption & " " & If(Checked, OnText, OffText)
            CType(view, CheckBox).Checked = Checked
        End Sub
    End Class

    ''' <summary>An item with an editor (text box, or date picker for a RepositoryItemDateEdit). EditValue is
    ''' taken from the editor on Enter or when it loses the focus.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object

        Public Event EditValueChanged As EventHandler

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditWidth As Integer = 100

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                SyncViews()
                If Not EventsSuspended() Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Friend Overrides Function NewView(ByVal link As BarItemLink) As Control
            Dim panel As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Margin = New Padding(0)}
            Dim caption As New Label With {.AutoSize = True, .Anchor = AnchorStyles.Left, .Name = "caption"}
            panel.Controls.Add(caption)
            Dim editor As Control
            If TypeOf Edit Is DevExpress.XtraEditors.Repository.RepositoryItemDateEdit Then
                Dim picker As New DateTimePicker With {.Format = DateTimePickerFormat.Short}
                AddHandler picker.ValueChanged, Sub(s, e) EditValue = picker.Value.Date
                editor = picker
            Else
                Dim box As New TextBox
                AddHandler box.KeyDown, Sub(s, e)
                                            If e.KeyCode = Keys.Enter Then TakeText(box) : e.SuppressKeyPress = True
                                        End Sub
                AddHandler box.Leave, Sub(s, e) TakeText(box)
                editor = box
            End If
            editor.Name = "editor"
            editor.Width = EditWidth
            panel.Controls.Add(editor)
            Return panel
        End Function

        Private Sub TakeText(ByVal box As TextBox)
            If box.Text <> If(EditValue Is Nothing, "", EditValue.ToString()) Then EditValue = box.Text
        End Sub

        Protected Friend Overrides Sub UpdateView(ByVal view As Control)
            view.Enabled = Enabled
            view.Controls("caption").Text = Caption
            Dim editor As Control = view.Controls("editor")
            If TypeOf editor Is DateTimePicker Then
                If TypeOf EditValue Is Date Then CType(editor, DateTimePicker).Value = CDate(EditValue)
            ElseIf Not editor.Focused Then
                editor.Text = If(EditValue Is Nothing, "", EditValue.ToString())
            End If
        End Sub
    End Class

    ''' <summary>One appearance of an item in a link list (a ribbon group's ItemLinks).</summary>
    Public Class BarItemLink
        Friend Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem

        ''' <summary>The link list this link is in.</summary>
        Public Property Links As BarItemLinkCollection
            Get
                Return _links
            End Get
            Friend Set(ByVal value As BarItemLinkCollection)
                _links = value
            End Set
        End Property
        Private _links As BarItemLinkCollection

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class

    Public Class BarCheckItemLink
        Inherits BarItemLink

        Friend Sub New(ByVal item As BarCheckItem)
            MyBase.New(item)
        End Sub

        Public ReadOnly Property IsChecked As Boolean
            Get
                Return CType(Item, BarCheckItem).Checked
            End Get
        End Property
    End Class

    ''' <summary>A list of links. An owning list (a group's ItemLinks) creates the links and tells the item;
    ''' an item's own Links list only records them.</summary>
    Public Class BarItemLinkCollection
        Inherits OwnedCollection(Of BarItemLink)

        Private ReadOnly _ribbon As RibbonControl
        Private ReadOnly _owning As Boolean

        Friend Sub New(ByVal ribbon As RibbonControl, Optional ByVal owning As Boolean = False)
            _ribbon = ribbon
            _owning = owning
        End Sub

        ''' <summary>Shows the item once more in this list and returns the new link.</summary>
        Public Overloads Function Add(ByVal item As BarItem) As BarItemLink
            Dim link As BarItemLink = item.CreateLink()
            Add(link)
            Return link
        End Function

        Protected Overrides Sub OnAdded(ByVal link As BarItemLink)
            If Not _owning Then Return
            link.Links = Me
            link.Item.Links.Add(link)
            OnChanged()
        End Sub

        Protected Overrides Sub OnRemoved(ByVal link As BarItemLink)
            If Not _owning Then Return
            link.Links = Nothing
            link.Item.Links.Remove(link)
            OnChanged()
        End Sub

        Friend Overridable Sub OnChanged()
            If _ribbon IsNot Nothing Then _ribbon.RequestRebuild()
        End Sub

        Friend Overridable Function FindRibbon() As RibbonControl
            Return _ribbon
        End Function
    End Class

    ''' <summary>Declared by the order-entry designer; holds nothing.</summary>
    Public Class BarManager
        Inherits Component
    End Class

    ''' <summary>Declared by the order-entry designer; an empty docking strip.</summary>
    Public Class BarDockControl
        Inherits Control
    End Class

End Namespace
