' Stand-in for DevExpress.XtraTab: only the members the program calls. XtraTabControl is a WinForms
' TabControl, XtraTabPage a TabPage; SelectedPageChanged reports the previous and the new page.
Imports System.ComponentModel

Namespace DevExpress.XtraTab

    Public Delegate Sub TabPageChangedEventHandler(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Class XtraTabPageImageOptions
        Public Property Image As Image
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        ''' <summary>
        ''' This is only stored: a tab in this stub shows just its text. In DevExpress,
        ''' ImageOptions.Image is drawn in the page header.
        ''' </summary>
        Public ReadOnly Property ImageOptions As New XtraTabPageImageOptions
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _lastPage As XtraTabPage
        Private _initCount As Integer

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
                ' A TabControl without a handle does not report the change itself.
                If SelectedTab Is value Then CheckPageChanged()
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            CheckPageChanged()
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _lastPage Is Nothing Then _lastPage = SelectedTabPage
        End Sub

        Private Sub CheckPageChanged()
            Dim page As XtraTabPage = SelectedTabPage
            If page Is _lastPage Then Return
            Dim prev As XtraTabPage = _lastPage
            _lastPage = page
            ' The designer's selection (between BeginInit and EndInit) raises nothing.
            If _initCount > 0 Then Return
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, page))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
        End Sub
    End Class

End Namespace
