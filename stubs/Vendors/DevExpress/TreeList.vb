' Stand-in for DevExpress.XtraTreeList (+ .Nodes, .Columns): only the members the program calls.
' TreeList is a real control: a WinForms TreeView showing the nodes by the first visible column, with
' an auto filter row (a text box) that hides the nodes that do not match; FocusedNode follows the
' selection and raises FocusedNodeChanged.
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    Public Enum TreeListAnimationType
        [Default]
        AnimateFocusedNode
        AnimateAllContent
        NeverAnimate
    End Enum

    Public Delegate Sub FocusedNodeChangedEventHandler(ByVal sender As Object, ByVal e As FocusedNodeChangedEventArgs)

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal oldNode As TreeListNode, ByVal node As TreeListNode)
            Me.OldNode = oldNode
            Me.Node = node
        End Sub

        Public ReadOnly Property OldNode As TreeListNode
        Public ReadOnly Property Node As TreeListNode
    End Class

    Public Class TreeListOptionsView
        Private ReadOnly _tree As TreeList
        Private _showAutoFilterRow As Boolean

        Friend Sub New(ByVal tree As TreeList)
            _tree = tree
        End Sub

        ''' <summary>
        ''' The options from here to ShowVertLines are only stored, because the stub draws a plain
        ''' TreeView. In DevExpress, they control animation, column headers, grid lines and the row
        ''' indicator.
        ''' </summary>
        Public Property AnimationType As TreeListAnimationType
        Public Property ShowColumns As Boolean = True
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowVertLines As Boolean = True

        ''' <summary>Shows the filter row (a text box above the nodes).</summary>
        Public Property ShowAutoFilterRow As Boolean
            Get
                Return _showAutoFilterRow
            End Get
            Set(ByVal value As Boolean)
                _showAutoFilterRow = value
                _tree.FilterRowChanged()
            End Set
        End Property
    End Class

    Public Class TreeListOptionsBehavior
        ''' <summary>
        ''' Both values are only stored. Nodes here are never edited in place, whatever Editable
        ''' says, and expanding never animates. In DevExpress, Editable = True lets cells be edited.
        ''' </summary>
        Public Property AllowExpandAnimation As DevExpress.Utils.DefaultBoolean
        Public Property Editable As Boolean = True
    End Class

    Public Class TreeList
        Inherits Control

        Private ReadOnly _view As New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False, .FullRowSelect = True, .ShowLines = False}
        Private ReadOnly _filterBox As New TextBox With {.Dock = DockStyle.Top, .Visible = False}
        Private _updateCount As Integer
        Private _focused As TreeListNode
        Private _syncing As Boolean

        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler

        Public Sub New()
            Columns = New TreeListColumnCollection(Me)
            Nodes = New TreeListNodes(Me, Nothing)
            OptionsView = New TreeListOptionsView(Me)
            Controls.Add(_view)
            Controls.Add(_filterBox)
            AddHandler _view.AfterSelect, Sub(s, e)
                                              If Not _syncing Then FocusedNode = CType(e.Node.Tag, TreeListNode)
                                          End Sub
            ' A click on the tree is a click on the TreeList.
            AddHandler _view.Click, Sub(s, e) OnClick(e)
            AddHandler _filterBox.TextChanged, Sub(s, e) NodesChanged()
        End Sub

        Public ReadOnly Property Columns As TreeListColumnCollection
        Public ReadOnly Property Nodes As TreeListNodes
        Public ReadOnly Property OptionsView As TreeListOptionsView
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior

        Public Property TreeLevelWidth As Integer
            Get
                Return _view.Indent
            End Get
            Set(ByVal value As Integer)
                _view.Indent = Math.Max(value, 3)
            End Set
        End Property

        Public Property FocusedNode As TreeListNode
            Get
                Return _focused
            End Get
            Set(ByVal value As TreeListNode)
                If value Is _focused Then Return
                Dim old As TreeListNode = _focused
                _focused = value
                SelectInView()
                RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(old, value))
            End Set
        End Property

        Public Sub BeginUpdate()
            _updateCount += 1
        End Sub

        Public Sub EndUpdate()
            If _updateCount > 0 Then _updateCount -= 1
            If _updateCount = 0 Then NodesChanged()
        End Sub

        Friend Sub FilterRowChanged()
            _filterBox.Visible = OptionsView.ShowAutoFilterRow
            If Not _filterBox.Visible Then _filterBox.Text = "" Else NodesChanged()
        End Sub

        ''' <summary>Nodes, columns or the filter changed: filter and show the nodes anew.</summary>
        Friend Sub NodesChanged()
            If _updateCount > 0 Then Return
            Dim filter As String = If(_filterBox.Visible, _filterBox.Text, "")
            For Each node As TreeListNode In Nodes
                ApplyFilter(node, filter, False)
            Next
            _syncing = True
            _view.BeginUpdate()
            _view.Nodes.Clear()
            AddViewNodes(_view.Nodes, Nodes)
            If filter <> "" Then _view.ExpandAll()
            _view.EndUpdate()
            _syncing = False
            If _focused IsNot Nothing AndAlso Not IsInTree(_focused) Then FocusedNode = Nothing
            SelectInView()
        End Sub

        ''' <summary>A node stays visible when it, one of its parents or one of its children matches.</summary>
        Private Function ApplyFilter(ByVal node As TreeListNode, ByVal filter As String, ByVal parentMatches As Boolean) As Boolean
            Dim matches As Boolean = filter = "" OrElse Columns.Matches(node, filter)
            Dim childMatches As Boolean = False
            For Each child As TreeListNode In node.Nodes
                If ApplyFilter(child, filter, parentMatches OrElse matches) Then childMatches = True
            Next
            node.SetVisible(matches OrElse parentMatches OrElse childMatches)
            Return node.Visible
        End Function

        Private Sub AddViewNodes(ByVal target As TreeNodeCollection, ByVal nodes As TreeListNodes)
            For Each node As TreeListNode In nodes
                If Not node.Visible Then Continue For
                Dim viewNode As New TreeNode(DisplayText(node)) With {.Tag = node}
                node.ViewNode = viewNode
                target.Add(viewNode)
                AddViewNodes(viewNode.Nodes, node.Nodes)
            Next
        End Sub

        Private Function DisplayText(ByVal node As TreeListNode) As String
            Dim column As TreeListColumn = Columns.FirstOrDefault(Function(c) c.Visible)
            Dim value As Object = If(column IsNot Nothing, node.Item(column.FieldName), node.Item(0))
            Return If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
        End Function

        Private Function IsInTree(ByVal node As TreeListNode) As Boolean
            While node.ParentNode IsNot Nothing
                node = node.ParentNode
            End While
            Return Nodes.Contains(node)
        End Function

        Private Sub SelectInView()
            _syncing = True
            If _focused Is Nothing OrElse _focused.ViewNode Is Nothing OrElse _focused.ViewNode.TreeView IsNot _view Then
                _view.SelectedNode = Nothing
            Else
                _view.SelectedNode = _focused.ViewNode
            End If
            _syncing = False
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    ''' <summary>A node: its values go by column order (Item(fieldName) reads the value of that column).</summary>
    Public Class TreeListNode
        Private ReadOnly _values As Object()
        Private _visible As Boolean = True
        Friend ViewNode As TreeNode

        Friend Sub New(ByVal tree As TreeList, ByVal parent As TreeListNode, ByVal values As Object())
            Me.Tree = tree
            ParentNode = parent
            _values = If(values, New Object() {})
            Nodes = New TreeListNodes(tree, Me)
        End Sub

        Friend ReadOnly Property Tree As TreeList
        Friend ReadOnly Property ParentNode As TreeListNode
        Public ReadOnly Property Nodes As TreeListNodes
        Public Property Tag As Object

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                ' A value set here lasts only until the refresh that follows. NodesChanged runs
                ' ApplyFilter, which sets each node's visibility again from the filter row, so
                ' with an empty filter every node shows. In DevExpress, setting Visible = False
                ' keeps a node hidden.
                _visible = value
                Tree.NodesChanged()
            End Set
        End Property

        Friend Sub SetVisible(ByVal value As Boolean)
            _visible = value
        End Sub

        ''' <summary>The value of a column, given by field name, column or index; Nothing where there is none.</summary>
        Default Public ReadOnly Property Item(ByVal column As Object) As Object
            Get
                Dim index As Integer
                If TypeOf column Is TreeListColumn Then
                    index = Tree.Columns.IndexOf(CType(column, TreeListColumn).FieldName)
                ElseIf TypeOf column Is String Then
                    index = Tree.Columns.IndexOf(CStr(column))
                Else
                    index = CInt(column)
                End If
                If index < 0 OrElse index >= _values.Length Then Return Nothing
                Return _values(index)
            End Get
        End Property
    End Class

    Public Class TreeListNodes
        Implements IEnumerable(Of TreeListNode)

        Private ReadOnly _tree As TreeList
        Private ReadOnly _parent As TreeListNode
        Private ReadOnly _list As New List(Of TreeListNode)

        Friend Sub New(ByVal tree As TreeList, ByVal parent As TreeListNode)
            _tree = tree
            _parent = parent
        End Sub

        ''' <summary>Appends a node; the values go by column order.</summary>
        Public Function Add(ByVal ParamArray nodeData As Object()) As TreeListNode
            Dim node As New TreeListNode(_tree, _parent, nodeData)
            _list.Add(node)
            _tree.NodesChanged()
            Return node
        End Function

        Default Public ReadOnly Property Item(ByVal index As Integer) As TreeListNode
            Get
                Return _list(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Sub Clear()
            _list.Clear()
            _tree.NodesChanged()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of TreeListNode) Implements IEnumerable(Of TreeListNode).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    Public Enum AutoFilterCondition
        [Default]
        [Like]
        Contains
    End Enum

    Public Class TreeListOptionsColumnFilter
        Public Property AutoFilterCondition As AutoFilterCondition
    End Class

    Public Class TreeListColumn
        Private ReadOnly _tree As TreeList
        Private _visible As Boolean

        Friend Sub New(ByVal tree As TreeList, ByVal fieldName As String)
            _tree = tree
            Me.FieldName = fieldName
        End Sub

        Public ReadOnly Property FieldName As String
        ''' <summary>
        ''' This is ignored here, because Matches always compares the value's ToString text. In
        ''' DevExpress, FilterMode chooses between filtering by value and filtering by display text.
        ''' </summary>
        Public Property FilterMode As DevExpress.XtraGrid.ColumnFilterMode
        Public ReadOnly Property OptionsFilter As New TreeListOptionsColumnFilter

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                _tree.NodesChanged()
            End Set
        End Property
    End Class

    Public Class TreeListColumnCollection
        Implements IEnumerable(Of TreeListColumn)

        Private ReadOnly _tree As TreeList
        Private ReadOnly _list As New List(Of TreeListColumn)

        Friend Sub New(ByVal tree As TreeList)
            _tree = tree
        End Sub

        ''' <summary>Appends a column for this field and returns it.</summary>
        Public Function AddField(ByVal fieldName As String) As TreeListColumn
            Dim column As New TreeListColumn(_tree, fieldName)
            _list.Add(column)
            Return column
        End Function

        Default Public ReadOnly Property Item(ByVal fieldName As String) As TreeListColumn
            Get
                Return _list.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Sub Clear()
            _list.Clear()
            _tree.NodesChanged()
        End Sub

        Friend Function IndexOf(ByVal fieldName As String) As Integer
            Return _list.FindIndex(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>The filter row text against the first visible column: Contains, otherwise begins-with.</summary>
        Friend Function Matches(ByVal node As TreeListNode, ByVal filter As String) As Boolean
            Dim column As TreeListColumn = _list.FirstOrDefault(Function(c) c.Visible)
            Dim value As Object = If(column IsNot Nothing, node.Item(column.FieldName), node.Item(0))
            Dim text As String = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
            If column IsNot Nothing AndAlso column.OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains Then
                Return text.IndexOf(filter, StringComparison.CurrentCultureIgnoreCase) >= 0
            End If
            Return text.StartsWith(filter, StringComparison.CurrentCultureIgnoreCase)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of TreeListColumn) Implements IEnumerable(Of TreeListColumn).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

End Namespace
