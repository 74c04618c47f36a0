' Builds a DevExpress TreeList of up to three group levels from the rows of a SQL reader, and
' offers shared helpers that query such trees. The helpers flatten a node set with all its
' descendants, then filter to visible nodes that have a NODEKEY to count them, join their keys
' (bare or quoted) into a comma list, or find the first node whose key starts with a given text.
' An instance pairs a SqlCommand with a TreeList. BuildTreeList sets up the columns when needed,
' runs the command and places each row under the group nodes named by its level columns.
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList

Namespace AIS
Public Class ClsDXTreeList

    ''' <summary>
    ''' Chooses whether collected keys come back bare or wrapped in single quotes, e.g. 42 or '42'.
    ''' </summary>
    Public Enum KeyType
        isString
        isInteger
    End Enum

    ''' <summary>
    ''' The starting node itself is counted too when it is visible and has a NODEKEY, because
    ''' GetAllChildNodes keeps its input set.
    ''' </summary>
    Public Shared Function CountAllChildNodes(ByVal node As TreeListNode, Optional ByVal keyType As KeyType = KeyType.isInteger) As Integer
        Return GetAllChildKeys(New TreeListNode() {node}, keyType).Count
    End Function

    ''' <summary>
    ''' Each node's subtree is counted separately, so a node lying under two passed nodes adds to
    ''' the sum twice.
    ''' </summary>
    Public Shared Function CountAllChildNodes(ByVal nodes As IEnumerable(Of TreeListNode), Optional ByVal keyType As KeyType = KeyType.isInteger) As Integer
        Return nodes.Sum(Function(node) ClsDXTreeList.CountAllChildNodes(node, keyType))
    End Function

    ''' <summary>
    ''' Returns the input nodes plus all descendants, one level per recursive call, and stops at a
    ''' level with no children. Union drops duplicates. Example: a root with two children, one of
    ''' which has a child, yields 4 nodes.
    ''' </summary>
    Public Shared Function GetAllChildNodes(ByVal nodes As IEnumerable(Of TreeListNode)) As IEnumerable(Of TreeListNode)
        If nodes.Any Then
            Return nodes.Union(GetAllChildNodes(nodes.SelectMany(Function(x) x.Nodes)))
        Else
            Return New List(Of TreeListNode)()
        End If
    End Function

    Public Shared Function GetAllChildKeys(ByVal nodes As IEnumerable(Of TreeListNode), ByVal keyType As KeyType) As IEnumerable(Of String)
        ' Group nodes added by BuildTreeList get only a text value, so their NODEKEY is empty and
        ' they drop out here.
        nodes = GetAllChildNodes(nodes).Where(Function(x) x.Visible AndAlso x.Item("NODEKEY") IsNot Nothing)
        If keyType = KeyType.isInteger Then
            Return nodes.Select(Function(x) x.Item("NODEKEY").ToString)
        Else
            Return nodes.Select(Function(x) "'" & x.Item("NODEKEY").ToString & "'")
        End If
    End Function

    Public Shared Function GetAllChildNodeKeys(ByVal node As TreeListNode, ByVal keyType As KeyType) As String
        ' Starts from node.Nodes, so the node's own key is left out while all of its descendants'
        ' keys are included.
        Dim Result As String = String.Join(",", GetAllChildKeys(node.Nodes, keyType))
        ' An empty list becomes "0" or "'0'", so callers always get at least one value.
        If String.IsNullOrEmpty(Result) Then
            If keyType = KeyType.isInteger Then
                Result = "0"
            Else
                Result = "'0'"
            End If
        End If

        Return Result
    End Function

    Public Shared Function FindNodeByKey(ByVal treelist As TreeList, ByVal key As String) As TreeListNode
        ' Case-insensitive prefix match: key "1" also matches "12". Top-level nodes are checked
        ' first, then each deeper level.
        Return (From n In GetAllChildNodes(treelist.Nodes) Where n.Item("NODEKEY") IsNot Nothing AndAlso n.Item("NODEKEY").ToString.ToUpper.StartsWith(key.ToUpper)).FirstOrDefault
    End Function

    Public Property SelectCommand As SqlCommand

    ''' <summary>
    ''' WithEvents ties treelist_Click to whichever TreeList is currently assigned.
    ''' </summary>
    Private WithEvents m_treelist As TreeList
    Public Property TreeList() As TreeList
        Get
            Return m_treelist
        End Get
        Set(ByVal value As TreeList)
            m_treelist = value
        End Set
    End Property

    Public Sub New(selectCommand As SqlCommand, treeList As TreeList)
        Me.SelectCommand = selectCommand
        Me.TreeList = treeList
    End Sub

    Public Sub BuildTreeList()
        TreeList.BeginUpdate()
        ' After the first build the tree has exactly these four columns, so later builds skip this
        ' setup and keep the layout.
        If TreeList.Columns.Count <> 4 Then
            TreeList.OptionsBehavior.Editable = False
            TreeList.OptionsBehavior.AllowExpandAnimation = DevExpress.Utils.DefaultBoolean.True
            TreeList.OptionsView.AnimationType = TreeListAnimationType.AnimateFocusedNode
            TreeList.OptionsView.ShowColumns = False
            TreeList.OptionsView.ShowIndicator = False
            TreeList.OptionsView.ShowHorzLines = False
            TreeList.OptionsView.ShowVertLines = False
            TreeList.OptionsView.ShowAutoFilterRow = True
            TreeList.TreeLevelWidth = 10

            TreeList.Columns.Clear()
            TreeList.Columns.AddField("NODETXT")
            TreeList.Columns("NODETXT").Visible = True
            TreeList.Columns("NODETXT").FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
            TreeList.Columns("NODETXT").OptionsFilter.AutoFilterCondition = DevExpress.XtraTreeList.Columns.AutoFilterCondition.Contains

            ' The order NODETXT, NODEKEY, PFAD, COLOR matches the four values that leaf rows pass
            ' to Nodes.Add.
            TreeList.Columns.AddField("NODEKEY").Visible = False
            TreeList.Columns.AddField("PFAD").Visible = False
            TreeList.Columns.AddField("COLOR").Visible = False
        End If
        TreeList.Nodes.Clear()
        Try
            ' These hold the last group text seen at each level. The value -1 becomes the string
            ' "-1", so the first row always opens new groups.
            Dim node0, node1, node2 As String : node0 = -1 : node1 = -1 : node2 = -1
            Dim Index3 As Integer = -1
            Dim Index2 As Integer = -1
            Dim Index1 As Integer = -1
            ' "Alle" takes top-level index 0, and Index3 becomes 0, so the first LVL1 group lands
            ' at index 1.
            TreeList.Nodes.Add("Alle").Tag = "ALL"
            Index3 += 1
            ' A group starts only when its value differs from the previous row's, so a value that
            ' reappears after other values gets a second group.
            reader = SelectCommand.ExecuteReader
            While reader.Read

                ' Resetting node1 and Index2 makes the next LVL2 value open a group under the new
                ' top node.
                If Dbget("LVL1") <> node0 Then 'if master level <> node0, add new
                    node0 = Dbget("LVL1")
                    Index3 += 1
                    node1 = "-1"
                    Index2 = -1
                    TreeList.Nodes.Add(node0)
                End If
                If reader.GetValue(reader.GetOrdinal("ANZLVL")) >= 2 Then
                    If reader.GetString(reader.GetOrdinal("LVL2")) <> node1 Then
                        node1 = Dbget("LVL2")
                        ' The child count before the Add is the new child's index.
                        Index2 = TreeList.Nodes(Index3).Nodes.Count
                        node2 = "-1"
                        Index1 = -1
                        TreeList.Nodes(Index3).Nodes.Add(node1)
                    End If
                End If
                If reader.GetValue(reader.GetOrdinal("ANZLVL")) >= 3 Then
                    If reader.GetString(reader.GetOrdinal("LVL3")) <> node2 Then
                        node2 = Dbget("LVL3")
                        Index1 = TreeList.Nodes(Index3).Nodes(Index2).Nodes.Count
                        TreeList.Nodes(Index3).Nodes(Index2).Nodes.Add(node2)
                    End If
                End If

                ' ANZLVL picks the group the leaf goes into. Example: ANZLVL 2, LVL1 "A", LVL2 "B"
                ' places the leaf under "B" inside "A".
                If reader.GetValue(reader.GetOrdinal("ANZLVL")) = 1 Then
                    TreeList.Nodes(Index3).Nodes.Add(reader.GetValue(reader.GetOrdinal("NODETXT")),
                                                reader.GetValue(reader.GetOrdinal("NODEKEY")),
                                                reader.GetValue(reader.GetOrdinal("PFAD")),
                                                reader.GetValue(reader.GetOrdinal("COLOR")))
                ElseIf reader.GetValue(reader.GetOrdinal("ANZLVL")) = 2 Then
                    TreeList.Nodes(Index3).Nodes(Index2).Nodes.Add(reader.GetValue(reader.GetOrdinal("NODETXT")),
                                                reader.GetValue(reader.GetOrdinal("NODEKEY")),
                                                reader.GetValue(reader.GetOrdinal("PFAD")),
                                                reader.GetValue(reader.GetOrdinal("COLOR")))
                ElseIf reader.GetValue(reader.GetOrdinal("ANZLVL")) = 3 Then
                    TreeList.Nodes(Index3).Nodes(Index2).Nodes(Index1).Nodes.Add(reader.GetValue(reader.GetOrdinal("NODETXT")),
                                                reader.GetValue(reader.GetOrdinal("NODEKEY")),
                                                reader.GetValue(reader.GetOrdinal("PFAD")),
                                                reader.GetValue(reader.GetOrdinal("COLOR")))
                End If
            End While
        Catch ex As Exception
            ' The message is shown and reading stops, but nodes added so far stay in the tree.
            MsgBox(ex.Message)
        Finally
            reader.Close()
        End Try
        TreeList.EndUpdate()
        ' The rebuilt tree starts with no focused node.
        TreeList.FocusedNode = Nothing
        TreeList.Focus()
    End Sub

    Public Sub treelist_Click(sender As TreeList, e As EventArgs) Handles m_treelist.Click
        Dim node As TreeListNode = sender.FocusedNode
        ' Clearing focus first means setting the same node again is a real focus change, even when
        ' the clicked node was already focused.
        sender.FocusedNode = Nothing
        sender.FocusedNode = node
    End Sub
End Class
End Namespace
