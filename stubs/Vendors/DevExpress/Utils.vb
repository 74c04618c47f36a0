' Stand-in for the DevExpress.Utils types the program uses (appearances, format info, tooltips, enums),
' written from the callers in src/. Appearance settings are plain properties; tooltips keep their items
' and can be shown as a plain WinForms tooltip (ToolTipController).
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum Locations
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    Public Enum ToolTipAnchor
        [Default] = 0
        Cursor = 1
        [Object] = 2
    End Enum

    ''' <summary>Which appearance settings are in use.</summary>
    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
        Public Property UseBorderColor As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
    End Class

    ''' <summary>Colours, font and text alignment of a painted element.</summary>
    Public Class AppearanceObject
        Private Shared _defaultFont As Font = Control.DefaultFont
        Private _font As Font

        ''' <summary>Font the stand-in controls use when none is set.</summary>
        Public Shared Property DefaultFont As Font
            Get
                Return _defaultFont
            End Get
            Set(value As Font)
                _defaultFont = If(value, Control.DefaultFont)
                RaiseEvent DefaultFontChanged(Nothing, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Raised when DefaultFont was set, so that the stand-in grids resize and repaint their rows.</summary>
        Friend Shared Event DefaultFontChanged As EventHandler

        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Image As Image
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Property Font As Font
            Get
                Return If(_font, _defaultFont)
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = value IsNot Nothing
            End Set
        End Property

        ''' <summary>The WinForms alignment for the horizontal setting, Near when none is set.</summary>
        Friend Function HorizontalAlignment() As DataGridViewContentAlignment
            Select Case TextOptions.HAlignment
                Case HorzAlignment.Center
                    Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far
                    Return DataGridViewContentAlignment.MiddleRight
                Case Else
                    Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>Display format of a column or editor: a .NET format string.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        ''' <summary>The value as text with FormatString ("n2", "dd.MM.yy" or a composite "{0:n0} €").</summary>
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value)
            Try
                If FormatString.Contains("{") Then Return String.Format(FormatString, value)
                Dim f = TryCast(value, IFormattable)
                If f IsNot Nothing Then Return f.ToString(FormatString, Nothing)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys
    End Class

    Public Class ImageOptionsBase
        Public Property Image As Image
    End Class

    ''' <summary>One part of a SuperToolTip.</summary>
    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptionsBase

        Public Property Font As Font
            Get
                Return Appearance.Font
            End Get
            Set(value As Font)
                Appearance.Font = value
            End Set
        End Property
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)

        Public Sub AddSeparator()
            Add(New ToolTipSeparatorItem)
        End Sub
    End Class

    ''' <summary>A tooltip made of a title and text items.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property MaxWidth As Integer

        ''' <summary>The items as plain text, one block per item, tags removed.</summary>
        Friend Function PlainText() As String
            Dim parts As New List(Of String)
            For Each item In Items
                If TypeOf item Is ToolTipSeparatorItem Then
                    parts.Add("")
                ElseIf Not String.IsNullOrEmpty(item.Text) Then
                    parts.Add(System.Text.RegularExpressions.Regex.Replace(item.Text, "<[^>]*>", ""))
                End If
            Next
            Return String.Join(Environment.NewLine, parts)
        End Function
    End Class

    ''' <summary>Shows SuperToolTips of controls as plain WinForms tooltips.</summary>
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly _tip As New ToolTip

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
            End Set
        End Property

        ''' <summary>Shows <paramref name="tip"/> when the mouse rests on <paramref name="ctl"/>.</summary>
        Friend Sub SetSuperTip(ctl As Control, tip As SuperToolTip)
            _tip.SetToolTip(ctl, If(tip Is Nothing, Nothing, tip.PlainText()))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>A vector image from the resources (kept, not drawn by the stand-ins).</summary>
    Public Class SvgImage
    End Class

End Namespace
