' Stand-in for ComponentOne C1.Win.C1FlexGrid (the vendor's library can't be had here): only the members the
' program uses, written from its callers. The grid is a plain WinForms DataGridView without headers used as an
' unbound sheet: every grid row and column is a DataGridView row and column, the first Rows.Fixed rows and
' Cols.Fixed columns are frozen, read-only and greyed (a column's Caption is its text in row 0). Cell values
' live in the DataGridView's cells; every change of a value, by code or by typing, raises CellChanged. Named
' cell styles are kept per cell and row and drawn when the cells are painted.
Imports System.Collections.ObjectModel
Imports System.Drawing.Printing

Namespace C1.Win.C1FlexGrid.Util.BaseControls

    Public Enum BorderStyleEnum
        None
        Flat
        Fixed3D
    End Enum

End Namespace

Namespace C1.Win.C1FlexGrid

    Public Enum AllowDraggingEnum
        None
        Columns
    End Enum

    Public Enum AllowMergingEnum
        None
        Spill
        FixedOnly
    End Enum

    Public Enum AllowResizingEnum
        None
        Columns
    End Enum

    Public Enum AllowSortingEnum
        None
        SingleColumn
    End Enum

    Public Enum KeyActionEnum
        None
        MoveDown
        MoveAcross
    End Enum

    <Flags>
    Public Enum PrintGridFlags
        None = 0
        FitToPage = 1
        ShowPageSetupDialog = 2
    End Enum

    Public Enum TextAlignEnum
        LeftTop
        LeftCenter
        LeftBottom
        CenterTop
        CenterCenter
        CenterBottom
        RightTop
        RightCenter
        RightBottom
    End Enum

    Public Enum VisualStyle
        Custom
        Office2010Blue
        Office2016DarkGray
    End Enum

    Public Class RowColEventArgs
        Inherits EventArgs

        Public Sub New(ByVal row As Integer, ByVal col As Integer)
            Me.Row = row
            Me.Col = col
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Col As Integer
    End Class

    Public Delegate Sub RowColEventHandler(ByVal sender As Object, ByVal e As RowColEventArgs)

    ''' <summary>A named cell style: the colours and alignment cells with this style are drawn with.</summary>
    Public Class CellStyle
        Private _textAlign As TextAlignEnum?
        ''' <summary>Called when the alignment is set (a range's display style passes it on to the range's cells).</summary>
        Private ReadOnly _onTextAlign As Action(Of TextAlignEnum)

        Friend Sub New(ByVal name As String, Optional ByVal onTextAlign As Action(Of TextAlignEnum) = Nothing)
            Me.Name = name
            _onTextAlign = onTextAlign
        End Sub

        Public ReadOnly Property Name As String
        Public Property BackColor As Color
        Public Property ForeColor As Color

        Public Property TextAlign As TextAlignEnum
            Get
                Return If(_textAlign, TextAlignEnum.LeftCenter)
            End Get
            Set(value As TextAlignEnum)
                _textAlign = value
                If _onTextAlign IsNot Nothing Then _onTextAlign(value)
            End Set
        End Property

        Friend ReadOnly Property HasTextAlign As Boolean
            Get
                Return _textAlign.HasValue
            End Get
        End Property
    End Class

    Public Class CellStyleCollection
        Private ReadOnly _styles As New Dictionary(Of String, CellStyle)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Adds a style of that name (or returns the one already there).</summary>
        Public Function Add(ByVal name As String) As CellStyle
            Dim style As CellStyle = Nothing
            If Not _styles.TryGetValue(name, style) Then
                style = New CellStyle(name)
                _styles.Add(name, style)
            End If
            Return style
        End Function

        ''' <summary>The style of that name, or Nothing.</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As CellStyle
            Get
                Dim style As CellStyle = Nothing
                _styles.TryGetValue(name, style)
                Return style
            End Get
        End Property
    End Class

    ''' <summary>A rectangle of cells.</summary>
    Public Structure CellRange
        Private ReadOnly _grid As C1FlexGrid

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer)
            _grid = grid
            Me.r1 = Math.Min(r1, r2) : Me.r2 = Math.Max(r1, r2)
            Me.c1 = Math.Min(c1, c2) : Me.c2 = Math.Max(c1, c2)
        End Sub

        Private ReadOnly r1 As Integer
        Private ReadOnly c1 As Integer
        Private ReadOnly r2 As Integer
        Private ReadOnly c2 As Integer

        ''' <summary>The range's style as shown; setting its alignment aligns every cell of the range.</summary>
        Public ReadOnly Property StyleDisplay As CellStyle
            Get
                Dim grid = _grid, top = r1, left = c1, bottom = r2, right = c2
                Return New CellStyle("", Sub(align) grid.AlignCells(top, left, bottom, right, align))
            End Get
        End Property
    End Structure

    ''' <summary>A grid column: its caption (the text in row 0), width, visibility, format and alignment.</summary>
    Public Class Column
        Private ReadOnly _grid As C1FlexGrid
        Private _caption As String = ""

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal gridColumn As DataGridViewColumn)
            _grid = grid
            Me.GridColumn = gridColumn
        End Sub

        Friend ReadOnly Property GridColumn As DataGridViewColumn

        Public Property Name As String = ""

        Public Property Caption As String
            Get
                If _grid.Rows.Count > 0 Then Return Convert.ToString(_grid.GridCell(0, GridColumn.Index).Value)
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If _grid.Rows.Count > 0 Then _grid.SetCellQuietly(0, GridColumn.Index, value)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return GridColumn.Width
            End Get
            Set(value As Integer)
                GridColumn.Width = Math.Max(GridColumn.MinimumWidth, value)
            End Set
        End Property

        Public ReadOnly Property WidthDisplay As Integer
            Get
                Return If(GridColumn.Visible, GridColumn.Width, 0)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return GridColumn.Visible
            End Get
            Set(value As Boolean)
                GridColumn.Visible = value
            End Set
        End Property

        Public Property Format As String
            Get
                Return GridColumn.DefaultCellStyle.Format
            End Get
            Set(value As String)
                GridColumn.DefaultCellStyle.Format = value
            End Set
        End Property

        ''' <summary>An input mask; a numeric one (# or 0) makes typed numbers be kept as numbers.</summary>
        Public Property EditMask As String = ""

        Public Property AllowEditing As Boolean
            Get
                Return Not GridColumn.ReadOnly
            End Get
            Set(value As Boolean)
                GridColumn.ReadOnly = Not value
            End Set
        End Property

        Public Property TextAlign As TextAlignEnum = TextAlignEnum.LeftCenter
        Public Property TextAlignFixed As TextAlignEnum = TextAlignEnum.LeftCenter
        ''' <summary>
        ''' This property is only stored here and the stub never merges cells; in the real grid, a
        ''' column that allows merging has adjacent cells with equal contents merged when the grid's
        ''' AllowMerging permits it.
        ''' </summary>
        Public Property AllowMerging As Boolean
        Public Property AllowDragging As Boolean = True
    End Class

    ''' <summary>A grid row: its height, style and outline flag.</summary>
    Public Class Row
        Friend Sub New(ByVal gridRow As DataGridViewRow)
            Me.GridRow = gridRow
        End Sub

        Friend ReadOnly Property GridRow As DataGridViewRow

        Public Property Height As Integer
            Get
                Return GridRow.Height
            End Get
            Set(value As Integer)
                GridRow.MinimumHeight = Math.Min(GridRow.MinimumHeight, Math.Max(2, value))
                GridRow.Height = Math.Max(GridRow.MinimumHeight, value)
            End Set
        End Property

        Public ReadOnly Property HeightDisplay As Integer
            Get
                Return If(GridRow.Visible, GridRow.Height, 0)
            End Get
        End Property

        ''' <summary>The style of the row's cells that have none of their own.</summary>
        Public Property Style As CellStyle
        Public Property AllowMerging As Boolean
        ''' <summary>
        ''' This property is only stored here and the stub draws no outline tree; in the real grid,
        ''' a row marked as a node becomes an outline node of the grid's tree.
        ''' </summary>
        Public Property IsNode As Boolean
    End Class

    Public Class ColumnCollection
        Private ReadOnly _grid As C1FlexGrid
        Private _fixed As Integer = 1

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return _grid.ColumnAt(index)
            End Get
        End Property

        ''' <summary>The column of that name; a column asked for under a name not yet there is added at the end.</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As Column
            Get
                For i = 0 To Count - 1
                    If String.Equals(Item(i).Name, name, StringComparison.OrdinalIgnoreCase) Then Return Item(i)
                Next
                Count += 1
                Item(Count - 1).Name = name
                Return Item(Count - 1)
            End Get
        End Property

        Public Property Count As Integer
            Get
                Return _grid.GridColumns.Count
            End Get
            Set(value As Integer)
                While _grid.GridColumns.Count > Math.Max(0, value)
                    _grid.GridColumns.RemoveAt(_grid.GridColumns.Count - 1)
                End While
                While _grid.GridColumns.Count < value
                    _grid.GridColumns.Add(_grid.NewGridColumn())
                End While
                _grid.ApplyFixed()
            End Set
        End Property

        ''' <summary>The number of fixed (frozen, read-only) columns at the left.</summary>
        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                _fixed = Math.Max(0, value)
                _grid.ApplyFixed()
            End Set
        End Property

        Public Function Insert(ByVal index As Integer) As Column
            _grid.GridColumns.Insert(index, _grid.NewGridColumn())
            _grid.ApplyFixed()
            Return Item(index)
        End Function
    End Class

    Public Class RowCollection
        Private ReadOnly _grid As C1FlexGrid
        Private _fixed As Integer = 1

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                Return _grid.RowAt(index)
            End Get
        End Property

        Public Property Count As Integer
            Get
                Return _grid.GridRows.Count
            End Get
            Set(value As Integer)
                If _grid.GridColumns.Count = 0 Then _grid.GridColumns.Add(_grid.NewGridColumn())
                While _grid.GridRows.Count > Math.Max(0, value)
                    _grid.GridRows.RemoveAt(_grid.GridRows.Count - 1)
                End While
                If _grid.GridRows.Count < value Then _grid.GridRows.Add(value - _grid.GridRows.Count)
                _grid.ApplyFixed()
            End Set
        End Property

        ''' <summary>The number of fixed (frozen, read-only) rows at the top.</summary>
        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                _fixed = Math.Max(0, value)
                _grid.ApplyFixed()
            End Set
        End Property

        ''' <summary>The height of the rows.</summary>
        Public Property DefaultSize As Integer
            Get
                Return _grid.RowTemplate.Height
            End Get
            Set(value As Integer)
                _grid.RowTemplate.Height = value
                For Each gridRow As DataGridViewRow In _grid.GridRows
                    gridRow.Height = value
                Next
            End Set
        End Property
    End Class

    Public Class C1FlexGrid
        Inherits DataGridView

        Private _settingData As Boolean
        Private _lastMouse As Point = New Point(-1, -1)
        Private _borderStyle As Util.BaseControls.BorderStyleEnum = Util.BaseControls.BorderStyleEnum.Fixed3D
        Private _columnInfo As String
        Private _holdEdit As Boolean
        Private _keyHandled As Boolean

        ''' <summary>Raised whenever a cell's value changes, set by code or typed.</summary>
        Public Event CellChanged As RowColEventHandler

        Public Sub New()
            Cols = New ColumnCollection(Me)
            Rows = New RowCollection(Me)
            ColumnHeadersVisible = False
            RowHeadersVisible = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            MultiSelect = False
            SelectionMode = DataGridViewSelectionMode.CellSelect
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            RowTemplate.Height = 17
            Cols.Count = 10
            Rows.Count = 50
        End Sub

        Public Shadows ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Cols As ColumnCollection
        ''' <summary>
        ''' This collection starts empty here, so Styles("Normal") or Styles("Fixed") gives Nothing;
        ''' the real grid's Styles already hold its built-in styles such as Normal and Fixed.
        ''' </summary>
        Public ReadOnly Property Styles As New CellStyleCollection()

        Friend ReadOnly Property GridRows As DataGridViewRowCollection
            Get
                Return MyBase.Rows
            End Get
        End Property

        Friend ReadOnly Property GridColumns As DataGridViewColumnCollection
            Get
                Return MyBase.Columns
            End Get
        End Property

        Friend Function GridCell(ByVal row As Integer, ByVal col As Integer) As DataGridViewCell
            Return MyBase.Rows(row).Cells(col)
        End Function

        Friend Function NewGridColumn() As DataGridViewColumn
            Dim gridColumn As New DataGridViewTextBoxColumn() With {.SortMode = DataGridViewColumnSortMode.NotSortable, .MinimumWidth = 2, .Width = 60}
            gridColumn.Tag = New Column(Me, gridColumn)
            Return gridColumn
        End Function

        Friend Function ColumnAt(ByVal index As Integer) As Column
            Return DirectCast(MyBase.Columns(index).Tag, Column)
        End Function

        Friend Function RowAt(ByVal index As Integer) As Row
            Dim gridRow = MyBase.Rows(index)
            If gridRow.Tag Is Nothing Then gridRow.Tag = New Row(gridRow)
            Return DirectCast(gridRow.Tag, Row)
        End Function

        ''' <summary>Freezes and locks the fixed rows and columns.</summary>
        Friend Sub ApplyFixed()
            For Each gridColumn As DataGridViewColumn In MyBase.Columns
                gridColumn.Frozen = gridColumn.Index < Cols.Fixed
            Next
            For Each gridRow As DataGridViewRow In MyBase.Rows
                gridRow.Frozen = gridRow.Index < Rows.Fixed
                gridRow.ReadOnly = gridRow.Index < Rows.Fixed
            Next
        End Sub

        Private Function IsFixed(ByVal row As Integer, ByVal col As Integer) As Boolean
            Return row < Rows.Fixed OrElse col < Cols.Fixed
        End Function

        ''' <summary>The value of a cell (rows and columns counted from 0, fixed ones included).</summary>
        Default Public Shadows Property Item(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                Return GetData(row, col)
            End Get
            Set(value As Object)
                SetData(row, col, value)
            End Set
        End Property

        Public Function GetData(ByVal row As Integer, ByVal col As Integer) As Object
            Return GridCell(row, col).Value
        End Function

        Public Sub SetData(ByVal row As Integer, ByVal col As Integer, ByVal value As Object)
            SetCellQuietly(row, col, value)
            RaiseEvent CellChanged(Me, New RowColEventArgs(row, col))
        End Sub

        ''' <summary>Sets a cell's value without raising CellChanged.</summary>
        Friend Sub SetCellQuietly(ByVal row As Integer, ByVal col As Integer, ByVal value As Object)
            _settingData = True
            Try
                GridCell(row, col).Value = value
            Finally
                _settingData = False
            End Try
        End Sub

        Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If _settingData OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            ' Typed into a cell: a number typed into a column with a numeric mask is kept as a number.
            Dim cell = GridCell(e.RowIndex, e.ColumnIndex)
            Dim mask = ColumnAt(e.ColumnIndex).EditMask
            Dim number As Decimal
            If TypeOf cell.Value Is String AndAlso (mask.Contains("#") OrElse mask.Contains("0")) AndAlso Decimal.TryParse(CStr(cell.Value), number) Then
                _settingData = True
                Try
                    cell.Value = number
                Finally
                    _settingData = False
                End Try
            End If
            RaiseEvent CellChanged(Me, New RowColEventArgs(e.RowIndex, e.ColumnIndex))
        End Sub

        ''' <summary>Adds a row at the end; the text holds the values of its first cells, separated by tabs.</summary>
        Public Sub AddItem(ByVal item As String)
            Rows.Count += 1
            Dim row = Rows.Count - 1
            Dim values = If(item, "").Split(ControlChars.Tab)
            For col = 0 To Math.Min(values.Length, Cols.Count) - 1
                SetData(row, col, values(col))
            Next
        End Sub

        ''' <summary>Empties every cell and drops the cell and row styles; the rows and columns stay.</summary>
        Public Sub Clear()
            _settingData = True
            Try
                For Each gridRow As DataGridViewRow In MyBase.Rows
                    If gridRow.Tag IsNot Nothing Then RowAt(gridRow.Index).Style = Nothing
                    For Each cell As DataGridViewCell In gridRow.Cells
                        cell.Value = Nothing
                        cell.Tag = Nothing
                        cell.Style = Nothing
                    Next
                Next
            Finally
                _settingData = False
            End Try
        End Sub

        Public Function GetCellStyle(ByVal row As Integer, ByVal col As Integer) As CellStyle
            Return TryCast(GridCell(row, col).Tag, CellStyle)
        End Function

        Public Sub SetCellStyle(ByVal row As Integer, ByVal col As Integer, ByVal style As CellStyle)
            GridCell(row, col).Tag = style
            InvalidateCell(col, row)
        End Sub

        ''' <summary>Gives the cell the named style (a name not yet among the Styles is added to them).</summary>
        Public Sub SetCellStyle(ByVal row As Integer, ByVal col As Integer, ByVal styleName As String)
            SetCellStyle(row, col, Styles.Add(styleName))
        End Sub

        Public Function GetCellRange(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer) As CellRange
            Return New CellRange(Me, r1, c1, r2, c2)
        End Function

        Friend Sub AlignCells(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer, ByVal align As TextAlignEnum)
            For row = Math.Max(0, r1) To Math.Min(r2, MyBase.Rows.Count - 1)
                For col = Math.Max(0, c1) To Math.Min(c2, MyBase.Columns.Count - 1)
                    GridCell(row, col).Style.Alignment = ToContentAlignment(align)
                Next
            Next
        End Sub

        Private Shared Function ToContentAlignment(ByVal align As TextAlignEnum) As DataGridViewContentAlignment
            Select Case align
                Case TextAlignEnum.LeftTop : Return DataGridViewContentAlignment.TopLeft
                Case TextAlignEnum.LeftBottom : Return DataGridViewContentAlignment.BottomLeft
                Case TextAlignEnum.CenterTop : Return DataGridViewContentAlignment.TopCenter
                Case TextAlignEnum.CenterCenter : Return DataGridViewContentAlignment.MiddleCenter
                Case TextAlignEnum.CenterBottom : Return DataGridViewContentAlignment.BottomCenter
                Case TextAlignEnum.RightTop : Return DataGridViewContentAlignment.TopRight
                Case TextAlignEnum.RightCenter : Return DataGridViewContentAlignment.MiddleRight
                Case TextAlignEnum.RightBottom : Return DataGridViewContentAlignment.BottomRight
                Case Else : Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        ''' <summary>Draws each cell with its own style, else its row's, fixed cells greyed; aligned by its column.</summary>
        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim fixedCell = IsFixed(e.RowIndex, e.ColumnIndex)
            Dim column = ColumnAt(e.ColumnIndex)
            Dim style = If(GetCellStyle(e.RowIndex, e.ColumnIndex), RowAt(e.RowIndex).Style)
            If GridCell(e.RowIndex, e.ColumnIndex).HasStyle AndAlso GridCell(e.RowIndex, e.ColumnIndex).Style.Alignment <> DataGridViewContentAlignment.NotSet Then
                e.CellStyle.Alignment = GridCell(e.RowIndex, e.ColumnIndex).Style.Alignment
            ElseIf style IsNot Nothing AndAlso style.HasTextAlign Then
                e.CellStyle.Alignment = ToContentAlignment(style.TextAlign)
            Else
                e.CellStyle.Alignment = ToContentAlignment(If(fixedCell, column.TextAlignFixed, column.TextAlign))
            End If
            If style IsNot Nothing AndAlso Not style.BackColor.IsEmpty Then
                e.CellStyle.BackColor = style.BackColor
            ElseIf fixedCell Then
                e.CellStyle.BackColor = SystemColors.Control
            End If
            If style IsNot Nothing AndAlso Not style.ForeColor.IsEmpty Then e.CellStyle.ForeColor = style.ForeColor
        End Sub

        ''' <summary>Draws the cell's text itself, so that it shows in rows as low as the program makes them.</summary>
        Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If e.Handled OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            Dim text = Convert.ToString(e.FormattedValue)
            If text <> "" Then
                Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0
                Dim bounds As New Rectangle(e.CellBounds.X + 2, e.CellBounds.Y, e.CellBounds.Width - 4, e.CellBounds.Height - 1)
                TextRenderer.DrawText(e.Graphics, text, e.CellStyle.Font, bounds,
                                      If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor),
                                      ToTextFormatFlags(e.CellStyle.Alignment) Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            End If
            e.Handled = True
        End Sub

        Private Shared Function ToTextFormatFlags(ByVal align As DataGridViewContentAlignment) As TextFormatFlags
            Dim flags As TextFormatFlags
            Select Case align
                Case DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.TopRight
                    flags = TextFormatFlags.Top
                Case DataGridViewContentAlignment.BottomLeft, DataGridViewContentAlignment.BottomCenter, DataGridViewContentAlignment.BottomRight
                    flags = TextFormatFlags.Bottom
                Case Else
                    flags = TextFormatFlags.VerticalCenter
            End Select
            Select Case align
                Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                    flags = flags Or TextFormatFlags.HorizontalCenter
                Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Right
            End Select
            Return flags
        End Function

        ''' <summary>The row of the current cell.</summary>
        Public ReadOnly Property RowSel As Integer
            Get
                ' Here this is always the current cell's row, since MultiSelect is off. In the
                ' real grid, RowSel is the far end of the selection, which differs from the
                ' current row when a range is selected.
                Return If(CurrentCell Is Nothing, -1, CurrentCell.RowIndex)
            End Get
        End Property

        ''' <summary>The column of the current cell.</summary>
        Public ReadOnly Property ColSel As Integer
            Get
                Return If(CurrentCell Is Nothing, -1, CurrentCell.ColumnIndex)
            End Get
        End Property

        ''' <summary>The row under the mouse (-1 when the mouse is on no cell).</summary>
        Public ReadOnly Property MouseRow As Integer
            Get
                Dim hit = HitTest(_lastMouse.X, _lastMouse.Y)
                Return If(hit.Type = DataGridViewHitTestType.Cell, hit.RowIndex, -1)
            End Get
        End Property

        ''' <summary>The column under the mouse (-1 when the mouse is on no cell).</summary>
        Public ReadOnly Property MouseCol As Integer
            Get
                Dim hit = HitTest(_lastMouse.X, _lastMouse.Y)
                Return If(hit.Type = DataGridViewHitTestType.Cell, hit.ColumnIndex, -1)
            End Get
        End Property

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            _lastMouse = e.Location
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            _lastMouse = New Point(-1, -1)
            MyBase.OnMouseLeave(e)
        End Sub

        ''' <summary>
        ''' A press on a scrollable cell makes it the current cell before MouseDown is raised; a press on a fixed
        ''' cell leaves the current cell where it was. A single click starts no editor, a double click does.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            _lastMouse = e.Location
            Dim before = CurrentCell
            Dim hit = HitTest(e.X, e.Y)
            If hit.Type = DataGridViewHitTestType.Cell AndAlso Not IsFixed(hit.RowIndex, hit.ColumnIndex) Then
                CurrentCell = GridCell(hit.RowIndex, hit.ColumnIndex)
                before = CurrentCell
            End If
            _holdEdit = e.Clicks < 2
            Try
                MyBase.OnMouseDown(e)
            Finally
                _holdEdit = False
            End Try
            If CurrentCell IsNot before AndAlso CurrentCell IsNot Nothing AndAlso IsFixed(CurrentCell.RowIndex, CurrentCell.ColumnIndex) AndAlso
               before IsNot Nothing Then
                CurrentCell = before
            End If
        End Sub

        Protected Overrides Sub OnCellMouseDown(ByVal e As DataGridViewCellMouseEventArgs)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso IsFixed(e.RowIndex, e.ColumnIndex) Then Return
            MyBase.OnCellMouseDown(e)
        End Sub

        ''' <summary>With MoveAcross, Enter and Tab move to the next cell to the right (then to the next row).</summary>
        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If (keyData = Keys.Enter AndAlso KeyActionEnter = KeyActionEnum.MoveAcross) OrElse
               (keyData = Keys.Tab AndAlso KeyActionTab = KeyActionEnum.MoveAcross) Then
                If MoveAcross() Then Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>
        ''' A key pressed on a cell not being edited is offered to KeyDown first; only a key KeyDown leaves unhandled
        ''' starts the editor (Mono's DataGridView starts it before KeyDown is raised, and again on the key's release).
        ''' </summary>
        Protected Overrides Function ProcessKeyEventArgs(ByRef m As Message) As Boolean
            Const WM_KEYDOWN As Integer = &H100
            If CurrentCell Is Nothing OrElse IsCurrentCellInEditMode Then Return MyBase.ProcessKeyEventArgs(m)
            _keyHandled = False
            _holdEdit = True
            Dim result As Boolean
            Try
                result = MyBase.ProcessKeyEventArgs(m)
            Finally
                _holdEdit = False
            End Try
            Dim key As New KeyEventArgs(CType(m.WParam.ToInt32(), Keys) Or ModifierKeys)
            If m.Msg = WM_KEYDOWN AndAlso Not _keyHandled AndAlso CurrentCell IsNot Nothing AndAlso Not IsCurrentCellInEditMode AndAlso
               CurrentCell.KeyEntersEditMode(key) Then BeginEdit(True)
            Return result
        End Function

        ''' <summary>Starts no editor while a single click or a key not yet offered to KeyDown is processed.</summary>
        Public Overrides Function BeginEdit(ByVal selectAll As Boolean) As Boolean
            If _holdEdit Then Return False
            Return MyBase.BeginEdit(selectAll)
        End Function

        ''' <summary>Called once KeyDown is raised: notes whether KeyDown handled the key; F2 may start the editor from here.</summary>
        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            _keyHandled = e.Handled
            _holdEdit = False
            If (e.KeyData = Keys.Enter AndAlso KeyActionEnter = KeyActionEnum.MoveAcross) OrElse
               (e.KeyData = Keys.Tab AndAlso KeyActionTab = KeyActionEnum.MoveAcross) Then
                If MoveAcross() Then Return True
            End If
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        Private Function MoveAcross() As Boolean
            If CurrentCell Is Nothing Then Return False
            EndEdit()
            Dim row = CurrentCell.RowIndex
            Dim col = CurrentCell.ColumnIndex
            Do
                col += 1
                If col >= MyBase.Columns.Count Then
                    col = Cols.Fixed
                    row += 1
                End If
                If row >= MyBase.Rows.Count Then Return True
            Loop Until MyBase.Columns(col).Visible AndAlso Not IsFixed(row, col)
            CurrentCell = GridCell(row, col)
            Return True
        End Function

        ''' <summary>Ends typing into a cell, taking what was typed.</summary>
        Public Sub FinishEditing()
            EndEdit()
        End Sub

        Public Sub BeginUpdate()
            ' SuspendLayout only defers layout, so cells still repaint on each change made between
            ' BeginUpdate and EndUpdate. The real grid's BeginUpdate suspends painting until
            ' EndUpdate.
            SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            ResumeLayout()
            Invalidate()
        End Sub

        Public Property AllowEditing As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = Not value
                ApplyFixed()
            End Set
        End Property

        Public Property AllowResizing As AllowResizingEnum
            Get
                Return If(AllowUserToResizeColumns, AllowResizingEnum.Columns, AllowResizingEnum.None)
            End Get
            Set(value As AllowResizingEnum)
                AllowUserToResizeColumns = (value <> AllowResizingEnum.None)
            End Set
        End Property

        Public Property AllowDragging As AllowDraggingEnum
            Get
                Return If(AllowUserToOrderColumns, AllowDraggingEnum.Columns, AllowDraggingEnum.None)
            End Get
            Set(value As AllowDraggingEnum)
                AllowUserToOrderColumns = (value <> AllowDraggingEnum.None)
            End Set
        End Property

        Public Shadows Property BorderStyle As Util.BaseControls.BorderStyleEnum
            Get
                Return _borderStyle
            End Get
            Set(value As Util.BaseControls.BorderStyleEnum)
                _borderStyle = value
                Select Case value
                    Case Util.BaseControls.BorderStyleEnum.None : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
                    Case Util.BaseControls.BorderStyleEnum.Flat : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                    Case Else : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                End Select
            End Set
        End Property

        ''' <summary>
        ''' The designer's column layout: "count,fixed,...,Columns:" then per column "index{Key:value;...}" separated
        ''' by tabs. The column count, fixed count and each column's Width, Name and Caption are taken from it.
        ''' </summary>
        Public Property ColumnInfo As String
            Get
                Return _columnInfo
            End Get
            Set(value As String)
                _columnInfo = value
                If String.IsNullOrEmpty(value) Then Return
                Dim head = value.Split(","c)
                Dim count, fixedCount As Integer
                If head.Length > 1 AndAlso Integer.TryParse(head(0), count) AndAlso Integer.TryParse(head(1), fixedCount) Then
                    Cols.Count = count
                    Cols.Fixed = fixedCount
                End If
                Dim at = value.IndexOf("Columns:", StringComparison.Ordinal)
                If at < 0 Then Return
                For Each part In value.Substring(at + 8).Split(ControlChars.Tab)
                    Dim brace = part.IndexOf("{"c)
                    Dim index As Integer
                    If brace < 0 OrElse Not Integer.TryParse(part.Substring(0, brace), index) OrElse index >= Cols.Count Then Continue For
                    For Each pair In part.Substring(brace + 1).TrimEnd("}"c).Split(";"c)
                        Dim colon = pair.IndexOf(":"c)
                        If colon < 0 Then Continue For
                        Dim key = pair.Substring(0, colon).Trim()
                        Dim text = pair.Substring(colon + 1).Trim().Trim(""""c)
                        Dim width As Integer
                        ' Only the Width, Name and Caption keys are read, along with the two
                        ' leading counts. Any other column setting in the layout string is
                        ' ignored, whereas the real grid restores those settings from it too.
                        Select Case key
                            Case "Width" : If Integer.TryParse(text, width) Then Cols(index).Width = width
                            Case "Name" : Cols(index).Name = text
                            Case "Caption" : Cols(index).Caption = text
                        End Select
                    Next
                Next
            End Set
        End Property

        ''' <summary>Prints the grid's visible cells as a table under the title.</summary>
        Public Sub PrintGrid(ByVal docName As String, ByVal flags As PrintGridFlags)
            ' This prints a bare table of each visible cell's formatted text under the title, with
            ' no cell colours, styles or alignment. The real grid prints the grid as it is
            ' displayed.
            Using document As New PrintDocument()
                document.DocumentName = docName
                If (flags And PrintGridFlags.ShowPageSetupDialog) <> 0 Then
                    Using dialog As New PageSetupDialog() With {.Document = document}
                        If dialog.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                    End Using
                End If
                Dim columns = MyBase.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
                Dim rows = MyBase.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).ToList()
                Dim nextRow = 0
                AddHandler document.PrintPage,
                    Sub(sender, e)
                        Dim bounds = e.MarginBounds
                        Dim totalWidth = columns.Sum(Function(c) c.Width)
                        Dim scale = If((flags And PrintGridFlags.FitToPage) <> 0 AndAlso totalWidth > bounds.Width, CSng(bounds.Width / totalWidth), 1.0F)
                        e.Graphics.DrawString(docName, Font, Brushes.Black, bounds.Left, bounds.Top)
                        Dim y As Single = bounds.Top + Font.GetHeight(e.Graphics) * 2
                        While nextRow < rows.Count
                            Dim gridRow = rows(nextRow)
                            Dim h = gridRow.Height * scale
                            If y + h > bounds.Bottom AndAlso y > bounds.Top + Font.GetHeight(e.Graphics) * 2 Then Exit While
                            Dim x As Single = bounds.Left
                            For Each gridColumn In columns
                                Dim w = gridColumn.Width * scale
                                Dim cell = gridRow.Cells(gridColumn.Index)
                                Dim text = Convert.ToString(cell.FormattedValue)
                                e.Graphics.DrawRectangle(Pens.Gray, x, y, w, h)
                                Using cellFont As New Font(Font.FontFamily, Math.Max(4.0F, Font.Size * scale))
                                    e.Graphics.DrawString(text, cellFont, Brushes.Black, New RectangleF(x + 1, y + 1, w - 2, h - 2))
                                End Using
                                x += w
                            Next
                            y += h
                            nextRow += 1
                        End While
                        e.HasMorePages = nextRow < rows.Count
                    End Sub
                document.Print()
            End Using
        End Sub

        Public Property KeyActionEnter As KeyActionEnum = KeyActionEnum.MoveDown
        Public Property KeyActionTab As KeyActionEnum = KeyActionEnum.MoveAcross
        ''' <summary>
        ''' These five properties are only stored here. The stub never merges, sorts or auto-sizes,
        ''' never applies StyleInfo, and never changes its look by VisualStyle, whereas the real
        ''' grid acts on each of them.
        ''' </summary>
        Public Property AllowMerging As AllowMergingEnum
        Public Property AllowSorting As AllowSortingEnum
        Public Property AutoResize As Boolean
        Public Property StyleInfo As String
        Public Property VisualStyle As VisualStyle
    End Class

End Namespace
