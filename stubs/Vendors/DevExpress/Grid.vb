' Stand-in for DevExpress.XtraGrid: GridControl (a UserControl hosting a DataGridView, a find panel, an
' auto-filter row and a summary footer), the summary items and ExportToXlsx (written with ClosedXML),
' written from the callers in src/. The GridView in GridView.vb decides columns, rows and events.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Enum ColumnFilterMode
        Value = 0
        DisplayText = 1
    End Enum

    ''' <summary>A footer summary: Sum, Min, Max, Count or Average of a field over the shown rows.</summary>
    Public Class GridSummaryItem
        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub

        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""

        ''' <summary>The summary over <paramref name="values"/> (DBNull values left out); Nothing for None.</summary>
        Friend Function Compute(values As IEnumerable(Of Object)) As Object
            Dim present = values.Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
            Select Case SummaryType
                Case SummaryItemType.Count
                    Return values.Count()
                Case SummaryItemType.Sum
                    Return present.Sum(Function(v) Convert.ToDecimal(v))
                Case SummaryItemType.Average
                    If present.Count = 0 Then Return Nothing
                    Return present.Average(Function(v) Convert.ToDecimal(v))
                Case SummaryItemType.Min
                    If present.Count = 0 Then Return Nothing
                    Return present.Min()
                Case SummaryItemType.Max
                    If present.Count = 0 Then Return Nothing
                    Return present.Max()
                Case Else
                    Return Nothing
            End Select
        End Function

        Friend Function GetDisplayText(value As Object) As String
            If value Is Nothing Then Return ""
            Dim fmt = If(String.IsNullOrEmpty(DisplayFormat), "{0}", DisplayFormat)
            If Not fmt.Contains("{") Then fmt = "{0:" & fmt & "}"
            Return String.Format(fmt, value)
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class ViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A grid bound to DataSource (+ DataMember): a DataSet and table name, a DataTable or a DataView. A
    ''' DataSet table or DataTable is shown through its DefaultView, so a RowFilter the program sets there
    ''' shows in the grid.
    ''' </summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As GridView
        Private _initializing As Boolean
        Private _updating As Integer

        Friend ReadOnly Rows As New DataGridView
        Friend ReadOnly FilterRow As New DataGridView
        Friend ReadOnly Footer As New Panel
        Friend ReadOnly FindPanel As New Panel
        Friend ReadOnly FindBox As New TextBox
        Friend ReadOnly Binding As New BindingSource

        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property MenuManager As Object

        Public Sub New()
            Rows.Dock = DockStyle.Fill
            Rows.AutoGenerateColumns = False
            Rows.AllowUserToAddRows = False
            Rows.AllowUserToOrderColumns = True
            Rows.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Rows.BackgroundColor = SystemColors.Window
            Rows.BorderStyle = BorderStyle.None
            Rows.VirtualMode = True
            Rows.DataSource = Binding

            FilterRow.Dock = DockStyle.Top
            FilterRow.ColumnHeadersVisible = False
            FilterRow.AllowUserToAddRows = False
            FilterRow.AllowUserToDeleteRows = False
            FilterRow.AllowUserToResizeRows = False
            FilterRow.ScrollBars = ScrollBars.None
            FilterRow.BackgroundColor = SystemColors.Window
            FilterRow.BorderStyle = BorderStyle.None
            FilterRow.Visible = False
            FilterRow.DefaultCellStyle.SelectionBackColor = SystemColors.Window
            FilterRow.DefaultCellStyle.SelectionForeColor = SystemColors.WindowText

            Footer.Dock = DockStyle.Bottom
            Footer.Height = Font.Height + 8
            Footer.BackColor = SystemColors.Control
            Footer.Visible = False

            Dim findButton As New Button With {.Dock = DockStyle.Right, .Width = 80}
            Dim clearButton As New Button With {.Dock = DockStyle.Right, .Width = 80}
            FindBox.Dock = DockStyle.Fill
            FindPanel.Dock = DockStyle.Top
            FindPanel.Height = FindBox.PreferredHeight + 6
            FindPanel.Padding = New Padding(3)
            FindPanel.Controls.Add(FindBox)
            FindPanel.Controls.Add(findButton)
            FindPanel.Controls.Add(clearButton)
            FindPanel.Visible = False
            AddHandler FindPanel.VisibleChanged, Sub()
                                                     findButton.Text = GridLocalizer.Active.GetLocalizedString(GridStringId.FindControlFindButton)
                                                     clearButton.Text = GridLocalizer.Active.GetLocalizedString(GridStringId.FindControlClearButton)
                                                 End Sub
            ' Each keystroke filters the rows at once. DevExpress by default waits for a pause in
            ' typing (its FindDelay) before it applies the find text.
            AddHandler FindBox.TextChanged, Sub() If _mainView IsNot Nothing Then _mainView.FindFilterText = FindBox.Text
            AddHandler findButton.Click, Sub() If _mainView IsNot Nothing Then _mainView.FindFilterText = FindBox.Text
            AddHandler clearButton.Click, Sub() FindBox.Text = ""

            Controls.Add(Rows)
            Controls.Add(FilterRow)
            Controls.Add(FindPanel)
            Controls.Add(Footer)

            AddHandler Rows.DoubleClick, Sub() OnDoubleClick(New MouseEventArgs(MouseButtons.Left, 2, PointToClient(Cursor.Position).X, PointToClient(Cursor.Position).Y, 0))
            AddHandler Rows.MouseMove, Sub(s, e) OnMouseMove(ToGrid(e))
            AddHandler Rows.MouseDown, Sub(s, e) OnMouseDown(ToGrid(e))
            AddHandler Rows.MouseUp, AddressOf Rows_MouseUp
        End Sub

        ''' <summary>Mouse arguments of the inner grid in the coordinates of this control.</summary>
        Friend Function ToGrid(e As MouseEventArgs) As MouseEventArgs
            Dim p = PointToClient(Rows.PointToScreen(e.Location))
            Return New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function

        Private Sub Rows_MouseUp(sender As Object, e As MouseEventArgs)
            OnMouseUp(ToGrid(e))
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = value
                Rebind()
            End Set
        End Property

        Public Property MainView As GridView
            Get
                Return _mainView
            End Get
            Set(value As GridView)
                If _mainView Is value Then Return
                _mainView = value
                If value IsNot Nothing Then
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                    value.GridControl = Me
                    Rebind()
                End If
            End Set
        End Property

        Public ReadOnly Property DefaultView As GridView
            Get
                Return _mainView
            End Get
        End Property

        ''' <summary>The rows as a list: a DataSet table's or DataTable's DefaultView, a DataView, or the bound list.</summary>
        Private Function ResolveList() As Object
            Dim src = _dataSource
            If TypeOf src Is DataSet Then
                Dim ds = DirectCast(src, DataSet)
                If String.IsNullOrEmpty(_dataMember) Then Return Nothing
                If ds.Tables.Contains(_dataMember) Then Return ds.Tables(_dataMember).DefaultView
                Return Nothing
            End If
            If TypeOf src Is DataTable Then Return DirectCast(src, DataTable).DefaultView
            Return src
        End Function

        Friend Sub Rebind()
            If _initializing Then Return
            Dim list = ResolveList()
            If list Is Nothing AndAlso TypeOf _dataSource Is DataSet AndAlso Not String.IsNullOrEmpty(_dataMember) Then
                Binding.DataSource = _dataSource
                Binding.DataMember = _dataMember
            Else
                Binding.DataMember = ""
                Binding.DataSource = list
            End If
            If _mainView IsNot Nothing Then _mainView.DataChanged()
        End Sub

        Public Sub BeginUpdate()
            _updating += 1
            Rows.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            _updating = Math.Max(0, _updating - 1)
            Rows.ResumeLayout()
            If _updating = 0 AndAlso _mainView IsNot Nothing Then _mainView.LayoutChanged()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebind()
        End Sub

        ''' <summary>Writes the shown columns and rows (and the footer, when shown) to an .xlsx file.</summary>
        Public Sub ExportToXlsx(filePath As String)
            Using wb As New ClosedXML.Excel.XLWorkbook()
                Dim sheetName = System.Text.RegularExpressions.Regex.Replace(If(Text, ""), "[\[\]:*?/\\]", "")
                If sheetName.Length > 31 Then sheetName = sheetName.Substring(0, 31)
                Dim ws = wb.Worksheets.Add(If(sheetName = "", "Sheet1", sheetName))
                If _mainView IsNot Nothing Then _mainView.WriteTo(ws)
                wb.SaveAs(filePath)
            End Using
        End Sub
    End Class

End Namespace
