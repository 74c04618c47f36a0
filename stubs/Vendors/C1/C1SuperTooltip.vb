' Stand-in for ComponentOne C1.Win.C1SuperTooltip (the vendor's library can't be had here): only the members
' the program uses, written from its callers. The tooltip texts are shown by a plain WinForms ToolTip.
Imports System.ComponentModel

Namespace C1.Win.C1SuperTooltip

    Public Enum BackgroundGradient
        None
        ForwardDiagonal
        DarkBlueAlpha
    End Enum

    ''' <summary>A named image the tooltip texts may refer to.</summary>
    Public Class ImageEntry
        Public Sub New(ByVal key As String, ByVal image As Image)
            Me.Key = key
            Me.Image = image
        End Sub
        Public Property Key As String
        Public Property Image As Image
    End Class

    Public Class ImageEntryCollection
        Inherits System.Collections.ObjectModel.Collection(Of ImageEntry)
    End Class

    Public Class C1SuperTooltip
        Inherits Component

        Private ReadOnly _tip As New ToolTip()
        Private ReadOnly _texts As New Dictionary(Of Control, String)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Sets (or with Nothing removes) the tooltip text of a control.</summary>
        Public Sub SetToolTip(ByVal control As Control, ByVal text As String)
            If control Is Nothing Then Return
            If String.IsNullOrEmpty(text) Then
                _texts.Remove(control)
            Else
                _texts(control) = text
            End If
            _tip.SetToolTip(control, text)
        End Sub

        Public Function GetToolTip(ByVal control As Control) As String
            Dim text As String = Nothing
            If control IsNot Nothing AndAlso _texts.TryGetValue(control, text) Then Return text
            Return ""
        End Function

        Public Property AutomaticDelay As Integer
            Get
                Return _tip.AutomaticDelay
            End Get
            Set(value As Integer)
                _tip.AutomaticDelay = value
            End Set
        End Property

        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
            End Set
        End Property

        Public Property InitialDelay As Integer
            Get
                Return _tip.InitialDelay
            End Get
            Set(value As Integer)
                _tip.InitialDelay = value
            End Set
        End Property

        Public Property IsBalloon As Boolean
            Get
                Return _tip.IsBalloon
            End Get
            Set(value As Boolean)
                _tip.IsBalloon = value
            End Set
        End Property

        Public ReadOnly Property Images As New ImageEntryCollection()
        Public Property ImageList As ImageList
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property BackgroundGradient As BackgroundGradient
        Public Property Font As Font
        Public Property Opacity As Double = 1.0
        Public Property RightToLeft As RightToLeft
        Public Property RoundedCorners As Boolean

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
