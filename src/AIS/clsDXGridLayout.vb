' Saves and restores DevExpress grid column layouts (field name, visible position, width, row
' height) and SplitContainerControl splitter positions, held in a typed dataset and stored as one
' XML file per application. LoadLayout fills the working dataset from disk, the GetLayout methods
' copy state from live controls into it, and SaveLayout writes it back. SetLayoutToGridDX(Grid)
' first copies the grid's current layout into a second, in-memory dataset and only then applies
' the stored one, so SetOrigLayoutToGridDX can later put the grid back as it was.
Imports DevExpress
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports System.Data

Namespace AIS
Public Class clsDXGridLayout
    ''' <summary>
    ''' Snapshot of each grid's layout as it was just before its latest SetLayoutToGridDX(Grid)
    ''' call; it is never written to disk, so it lasts only as long as this instance.
    ''' </summary>
    Dim dsDXGridLayoutOriginal As New dsDXGridLayout
    ''' <summary>
    ''' Working layout, filled by LoadLayout and the GetLayout methods and the only dataset
    ''' SaveLayout writes.
    ''' </summary>
    Dim dsDXGridLayout As New dsDXGridLayout

    ''' <summary>
    ''' Appends a backslash only when missing, so folder "D:\Res" with assembly "App" gives
    ''' "D:\Res\App.DXlayout".
    ''' </summary>
    Public Function GetDXLayoutFile() As String
        Dim sPath As String = _PfadResourcen
        If Not _PfadResourcen.EndsWith("\") Then sPath &= "\"
        sPath &= My.Application.Info.AssemblyName & ".DXlayout"
        Return sPath
    End Function

    Sub LoadLayout()
        Try
            Dim i As Integer
            Dim sFile As String = GetDXLayoutFile()
            ' A missing file is not an error; the dataset simply stays as it was (empty on first
            ' run).
            If My.Computer.FileSystem.FileExists(sFile) Then
                dsDXGridLayout.ReadXml(sFile)
            End If

            Dim allKeys As New List(Of String)
            ' Walks backwards so that deleting a freshly read row does not shift rows not yet
            ' visited; the first key met is the last in the file, so for duplicate rows the last
            ' one wins.
            For i = dsDXGridLayout.GridColumns.Count - 1 To 0 Step -1
                Dim Row As dsDXGridLayout.GridColumnsRow = dsDXGridLayout.GridColumns.Rows(i)
                ' Key is grid name and column name joined with no separator.
                Dim Key As String = Row.Gridname & Row.ColumnName
                If allKeys.Contains(Key) Then
                    Row.Delete()
                Else
                    allKeys.Add(Key)
                End If
            Next
            ' Commits the deletions so the removed duplicates are not written out again by
            ' SaveLayout.
            dsDXGridLayout.AcceptChanges()
        Catch ex As Exception
            ' Errors are only shown, not rethrown, so the dataset may be partly loaded.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Funktion: clsDXGridLayout.loadLayout()")
        End Try
    End Sub

    Sub SaveLayout()
        Try

            dsDXGridLayout.WriteXml(GetDXLayoutFile)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Depth-first over the control tree; children of a GridControl are not searched, and only its
    ''' DefaultView is captured, which must be a GridView for the cast to succeed.
    ''' </summary>
    Sub GetLayoutALLGridDX(ByVal rootControl As Control)
        For Each ctlfr As Control In rootControl.Controls
            If TypeOf ctlfr Is DevExpress.XtraGrid.GridControl Then
                GetLayoutFromGridDX(CType(CType(ctlfr, GridControl).DefaultView, DevExpress.XtraGrid.Views.Grid.GridView))
            Else
                GetLayoutALLGridDX(ctlfr)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unlike the grid walk, this recurses into every control, split containers included, so nested
    ''' splitters are captured too; rows are keyed by control Name alone.
    ''' </summary>
    Sub GetLayoutALLSplitter(rootControl As Control)
        For Each ctlfr As Control In rootControl.Controls
            If TypeOf ctlfr Is DevExpress.XtraEditors.SplitContainerControl Then
                Dim Row As dsDXGridLayout.SplitterRow
                Dim aRows() As dsDXGridLayout.SplitterRow
                aRows = dsDXGridLayout.Splitter.Select(String.Format("Name = '{0}'", ctlfr.Name))
                If aRows.Count > 0 Then
                    Row = aRows(0)
                    Row.Position = CType(ctlfr, DevExpress.XtraEditors.SplitContainerControl).SplitterPosition
                Else
                    Row = dsDXGridLayout.Splitter.NewSplitterRow
                    Row.Name = ctlfr.Name
                    Row.Position = CType(ctlfr, DevExpress.XtraEditors.SplitContainerControl).SplitterPosition
                    dsDXGridLayout.Splitter.AddSplitterRow(Row)
                End If
            End If
            GetLayoutALLSplitter(ctlfr)
        Next
    End Sub

    ''' <summary>
    ''' Leaves the position unchanged when no row exists for this name.
    ''' </summary>
    Sub SetLayoutToSplitter(control As DevExpress.XtraEditors.SplitContainerControl)
        Dim aRows() As dsDXGridLayout.SplitterRow
        aRows = dsDXGridLayout.Splitter.Select(String.Format("Name = '{0}'", control.Name))
        If aRows.Count > 0 Then
            control.SplitterPosition = aRows(0).Position
        End If

    End Sub

    Sub GetLayoutFromGridDX(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView)
        GetLayoutFromGridDX(Grid, dsDXGridLayout)
    End Sub

    ''' <summary>
    ''' A form "frmMain" holding a panel with view "gridView1" would give "frmMain.gridView1" if the
    ''' grid control's grandparent is the form.
    ''' </summary>
    Function GetGridname(Grid As GridView) As String
        Return Grid.GridControl.Parent.Parent.Name & "." & Grid.Name
    End Function

    ''' <summary>
    ''' Replaces this grid's rows: deletes all existing ones, then adds one per column, hidden
    ''' columns included (VisibleIndex is then -1); the view's row height is repeated on every row.
    ''' </summary>
    Sub GetLayoutFromGridDX(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal dsDXGridLayout As dsDXGridLayout)
        Dim Row As dsDXGridLayout.GridColumnsRow
        Dim aRows() As DataRow
        Dim n As Integer
        aRows = dsDXGridLayout.GridColumns.Select("Gridname = '" & GetGridname(Grid) & "'")
        For n = aRows.Length - 1 To 0 Step -1
            aRows(n).Delete()
        Next
        For Each Column As DevExpress.XtraGrid.Columns.GridColumn In Grid.Columns
            Row = dsDXGridLayout.GridColumns.NewGridColumnsRow()
            Row.Gridname = GetGridname(Grid)
            Row.Position = Column.VisibleIndex
            Row.ColumnName = Column.FieldName
            Row.Width = Column.Width
            Row.Height = Grid.RowHeight
            dsDXGridLayout.GridColumns.AddGridColumnsRow(Row)
        Next
    End Sub

    ''' <summary>
    ''' The snapshot must come before applying, otherwise the reset menu would restore the saved
    ''' layout instead of the grid's own; a second call overwrites the snapshot with the already
    ''' applied layout.
    ''' </summary>
    Sub SetLayoutToGridDX(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView)
        GetOrigLayoutFromGridDX(Grid)
        SetLayoutToGridDX(Grid, dsDXGridLayout)
    End Sub

    ''' <summary>
    ''' Matches stored rows to columns by FieldName: rows for columns no longer in the grid are
    ''' ignored, and columns without a row keep their settings; a FieldName used twice in the grid
    ''' makes Dictionary.Add throw. BeginUpdate and EndUpdate hold back repainting while widths and
    ''' positions change.
    ''' </summary>
    Sub SetLayoutToGridDX(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal dsDXGridLayout As dsDXGridLayout)
        Grid.GridControl.BeginUpdate()
        Dim Row As dsDXGridLayout.GridColumnsRow
        Dim dicColmuns As New Dictionary(Of String, DevExpress.XtraGrid.Columns.GridColumn)
        For Each Column As DevExpress.XtraGrid.Columns.GridColumn In Grid.Columns
            dicColmuns.Add(Column.FieldName, Column)
        Next
        Dim aRows() As DataRow = dsDXGridLayout.GridColumns.Select("Gridname = '" & GetGridname(Grid) & "'")
        For n As Integer = 0 To aRows.Length - 1
            Row = CType(aRows(n), dsDXGridLayout.GridColumnsRow)
            If dicColmuns.ContainsKey(Row.ColumnName) Then
                dicColmuns.Item(Row.ColumnName).Width = Row.Width
                dicColmuns.Item(Row.ColumnName).VisibleIndex = Row.Position
                ' Every matching row carries the same height, so the last one processed decides.
                Grid.RowHeight = Row.Height
            End If
        Next
        Grid.GridControl.EndUpdate()

    End Sub

    Sub GetOrigLayoutFromGridDX(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView)
        GetLayoutFromGridDX(Grid, dsDXGridLayoutOriginal)
    End Sub

    Sub SetOrigLayoutToGridDX(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView)
        SetLayoutToGridDX(Grid, dsDXGridLayoutOriginal)
    End Sub


End Class

End Namespace
