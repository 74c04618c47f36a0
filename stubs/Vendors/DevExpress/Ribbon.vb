' Stand-in for DevExpress.XtraBars.Ribbon: only the members the program calls.
' RibbonControl is a real control docked at the top: a tab per RibbonPage, on it a panel per visible
' RibbonPageGroup (caption at the bottom) showing the group's item links as plain WinForms controls.
Imports System.ComponentModel
Imports DevExpress.StandIn

Namespace DevExpress.XtraBars.Ribbon

    ''' <summary>
    ''' The members here are plain values 0 to 3 with no Flags attribute. In DevExpress,
    ''' RibbonItemStyles is a flags enum (SmallWithoutText is 4), so its styles can be combined with
    ''' Or.
    ''' </summary>
    Public Enum RibbonItemStyles
        [Default]
        Large
        SmallWithText
        SmallWithoutText
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Above
        Below
        Hidden
    End Enum

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly _header As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False}
        Friend ReadOnly ToolTip As New ToolTip
        Private _initCount As Integer
        Private _rebuildPending As Boolean
        Private _rebuildQueued As Boolean

        Public Sub New()
            Dock = DockStyle.Top
            Size = New Size(800, 126)
            Pages = New OwnedCollection(Of RibbonPage)(
                Sub(p)
                    p.Ribbon = Me
                    RequestRebuild()
                End Sub,
                Sub(p)
                    p.Ribbon = Nothing
                    RequestRebuild()
                End Sub)
            Items = New OwnedCollection(Of BarItem)(Sub(i) i.OwnerRibbon = Me, Sub(i) i.OwnerRibbon = Nothing)
            PageHeaderItemLinks = New BarItemLinkCollection(Me, True)
            ' A bare BarButtonItem that this stub never shows or handles. In DevExpress,
            ' ExpandCollapseItem is the ribbon's own button that minimizes and restores it.
            ExpandCollapseItem = New BarButtonItem
            Controls.Add(_tabs)
            Controls.Add(_header)
        End Sub

        Public ReadOnly Property Pages As OwnedCollection(Of RibbonPage)
        ''' <summary>The items of the ribbon (their radio groups are counted within the ribbon).</summary>
        Public ReadOnly Property Items As OwnedCollection(Of BarItem)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property PageHeaderItemLinks As BarItemLinkCollection
        Public ReadOnly Property ExpandCollapseItem As BarItem
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' Both values are only stored. This stub draws no application button and no Quick Access
        ''' Toolbar. In DevExpress, these properties show or hide the application button and place
        ''' the toolbar.
        ''' </summary>
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation

        Friend ReadOnly Property IsInitializing As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        ''' <summary>Every item of the ribbon: Items plus whatever the groups and the page header link.</summary>
        Friend Function AllItems() As List(Of BarItem)
            Dim result As New List(Of BarItem)(Items)
            For Each page As RibbonPage In Pages
                For Each group As RibbonPageGroup In page.Groups
                    result.AddRange(group.ItemLinks.Select(Function(l) l.Item))
                Next
            Next
            result.AddRange(PageHeaderItemLinks.Select(Function(l) l.Item))
            Return result.Distinct().ToList()
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 AndAlso _rebuildPending Then RequestRebuild()
        End Sub

        ''' <summary>Pages, groups or links changed: the tabs are built anew (once, after the current work).</summary>
        Friend Sub RequestRebuild()
            _rebuildPending = True
            If _initCount > 0 OrElse Not IsHandleCreated OrElse _rebuildQueued Then Return
            _rebuildQueued = True
            BeginInvoke(New MethodInvoker(AddressOf Rebuild))
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _rebuildPending Then Rebuild()
        End Sub

        Private Sub Rebuild()
            _rebuildQueued = False
            If Not _rebuildPending OrElse IsDisposed Then Return
            _rebuildPending = False
            Dim selected As RibbonPage = If(_tabs.SelectedTab IsNot Nothing, CType(_tabs.SelectedTab.Tag, RibbonPage), Nothing)
            SuspendLayout()
            For Each tp As TabPage In _tabs.TabPages.Cast(Of TabPage).ToList()
                _tabs.TabPages.Remove(tp)
                tp.Dispose()
            Next
            For Each page As RibbonPage In Pages
                Dim tp As New TabPage(page.Text) With {.Tag = page, .Name = page.Name}
                Dim strip As New RibbonPageStrip
                For Each group As RibbonPageGroup In page.Groups
                    If group.Visible Then strip.Controls.Add(New RibbonGroupView(Me, group))
                Next
                tp.Controls.Add(strip)
                _tabs.TabPages.Add(tp)
                If page Is selected Then _tabs.SelectedTab = tp
            Next
            For Each c As Control In _header.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            For Each link As BarItemLink In PageHeaderItemLinks
                _header.Controls.Add(NewView(link))
            Next
            ResumeLayout(True)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then ToolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The control of one link, with the item's SuperTip as its tooltip.</summary>
        Friend Function NewView(ByVal link As BarItemLink) As Control
            Dim view As Control = link.Item.CreateView(link)
            If link.Item.SuperTip IsNot Nothing Then ToolTip.SetToolTip(view, link.Item.SuperTip.PlainText())
            Return view
        End Function
    End Class

    Public Class RibbonPage
        Inherits Component

        Private _text As String = ""
        Friend Ribbon As RibbonControl

        Public Sub New()
            Groups = New OwnedCollection(Of RibbonPageGroup)(
                Sub(g)
                    g.Page = Me
                    Changed()
                End Sub,
                Sub(g)
                    g.Page = Nothing
                    Changed()
                End Sub)
        End Sub

        Public ReadOnly Property Groups As OwnedCollection(Of RibbonPageGroup)
        Public Property Name As String
        ''' <summary>
        ''' Nothing reads this here, since a tab shows only the page's Text (see Rebuild). In
        ''' DevExpress, the page's image can appear on its tab.
        ''' </summary>
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Ribbon IsNot Nothing Then Ribbon.RequestRebuild()
        End Sub
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True
        Friend Page As RibbonPage

        Public Sub New()
            ItemLinks = New RibbonPageGroupItemLinkCollection(Me)
        End Sub

        Public ReadOnly Property ItemLinks As RibbonPageGroupItemLinkCollection
        Public Property Name As String
        ''' <summary>Free use: the program keeps SQL conditions or "NOCOUNT" here.</summary>
        Public Property Tag As Object
        ''' <summary>
        ''' Both values are only stored and change nothing here. In DevExpress, CaptionButtonVisible
        ''' shows a button beside the group's caption.
        ''' </summary>
        Public Property AllowTextClipping As Boolean = True
        Public Property CaptionButtonVisible As DevExpress.Utils.DefaultBoolean

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                If value = _visible Then Return
                _visible = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Page IsNot Nothing Then Page.Changed()
        End Sub
    End Class

    ''' <summary>The links of one ribbon group; PageGroup is the group.</summary>
    Public Class RibbonPageGroupItemLinkCollection
        Inherits BarItemLinkCollection

        Friend Sub New(ByVal group As RibbonPageGroup)
            MyBase.New(Nothing, True)
            PageGroup = group
        End Sub

        Public ReadOnly Property PageGroup As RibbonPageGroup

        Friend Overrides Sub OnChanged()
            PageGroup.Changed()
        End Sub

        Friend Overrides Function FindRibbon() As RibbonControl
            If PageGroup.Page Is Nothing Then Return Nothing
            Return PageGroup.Page.Ribbon
        End Function
    End Class

    ''' <summary>Layout information of a shown link; the link lists hold links, never these.</summary>
    Public Class RibbonItemLinkInfo
        Public Property ItemLink As BarItemLink
    End Class

    ''' <summary>Declared by the order-entry designer; holds nothing.</summary>
    Public Class RadialMenu
        Inherits Component
    End Class

    ''' <summary>The row of group panels on a ribbon tab; it scrolls sideways when they do not fit.</summary>
    Friend Class RibbonPageStrip
        Inherits FlowLayoutPanel

        Public Sub New()
            Dock = DockStyle.Fill
            WrapContents = False
            AutoScroll = True
        End Sub

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            Dim total As Integer = Controls.Cast(Of Control).Sum(Function(c) c.Width + c.Margin.Horizontal)
            Dim h As Integer = Math.Max(40, Height - If(total > Width, SystemInformation.HorizontalScrollBarHeight, 0) - 6)
            For Each c As Control In Controls
                If c.Height <> h Then c.Height = h
            Next
            MyBase.OnLayout(levent)
        End Sub
    End Class

    ''' <summary>The panel of one group on a ribbon tab: item controls in columns, the caption below.</summary>
    Friend Class RibbonGroupView
        Inherits Control

        Private ReadOnly _group As RibbonPageGroup
        Private Const CaptionHeight As Integer = 16

        Public Sub New(ByVal ribbon As RibbonControl, ByVal group As RibbonPageGroup)
            _group = group
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            Margin = New Padding(0, 2, 0, 2)
            Height = 90
            For Each link As BarItemLink In group.ItemLinks
                Controls.Add(ribbon.NewView(link))
            Next
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim bottom As Integer = Math.Max(30, ClientSize.Height - CaptionHeight)
            Dim x As Integer = 4, y As Integer = 2, columnWidth As Integer = 0
            For Each c As Control In Controls
                Dim size As Size = c.GetPreferredSize(Size.Empty)
                If y > 2 AndAlso y + size.Height > bottom Then
                    x += columnWidth + 4
                    y = 2
                    columnWidth = 0
                End If
                c.SetBounds(x, y, size.Width, size.Height)
                y += size.Height + 1
                columnWidth = Math.Max(columnWidth, size.Width)
            Next
            Dim captionWidth As Integer = TextRenderer.MeasureText(_group.Text, Font).Width + 8
            Dim width As Integer = Math.Max(x + columnWidth + 6, captionWidth)
            If Me.Width <> width Then Me.Width = width
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim captionRect As New Rectangle(0, ClientSize.Height - CaptionHeight, ClientSize.Width, CaptionHeight)
            TextRenderer.DrawText(e.Graphics, _group.Text, Font, captionRect, SystemColors.GrayText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            e.Graphics.DrawLine(SystemPens.ControlDark, ClientSize.Width - 1, 2, ClientSize.Width - 1, ClientSize.Height - 2)
        End Sub
    End Class

End Namespace
