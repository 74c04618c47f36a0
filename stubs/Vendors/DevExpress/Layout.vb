' Stand-in for DevExpress.XtraLayout (+ .Utils): only the members the program calls.
' LayoutControl is a real control that places the controls of its items: a group puts its items at
' their Location (items reaching the group's right or bottom edge stretch with it) or, in Flow mode,
' one after the other in rows; an item shows its caption (left, or where TextLocation says) beside
' its control. Move places a group below or right of another, the first keeping what its items need.
Imports System.ComponentModel
Imports DevExpress.StandIn
Imports DevExpress.XtraLayout.Utils

Namespace DevExpress.XtraLayout.Utils

    ''' <summary>Inner distances of a layout item: left, right, top, bottom.</summary>
    Public Structure Padding
        Public Sub New(ByVal all As Integer)
            Me.New(all, all, all, all)
        End Sub

        Public Sub New(ByVal left As Integer, ByVal right As Integer, ByVal top As Integer, ByVal bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub

        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer

        Friend Function Deflate(ByVal r As Rectangle) As Rectangle
            Return New Rectangle(r.X + Left, r.Y + Top, Math.Max(0, r.Width - Left - Right), Math.Max(0, r.Height - Top - Bottom))
        End Function
    End Structure

    Public Enum InsertType
        Left
        Right
        Top
        Bottom
    End Enum

    Public Enum MoveType
        Inside
        Outside
    End Enum

    Public Enum LayoutMode
        Regular
        Flow
    End Enum

End Namespace

Namespace DevExpress.XtraLayout

    Public Class LayoutCustomizationFormOptions
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public Class LayoutControl
        Inherits Control
        Implements ISupportInitialize

        Private _root As LayoutControlGroup
        Private _arranging As Boolean

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public ReadOnly Property OptionsCustomizationForm As New LayoutCustomizationFormOptions

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(ByVal value As LayoutControlGroup)
                If _root IsNot Nothing Then _root.OwnerControl = Nothing
                _root = value
                If _root IsNot Nothing Then
                    _root.OwnerControl = Me
                    _root.AttachControls(Me)
                End If
                PerformLayout()
            End Set
        End Property

        ''' <summary>
        ''' Empty in this stub, so nothing is held back between BeginInit and EndInit: each item
        ''' change still calls PerformLayout at once. DevExpress LayoutControl instead suspends its
        ''' layout updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub

        ''' <summary>Places every item now (also called when an item's size is read).</summary>
        Friend Sub ArrangeNow()
            If _arranging OrElse _root Is Nothing Then Return
            _arranging = True
            Try
                _root.Arrange(ClientRectangle)
            Finally
                _arranging = False
            End Try
        End Sub

        Friend Sub ItemsChanged()
            PerformLayout()
            Invalidate()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ArrangeNow()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _root IsNot Nothing Then _root.PaintItem(e.Graphics, Font)
        End Sub
    End Class

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Private _location As Point
        Private _size As Size
        Private _text As String
        Private _textVisible As Boolean = True
        Friend Bounds As Rectangle
        Friend ParentGroup As LayoutControlGroup

        Public Property Name As String
        Public Property Tag As Object
        ''' <summary>
        ''' Stored but never read in this stub, so no hot-track highlight is ever drawn. In
        ''' DevExpress, it decides whether the item is highlighted when the mouse passes over it.
        ''' </summary>
        Public Property AllowHotTrack As Boolean = True
        Public Property TextSize As Size
        Public Property TextLocation As DevExpress.Utils.Locations
        Public Property Padding As DevExpress.XtraLayout.Utils.Padding = New DevExpress.XtraLayout.Utils.Padding(2)
        Public Property Spacing As DevExpress.XtraLayout.Utils.Padding
        Public ReadOnly Property AppearanceItemCaption As New DevExpress.Utils.AppearanceObject

        Public ReadOnly Property Parent As LayoutControlGroup
            Get
                Return ParentGroup
            End Get
        End Property

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(ByVal value As Point)
                _location = value
                Changed()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(ByVal value As Size)
                _size = value
                Changed()
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Changed()
            End Set
        End Property

        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(ByVal value As Boolean)
                _textVisible = value
                Changed()
            End Set
        End Property

        ''' <summary>The width the item has on the control (its Size before the first layout).</summary>
        Public ReadOnly Property Width As Integer
            Get
                Return CurrentBounds().Width
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return CurrentBounds().Height
            End Get
        End Property

        Private Function CurrentBounds() As Rectangle
            Dim owner As LayoutControl = FindOwner()
            If owner IsNot Nothing Then owner.ArrangeNow()
            If owner Is Nothing OrElse Bounds.IsEmpty Then Return New Rectangle(Location, Size)
            Return Bounds
        End Function

        Friend Function FindOwner() As LayoutControl
            Dim item As BaseLayoutItem = Me
            While item.ParentGroup IsNot Nothing
                item = item.ParentGroup
            End While
            Dim group As LayoutControlGroup = TryCast(item, LayoutControlGroup)
            Return If(group Is Nothing, Nothing, group.OwnerControl)
        End Function

        Protected Sub Changed()
            Dim owner As LayoutControl = FindOwner()
            If owner IsNot Nothing Then owner.ItemsChanged()
        End Sub

        ''' <summary>The room the item needs: its Size.</summary>
        Friend Overridable Function Extent(ByVal available As Size) As Size
            Return Size
        End Function

        Friend Overridable Sub Arrange(ByVal area As Rectangle)
            Bounds = area
        End Sub

        Friend Overridable Sub AttachControls(ByVal owner As LayoutControl)
        End Sub

        Friend Overridable Sub DetachControls()
        End Sub

        Friend Overridable Sub PaintItem(ByVal g As Graphics, ByVal font As Font)
        End Sub

        ''' <summary>Draws a caption with the item's caption appearance.</summary>
        Protected Sub DrawCaption(ByVal g As Graphics, ByVal font As Font, ByVal r As Rectangle, ByVal text As String)
            If String.IsNullOrEmpty(text) OrElse r.Width <= 0 OrElse r.Height <= 0 Then Return
            If AppearanceItemCaption.Options.UseBackColor Then
                Using b As New SolidBrush(AppearanceItemCaption.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
            Select Case AppearanceItemCaption.TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                Case DevExpress.Utils.HorzAlignment.Far : flags = flags Or TextFormatFlags.Right
            End Select
            ' Caption text is always drawn in SystemColors.ControlText, and the caption
            ' appearance's vertical alignment and fore color are never applied here. DevExpress
            ' honours the appearance's fore color and alignment settings.
            TextRenderer.DrawText(g, text, CaptionFont(font), r, SystemColors.ControlText, flags)
        End Sub

        Protected Function CaptionFont(ByVal font As Font) As Font
            Return If(AppearanceItemCaption.Options.UseFont, AppearanceItemCaption.Font, font)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso ParentGroup IsNot Nothing Then ParentGroup.Items.Remove(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Private _layoutMode As LayoutMode
        Private _splitFirst As BaseLayoutItem
        Private _splitSecond As BaseLayoutItem
        Private _splitSide As InsertType
        Friend OwnerControl As LayoutControl

        Public Sub New()
            Padding = New DevExpress.XtraLayout.Utils.Padding(10)
            Items = New OwnedCollection(Of BaseLayoutItem)(AddressOf ItemAdded, AddressOf ItemRemoved)
        End Sub

        ''' <summary>The items of the group in order.</summary>
        Public ReadOnly Property Items As OwnedCollection(Of BaseLayoutItem)
        Public Property GroupBordersVisible As Boolean = True
        ''' <summary>
        ''' Stored but never read in this stub: Content always takes off the group's Padding, even
        ''' when GroupBordersVisible is False. In DevExpress, a group without borders drops its
        ''' indents unless this is set to True.
        ''' </summary>
        Public Property EnableIndentsWithoutBorders As DevExpress.Utils.DefaultBoolean

        Public Property LayoutMode As LayoutMode
            Get
                Return _layoutMode
            End Get
            Set(ByVal value As LayoutMode)
                _layoutMode = value
                Changed()
            End Set
        End Property

        ''' <summary>Removes every item of the group.</summary>
        Public Sub Clear()
            Items.Clear()
        End Sub

        ''' <summary>Puts this group beside the target (below, above, right or left of it) in the target's
        ''' group; the target keeps the room its items need, this group takes the rest.</summary>
        Public Sub Move(ByVal target As BaseLayoutItem, ByVal insertType As InsertType, ByVal moveType As MoveType)
            Dim group As LayoutControlGroup = target.Parent
            If group Is Nothing OrElse target Is Me Then Return
            If ParentGroup IsNot group Then
                If ParentGroup IsNot Nothing Then ParentGroup.Items.Remove(Me)
                group.Items.Add(Me)
            End If
            group._splitFirst = target
            group._splitSecond = Me
            group._splitSide = insertType
            Changed()
        End Sub

        Private Sub ItemAdded(ByVal item As BaseLayoutItem)
            If item.ParentGroup IsNot Nothing AndAlso item.ParentGroup IsNot Me Then item.ParentGroup.Items.Remove(item)
            item.ParentGroup = Me
            Dim owner As LayoutControl = FindOwner()
            If owner IsNot Nothing Then item.AttachControls(owner)
            Changed()
        End Sub

        Private Sub ItemRemoved(ByVal item As BaseLayoutItem)
            item.DetachControls()
            item.ParentGroup = Nothing
            item.Bounds = Rectangle.Empty
            If item Is _splitFirst OrElse item Is _splitSecond Then
                _splitFirst = Nothing
                _splitSecond = Nothing
            End If
            Changed()
        End Sub

        Friend Overrides Sub AttachControls(ByVal owner As LayoutControl)
            For Each item As BaseLayoutItem In Items
                item.AttachControls(owner)
            Next
        End Sub

        Friend Overrides Sub DetachControls()
            For Each item As BaseLayoutItem In Items
                item.DetachControls()
            Next
        End Sub

        Private Function Content(ByVal area As Rectangle) As Rectangle
            Return Padding.Deflate(Spacing.Deflate(area))
        End Function

        ''' <summary>Flow mode: the items in rows within the width; otherwise their Location and Size.</summary>
        Friend Overrides Function Extent(ByVal available As Size) As Size
            Dim inner As Rectangle = Content(New Rectangle(Point.Empty, available))
            Dim right As Integer = 0, bottom As Integer = 0
            For Each pair In Place(inner)
                right = Math.Max(right, pair.Value.Right)
                bottom = Math.Max(bottom, pair.Value.Bottom)
            Next
            Return New Size(right + available.Width - inner.Right, bottom + available.Height - inner.Bottom)
        End Function

        Private Function Place(ByVal inner As Rectangle) As List(Of KeyValuePair(Of BaseLayoutItem, Rectangle))
            Dim result As New List(Of KeyValuePair(Of BaseLayoutItem, Rectangle))
            If _layoutMode = LayoutMode.Flow Then
                Dim x As Integer = inner.X, y As Integer = inner.Y, rowHeight As Integer = 0
                For Each item As BaseLayoutItem In Items
                    Dim s As Size = item.Size
                    If x > inner.X AndAlso x + s.Width > inner.Right Then
                        x = inner.X
                        y += rowHeight
                        rowHeight = 0
                    End If
                    result.Add(New KeyValuePair(Of BaseLayoutItem, Rectangle)(item, New Rectangle(x, y, s.Width, s.Height)))
                    x += s.Width
                    rowHeight = Math.Max(rowHeight, s.Height)
                Next
                Return result
            End If
            ' The designed room of the group: items that reach its right or bottom edge stretch with it.
            Dim design As Rectangle = Content(New Rectangle(Point.Empty, If(Size.IsEmpty, inner.Size, Size)))
            For Each item As BaseLayoutItem In Items
                If item Is _splitFirst OrElse item Is _splitSecond Then Continue For
                Dim r As New Rectangle(inner.X + item.Location.X, inner.Y + item.Location.Y, item.Size.Width, item.Size.Height)
                If item.Location.X + item.Size.Width >= design.Width Then r.Width = Math.Max(0, inner.Right - r.X)
                If item.Location.Y + item.Size.Height >= design.Height Then r.Height = Math.Max(0, inner.Bottom - r.Y)
                result.Add(New KeyValuePair(Of BaseLayoutItem, Rectangle)(item, r))
            Next
            If _splitFirst IsNot Nothing AndAlso _splitSecond IsNot Nothing Then
                Dim need As Size = _splitFirst.Extent(inner.Size)
                Dim first, second As Rectangle
                Select Case _splitSide
                    Case InsertType.Bottom, InsertType.Top
                        Dim h As Integer = Math.Min(need.Height, inner.Height)
                        first = New Rectangle(inner.X, If(_splitSide = InsertType.Bottom, inner.Y, inner.Bottom - h), inner.Width, h)
                        second = New Rectangle(inner.X, If(_splitSide = InsertType.Bottom, inner.Y + h, inner.Y), inner.Width, inner.Height - h)
                    Case Else
                        Dim w As Integer = Math.Min(need.Width, inner.Width)
                        first = New Rectangle(If(_splitSide = InsertType.Right, inner.X, inner.Right - w), inner.Y, w, inner.Height)
                        second = New Rectangle(If(_splitSide = InsertType.Right, inner.X + w, inner.X), inner.Y, inner.Width - w, inner.Height)
                End Select
                result.Add(New KeyValuePair(Of BaseLayoutItem, Rectangle)(_splitFirst, first))
                result.Add(New KeyValuePair(Of BaseLayoutItem, Rectangle)(_splitSecond, second))
            End If
            Return result
        End Function

        Friend Overrides Sub Arrange(ByVal area As Rectangle)
            MyBase.Arrange(area)
            For Each pair In Place(Content(area))
                pair.Key.Arrange(pair.Value)
            Next
        End Sub

        Friend Overrides Sub PaintItem(ByVal g As Graphics, ByVal font As Font)
            If GroupBordersVisible AndAlso Bounds.Width > 1 AndAlso Bounds.Height > 1 Then
                Dim r As Rectangle = Spacing.Deflate(Bounds)
                g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1)
                If TextVisible Then DrawCaption(g, font, New Rectangle(r.X + 4, r.Y + 1, r.Width - 8, Math.Min(r.Height, font.Height + 2)), Text)
            End If
            For Each item As BaseLayoutItem In Items
                item.PaintItem(g, font)
            Next
        End Sub
    End Class

    ''' <summary>An item holding one control, with its caption beside it.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Private _control As Control
        Private _captionBounds As Rectangle

        Public Sub New()
        End Sub

        ''' <summary>A new item at the end of the group (when add is True).</summary>
        Public Sub New(ByVal parent As LayoutControlGroup, ByVal add As Boolean)
            If add AndAlso parent IsNot Nothing Then parent.Items.Add(Me)
        End Sub

        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(ByVal value As Control)
                DetachControls()
                _control = value
                Dim owner As LayoutControl = FindOwner()
                If owner IsNot Nothing Then AttachControls(owner)
                Changed()
            End Set
        End Property

        Friend Overrides Sub AttachControls(ByVal owner As LayoutControl)
            If _control IsNot Nothing AndAlso Not _control.IsDisposed AndAlso _control.Parent IsNot owner Then owner.Controls.Add(_control)
        End Sub

        Friend Overrides Sub DetachControls()
            If _control IsNot Nothing AndAlso Not _control.IsDisposed AndAlso TypeOf _control.Parent Is LayoutControl Then
                _control.Parent.Controls.Remove(_control)
            End If
        End Sub

        Friend Overrides Sub Arrange(ByVal area As Rectangle)
            MyBase.Arrange(area)
            Dim inner As Rectangle = Padding.Deflate(Spacing.Deflate(area))
            Dim controlBounds As Rectangle = inner
            _captionBounds = Rectangle.Empty
            If TextVisible AndAlso Not String.IsNullOrEmpty(Text) Then
                Dim owner As LayoutControl = FindOwner()
                Dim measured As Size = TextRenderer.MeasureText(Text, CaptionFont(If(owner IsNot Nothing, owner.Font, System.Windows.Forms.Control.DefaultFont)))
                Select Case TextLocation
                    Case DevExpress.Utils.Locations.Top, DevExpress.Utils.Locations.Bottom
                        Dim h As Integer = Math.Min(inner.Height, Math.Max(measured.Height, TextSize.Height))
                        If TextLocation = DevExpress.Utils.Locations.Top Then
                            _captionBounds = New Rectangle(inner.X, inner.Y, inner.Width, h)
                            controlBounds = New Rectangle(inner.X, inner.Y + h + 2, inner.Width, Math.Max(0, inner.Height - h - 2))
                        Else
                            _captionBounds = New Rectangle(inner.X, inner.Bottom - h, inner.Width, h)
                            controlBounds = New Rectangle(inner.X, inner.Y, inner.Width, Math.Max(0, inner.Height - h - 2))
                        End If
                    Case Else
                        Dim w As Integer = Math.Min(inner.Width, If(TextSize.Width > 0, TextSize.Width, measured.Width))
                        If TextLocation = DevExpress.Utils.Locations.Right Then
                            _captionBounds = New Rectangle(inner.Right - w, inner.Y, w, inner.Height)
                            controlBounds = New Rectangle(inner.X, inner.Y, Math.Max(0, inner.Width - w - 5), inner.Height)
                        Else
                            _captionBounds = New Rectangle(inner.X, inner.Y, w, inner.Height)
                            controlBounds = New Rectangle(inner.X + w + 5, inner.Y, Math.Max(0, inner.Width - w - 5), inner.Height)
                        End If
                End Select
            End If
            If _control IsNot Nothing AndAlso Not _control.IsDisposed Then _control.Bounds = controlBounds
        End Sub

        Friend Overrides Sub PaintItem(ByVal g As Graphics, ByVal font As Font)
            DrawCaption(g, font, _captionBounds, Text)
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    ''' <summary>An item that shows its Text.</summary>
    Public Class SimpleLabelItem
        Inherits BaseLayoutItem

        Friend Overrides Sub PaintItem(ByVal g As Graphics, ByVal font As Font)
            If TextVisible Then DrawCaption(g, font, Padding.Deflate(Spacing.Deflate(Bounds)), Text)
        End Sub
    End Class

    ''' <summary>A horizontal line.</summary>
    Public Class SimpleSeparator
        Inherits BaseLayoutItem

        Public Sub New()
            Padding = New DevExpress.XtraLayout.Utils.Padding(0)
        End Sub

        Friend Overrides Sub PaintItem(ByVal g As Graphics, ByVal font As Font)
            Dim r As Rectangle = Spacing.Deflate(Bounds)
            If r.Width > 0 Then g.DrawLine(SystemPens.ControlDark, r.X, r.Y + r.Height \ 2, r.Right - 1, r.Y + r.Height \ 2)
        End Sub
    End Class

End Namespace
