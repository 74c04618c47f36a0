' Stand-in for ComponentOne C1.Win.C1SuperTooltip (the vendor's library can't be had here): only the members
' the program uses, written from its callers. Plain tooltip texts are shown by a plain WinForms ToolTip, HTML
' texts by an owner-drawn one in their plainest form: the text without tags, a line per <br /> and per table row,
' the cells side by side, and the picture of an <img> below at its width.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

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
        Private ReadOnly _html As New ToolTip() With {.OwnerDraw = True}
        Private ReadOnly _texts As New Dictionary(Of Control, String)
        Private _lines As String()()     ' the shown HTML text: its lines, each split into its table cells
        Private _columns As Integer()    ' the width of each cell column
        Private _picture As Image
        Private Const Pad As Integer = 4

        Public Sub New()
            AddHandler _html.Popup, AddressOf Html_Popup
            AddHandler _html.Draw, AddressOf Html_Draw
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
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
            Dim html As Boolean = text IsNot Nothing AndAlso Regex.IsMatch(text, "<(b|br|img|table|tr|td)\b", RegexOptions.IgnoreCase)
            If html AndAlso text = _html.GetToolTip(control) Then Return
            If html OrElse _html.GetToolTip(control) <> "" Then
                ' Mono resizes a shown tip to a new text without a Popup: hidden, it shows anew at its size
                _html.Hide(control)
                _html.SetToolTip(control, If(html, text, Nothing))
            End If
            _tip.SetToolTip(control, If(html, Nothing, text))
        End Sub

        ''' <summary>Reads the HTML text: its lines and cells, the picture at its width; sizes the tip to them.</summary>
        Private Sub Html_Popup(ByVal sender As Object, ByVal e As PopupEventArgs)
            Dim text As String = _html.GetToolTip(e.AssociatedControl)
            If _picture IsNot Nothing Then _picture.Dispose()
            _picture = Nothing
            Dim img As Match = Regex.Match(text, "<img[^>]*src=['""]([^'""]*)['""][^>]*>", RegexOptions.IgnoreCase)
            If img.Success Then
                Dim src As String = img.Groups(1).Value
                Try
                    If src.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then src = New Uri(src).LocalPath
                    ' GDI+ under Mono doesn't see MONO_IOMAP: the path must be a native one
                    Using pic As Image = Image.FromFile(src.Replace("\"c, IO.Path.DirectorySeparatorChar))
                        Dim given As Match = Regex.Match(img.Value, "width=['""]?(\d+)", RegexOptions.IgnoreCase)
                        Dim w As Integer = If(given.Success, CInt(given.Groups(1).Value), pic.Width)
                        _picture = New Bitmap(pic, w, Math.Max(1, CInt(pic.Height * w / pic.Width)))
                    End Using
                Catch
                End Try
            End If
            text = Regex.Replace(text, "<br\s*/?>|</tr>", vbLf, RegexOptions.IgnoreCase)
            text = Regex.Replace(text, "</td>", vbTab, RegexOptions.IgnoreCase)
            text = Net.WebUtility.HtmlDecode(Regex.Replace(text, "<[^>]*>", "")).TrimEnd(vbLf(0))
            _lines = If(text = "", New String()() {}, text.Split(vbLf(0)).Select(Function(l) l.TrimEnd(vbTab(0)).Split(vbTab(0))).ToArray())
            _columns = New Integer(_lines.Select(Function(l) l.Length).DefaultIfEmpty(0).Max() - 1) {}
            Dim font As Font = If(Me.Font, Control.DefaultFont)
            Dim width As Integer = 0
            For Each line As String() In _lines
                For i As Integer = 0 To line.Length - 1
                    Dim w As Integer = TextRenderer.MeasureText(line(i), font).Width
                    If line.Length = 1 Then width = Math.Max(width, w) Else _columns(i) = Math.Max(_columns(i), w + Pad)
                Next
            Next
            width = Math.Max(width, _columns.Sum())
            Dim height As Integer = _lines.Length * font.Height
            If _picture IsNot Nothing Then
                width = Math.Max(width, _picture.Width)
                height += _picture.Height + If(height > 0, Pad, 0)
            End If
            e.ToolTipSize = New Size(width + 2 * Pad, height + 2 * Pad)
            e.Cancel = _lines.Length = 0 AndAlso _picture Is Nothing
        End Sub

        Private Sub Html_Draw(ByVal sender As Object, ByVal e As DrawToolTipEventArgs)
            e.DrawBackground()
            e.DrawBorder()
            Dim font As Font = If(Me.Font, Control.DefaultFont)
            Dim y As Integer = Pad
            For Each line As String() In _lines
                Dim x As Integer = Pad
                For i As Integer = 0 To line.Length - 1
                    TextRenderer.DrawText(e.Graphics, line(i), font, New Point(x, y), SystemColors.InfoText)
                    x += _columns(i)
                Next
                y += font.Height
            Next
            If _picture IsNot Nothing Then e.Graphics.DrawImage(_picture, Pad, If(y > Pad, y + Pad, Pad), _picture.Width, _picture.Height)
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
                _html.AutomaticDelay = value
            End Set
        End Property

        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
                _html.AutoPopDelay = value
            End Set
        End Property

        Public Property InitialDelay As Integer
            Get
                Return _tip.InitialDelay
            End Get
            Set(value As Integer)
                _tip.InitialDelay = value
                _html.InitialDelay = value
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
            If disposing Then
                _tip.Dispose()
                _html.Dispose()
                If _picture IsNot Nothing Then _picture.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
