' Stand-in for the DevExpress.XtraEditors.Repository items the program uses: the editor settings of grid
' columns (GridColumn.ColumnEdit), ribbon edit items and editors. The stand-in grid reads them to pick its
' cell type (image, link, button, formatted text) and raises their events (OpenLink, ButtonClick).
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property AutoHeight As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property NullText As String = ""
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles

        Public Event ButtonClick As ButtonPressedEventHandler

        Friend Sub RaiseButtonClick(sender As Object, button As EditorButton)
            RaiseEvent ButtonClick(sender, New ButtonPressedEventArgs(button))
        End Sub
    End Class

    ''' <summary>The time part of a date editor's calendar.</summary>
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemTextEdit

        Public Property SingleClick As Boolean

        Public Event OpenLink As OpenLinkEventHandler

        ''' <summary>Raises OpenLink; opens the value as a link unless a handler set Handled.</summary>
        Friend Sub RaiseOpenLink(sender As Object, value As Object)
            Dim e As New OpenLinkEventArgs(value)
            RaiseEvent OpenLink(sender, e)
            If Not e.Handled AndAlso e.EditValue IsNot Nothing AndAlso Not IsDBNull(e.EditValue) AndAlso CStr(e.EditValue) <> "" Then
                Process.Start(CStr(e.EditValue))
            End If
        End Sub
    End Class

    ''' <summary>Text with simple markup; the grid shows it without the tags.</summary>
    Public Class RepositoryItemHypertextLabel
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode = PictureSizeMode.Clip

        Public Property AllowFocused As Boolean = True
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                RaiseEvent SizeModeChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Event SizeModeChanged As EventHandler
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Public Property Maximum As Integer = 100
        Public Property ShowTitle As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

End Namespace
