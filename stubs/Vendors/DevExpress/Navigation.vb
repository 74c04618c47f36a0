' Stand-in for DevExpress.XtraBars.Navigation (TabPane with its pages): only the members the program
' calls. TabPane is a WinForms TabControl, each navigation page a TabPage.
Imports System.ComponentModel

Namespace DevExpress.XtraBars.Navigation

    Public Class NavigationPageBase
        Inherits TabPage

        ''' <summary>The text on the page's tab.</summary>
        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        ''' <summary>Shown as the tab's tooltip (its text when it is set).</summary>
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
            Get
                Return _superTip
            End Get
            Set(ByVal value As DevExpress.Utils.SuperToolTip)
                _superTip = value
                ToolTipText = If(value Is Nothing, "", value.PlainText())
            End Set
        End Property
        Private _superTip As DevExpress.Utils.SuperToolTip
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    ''' <summary>The pages of a TabPane in tab order.</summary>
    Public Class TabPanePageCollection
        Implements IEnumerable(Of NavigationPageBase)

        Private ReadOnly _pane As TabPane

        Friend Sub New(ByVal pane As TabPane)
            _pane = pane
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _pane.TabPages.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As NavigationPageBase
            Get
                Return CType(_pane.TabPages(index), NavigationPageBase)
            End Get
        End Property

        Public Sub Add(ByVal page As NavigationPageBase)
            If page IsNot Nothing AndAlso Not _pane.TabPages.Contains(page) Then _pane.TabPages.Add(page)
        End Sub

        Public Sub AddRange(ByVal pages As IEnumerable(Of NavigationPageBase))
            For Each page As NavigationPageBase In pages
                Add(page)
            Next
        End Sub

        ''' <summary>
        ''' Removes the page. A selected page first hands the selection to the page before it (after it, when it is
        ''' the first): Mono's TabControl would otherwise read its selected tab past the end while the page goes.
        ''' </summary>
        Public Sub Remove(ByVal page As NavigationPageBase)
            If page Is Nothing Then Return
            Dim index As Integer = _pane.TabPages.IndexOf(page)
            If index >= 0 AndAlso index = _pane.SelectedIndex AndAlso _pane.TabPages.Count > 1 Then _pane.SelectedIndex = If(index > 0, index - 1, 1)
            _pane.TabPages.Remove(page)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of NavigationPageBase) Implements IEnumerable(Of NavigationPageBase).GetEnumerator
            Return _pane.TabPages.OfType(Of NavigationPageBase).ToList().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class TabPane
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub New()
            ShowToolTips = True
            Pages = New TabPanePageCollection(Me)
        End Sub

        Public ReadOnly Property Pages As TabPanePageCollection
        Public Property RegularSize As Size
        Public Property ToolTipController As DevExpress.Utils.ToolTipController

        Public Property SelectedPage As TabNavigationPage
            Get
                Return TryCast(SelectedTab, TabNavigationPage)
            End Get
            Set(ByVal value As TabNavigationPage)
                SelectedTab = value
            End Set
        End Property

        ''' <summary>Appends a page with this caption and name and returns it.</summary>
        Public Function AddPage(ByVal caption As String, ByVal name As String) As TabNavigationPage
            Dim page As New TabNavigationPage With {.Caption = caption, .Name = name}
            Pages.Add(page)
            Return page
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
