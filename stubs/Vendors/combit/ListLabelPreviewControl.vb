' Stand-in for the List & Label preview control (combit.Reporting.ListLabelPreviewControl): a plain control
' that shows the last rendered report as text and names the PDF file written for it.
Imports System.ComponentModel

Namespace combit.Reporting

    ''' <summary>Which toolbar buttons the preview offers (kept as set).</summary>
    Public Class PreviewToolbarButtons
        Public Property [Exit] As LlButtonState
        Public Property GotoFirst As LlButtonState
        Public Property GotoLast As LlButtonState
        Public Property GotoNext As LlButtonState
        Public Property GotoPrev As LlButtonState
        Public Property MouseModeMove As LlButtonState
        Public Property MouseModeSelect As LlButtonState
        Public Property MouseModeZoom As LlButtonState
        Public Property NextFile As LlButtonState
        Public Property PageRange As LlButtonState
        Public Property PreviousFile As LlButtonState
        Public Property PrintAllPages As LlButtonState
        Public Property PrintCurrentPage As LlButtonState
        Public Property PrintToFax As LlButtonState
        Public Property SaveAs As LlButtonState
        Public Property SearchNext As LlButtonState
        Public Property SearchOptions As LlButtonState
        Public Property SearchStart As LlButtonState
        Public Property SearchText As LlButtonState
        Public Property SendTo As LlButtonState
        Public Property SlideshowMode As LlButtonState
        Public Property ZoomCombo As LlButtonState
        Public Property ZoomReset As LlButtonState
        Public Property ZoomRevert As LlButtonState
        Public Property ZoomTimes2 As LlButtonState
    End Class

    Public Class ListLabelPreviewControl
        Inherits Control

        Private ReadOnly _fileLabel As New Label With {.Dock = DockStyle.Top, .Height = 20}
        Private ReadOnly _text As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Font = New Font(FontFamily.GenericMonospace, 9.0!)}

        Public Sub New()
            Controls.Add(_text)
            Controls.Add(_fileLabel)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property ToolbarButtons As New PreviewToolbarButtons
        Public Property AllowRbuttonUsage As Boolean
        Public Property CloseMode As LlPreviewControlCloseMode
        Public Property CurrentPage As Integer
        Public Property ForceReadOnly As Boolean
        Public Property ShowThumbnails As Boolean
        Public Property SlideshowMode As Boolean

        ''' <summary>
        ''' In this stub ShowToolbar only shows or hides the label with the PDF file name, and the
        ''' ToolbarButtons settings are only kept. In the List &amp; Label control these settings
        ''' govern a real toolbar.
        ''' </summary>
        Public Property ShowToolbar As Boolean
            Get
                Return _fileLabel.Visible
            End Get
            Set(value As Boolean)
                _fileLabel.Visible = value
            End Set
        End Property

        Friend Sub ShowReport(ByVal lines As List(Of String), ByVal file As String)
            _text.Text = String.Join(Environment.NewLine, lines)
            _fileLabel.Text = file
        End Sub
    End Class

End Namespace
