' Stand-in for DevExpress.XtraGrid.Columns (GridColumn, its collection, options and filter info), written
' from the callers in src/. A column belongs to a GridView; its order, visibility, width, caption,
' format, editor, filter and summaries are what the stand-in grid shows.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None = 0
        Left = 1
        Right = 2
    End Enum

    ''' <summary>A column filter in DataView RowFilter syntax, e.g. "[KDWWW] = ''".</summary>
    Public Class ColumnFilterInfo
        Public Sub New()
        End Sub

        Public Sub New(filterString As String)
            Me.FilterString = filterString
        End Sub

        ''' <summary>
        ''' The string goes to DataView.RowFilter as it stands. DevExpress reads FilterString in its
        ''' own criteria language, so criteria functions that RowFilter does not know are not
        ''' understood in this stub.
        ''' </summary>
        Public ReadOnly Property FilterString As String = ""
    End Class

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowInExpressionEditor As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Friend Owner As GridColumn

        Public Sub AddRange(items As GridSummaryItem())
            For Each summaryItem In items
                Add(summaryItem)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            MyBase.InsertItem(index, item)
            Owner.Changed(False)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Changed(False)
        End Sub
    End Class

    Public Class GridColumn
        Inherits Component

        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _filterInfo As New ColumnFilterInfo
        Private _columnEdit As RepositoryItem
        Private _unboundExpression As String = ""
        Private _fixed As FixedStyle

        Friend View As GridView

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection With {.Owner = Me}
        End Sub

        Public Property Name As String
        Public Property AccessibleName As String
        Public Property CustomizationCaption As String
        ''' <summary>
        ''' Only stored in this stub. The auto-filter row and the find text always match the raw
        ''' value converted to text. In DevExpress, DisplayText mode matches the formatted text
        ''' shown in the cell.
        ''' </summary>
        Public Property FilterMode As ColumnFilterMode
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property UnboundType As UnboundColumnType
        Public Property UnboundDataType As Type
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed(True)
            End Set
        End Property

        ''' <summary>The header text; the field name when none is set.</summary>
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed(False)
            End Set
        End Property

        Friend ReadOnly Property HeaderText As String
            Get
                Return If(_caption <> "", _caption, _fieldName)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return VisibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If View Is Nothing Then
                    _visibleIndex = If(value, Integer.MaxValue, -1)
                Else
                    View.MoveColumn(Me, If(value, Integer.MaxValue, -1))
                End If
            End Set
        End Property

        ''' <summary>Position among the visible columns; -1 when hidden.</summary>
        Public Property VisibleIndex As Integer
            Get
                If View Is Nothing Then Return If(_visibleIndex = Integer.MaxValue, 0, _visibleIndex)
                Return View.VisibleIndexOf(Me)
            End Get
            Set(value As Integer)
                If View Is Nothing Then
                    _visibleIndex = value
                Else
                    View.MoveColumn(Me, value)
                End If
            End Set
        End Property

        ''' <summary>The index given while the view was being initialised.</summary>
        Friend ReadOnly Property PendingVisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
        End Property

        Public Property Width As Integer
            Get
                If View IsNot Nothing Then
                    Dim w = View.ShownWidth(Me)
                    If w > 0 Then Return w
                End If
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                If View IsNot Nothing Then View.SetShownWidth(Me, value)
            End Set
        End Property

        ''' <summary>Keeps the shown width while the grid builds its columns anew.</summary>
        Friend Sub KeepWidth(width As Integer)
            _width = width
        End Sub

        Friend ReadOnly Property DesignWidth As Integer
            Get
                Return _width
            End Get
        End Property

        Public Property ColumnEdit As RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As RepositoryItem)
                _columnEdit = value
                Changed(True)
            End Set
        End Property

        Public Property Fixed As FixedStyle
            Get
                Return _fixed
            End Get
            Set(value As FixedStyle)
                _fixed = value
                Changed(False)
            End Set
        End Property

        ''' <summary>A computed column, DataColumn.Expression syntax ("([A] - [B]) * 100 / [A]").</summary>
        Public Property UnboundExpression As String
            Get
                Return _unboundExpression
            End Get
            Set(value As String)
                _unboundExpression = If(value, "")
                Changed(True)
            End Set
        End Property

        Friend ReadOnly Property IsUnbound As Boolean
            Get
                Return _unboundExpression <> ""
            End Get
        End Property

        Public Property FilterInfo As ColumnFilterInfo
            Get
                Return _filterInfo
            End Get
            Set(value As ColumnFilterInfo)
                _filterInfo = If(value, New ColumnFilterInfo)
                If View IsNot Nothing Then View.ApplyFilter()
            End Set
        End Property

        Public Sub ClearFilter()
            FilterInfo = New ColumnFilterInfo
        End Sub

        ''' <summary>The first summary of the column; an empty one (type None) when it has none.</summary>
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                For Each item In Summary
                    If TypeOf item Is GridColumnSummaryItem Then Return DirectCast(item, GridColumnSummaryItem)
                Next
                ' The empty item returned here is not added to Summary, so setting its SummaryType
                ' changes nothing in this stub. In DevExpress, SummaryItem adds the item it
                ' creates, so col.SummaryItem.SummaryType = Sum shows a sum in the footer.
                Return New GridColumnSummaryItem(SummaryItemType.None)
            End Get
        End Property

        Friend Sub Changed(structural As Boolean)
            If View IsNot Nothing Then View.ColumnChanged(Me, structural)
        End Sub
    End Class

    ''' <summary>The columns of a view, by position or by field name.</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As GridView

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            _view.ColumnAdded(item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim c = Me(index)
            MyBase.RemoveItem(index)
            _view.ColumnRemoved(c)
        End Sub

        Protected Overrides Sub ClearItems()
            Dim all = Me.ToList()
            MyBase.ClearItems()
            For Each c In all
                _view.ColumnRemoved(c)
            Next
        End Sub
    End Class

End Namespace
