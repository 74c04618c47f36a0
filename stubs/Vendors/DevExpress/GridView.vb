' Stand-in for DevExpress.XtraGrid.Views (BaseView, GridView, hit info, event args), written from the
' callers in src/. The view drives its GridControl's DataGridView: a row handle is the index of a shown
' row of the bound list (negative: no row), the columns are the view's GridColumns, filters become the
' RowFilter of the bound DataView, summaries are computed from the shown rows, and the events the program
' handles are raised with the view as sender.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowButtonModeEnum
        [Default] = 0
        ShowAlways = 1
        ShowForFocusedCell = 2
        ShowForFocusedRow = 3
        ShowOnlyInEditor = 4
    End Enum

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String

        Public MustOverride Sub BeginInit() Implements ISupportInitialize.BeginInit
        Public MustOverride Sub EndInit() Implements ISupportInitialize.EndInit
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    ''' <summary>A cell about to be painted: the handler may change its colours and draw on Graphics.</summary>
    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(graphics As Graphics, bounds As Rectangle, rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As AppearanceObject)
            Me.Graphics = graphics
            Me.Bounds = bounds
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>What lies under a point of the grid.</summary>
    Public Class GridHitInfo
        Public Property RowHandle As Integer = GridView.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property InRow As Boolean
        Public Property InRowCell As Boolean
        Public Property InColumnPanel As Boolean
        Public Property InFooter As Boolean

        Public ReadOnly Property InDataRow As Boolean
            Get
                Return InRow AndAlso RowHandle >= 0
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        None = 0
        CellFocus = 1
        RowFocus = 2
        RowFullFocus = 3
    End Enum

    Public Enum GridMenuType
        User = 0
        Summary = 1
        Column = 2
        Group = 3
        Row = 4
    End Enum

    Public Class RowHeightEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, rowHeight As Integer)
            Me.RowHandle = rowHandle
            Me.RowHeight = rowHeight
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public Property RowHeight As Integer
    End Class

    Public Delegate Sub RowHeightEventHandler(sender As Object, e As RowHeightEventArgs)

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs

        Public Sub New(menuType As GridMenuType, hitInfo As GridHitInfo)
            Me.MenuType = menuType
            Me.HitInfo = hitInfo
        End Sub

        Public ReadOnly Property MenuType As GridMenuType
        Public ReadOnly Property HitInfo As GridHitInfo
        Public Property Allow As Boolean = True
    End Class

    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    Public Class GridOptionsView
        Friend Owner As GridView
        Private _showAutoFilterRow As Boolean
        Private _showFooter As Boolean

        Public Property AllowCellMerge As Boolean
        Public Property ColumnAutoWidth As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property RowAutoHeight As Boolean
        ''' <summary>
        ''' Only stored, like AllowCellMerge: no group panel is shown and no cells are merged.
        ''' DevExpress shows the group panel by default and merges equal cells when AllowCellMerge
        ''' is set.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True

        Public Property ShowAutoFilterRow As Boolean
            Get
                Return _showAutoFilterRow
            End Get
            Set(value As Boolean)
                _showAutoFilterRow = value
                Owner.OptionsChanged()
            End Set
        End Property

        Public Property ShowFooter As Boolean
            Get
                Return _showFooter
            End Get
            Set(value As Boolean)
                _showFooter = value
                Owner.OptionsChanged()
            End Set
        End Property
    End Class

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowIncrementalSearch As Boolean
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowRowSizing As Boolean
        Public Property AllowSort As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property InvertSelection As Boolean
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
    End Class

    Public Class GridView
        Inherits BaseView

        ''' <summary>The handle of "no row".</summary>
        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Private _grid As GridControl
        Private _initializing As Boolean
        Private _rowHeight As Integer = -1
        Private _findText As String = ""
        Private _lastFocused As Integer = InvalidRowHandle
        Private _appliedFilter As String
        Private _externalFilter As String = ""
        Private _syncing As Boolean
        Private ReadOnly _shown As New List(Of GridColumn)
        Private ReadOnly _pending As New Dictionary(Of GridColumn, Integer)
        Private ReadOnly _cells As New Dictionary(Of GridColumn, DataGridViewColumn)
        Private ReadOnly _autoFilter As New Dictionary(Of GridColumn, String)
        Private ReadOnly _unbound As New Dictionary(Of GridColumn, DataTable)
        Private ReadOnly _unboundValues As New Dictionary(Of GridColumn, Dictionary(Of DataRow, Object))
        Private _boundList As IBindingList
        Private _checkValidated As Boolean
        Private ReadOnly _summaries As New Dictionary(Of GridColumn, String)
        Private ReadOnly _images As New Dictionary(Of Byte(), Image)

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Property FocusRectStyle As DrawFocusRectStyle

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event DoubleClick As EventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event Layout As EventHandler
        Public Event CalcRowHeight As RowHeightEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event ValidatingEditor As BaseContainerValidateEditorEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            OptionsView.Owner = Me
        End Sub

