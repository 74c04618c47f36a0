' Stand-in for ComponentOne C1.Win.C1List (the vendor's library can't be had here): only the members the
' program uses, written from its callers. The combo is a plain WinForms combo box listing the rows of the
' DataView it is given, all columns of a row in the list; the text of a picked row is its first column. The
' list follows the view: when the view's filter changes the list is rebuilt and the typed text is kept.
Namespace C1.Win.C1List

    Public Class C1Combo
        Inherits ComboBox

        Private _view As DataView
        Private _rebuilding As Boolean

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDown
            DrawMode = DrawMode.OwnerDrawFixed
            DropDownWidth = 450
        End Sub

        Public Property VisualStyle As Object

        ''' <summary>The DataView whose rows the list shows.</summary>
        Public Shadows Property DataSource As DataView
            Get
                Return _view
            End Get
            Set(value As DataView)
                If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf View_ListChanged
                _view = value
                If _view IsNot Nothing Then
                    AddHandler _view.ListChanged, AddressOf View_ListChanged
                    DisplayMember = If(_view.Table IsNot Nothing AndAlso _view.Table.Columns.Count > 0, _view.Table.Columns(0).ColumnName, "")
                End If
                FillList()
            End Set
        End Property

        Private Sub View_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
            FillList()
        End Sub

        ''' <summary>Rebuilds the list from the view, keeping the text and the caret where they were.</summary>
        Private Sub FillList()
            Dim typed = Text
            Dim caret = SelectionStart
            _rebuilding = True
            Try
                BeginUpdate()
                Items.Clear()
                If _view IsNot Nothing Then
                    For Each rowView As DataRowView In _view
                        Items.Add(rowView)
                    Next
                End If
                EndUpdate()
                If Text <> typed Then Text = typed
                SelectionStart = Math.Min(caret, typed.Length)
            Finally
                _rebuilding = False
            End Try
        End Sub

        Private _committing As Boolean

        ''' <summary>While a pick from the list is being committed, the text is already the picked row's.</summary>
        Public Overrides Property Text As String
            Get
                If _committing AndAlso SelectedItem IsNot Nothing Then Return GetItemText(SelectedItem)
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnSelectionChangeCommitted(ByVal e As EventArgs)
            _committing = True
            Try
                MyBase.OnSelectionChangeCommitted(e)
            Finally
                _committing = False
            End Try
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _rebuilding Then MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not _rebuilding Then MyBase.OnSelectedIndexChanged(e)
        End Sub

        ''' <summary>Each row of the list shows all its columns.</summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim rowView = TryCast(Items(e.Index), DataRowView)
                Dim line = If(rowView Is Nothing, GetItemText(Items(e.Index)),
                              String.Join("   ", rowView.Row.ItemArray.Select(Function(v) Convert.ToString(v))))
                TextRenderer.DrawText(e.Graphics, line, e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        ''' <summary>Keeps the column layout when a new DataSource is set: the list always shows the view's columns.</summary>
        Public Sub HoldFields()
        End Sub

        ''' <summary>Drops the picked row; the text stays.</summary>
        Public Sub ClearSelected()
            Dim typed = Text
            _rebuilding = True
            Try
                SelectedIndex = -1
                If Text <> typed Then Text = typed
            Finally
                _rebuilding = False
            End Try
        End Sub

        Public Sub CloseCombo()
            DroppedDown = False
        End Sub
    End Class

End Namespace
