' Stand-in for ComponentOne C1.Win.C1TrueDBGrid (the vendor's library can't be had here): only the members the
' program uses, written from its callers. The grid is a plain WinForms DataGridView bound to a DataView of the
' table handed to SetDataBinding; the columns' FilterText and SortDirection filter and sort that view, and the
' indexers answer with the values of the rows as shown. With FilterBar on, a text box under each column header
' edits that column's FilterText. Appearance settings are plain properties.
Imports System.Collections.ObjectModel
Imports System.Drawing.Printing
Imports System.Globalization

Namespace C1.Win.C1TrueDBGrid

    Public Enum CellTipEnum
        NoCellTips
        Floating
    End Enum

    Public Enum DirectionAfterEnterEnum
        MoveNone
        MoveRight
        MoveDown
    End Enum

    Public Enum MarqueeEnum
        NoMarquee
        HighlightRow
    End Enum

    Public Enum MultiSelectEnum
        None
        Simple
    End Enum

    Public Enum RowSizingEnum
        None
        AllRows
    End Enum

    Public Enum SortDirEnum
        None
        Ascending
        Descending
    End Enum

    Public Enum VisualStyle
        Custom
        Office2010Blue
    End Enum

    ''' <summary>Print settings of the grid (kept, not used: the program does not print these grids).</summary>
    Public Class PrintInfo
        Public Enum MeasurementDeviceEnum
            Screen
            Printer
        End Enum

        Public Property MeasurementDevice As MeasurementDeviceEnum
        Public Property MeasurementPrinterName As String
        Public Property PageSettings As PageSettings
    End Class

    Public Class PreviewInfo
        Public Property Location As Point
        Public Property Size As Size
        Public Property ZoomFactor As Double
    End Class

    ''' <summary>A data column of the grid: the field it shows, its caption, filter text and sort direction.</summary>
    Public Class C1DataColumn
        Private _caption As String
        Private _filterText As String = ""
        Private _sortDirection As SortDirEnum

        Friend Sub New(ByVal owner As C1TrueDBGrid, ByVal dataField As String)
            Me.Owner = owner
            Me.DataField = dataField
        End Sub

        Friend ReadOnly Property Owner As C1TrueDBGrid
        ''' <summary>The DataGridView column showing this data column while the grid is bound.</summary>
        Friend Property GridColumn As DataGridViewColumn
        ''' <summary>
        ''' The width while the grid is not bound, given to the grid column when it is: a new DataGridView column's
        ''' width (100) until one is set.
        ''' </summary>
        Friend Property Width As Integer = 100

        Public Property DataField As String

        Public Property Caption As String
            Get
                Return If(_caption, DataField)
            End Get
            Set(value As String)
                _caption = value
                If GridColumn IsNot Nothing Then GridColumn.HeaderText = Caption
            End Set
        End Property

        ''' <summary>Shows only the rows whose value in this column contains the text (a date: falls on that day).</summary>
        Public Property FilterText As String
            Get
                Return _filterText
            End Get
            Set(value As String)
                _filterText = If(value, "")
                Owner.ApplyFilterAndSort()
                Owner.ShowFilterText(Me)
            End Set
        End Property

        Public Property SortDirection As SortDirEnum
            Get
                Return _sortDirection
            End Get
            Set(value As SortDirEnum)
                If value <> SortDirEnum.None Then
                    For Each other In Owner.Columns
                        If other IsNot Me Then other._sortDirection = SortDirEnum.None
                    Next
                End If
                _sortDirection = value
                Owner.ApplyFilterAndSort()
            End Set
        End Property

        Public Property FilterDropdown As Boolean
        Public Property FilterDropdownText As String
        Public Property FilterEscape As String
    End Class

    ''' <summary>The grid's data columns, by position or by field name.</summary>
    Public Class C1DataColumnCollection
        Inherits Collection(Of C1DataColumn)

        Private ReadOnly _owner As C1TrueDBGrid

        Friend Sub New(ByVal owner As C1TrueDBGrid)
            _owner = owner
        End Sub

        ''' <summary>The column at the position, or Nothing when there is none.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As C1DataColumn
            Get
                If index < 0 OrElse index >= Count Then Return Nothing
                Return MyBase.Item(index)
            End Get
        End Property

        ''' <summary>
        ''' The column showing the field. Before the grid is bound a column asked for by name is created, so that
        ''' captions set ahead of the binding are kept for it.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal dataField As String) As C1DataColumn
            Get
                Dim column = Find(dataField)
                If column Is Nothing Then
                    column = New C1DataColumn(_owner, dataField)
                    Add(column)
                End If
                Return column
            End Get
        End Property

        Friend Function Find(ByVal dataField As String) As C1DataColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.DataField, dataField, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    ''' <summary>A column as displayed in a split.</summary>
    Public Class C1DisplayColumn
        Friend Sub New(ByVal dataColumn As C1DataColumn)
            Me.DataColumn = dataColumn
        End Sub

        Public ReadOnly Property DataColumn As C1DataColumn

        ''' <summary>The width of the column shown; while the grid is not bound, the width kept for it.</summary>
        Public Property Width As Integer
            Get
                Return If(DataColumn.GridColumn Is Nothing, DataColumn.Width, DataColumn.GridColumn.Width)
            End Get
            Set(value As Integer)
                If value <= 0 Then Return
                If DataColumn.GridColumn Is Nothing Then DataColumn.Width = value Else DataColumn.GridColumn.Width = value
            End Set
        End Property
    End Class

    Public Class SplitRowCollection
        Private ReadOnly _grid As C1TrueDBGrid

        Friend Sub New(ByVal grid As C1TrueDBGrid)
            _grid = grid
        End Sub

        ''' <summary>The number of rows shown (after filtering).</summary>
        Public ReadOnly Property Count As Integer
            Get
                Return _grid.ShownRowCount
            End Get
        End Property
    End Class

    ''' <summary>The grid's one split: its rows and its displayed columns.</summary>
    Public Class Split
        Private ReadOnly _grid As C1TrueDBGrid

        Friend Sub New(ByVal grid As C1TrueDBGrid)
            _grid = grid
            Rows = New SplitRowCollection(grid)
        End Sub

        Public ReadOnly Property Rows As SplitRowCollection

        Public ReadOnly Property DisplayColumns(ByVal index As Integer) As C1DisplayColumn
            Get
                Dim column = _grid.Columns(index)
                If column Is Nothing Then Return Nothing
                Return New C1DisplayColumn(column)
            End Get
        End Property
    End Class

    Public Class SplitCollection
        Private ReadOnly _split As Split

        Friend Sub New(ByVal grid As C1TrueDBGrid)
            _split = New Split(grid)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Split
            Get
                If index <> 0 Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return _split
            End Get
        End Property

    End Class

    ''' <summary>The indexes of the selected rows.</summary>
    Public Class SelectedRowCollection
        Private ReadOnly _grid As C1TrueDBGrid

        Friend Sub New(ByVal grid As C1TrueDBGrid)
            _grid = grid
        End Sub

        Public Function Add(ByVal row As Integer) As Integer
            _grid.GridRows(row).Selected = True
            Return row
        End Function

        Public Sub Clear()
            _grid.ClearSelection()
        End Sub

    End Class

    Public Class FetchCellTipsEventArgs
        Inherits EventArgs

        Public Sub New(ByVal colIndex As Integer, ByVal column As C1DisplayColumn, ByVal cellTip As String)
            Me.ColIndex = colIndex
            Me.Column = column
            Me.CellTip = cellTip
        End Sub

        Public ReadOnly Property ColIndex As Integer
        Public ReadOnly Property Column As C1DisplayColumn
        ''' <summary>Comes in with the cell's text; the text left here is shown as the tip (none when empty).</summary>
        Public Property CellTip As String
    End Class

    Public Delegate Sub FetchCellTipsEventHandler(ByVal sender As Object, ByVal e As FetchCellTipsEventArgs)

    Public Class C1TrueDBGrid
        Inherits DataGridView

        Private ReadOnly _tip As New ToolTip()
        Private _view As DataView
        Private _cellTips As CellTipEnum
        Private _recordSelectorWidth As Integer = 8
        Private _alternatingRows As Boolean
        Private _multiSelect As MultiSelectEnum = MultiSelectEnum.Simple

        Public Event FetchCellTips As FetchCellTipsEventHandler

        Public Sub New()
            Columns = New C1DataColumnCollection(Me)
            Splits = New SplitCollection(Me)
            SelectedRows = New SelectedRowCollection(Me)
            AutoGenerateColumns = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            RowHeadersWidth = 20
        End Sub

        Public Shadows ReadOnly Property Columns As C1DataColumnCollection
        Public ReadOnly Property Splits As SplitCollection
        Public Shadows ReadOnly Property SelectedRows As SelectedRowCollection
        Public ReadOnly Property Images As New List(Of Image)
        Public ReadOnly Property PrintInfo As New PrintInfo()
        Public ReadOnly Property PreviewInfo As New PreviewInfo()

        Friend ReadOnly Property GridRows As DataGridViewRowCollection
            Get
                Return MyBase.Rows
            End Get
        End Property

        Friend ReadOnly Property ShownRowCount As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Binds the grid to a table of a data set (or to a table or view). The grid shows the table's columns, or with
        ''' holdFields the designer's columns (PropBag) alone and in their order when there are any; captions, widths,
        ''' filters and sorting already set on columns of the same field are kept.
        ''' </summary>
        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String, ByVal holdFields As Boolean)
            Dim table As DataTable = Nothing
            If TypeOf dataSource Is DataSet Then
                Dim dataSet = DirectCast(dataSource, DataSet)
                table = If(String.IsNullOrEmpty(dataMember), If(dataSet.Tables.Count > 0, dataSet.Tables(0), Nothing), dataSet.Tables(dataMember))
            ElseIf TypeOf dataSource Is DataTable Then
                table = DirectCast(dataSource, DataTable)
            End If
            If Not holdFields Then Columns.Clear()
            AutoGenerateColumns = Not holdFields OrElse String.IsNullOrEmpty(PropBag)
            If Not AutoGenerateColumns Then
                For Each column In Columns.Where(Function(c) c.GridColumn Is Nothing)
                    MyBase.Columns.Add(New DataGridViewTextBoxColumn With {.Name = column.DataField, .DataPropertyName = column.DataField})
                Next
            End If
            If table IsNot Nothing Then
                If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf ViewListChanged
                _view = New DataView(table)
                AddHandler _view.ListChanged, AddressOf ViewListChanged
                MyBase.DataMember = ""
                MyBase.DataSource = _view
            Else
                _view = TryCast(dataSource, DataView)
                MyBase.DataSource = dataSource
                MyBase.DataMember = If(_view Is Nothing, dataMember, "")
            End If
            SyncColumns()
            ApplyFilterAndSort()
        End Sub

        ''' <summary>
        ''' Drops a cell edit still open when the view is reset (its table cleared, its filter changed). It is heard
        ''' before the DataGridView hears of the reset, which in Mono would keep the edited cell as a stale current cell.
        ''' </summary>
        Private Sub ViewListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
            If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso IsCurrentCellInEditMode Then CancelEdit()
        End Sub

        ''' <summary>Text cells show their text as it is (see CellTextPainter).</summary>
        Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If Not e.Handled Then CellTextPainter.PaintTextCell(Me, e)
        End Sub

        Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            SyncColumns()
        End Sub

        ''' <summary>Makes the data columns match the DataGridView's bound columns, in their order.</summary>
        Private Sub SyncColumns()
            Dim bound As New List(Of C1DataColumn)
            For Each gridColumn As DataGridViewColumn In MyBase.Columns
                Dim field = If(String.IsNullOrEmpty(gridColumn.DataPropertyName), gridColumn.Name, gridColumn.DataPropertyName)
                Dim column = Columns.Find(field)
                If column Is Nothing Then column = New C1DataColumn(Me, field)
                If column.GridColumn IsNot gridColumn Then gridColumn.Width = If(column.GridColumn Is Nothing, column.Width, column.GridColumn.Width)
                column.GridColumn = gridColumn
                gridColumn.HeaderText = column.Caption
                bound.Add(column)
            Next
            If bound.Count = 0 Then Return
            If bound.SequenceEqual(Columns) Then
                PlaceFilterBoxes()
                Return
            End If
            Columns.Clear()
            For Each column In bound
                Columns.Add(column)
            Next
            RebuildFilterBoxes()
        End Sub

        Private _filterBar As Boolean
        Private _plainHeaderHeight As Integer
        Private ReadOnly _filterBoxes As New Dictionary(Of C1DataColumn, TextBox)
        Private _showingFilterText As Boolean

        ''' <summary>Shows a text box under each column header; what is typed there is the column's FilterText.</summary>
        Public Property FilterBar As Boolean
            Get
                Return _filterBar
            End Get
            Set(value As Boolean)
                If value = _filterBar Then Return
                _filterBar = value
                If _plainHeaderHeight = 0 Then _plainHeaderHeight = ColumnHeadersHeight
                ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                ColumnHeadersHeight = _plainHeaderHeight + If(value, New TextBox().PreferredHeight + 4, 0)
                ColumnHeadersDefaultCellStyle.Alignment = If(value, DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.MiddleLeft)
                RebuildFilterBoxes()
            End Set
        End Property

        Private Sub RebuildFilterBoxes()
            For Each box In _filterBoxes.Values
                Controls.Remove(box)
                box.Dispose()
            Next
            _filterBoxes.Clear()
            If Not _filterBar Then Return
            For Each column In Columns
                If column.GridColumn Is Nothing Then Continue For
                Dim box As New TextBox() With {.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle, .Text = column.FilterText}
                Dim filtered = column
                AddHandler box.TextChanged, Sub()
                                                If Not _showingFilterText Then filtered.FilterText = box.Text
                                            End Sub
                _filterBoxes(column) = box
                Controls.Add(box)
            Next
            PlaceFilterBoxes()
        End Sub

        ''' <summary>Puts each filter box under its column's header.</summary>
        Private Sub PlaceFilterBoxes()
            If _filterBoxes.Count = 0 Then Return
            For Each pair In _filterBoxes
                Dim gridColumn = pair.Key.GridColumn
                Dim rect = If(gridColumn.DataGridView Is Me, GetColumnDisplayRectangle(gridColumn.Index, True), Rectangle.Empty)
                pair.Value.Visible = rect.Width > 0 AndAlso gridColumn.Visible
                pair.Value.SetBounds(rect.X, ColumnHeadersHeight - pair.Value.Height, rect.Width, pair.Value.Height)
            Next
        End Sub

        Friend Sub ShowFilterText(ByVal column As C1DataColumn)
            Dim box As TextBox = Nothing
            If Not _filterBoxes.TryGetValue(column, box) OrElse box.Text = column.FilterText Then Return
            _showingFilterText = True
            Try
                box.Text = column.FilterText
            Finally
                _showingFilterText = False
            End Try
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(ByVal e As DataGridViewColumnEventArgs)
            MyBase.OnColumnWidthChanged(e)
            PlaceFilterBoxes()
        End Sub

        Protected Overrides Sub OnColumnDisplayIndexChanged(ByVal e As DataGridViewColumnEventArgs)
            MyBase.OnColumnDisplayIndexChanged(e)
            PlaceFilterBoxes()
        End Sub

        Protected Overrides Sub OnScroll(ByVal e As ScrollEventArgs)
            MyBase.OnScroll(e)
            PlaceFilterBoxes()
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            PlaceFilterBoxes()
        End Sub

        ''' <summary>Filters and sorts the bound view from the columns' FilterText and SortDirection.</summary>
        Friend Sub ApplyFilterAndSort()
            If _view Is Nothing OrElse _view.Table Is Nothing Then Return
            Dim conditions As New List(Of String)
            Dim sort As String = ""
            For Each column In Columns
                Dim dataColumn = _view.Table.Columns(column.DataField)
                If dataColumn Is Nothing Then Continue For
                If column.FilterText <> "" Then conditions.Add(FilterCondition(dataColumn, column.FilterText))
                If column.SortDirection <> SortDirEnum.None Then
                    sort = "[" & dataColumn.ColumnName & "]" & If(column.SortDirection = SortDirEnum.Descending, " DESC", " ASC")
                End If
            Next
            _view.RowFilter = String.Join(" AND ", conditions)
            _view.Sort = sort
        End Sub

        Private Shared Function FilterCondition(ByVal dataColumn As DataColumn, ByVal text As String) As String
            Dim name = "[" & dataColumn.ColumnName.Replace("]", "\]") & "]"
            Dim day As Date
            If dataColumn.DataType Is GetType(Date) AndAlso Date.TryParse(text, day) Then
                Return String.Format(CultureInfo.InvariantCulture, "({0} >= #{1:MM/dd/yyyy}# AND {0} < #{2:MM/dd/yyyy}#)", name, day.Date, day.Date.AddDays(1))
            End If
            Dim pattern As New System.Text.StringBuilder()
            For Each ch In text
                Select Case ch
                    Case "*"c, "%"c, "["c, "]"c : pattern.Append("[").Append(ch).Append("]")
                    Case "'"c : pattern.Append("''")
                    Case Else : pattern.Append(ch)
                End Select
            Next
            If dataColumn.DataType IsNot GetType(String) Then name = "Convert(" & name & ", 'System.String')"
            Return name & " LIKE '%" & pattern.ToString() & "%'"
        End Function

        ''' <summary>The value of a field in a row as shown (row counted after filtering and sorting).</summary>
        Default Public Shadows Property Item(ByVal row As Integer, ByVal dataField As String) As Object
            Get
                Dim rowView = TryCast(MyBase.Rows(row).DataBoundItem, DataRowView)
                If rowView IsNot Nothing Then Return rowView(dataField)
                Return MyBase.Rows(row).Cells(Columns(dataField).GridColumn.Index).Value
            End Get
            Set(value As Object)
                Dim rowView = TryCast(MyBase.Rows(row).DataBoundItem, DataRowView)
                If rowView IsNot Nothing Then
                    rowView(dataField) = value
                Else
                    MyBase.Rows(row).Cells(Columns(dataField).GridColumn.Index).Value = value
                End If
            End Set
        End Property

        ''' <summary>The row and column under a point of the grid; False when the point is on no cell.</summary>
        Public Function CellContaining(ByVal x As Integer, ByVal y As Integer, ByRef row As Integer, ByRef col As Integer) As Boolean
            Dim hit = HitTest(x, y)
            row = hit.RowIndex
            col = hit.ColumnIndex
            Return hit.Type = DataGridViewHitTestType.Cell
        End Function

        ''' <summary>The first row shown at the top; setting it scrolls there.</summary>
        Public Property FirstRow As Integer
            Get
                Return Math.Max(0, FirstDisplayedScrollingRowIndex)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < MyBase.Rows.Count Then FirstDisplayedScrollingRowIndex = value
            End Set
        End Property

        ''' <summary>The current row.</summary>
        Public Property Row As Integer
            Get
                Return If(CurrentCell Is Nothing, -1, CurrentCell.RowIndex)
            End Get
            Set(value As Integer)
                Dim column = If(CurrentCell Is Nothing, MyBase.Columns.GetFirstColumn(DataGridViewElementStates.Visible), MyBase.Columns(CurrentCell.ColumnIndex))
                If column IsNot Nothing AndAlso value >= 0 AndAlso value < MyBase.Rows.Count Then CurrentCell = MyBase.Rows(value).Cells(column.Index)
            End Set
        End Property

        ''' <summary>True while the grid or its cell editor has the focus.</summary>
        Public Shadows ReadOnly Property Focused As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        ''' <summary>With tips on, raises FetchCellTips for the cell the mouse enters and shows the tip it leaves.</summary>
        Public Property CellTips As CellTipEnum
            Get
                Return _cellTips
            End Get
            Set(value As CellTipEnum)
                _cellTips = value
                ShowCellToolTips = (value = CellTipEnum.NoCellTips)
            End Set
        End Property

        Protected Overrides Sub OnCellMouseEnter(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellMouseEnter(e)
            If _cellTips = CellTipEnum.NoCellTips OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim cell = MyBase.Rows(e.RowIndex).Cells(e.ColumnIndex)
            Dim args As New FetchCellTipsEventArgs(e.ColumnIndex, Splits(0).DisplayColumns(e.ColumnIndex), Convert.ToString(cell.FormattedValue))
            RaiseEvent FetchCellTips(Me, args)
            _tip.SetToolTip(Me, If(args.CellTip, ""))
        End Sub

        Protected Overrides Sub OnCellMouseLeave(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellMouseLeave(e)
            If _cellTips <> CellTipEnum.NoCellTips Then _tip.SetToolTip(Me, "")
        End Sub

        ''' <summary>Reads a layout saved by the vendor's grid: its format is not known here, so nothing is taken from it.</summary>
        Public Sub LoadLayout(ByVal filename As String)
        End Sub

        Public Property AllowUpdate As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property

        Public Property AllowColMove As Boolean
            Get
                Return AllowUserToOrderColumns
            End Get
            Set(value As Boolean)
                AllowUserToOrderColumns = value
            End Set
        End Property

        Public Property AllowRowSizing As RowSizingEnum
            Get
                Return If(AllowUserToResizeRows, RowSizingEnum.AllRows, RowSizingEnum.None)
            End Get
            Set(value As RowSizingEnum)
                AllowUserToResizeRows = (value <> RowSizingEnum.None)
            End Set
        End Property

        Public Property RecordSelectors As Boolean
            Get
                Return RowHeadersVisible
            End Get
            Set(value As Boolean)
                RowHeadersVisible = value
            End Set
        End Property

        Public Property RecordSelectorWidth As Integer
            Get
                Return _recordSelectorWidth
            End Get
            Set(value As Integer)
                _recordSelectorWidth = value
                RowHeadersWidth = Math.Max(4, value)
            End Set
        End Property

        Public Property RowHeight As Integer
            Get
                Return RowTemplate.Height
            End Get
            Set(value As Integer)
                RowTemplate.Height = value
                For Each gridRow As DataGridViewRow In MyBase.Rows
                    gridRow.Height = value
                Next
            End Set
        End Property

        Public Property AlternatingRows As Boolean
            Get
                Return _alternatingRows
            End Get
            Set(value As Boolean)
                _alternatingRows = value
                AlternatingRowsDefaultCellStyle.BackColor = If(value, Color.FromArgb(240, 240, 240), Color.Empty)
            End Set
        End Property

        Public Shadows Property MultiSelect As MultiSelectEnum
            Get
                Return _multiSelect
            End Get
            Set(value As MultiSelectEnum)
                _multiSelect = value
                MyBase.MultiSelect = (value <> MultiSelectEnum.None)
            End Set
        End Property

        Public Property AllowColSelect As Boolean
        Public Property AllowFilter As Boolean = True
        Public Property AllowRowSelect As Boolean = True
        Public Property AllowUpdateOnBlur As Boolean
        Public Property CaptionHeight As Integer
        Public Property ColumnFooters As Boolean
        Public Property DirectionAfterEnter As DirectionAfterEnterEnum
        Public Property GroupByAreaVisible As Boolean
        Public Property GroupByCaption As String
        Public Property LinesPerRow As Integer = 1
        Public Property MaintainRowCurrency As Boolean
        Public Property MarqueeStyle As MarqueeEnum = MarqueeEnum.HighlightRow
        Public Property UseCompatibleTextRendering As Boolean
        Public Property VisualStyle As VisualStyle

        Private _propBag As String

        ''' <summary>
        ''' The designer's column layout, in a plain format of this stand-in: an XML list of columns,
        ''' &lt;Columns&gt;&lt;Column DataField="..." Caption="..." Width="..."/&gt;...&lt;/Columns&gt; (Caption and Width may be left
        ''' out). Setting it creates those columns with their captions and widths, as the captions and widths set
        ''' before the grid is bound; none when it is empty.
        ''' </summary>
        Public Property PropBag As String
            Get
                Return _propBag
            End Get
            Set(value As String)
                _propBag = value
                If String.IsNullOrEmpty(value) Then Return
                Dim layout As New System.Xml.XmlDocument()
                layout.LoadXml(value)
                For Each element As System.Xml.XmlElement In layout.SelectNodes("/Columns/Column")
                    Dim column = Columns(element.GetAttribute("DataField"))
                    If element.HasAttribute("Caption") Then column.Caption = element.GetAttribute("Caption")
                    If element.HasAttribute("Width") Then Splits(0).DisplayColumns(Columns.IndexOf(column)).Width = CInt(element.GetAttribute("Width"))
                Next
            End Set
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
