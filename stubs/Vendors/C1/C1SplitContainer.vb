' Stand-in for ComponentOne C1.Win.C1SplitContainer (the vendor's library can't be had here): only the members
' the program uses, written from its callers. The visible panels are laid out side by side, left to right in
' the order added; each panel but the last takes its SizeRatio (percent of the width) or its width, the last
' visible one fills the rest. Dragging the gap between two panels moves it.
Imports System.Collections.ObjectModel

Namespace C1.Win.C1SplitContainer

    Public Enum PanelDockStyle
        Left
        Right
        Top
        Bottom
    End Enum

    Public Class C1SplitterPanel
        Inherits Panel

        Private _width As Integer

        ''' <summary>The share of the container's width the panel takes, in percent (0: its own width).</summary>
        Public Property SizeRatio As Double

        Public Shadows Property Dock As PanelDockStyle

        ''' <summary>The width the panel asks for; the container lays it out.</summary>
        Public Shadows Property Width As Integer
            Get
                Return If(_width > 0, _width, MyBase.Width)
            End Get
            Set(value As Integer)
                _width = value
                MyBase.Width = value
            End Set
        End Property

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Parent IsNot Nothing Then Parent.PerformLayout()
        End Sub
    End Class

    Public Class C1SplitterPanelCollection
        Inherits Collection(Of C1SplitterPanel)

        Private ReadOnly _owner As C1SplitContainer

        Friend Sub New(ByVal owner As C1SplitContainer)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal panel As C1SplitterPanel)
            MyBase.InsertItem(index, panel)
            _owner.Controls.Add(panel)
            _owner.PerformLayout()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim panel = Me(index)
            MyBase.RemoveItem(index)
            _owner.Controls.Remove(panel)
            _owner.PerformLayout()
        End Sub
    End Class

    Public Class C1SplitContainer
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private Const Gap As Integer = 4
        Private _dragPanel As C1SplitterPanel

        Public Sub New()
            Panels = New C1SplitterPanelCollection(Me)
        End Sub

        Public ReadOnly Property Panels As C1SplitterPanelCollection
        Public Property AutoSizeElement As C1.Framework.AutoSizeElement
        Public Property CollapsingCueColor As Color


        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim shown = Panels.Where(Function(p) p.Visible).ToList()
            Dim area = DisplayRectangle
            Dim x = area.Left
            For i = 0 To shown.Count - 1
                Dim panel = shown(i)
                Dim w As Integer
                If i = shown.Count - 1 Then
                    w = area.Right - x
                ElseIf panel.SizeRatio > 0 Then
                    w = CInt(area.Width * panel.SizeRatio / 100)
                Else
                    w = panel.Width
                End If
                panel.SetBounds(x, area.Top, Math.Max(0, w), area.Height)
                x += w + Gap
            Next
        End Sub

        ''' <summary>The panel whose right edge is at the gap under x, if any (not the last visible one).</summary>
        Private Function PanelBeforeGap(ByVal x As Integer) As C1SplitterPanel
            Dim shown = Panels.Where(Function(p) p.Visible).ToList()
            For i = 0 To shown.Count - 2
                If x >= shown(i).Right AndAlso x < shown(i).Right + Gap Then Return shown(i)
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _dragPanel = PanelBeforeGap(e.X)
            If _dragPanel IsNot Nothing Then Capture = True
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _dragPanel IsNot Nothing Then
                Dim newWidth = Math.Max(20, Math.Min(DisplayRectangle.Width - 20, e.X - _dragPanel.Left))
                _dragPanel.SizeRatio = newWidth * 100.0 / Math.Max(1, DisplayRectangle.Width)
                _dragPanel.Width = newWidth
                PerformLayout()
            Else
                Cursor = If(PanelBeforeGap(e.X) IsNot Nothing, Cursors.VSplit, Cursors.Default)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _dragPanel = Nothing
            Capture = False
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

End Namespace
