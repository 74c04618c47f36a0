' Helper of the stand-in grids (no vendor type): paints a DataGridView text cell with its text drawn as
' it is. Mono's own text cell reads "&" as a mnemonic prefix (the "&" is dropped) and draws no line that
' does not fit the cell's height whole (the cell stays blank when the font is larger than the row).
Friend Module CellTextPainter

    ''' <summary>
    ''' Paints a cell of a text column that is not being edited: the cell without its content, then its
    ''' formatted value unprefixed, on one line unless the style wraps. False (nothing painted) for others.
    ''' </summary>
    Friend Function PaintTextCell(grid As DataGridView, e As DataGridViewCellPaintingEventArgs) As Boolean
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse Not TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then Return False
        If grid.IsCurrentCellInEditMode AndAlso grid.CurrentCellAddress = New Point(e.ColumnIndex, e.RowIndex) Then Return False
        e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)
        Dim text = Convert.ToString(e.FormattedValue)
        If text <> "" AndAlso (e.PaintParts And DataGridViewPaintParts.ContentForeground) <> 0 Then
            Dim style = e.CellStyle
            Dim bounds As New Rectangle(e.CellBounds.X + 2 + style.Padding.Left, e.CellBounds.Y + 1 + style.Padding.Top,
                                        e.CellBounds.Width - 4 - style.Padding.Horizontal, e.CellBounds.Height - 2 - style.Padding.Vertical)
            Dim wrap = style.WrapMode = DataGridViewTriState.True
            ' Unwrapped: whole lines only (the first, with an ellipsis when cut), in a box at least one line high.
            Dim flags = TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis Or If(wrap, TextFormatFlags.WordBreak, TextFormatFlags.TextBoxControl)
            If Not wrap AndAlso bounds.Height < style.Font.Height Then bounds = New Rectangle(bounds.X, e.CellBounds.Y + (e.CellBounds.Height - style.Font.Height) \ 2, bounds.Width, style.Font.Height)
            Dim align = style.Alignment.ToString()
            flags = flags Or If(align.StartsWith("Top"), TextFormatFlags.Top, If(align.StartsWith("Bottom"), TextFormatFlags.Bottom, TextFormatFlags.VerticalCenter))
            If align.EndsWith("Center") Then flags = flags Or TextFormatFlags.HorizontalCenter
            If align.EndsWith("Right") Then flags = flags Or TextFormatFlags.Right
            Dim color = If((e.State And DataGridViewElementStates.Selected) <> 0, style.SelectionForeColor, style.ForeColor)
            If bounds.Width > 0 AndAlso bounds.Height > 0 Then TextRenderer.DrawText(e.Graphics, text, style.Font, bounds, color, flags)
        End If
        e.Handled = True
        Return True
    End Function

End Module