#Region "Grid, binding and layout"

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If _grid Is value Then Return
                _grid = value
                If value Is Nothing Then Return
                Attach(value)
                If value.MainView IsNot Me Then value.MainView = Me
            End Set
        End Property

        Private ReadOnly Property Rows As DataGridView
            Get
                Return If(_grid Is Nothing, Nothing, _grid.Rows)
            End Get
        End Property

        ''' <summary>The shown rows of the bound list.</summary>
        Private ReadOnly Property List As IList
            Get
                If _grid Is Nothing Then Return Nothing
                Return _grid.Binding.List
            End Get
        End Property

        Public Overrides Sub BeginInit()
            _initializing = True
        End Sub

        Public Overrides Sub EndInit()
            _initializing = False
            Dim order = _pending.Where(Function(p) p.Value >= 0 AndAlso Columns.Contains(p.Key)).
                OrderBy(Function(p) p.Value).ThenBy(Function(p) Columns.IndexOf(p.Key)).Select(Function(p) p.Key).ToList()
            _pending.Clear()
            _shown.Clear()
            _shown.AddRange(order)
            If _grid IsNot Nothing Then _grid.Rebind()
        End Sub

        Private Sub Attach(grid As GridControl)
            Dim g = grid.Rows
            AddHandler grid.Binding.ListChanged, Sub(s, e) ListChanged(e)
            AddHandler grid.Binding.PositionChanged, Sub() CheckFocusChanged()
            AddHandler g.DoubleClick, Sub()
                                          Dim p = grid.PointToClient(Cursor.Position)
                                          RaiseEvent DoubleClick(Me, New MouseEventArgs(MouseButtons.Left, 2, p.X, p.Y, 0))
                                      End Sub
            AddHandler g.MouseMove, Sub(s, e) RaiseEvent MouseMove(Me, grid.ToGrid(e))
            AddHandler g.CellFormatting, AddressOf Rows_CellFormatting
            AddHandler g.CellValueNeeded, AddressOf Rows_CellValueNeeded
            AddHandler g.CellPainting, AddressOf Rows_CellPainting
            AddHandler g.CellParsing, AddressOf Rows_CellParsing
            AddHandler g.CellClick, AddressOf Rows_CellClick
            AddHandler g.CurrentCellDirtyStateChanged, AddressOf Rows_CurrentCellDirtyStateChanged
            AddHandler g.CellValueChanged, AddressOf Rows_CellValueChanged
            ' A value that cannot be converted is dropped silently. DevExpress instead shows an
            ' invalid-value error and keeps the editor open.
            AddHandler g.DataError, Sub(s, e) e.ThrowException = False
            AddHandler g.RowsAdded, Sub(s, e) SetRowHeights(e.RowIndex, e.RowCount)
            AddHandler g.ColumnDisplayIndexChanged, Sub() ReadUserOrder()
            AddHandler g.ColumnWidthChanged, Sub() SyncFilterRow()
            AddHandler g.Scroll, Sub()
                                     grid.Footer.Invalidate()
                                     If grid.FilterRow.Visible Then grid.FilterRow.HorizontalScrollingOffset = g.HorizontalScrollingOffset
                                 End Sub
            AddHandler AppearanceObject.DefaultFontChanged, AddressOf DefaultFontChanged
            AddHandler grid.Footer.Paint, AddressOf Footer_Paint
            AddHandler grid.Footer.MouseUp, AddressOf Footer_MouseUp
            AddHandler grid.FilterRow.CellValueChanged, AddressOf FilterRow_CellValueChanged
            AddHandler grid.FilterRow.EditingControlShowing, Sub(s, e)
                                                                 RemoveHandler e.Control.TextChanged, AddressOf FilterEditor_TextChanged
                                                                 AddHandler e.Control.TextChanged, AddressOf FilterEditor_TextChanged
                                                             End Sub
        End Sub

        ''' <summary>The appearance font of the cells changed: the rows take its height and are painted anew.</summary>
        Private Sub DefaultFontChanged(sender As Object, e As EventArgs)
            LayoutChanged()
            If Rows IsNot Nothing Then Rows.Invalidate()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then RemoveHandler AppearanceObject.DefaultFontChanged, AddressOf DefaultFontChanged
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Called by the GridControl when its rows were bound anew.</summary>
        Friend Sub DataChanged()
            If _initializing OrElse _grid Is Nothing Then Return
            Dim newList = TryCast(List, IBindingList)
            If newList IsNot _boundList Then
                _appliedFilter = Nothing
                _boundList = newList
            End If
            If Columns.Count = 0 Then PopulateColumns()
            BuildCells()
            ApplyFilter()
            LayoutChanged()
            CheckFocusChanged()
        End Sub

        ''' <summary>Without designed columns, one visible column per field of the list.</summary>
        Private Sub PopulateColumns()
            If List Is Nothing Then Return
            For Each pd As PropertyDescriptor In _grid.Binding.GetItemProperties(Nothing)
                Dim c As New GridColumn With {.FieldName = pd.Name, .Caption = pd.DisplayName}
                Columns.Add(c)
                c.Visible = True
            Next
        End Sub

        Private Function FieldType(fieldName As String) As Type
            If _grid Is Nothing OrElse _grid.Binding.DataSource Is Nothing Then Return Nothing
            Dim pd = _grid.Binding.GetItemProperties(Nothing).Find(fieldName, True)
            Return If(pd Is Nothing, Nothing, pd.PropertyType)
        End Function

        ''' <summary>
        ''' One DataGridView column per GridColumn, of the kind its editor or data type asks for, the shown ones
        ''' first in their order (built anew when the order changes).
        ''' </summary>
        Private Sub BuildCells()
            Dim g = Rows
            _syncing = True
            If Not OptionsView.ColumnAutoWidth Then
                For Each kv In _cells
                    kv.Key.KeepWidth(kv.Value.Width)
                Next
            End If
            g.Columns.Clear()
            _cells.Clear()
            _unbound.Clear()
            _unboundValues.Clear()
            For Each col In _shown.Concat(Columns.Where(Function(c) Not _shown.Contains(c))).ToList()
                Dim t = FieldType(col.FieldName)
                Dim dc As DataGridViewColumn
                If TypeOf col.ColumnEdit Is RepositoryItemPictureEdit OrElse t Is GetType(Byte()) Then
                    dc = New DataGridViewImageColumn With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
                    dc.DefaultCellStyle.NullValue = Nothing
                ElseIf TypeOf col.ColumnEdit Is RepositoryItemHyperLinkEdit Then
                    dc = New DataGridViewLinkColumn
                ElseIf TypeOf col.ColumnEdit Is RepositoryItemButtonEdit AndAlso Not TypeOf col.ColumnEdit Is RepositoryItemDateEdit Then
                    dc = New DataGridViewButtonColumn
                ElseIf t Is GetType(Boolean) Then
                    dc = New DataGridViewCheckBoxColumn
                Else
                    dc = New DataGridViewTextBoxColumn
                End If
                If col.IsUnbound Then
                    dc.ValueType = If(col.UnboundDataType, GetType(Object))
                ElseIf t IsNot Nothing Then
                    dc.DataPropertyName = col.FieldName
                End If
                dc.Tag = col
                dc.Width = Math.Max(col.DesignWidth, 5)
                g.Columns.Add(dc)
                _cells(col) = dc
            Next
            _syncing = False
            SyncColumns()
        End Sub

        ''' <summary>Order, visibility, width, captions, alignment and the view options onto the DataGridView.</summary>
        Private Sub SyncColumns()
            Dim g = Rows
            If g Is Nothing OrElse _initializing Then Return
            _syncing = True
            Dim editable = OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            g.ReadOnly = Not editable
            g.MultiSelect = OptionsSelection.MultiSelect
            g.RowHeadersVisible = OptionsView.ShowIndicator
            g.AllowUserToDeleteRows = editable AndAlso OptionsBehavior.AllowDeleteRows = DefaultBoolean.True
            g.AllowUserToResizeRows = OptionsCustomization.AllowRowSizing
            g.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If Not Appearance.Empty.BackColor.IsEmpty Then g.BackgroundColor = Appearance.Empty.BackColor
            ' The OddRow colour is used whenever its UseBackColor is set. DevExpress applies
            ' Appearance.OddRow only when OptionsView.EnableAppearanceOddRow is also true.
            If Appearance.OddRow.Options.UseBackColor AndAlso Not Appearance.OddRow.BackColor.IsEmpty Then
                g.AlternatingRowsDefaultCellStyle.BackColor = Appearance.OddRow.BackColor
            ElseIf OptionsView.EnableAppearanceEvenRow Then
                ' A fixed colour is painted on alternating rows. DevExpress paints even rows with
                ' its Appearance.EvenRow settings, which this stub does not have.
                g.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(240, 244, 250)
            End If
            g.DefaultCellStyle.WrapMode = If(OptionsView.RowAutoHeight, DataGridViewTriState.True, DataGridViewTriState.False)
            For Each col In Columns
                Dim dc As DataGridViewColumn = Nothing
                If Not _cells.TryGetValue(col, dc) Then Continue For
                dc.HeaderText = col.HeaderText
                dc.Visible = _shown.Contains(col)
                dc.ReadOnly = col.IsUnbound OrElse Not col.OptionsColumn.AllowEdit OrElse col.OptionsColumn.ReadOnly
                If TypeOf dc Is DataGridViewTextBoxColumn OrElse TypeOf dc Is DataGridViewCheckBoxColumn Then
                    ' A header click sorts by setting the Sort of the bound DataView, which other
                    ' users of that DataView share. Computed columns cannot be sorted here and are
                    ' left out of the auto-filter row and the find text. DevExpress sorts and
                    ' filters them like bound columns, inside its own data layer.
                    dc.SortMode = If(OptionsCustomization.AllowSort AndAlso Not col.IsUnbound, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
                End If
                If OptionsView.ColumnAutoWidth Then dc.FillWeight = Math.Max(col.DesignWidth, 1)
                ' Only the horizontal alignment of AppearanceCell and AppearanceHeader is taken.
                ' Their colours and fonts are not applied here, unlike in DevExpress.
                If col.AppearanceCell.Options.UseTextOptions Then dc.DefaultCellStyle.Alignment = col.AppearanceCell.HorizontalAlignment()
                If col.AppearanceHeader.Options.UseTextOptions Then dc.HeaderCell.Style.Alignment = col.AppearanceHeader.HorizontalAlignment()
            Next
            For Each col In _shown
                ' Only Left is applied, as a frozen DataGridView column; a Right column scrolls
                ' with the rest. DevExpress keeps Right columns anchored at the right edge.
                If col.Fixed = FixedStyle.Left AndAlso _cells.ContainsKey(col) Then _cells(col).Frozen = True
            Next
            _syncing = False
            OptionsChanged()
        End Sub

        ''' <summary>The footer, the find panel and the auto-filter row follow the options.</summary>
        Friend Sub OptionsChanged()
            If _grid Is Nothing OrElse _initializing Then Return
            _grid.Footer.Visible = OptionsView.ShowFooter
            _grid.FilterRow.Visible = OptionsView.ShowAutoFilterRow
            If Not OptionsView.ShowAutoFilterRow AndAlso _autoFilter.Count > 0 Then
                _autoFilter.Clear()
                ApplyFilter()
            End If
            SyncFilterRow()
            _grid.Footer.Invalidate()
        End Sub

        ''' <summary>The auto-filter row has the same columns, widths and order as the rows.</summary>
        Private Sub SyncFilterRow()
            If _grid Is Nothing OrElse Not _grid.FilterRow.Visible OrElse _syncing Then Return
            Dim f = _grid.FilterRow
            Dim g = Rows
            If f.Columns.Count <> g.Columns.Count OrElse Enumerable.Range(0, g.Columns.Count).Any(Function(i) f.Columns(i).Tag IsNot g.Columns(i).Tag) Then
                f.Columns.Clear()
                For Each dc As DataGridViewColumn In g.Columns
                    f.Columns.Add(New DataGridViewTextBoxColumn With {.Tag = dc.Tag, .SortMode = DataGridViewColumnSortMode.NotSortable})
                Next
                f.Rows.Clear()
                f.Rows.Add()
                f.Height = f.Rows(0).Height + 2
            End If
            f.RowHeadersVisible = g.RowHeadersVisible
            f.RowHeadersWidth = g.RowHeadersWidth
            For i = 0 To g.Columns.Count - 1
                Dim col = DirectCast(g.Columns(i).Tag, GridColumn)
                f.Columns(i).Visible = g.Columns(i).Visible
                f.Columns(i).Width = g.Columns(i).Width
                f.Columns(i).ReadOnly = col.IsUnbound OrElse Not col.OptionsFilter.AllowAutoFilter
            Next
            For i = 0 To g.Columns.Count - 1
                f.Columns(i).DisplayIndex = g.Columns(i).DisplayIndex
            Next
        End Sub

        ''' <summary>Column order changed by the user: VisibleIndex follows the shown order.</summary>
        Private Sub ReadUserOrder()
            If _syncing Then Return
            Dim order = _cells.Where(Function(p) p.Value.Visible).OrderBy(Function(p) p.Value.DisplayIndex).Select(Function(p) p.Key).ToList()
            _shown.Clear()
            _shown.AddRange(order)
            SyncFilterRow()
            _grid.Footer.Invalidate()
        End Sub

        Friend Sub ColumnAdded(col As GridColumn)
            col.View = Me
            If _initializing Then
                If col.PendingVisibleIndex >= 0 Then _pending(col) = col.PendingVisibleIndex
            ElseIf col.PendingVisibleIndex >= 0 Then
                MoveColumn(col, col.PendingVisibleIndex)
            End If
            ColumnChanged(col, True)
        End Sub

        Friend Sub ColumnRemoved(col As GridColumn)
            col.View = Nothing
            _shown.Remove(col)
            _pending.Remove(col)
            ColumnChanged(col, True)
        End Sub

        Friend Sub ColumnChanged(col As GridColumn, structural As Boolean)
            _summaries.Clear()
            If _initializing OrElse _grid Is Nothing Then Return
            If structural Then BuildCells() Else SyncColumns()
        End Sub

        Friend Function VisibleIndexOf(col As GridColumn) As Integer
            If _initializing Then
                Dim v As Integer
                If _pending.TryGetValue(col, v) Then Return If(v = Integer.MaxValue, 0, v)
                Return -1
            End If
            Return _shown.IndexOf(col)
        End Function

        ''' <summary>Shows the column at <paramref name="index"/> among the visible ones (hides it when negative).</summary>
        Friend Sub MoveColumn(col As GridColumn, index As Integer)
            If _initializing Then
                _pending(col) = index
                Return
            End If
            _shown.Remove(col)
            If index >= 0 Then _shown.Insert(Math.Min(index, _shown.Count), col)
            If _grid IsNot Nothing Then BuildCells()
        End Sub

        Friend Function ShownWidth(col As GridColumn) As Integer
            Dim dc As DataGridViewColumn = Nothing
            If _cells.TryGetValue(col, dc) AndAlso dc.Visible Then Return dc.Width
            Return 0
        End Function

        Friend Sub SetShownWidth(col As GridColumn, width As Integer)
            Dim dc As DataGridViewColumn = Nothing
            If Not _cells.TryGetValue(col, dc) Then Return
            If OptionsView.ColumnAutoWidth Then dc.FillWeight = Math.Max(width, 1) Else dc.Width = Math.Max(width, 5)
        End Sub

        ''' <summary>Row heights (with CalcRowHeight per row), then the Layout event.</summary>
        Friend Sub LayoutChanged()
            Dim g = Rows
            If g Is Nothing OrElse _initializing Then Return
            g.RowTemplate.Height = BaseRowHeight()
            SetRowHeights(0, g.Rows.Count)
            _summaries.Clear()
            _grid.Footer.Invalidate()
            RaiseEvent Layout(Me, EventArgs.Empty)
        End Sub

        ''' <summary>RowHeight, but at least the height of a line of text in the grid's font or the cells' (the appearance font).</summary>
        Private Function BaseRowHeight() As Integer
            Dim minimum = Math.Max(Rows.Font.Height, AppearanceObject.DefaultFont.Height) + 7
            Return If(_rowHeight > 0, Math.Max(_rowHeight, minimum), minimum)
        End Function

        ''' <summary>Heights of <paramref name="count"/> rows from <paramref name="first"/>, each asked of CalcRowHeight.</summary>
        Private Sub SetRowHeights(first As Integer, count As Integer)
            Dim g = Rows
            Dim height = BaseRowHeight()
            For i = first To Math.Min(first + count, g.Rows.Count) - 1
                If OptionsView.RowAutoHeight AndAlso _rowHeight <= 0 Then
                    g.AutoResizeRow(i, DataGridViewAutoSizeRowMode.AllCells)
                    Continue For
                End If
                Dim h = height
                If CalcRowHeightEvent IsNot Nothing Then
                    Dim e As New RowHeightEventArgs(i, h)
                    RaiseEvent CalcRowHeight(Me, e)
                    h = Math.Max(e.RowHeight, 2)
                End If
                If g.Rows(i).Height <> h Then g.Rows(i).Height = h
            Next
        End Sub

        Private Sub ListChanged(e As ListChangedEventArgs)
            For Each cache In _unboundValues.Values
                cache.Clear()
            Next
            If e.ListChangedType = ListChangedType.Reset Then
                _images.Clear()
                If Rows IsNot Nothing AndAlso Not Appearance.Empty.BackColor.IsEmpty Then Rows.BackgroundColor = Appearance.Empty.BackColor
            End If
            _summaries.Clear()
            If _grid IsNot Nothing Then _grid.Footer.Invalidate()
            CheckFocusChanged()
        End Sub

        Private Sub CheckFocusChanged()
            Dim h = FocusedRowHandle
            If h = _lastFocused Then Return
            Dim prev = _lastFocused
            _lastFocused = h
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
        End Sub

        Public Property RowHeight As Integer
            Get
                Return _rowHeight
            End Get
            Set(value As Integer)
                _rowHeight = value
                LayoutChanged()
            End Set
        End Property

        Public ReadOnly Property Editable As Boolean
            Get
                Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            End Get
        End Property

        Public Sub BeginDataUpdate()
            If _grid IsNot Nothing Then _grid.BeginUpdate()
        End Sub

        Public Sub EndDataUpdate()
            If _grid IsNot Nothing Then _grid.EndUpdate()
        End Sub

        Public Sub Focus()
            If _grid IsNot Nothing Then Rows.Focus()
        End Sub

#End Region

#Region "Rows and cells"

        Public ReadOnly Property RowCount As Integer
            Get
                Dim l = List
                Return If(l Is Nothing, 0, l.Count)
            End Get
        End Property

        ''' <summary>The data rows (handles 0 to DataRowCount - 1); the stand-in has no group rows, so it equals RowCount.</summary>
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Private Function IsValidHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        ''' <summary>The handle of the row with the focus (the current row of the list); InvalidRowHandle when there is none.</summary>
        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                ' FocusedRowHandle and FocusedColumn have no setters in this stub. In DevExpress,
                ' both can be assigned to move the focus.
                If _grid Is Nothing Then Return InvalidRowHandle
                Dim r = _grid.Binding.Position
                Return If(IsValidHandle(r), r, InvalidRowHandle)
            End Get
        End Property

        Public ReadOnly Property FocusedColumn As GridColumn
            Get
                Dim g = Rows
                If g Is Nothing OrElse g.CurrentCell Is Nothing Then Return Nothing
                Return TryCast(g.Columns(g.CurrentCell.ColumnIndex).Tag, GridColumn)
            End Get
        End Property

        ''' <summary>The list item of the row (a DataRowView for data tables); Nothing for an invalid handle.</summary>
        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidHandle(rowHandle) Then Return Nothing
            Return List(rowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim drv = TryCast(GetRow(rowHandle), DataRowView)
            Return If(drv Is Nothing, Nothing, drv.Row)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing OrElse Not IsValidHandle(rowHandle) Then Return Nothing
            If column.IsUnbound Then Return UnboundValue(GetDataRow(rowHandle), column)
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return Nothing
            Dim col = Columns(fieldName)
            If col IsNot Nothing AndAlso col.IsUnbound Then Return UnboundValue(GetDataRow(rowHandle), col)
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                If Not drv.Row.Table.Columns.Contains(fieldName) Then Return Nothing
                Return drv(fieldName)
            End If
            Dim pd = TypeDescriptor.GetProperties(item).Find(fieldName, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(item))
        End Function

        ''' <summary>The value of a computed column for a row: its expression evaluated on a copy of the row.</summary>
        Private Function UnboundValue(row As DataRow, col As GridColumn) As Object
            If row Is Nothing Then Return Nothing
            Dim cache As Dictionary(Of DataRow, Object) = Nothing
            If Not _unboundValues.TryGetValue(col, cache) Then
                cache = New Dictionary(Of DataRow, Object)
                _unboundValues(col) = cache
            End If
            Dim value As Object = Nothing
            If cache.TryGetValue(row, value) Then Return value
            Dim scratch As DataTable = Nothing
            If Not _unbound.TryGetValue(col, scratch) OrElse scratch.Columns.Count <> row.Table.Columns.Count + 1 Then
                scratch = New DataTable
                For Each c As DataColumn In row.Table.Columns
                    scratch.Columns.Add(c.ColumnName, c.DataType)
                Next
                scratch.Columns.Add("~unbound", If(col.UnboundDataType, GetType(Object)))
                _unbound(col) = scratch
            End If
            scratch.Rows.Clear()
            scratch.Columns("~unbound").Expression = ""
            scratch.Rows.Add(row.ItemArray.Concat({DBNull.Value}).ToArray())
            Try
                ' The expression is evaluated by DataColumn.Expression, and one it cannot evaluate
                ' yields DBNull instead of an error. DevExpress reads UnboundExpression in its own
                ' expression language, whose functions and operators differ.
                scratch.Columns("~unbound").Expression = col.UnboundExpression
                value = scratch.Rows(0)("~unbound")
            Catch ex As Exception When TypeOf ex Is EvaluateException OrElse TypeOf ex Is ArithmeticException OrElse TypeOf ex Is InvalidCastException
                value = DBNull.Value
            End Try
            cache(row) = value
            Return value
        End Function

        Public Sub AddNewRow()
            If _grid Is Nothing Then Return
            ' EndEdit commits the new row at once. In DevExpress, AddNewRow leaves a focused new
            ' row that is saved only when it loses focus or UpdateCurrentRow is called.
            _grid.Binding.AddNew()
            _grid.Binding.EndEdit()
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            If Not IsValidHandle(rowHandle) Then Return
            _grid.Binding.RemoveAt(rowHandle)
        End Sub

        ''' <summary>What lies under <paramref name="pt"/>, given in the GridControl's coordinates.</summary>
        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim info As New GridHitInfo
            If _grid Is Nothing Then Return info
            Dim g = Rows
            Dim p = g.PointToClient(_grid.PointToScreen(pt))
            If Not g.ClientRectangle.Contains(p) Then
                info.InFooter = _grid.Footer.Visible AndAlso _grid.Footer.Bounds.Contains(pt)
                Return info
            End If
            Dim ht = g.HitTest(p.X, p.Y)
            If ht.ColumnIndex >= 0 Then info.Column = TryCast(g.Columns(ht.ColumnIndex).Tag, GridColumn)
            Select Case ht.Type
                Case DataGridViewHitTestType.Cell
                    info.RowHandle = ht.RowIndex
                    info.InRow = True
                    info.InRowCell = True
                Case DataGridViewHitTestType.RowHeader
                    info.RowHandle = ht.RowIndex
                    info.InRow = True
                Case DataGridViewHitTestType.ColumnHeader
                    info.InColumnPanel = True
            End Select
            Return info
        End Function

#End Region

#Region "Cell display and editing"

        Private Function ColumnAt(columnIndex As Integer) As GridColumn
            If columnIndex < 0 OrElse columnIndex >= Rows.Columns.Count Then Return Nothing
            Return TryCast(Rows.Columns(columnIndex).Tag, GridColumn)
        End Function

        Private Sub Rows_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col IsNot Nothing AndAlso col.IsUnbound Then e.Value = GetRowCellValue(e.RowIndex, col)
        End Sub

        ''' <summary>
        ''' The application-wide appearance font; the display format of the column (or of its text editor);
        ''' markup removed for hypertext labels.
        ''' </summary>
        Private Sub Rows_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.CellStyle.Font IsNot AppearanceObject.DefaultFont Then e.CellStyle.Font = AppearanceObject.DefaultFont
            Dim col = ColumnAt(e.ColumnIndex)
            If TypeOf Rows.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
                e.Value = If(ImageOf(e.Value), NoImage)
                e.FormattingApplied = True
                Return
            End If
            If col Is Nothing OrElse Not TypeOf Rows.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn AndAlso Not TypeOf Rows.Columns(e.ColumnIndex) Is DataGridViewLinkColumn AndAlso Not TypeOf Rows.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then Return
            If TypeOf col.ColumnEdit Is RepositoryItemHypertextLabel AndAlso TypeOf e.Value Is String Then
                ' The tags are removed, so the text shows plain. DevExpress draws the bold, colour
                ' and link formatting those tags ask for.
                e.Value = System.Text.RegularExpressions.Regex.Replace(CStr(e.Value), "<[^>]*>", "")
                e.FormattingApplied = True
                Return
            End If
            Dim fmt = col.DisplayFormat
            Dim textEdit = TryCast(col.ColumnEdit, RepositoryItemTextEdit)
            If fmt.FormatType = FormatType.None AndAlso textEdit IsNot Nothing Then fmt = textEdit.DisplayFormat
            If fmt.FormatType <> FormatType.None AndAlso e.Value IsNot Nothing AndAlso Not IsDBNull(e.Value) Then
                e.Value = fmt.GetDisplayText(e.Value)
                e.FormattingApplied = True
            End If
        End Sub

        Private Shared ReadOnly NoImage As New Bitmap(1, 1)

        ''' <summary>The picture stored in an image cell's bytes; Nothing for no picture.</summary>
        Private Function ImageOf(value As Object) As Image
            If TypeOf value Is Image Then Return DirectCast(value, Image)
            Dim bytes = TryCast(value, Byte())
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
            Dim img As Image = Nothing
            If Not _images.TryGetValue(bytes, img) Then
                Try
                    img = Image.FromStream(New IO.MemoryStream(bytes))
                Catch ex As ArgumentException
                    img = Nothing
                End Try
                _images(bytes) = img
            End If
            Return img
        End Function

        ''' <summary>
        ''' CustomDrawCell: the handler's colours are used and its drawing is put over the cell. Text cells are
        ''' painted by CellTextPainter, so that their text shows as it is.
        ''' </summary>
        Private Sub Rows_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            If CustomDrawCellEvent Is Nothing Then
                CellTextPainter.PaintTextCell(Rows, e)
                Return
            End If
            Dim b = e.CellBounds
            If b.Width <= 0 OrElse b.Height <= 0 Then Return
            Dim app As New AppearanceObject With {.BackColor = e.CellStyle.BackColor, .ForeColor = e.CellStyle.ForeColor}
            Using overlay As New Bitmap(b.Width, b.Height)
                Using og = Graphics.FromImage(overlay)
                    og.TranslateTransform(-b.X, -b.Y)
                    RaiseEvent CustomDrawCell(Me, New RowCellCustomDrawEventArgs(og, b, e.RowIndex, ColumnAt(e.ColumnIndex), e.Value, app))
                End Using
                If (e.State And DataGridViewElementStates.Selected) = 0 Then
                    e.CellStyle.BackColor = app.BackColor
                    e.CellStyle.ForeColor = app.ForeColor
                End If
                If Not CellTextPainter.PaintTextCell(Rows, e) Then e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
                ' The handler's drawing is laid over the cell after the default painting, and
                ' these args have no Handled or DisplayText. In DevExpress, the default painting
                ' follows the handler unless it sets e.Handled, and e.DisplayText changes the text
                ' drawn.
                e.Graphics.DrawImage(overlay, b.X, b.Y)
            End Using
            e.Handled = True
        End Sub

        ''' <summary>A ticked or cleared check box is validated (ValidatingEditor) and stored at once.</summary>
        Private Sub Rows_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs)
            Dim g = Rows
            If Not TypeOf g.CurrentCell Is DataGridViewCheckBoxCell OrElse Not g.IsCurrentCellDirty Then Return
            Dim value As Object = g.CurrentCell.EditedFormattedValue
            If TypeOf value Is CheckState Then value = (DirectCast(value, CheckState) = CheckState.Checked)
            ' Nothing the handler sets on these args is read back, and the check is committed
            ' regardless. In DevExpress, a changed e.Value is what gets stored, and e.Valid =
            ' False keeps the old value with the editor open.
            RaiseEvent ValidatingEditor(Me, New BaseContainerValidateEditorEventArgs(value))
            _checkValidated = True
            g.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        ''' <summary>
        ''' Validated now: a check box whose new value arrived without an edit (Mono sets it directly), and the value an
        ''' edit of another cell (a text, a date) stores, as Mono raises no CellParsing. An emptied cell of another type
        ''' than text stores DBNull instead of its converter's default (a date 01/01/0001), which raises this again.
        ''' </summary>
        Private Sub Rows_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            If Not TypeOf Rows.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn AndAlso
               Not (Rows.IsCurrentCellInEditMode AndAlso Rows.CurrentCellAddress = New Point(e.ColumnIndex, e.RowIndex)) Then Return
            If _checkValidated Then
                _checkValidated = False
                Return
            End If
            Dim cell = Rows(e.ColumnIndex, e.RowIndex)
            If "".Equals(cell.EditedFormattedValue) AndAlso Not TypeOf cell.Value Is String AndAlso Not IsDBNull(cell.Value) Then cell.Value = DBNull.Value : Return
            ' Raised after the new value is already in the cell, and its args are not read back.
            ' In DevExpress, ValidatingEditor comes before the value is posted and can change or
            ' reject it.
            RaiseEvent ValidatingEditor(Me, New BaseContainerValidateEditorEventArgs(cell.Value))
        End Sub

        ''' <summary>ValidatingEditor with the edited text's value (DBNull for an empty text) before it is stored.</summary>
        Private Sub Rows_CellParsing(sender As Object, e As DataGridViewCellParsingEventArgs)
            If ValidatingEditorEvent Is Nothing OrElse TypeOf Rows.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then Return
            Dim value As Object = e.Value
            If TypeOf value Is String AndAlso CStr(value) = "" Then
                value = DBNull.Value
            ElseIf TypeOf value Is String AndAlso e.DesiredType IsNot Nothing AndAlso e.DesiredType IsNot GetType(String) Then
                Try
                    value = Convert.ChangeType(value, If(Nullable.GetUnderlyingType(e.DesiredType), e.DesiredType))
                Catch ex As FormatException
                End Try
            End If
            Dim args As New BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, args)
            ' Only a changed Value is taken back; nothing on this path can refuse the edit, as
            ' e.Valid = False does in DevExpress.
            If Not Object.Equals(args.Value, value) Then
                e.Value = args.Value
                e.ParsingApplied = True
            End If
        End Sub

        ''' <summary>A click on a link or button cell raises the editor's OpenLink or ButtonClick.</summary>
        Private Sub Rows_CellClick(sender As Object, e As DataGridViewCellEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse e.RowIndex < 0 Then Return
            If TypeOf col.ColumnEdit Is RepositoryItemHyperLinkEdit Then
                DirectCast(col.ColumnEdit, RepositoryItemHyperLinkEdit).RaiseOpenLink(col.ColumnEdit, GetRowCellValue(e.RowIndex, col))
            ElseIf TypeOf col.ColumnEdit Is RepositoryItemButtonEdit Then
                Dim edit = DirectCast(col.ColumnEdit, RepositoryItemButtonEdit)
                ' Any click in the cell raises ButtonClick with the first button, or Nothing when
                ' there is none. DevExpress raises it only for a click on a button, passing that
                ' button, and shows the value in a text box beside the buttons.
                edit.RaiseButtonClick(edit, If(edit.Buttons.Count > 0, edit.Buttons(0), Nothing))
            End If
        End Sub

#End Region

#Region "Filters"

        Public Property FindFilterText As String
            Get
                Return _findText
            End Get
            Set(value As String)
                value = If(value, "")
                If value = _findText Then Return
                ' The whole text, spaces included, is one substring searched in every shown
                ' column. DevExpress splits the find text into words and reads column prefixes
                ' such as Name:text.
                _findText = value
                If _grid IsNot Nothing AndAlso _grid.FindBox.Text <> value Then _grid.FindBox.Text = value
                ApplyFilter()
            End Set
        End Property

        Public Sub ShowFindPanel()
            If _grid Is Nothing Then Return
            _grid.FindPanel.Visible = True
            _grid.FindBox.Focus()
        End Sub

        Public Sub HideFindPanel()
            If _grid Is Nothing Then Return
            _grid.FindPanel.Visible = False
            FindFilterText = ""
        End Sub

        Public Sub ClearColumnsFilter()
            For Each col In Columns
                col.FilterInfo = New ColumnFilterInfo
            Next
            _autoFilter.Clear()
            If _grid IsNot Nothing AndAlso _grid.FilterRow.Rows.Count > 0 Then
                For Each cell As DataGridViewCell In _grid.FilterRow.Rows(0).Cells
                    cell.Value = Nothing
                Next
            End If
            ApplyFilter()
        End Sub

        Private Sub FilterRow_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim col = TryCast(_grid.FilterRow.Columns(e.ColumnIndex).Tag, GridColumn)
            If col Is Nothing Then Return
            _autoFilter(col) = Convert.ToString(_grid.FilterRow.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            ApplyFilter()
        End Sub

        Private Sub FilterEditor_TextChanged(sender As Object, e As EventArgs)
            Dim f = _grid.FilterRow
            If f.CurrentCell Is Nothing Then Return
            Dim col = TryCast(f.Columns(f.CurrentCell.ColumnIndex).Tag, GridColumn)
            If col Is Nothing Then Return
            _autoFilter(col) = DirectCast(sender, Control).Text
            ApplyFilter()
        End Sub

        ''' <summary>"[FIELD] LIKE 'text'" for a pattern; other types than String are compared as text.</summary>
        Private Function LikeCondition(col As GridColumn, text As String, anywhere As Boolean) As String
            Dim field = "[" & col.FieldName.Replace("]", "\]") & "]"
            If FieldType(col.FieldName) IsNot GetType(String) Then field = "CONVERT(" & field & ", 'System.String')"
            Dim escaped As New System.Text.StringBuilder
            For Each ch In text
                Select Case ch
                    Case "'"c : escaped.Append("''")
                    Case "*"c, "%"c, "["c, "]"c : escaped.Append("[").Append(ch).Append("]")
                    Case Else : escaped.Append(ch)
                End Select
            Next
            Return field & " LIKE '" & If(anywhere, "*", "") & escaped.ToString() & "*'"
        End Function

        ''' <summary>
        ''' The column filters, the auto-filter row ("begins with") and the find text ("contains" in any shown
        ''' column) become the RowFilter of the bound DataView, joined with a filter the program set there.
        ''' </summary>
        Friend Sub ApplyFilter()
            If _grid Is Nothing OrElse _initializing Then Return
            Dim view = TryCast(List, DataView)
            If view Is Nothing Then Return
            Dim parts As New List(Of String)
            For Each col In Columns
                If col.FilterInfo.FilterString <> "" Then parts.Add("(" & col.FilterInfo.FilterString & ")")
            Next
            For Each kv In _autoFilter
                ' Every type is matched as "begins with" on its text, so typing 1 also keeps rows
                ' holding 10 or 12. The default auto-filter condition of DevExpress matches
                ' non-string columns by equality.
                If kv.Value <> "" AndAlso Not kv.Key.IsUnbound AndAlso view.Table.Columns.Contains(kv.Key.FieldName) Then parts.Add(LikeCondition(kv.Key, kv.Value, False))
            Next
            If _findText <> "" Then
                Dim anyOf = _shown.Where(Function(c) Not c.IsUnbound AndAlso view.Table.Columns.Contains(c.FieldName) AndAlso view.Table.Columns(c.FieldName).DataType IsNot GetType(Byte())).
                    Select(Function(c) LikeCondition(c, _findText, True)).ToList()
                If anyOf.Count > 0 Then parts.Add("(" & String.Join(" OR ", anyOf) & ")")
            End If
            Dim current = If(view.RowFilter, "")
            Dim external = If(_appliedFilter IsNot Nothing AndAlso current = _appliedFilter, _externalFilter, current)
            If external <> "" Then parts.Insert(0, "(" & external & ")")
            Dim combined = String.Join(" AND ", parts)
            _externalFilter = external
            _appliedFilter = combined
            ' The filter lives in the RowFilter of the bound DataView, so every other user of that
            ' DataView (for a DataTable, its DefaultView) sees the grid's filters too. DevExpress
            ' filters in its own data layer and leaves the DataView untouched.
            If current <> combined Then view.RowFilter = combined
        End Sub

#End Region

#Region "Footer and export"

        Private Function ColumnValues(col As GridColumn, fieldName As String) As IEnumerable(Of Object)
            Dim n = RowCount
            Return Enumerable.Range(0, n).Select(Function(i) If(fieldName = col.FieldName, GetRowCellValue(i, col), GetRowCellValue(i, fieldName)))
        End Function

        ''' <summary>The footer text of a column, computed once per change of the rows.</summary>
        Private Function SummaryText(col As GridColumn) As String
            Dim text As String = Nothing
            If Not _summaries.TryGetValue(col, text) Then
                text = ComputeSummaryText(col)
                _summaries(col) = text
            End If
            Return text
        End Function

        Private Function ComputeSummaryText(col As GridColumn) As String
            Dim texts As New List(Of String)
            For Each item In col.Summary
                If item.SummaryType = SummaryItemType.None Then Continue For
                Dim field = If(String.IsNullOrEmpty(item.FieldName), col.FieldName, item.FieldName)
                Dim value = item.Compute(ColumnValues(col, field).ToList())
                texts.Add(item.GetDisplayText(value))
            Next
            ' Several summaries of one column share a single footer line, two spaces apart.
            ' DevExpress shows each summary on its own line and makes the footer taller.
            Return String.Join("  ", texts)
        End Function

        Private Sub Footer_Paint(sender As Object, e As PaintEventArgs)
            Dim g = Rows
            For Each col In _shown
                Dim dc As DataGridViewColumn = Nothing
                If col.Summary.Count = 0 OrElse Not _cells.TryGetValue(col, dc) Then Continue For
                Dim r = g.GetColumnDisplayRectangle(dc.Index, False)
                If r.Width <= 0 Then Continue For
                Dim box As New Rectangle(r.X + 2, 0, r.Width - 4, _grid.Footer.Height)
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine Or TextFormatFlags.NoPrefix
                If dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight OrElse FieldType(col.FieldName) IsNot GetType(String) Then flags = flags Or TextFormatFlags.Right
                If dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter Then flags = (flags And Not TextFormatFlags.Right) Or TextFormatFlags.HorizontalCenter
                TextRenderer.DrawText(e.Graphics, SummaryText(col), _grid.Footer.Font, box, SystemColors.ControlText, flags)
            Next
        End Sub

        ''' <summary>A right click in the footer offers the summary kinds, unless PopupMenuShowing forbids it.</summary>
        Private Sub Footer_MouseUp(sender As Object, e As MouseEventArgs)
            ' Only a right click in the footer raises PopupMenuShowing in this stub. DevExpress
            ' also raises it for column headers and data rows, with MenuType Column or Row.
            If e.Button <> MouseButtons.Right Then Return
            Dim col = _shown.FirstOrDefault(Function(c) _cells.ContainsKey(c) AndAlso Rows.GetColumnDisplayRectangle(_cells(c).Index, False).Left <= e.X AndAlso Rows.GetColumnDisplayRectangle(_cells(c).Index, False).Right > e.X)
            If col Is Nothing Then Return
            Dim hit As New GridHitInfo With {.Column = col, .InFooter = True}
            Dim args As New PopupMenuShowingEventArgs(GridMenuType.Summary, hit)
            RaiseEvent PopupMenuShowing(Me, args)
            If Not args.Allow Then Return
            Dim menu As New ContextMenuStrip
            For Each kind In {SummaryItemType.Sum, SummaryItemType.Min, SummaryItemType.Max, SummaryItemType.Count, SummaryItemType.Average, SummaryItemType.None}
                Dim k = kind
                menu.Items.Add(k.ToString(), Nothing, Sub()
                                                           col.Summary.Clear()
                                                           If k <> SummaryItemType.None Then col.Summary.Add(New GridColumnSummaryItem(k, col.FieldName, ""))
                                                           _grid.Footer.Invalidate()
                                                       End Sub)
            Next
            menu.Show(_grid.Footer, e.Location)
        End Sub

        ''' <summary>Header, shown rows and footer of the shown columns onto a worksheet.</summary>
        Friend Sub WriteTo(ws As ClosedXML.Excel.IXLWorksheet)
            Dim cols = _shown.Where(Function(c) FieldType(c.FieldName) IsNot GetType(Byte()) AndAlso Not TypeOf c.ColumnEdit Is RepositoryItemPictureEdit).ToList()
            For j = 0 To cols.Count - 1
                ws.Cell(1, j + 1).Value = cols(j).HeaderText
                ws.Cell(1, j + 1).Style.Font.Bold = True
                ws.Column(j + 1).Width = Math.Max(cols(j).Width / 7.0, 4)
            Next
            For i = 0 To RowCount - 1
                For j = 0 To cols.Count - 1
                    Dim v = GetRowCellValue(i, cols(j))
                    Dim cell = ws.Cell(i + 2, j + 1)
                    If v Is Nothing OrElse IsDBNull(v) Then Continue For
                    If TypeOf v Is DateTime Then
                        cell.Value = DirectCast(v, DateTime)
                        cell.Style.DateFormat.Format = If(cols(j).DisplayFormat.FormatType = FormatType.DateTime AndAlso cols(j).DisplayFormat.FormatString <> "", cols(j).DisplayFormat.FormatString, "dd.MM.yyyy")
                    ElseIf TypeOf v Is Boolean Then
                        cell.Value = DirectCast(v, Boolean)
                    ElseIf TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single Then
                        ' Numbers are written as plain doubles without the column's DisplayFormat;
                        ' only dates take a format. The DevExpress export applies the columns'
                        ' display formats to numbers as well.
                        cell.Value = Convert.ToDouble(v)
                    Else
                        cell.Value = Convert.ToString(v)
                    End If
                Next
            Next
            If OptionsView.ShowFooter Then
                For j = 0 To cols.Count - 1
                    If cols(j).Summary.Count > 0 Then ws.Cell(RowCount + 2, j + 1).Value = SummaryText(cols(j))
                Next
            End If
        End Sub

#End Region

    End Class

End Namespace
