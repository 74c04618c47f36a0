' Builds a shared right-click menu for DevExpress grids with items to copy rows to Excel or the
' clipboard, to restore the grid's original layout and, optionally, to add or delete rows. Every
' handler finds the grid through the menu's SourceControl, so one instance can serve several
' grids. The Opening handler cancels the menu unless the click is on a data row of a GridView, and
' shows add and delete only for editable views. Restoring relies on the DxGridLayout instance
' having stored a snapshot of that grid through SetLayoutToGridDX beforehand.
Imports DevExpress
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraSplashScreen


Namespace AIS
Public Class clsDXGridMenu

    ''' <summary>
    ''' Items are declared WithEvents so the Handles clauses below wire their Click events.
    ''' </summary>
    Private WithEvents mnExcel As New ToolStripMenuItem
    Private WithEvents mnCopyAll As New ToolStripMenuItem
    Private WithEvents mnCopy As New ToolStripMenuItem
    Private WithEvents ToolStripSeparator1 As New ToolStripSeparator
    Private WithEvents mnReset As New ToolStripMenuItem
    Private WithEvents ToolStripSeparator2 As New ToolStripSeparator
    Private WithEvents mnDEL As New ToolStripMenuItem
    Private WithEvents mnADD As New ToolStripMenuItem
    Private WithEvents mnMenu As New ContextMenuStrip

    Public ReadOnly Property Menu As ContextMenuStrip
        Get
            Return mnMenu
        End Get
    End Property

    ''' <summary>
    ''' Passing False keeps the add and delete items and their separator off the menu.
    ''' </summary>
    Sub New(Optional showNewDelete As Boolean = True)
        Init(showNewDelete)
    End Sub

    Sub Init(showNewDelete As Boolean)
        ' These five items are always on the menu; the Name values set below are what MnXXX_Click
        ' and MnADD_DEL_Click dispatch on.
        mnMenu.Items.AddRange(New ToolStripItem() {mnExcel, mnCopyAll, mnCopy, ToolStripSeparator1, mnReset})
        mnMenu.Name = "ContextMenu"
        mnMenu.Size = New Size(245, 148)
        '
        'mnExcel
        '
        mnExcel.Name = "mnExcel"
        mnExcel.Size = New Size(244, 22)
        mnExcel.Text = "Kopieren in Excel"
        mnExcel.Image = My.Resources.Excel
        '
        'mnCopyAll
        '
        mnCopyAll.Name = "mnCopyAll"
        mnCopyAll.Size = New Size(244, 22)
        mnCopyAll.Text = "Kopieren in Zwischenablage"
        '
        'mnCopy
        '
        mnCopy.Name = "mnCopy"
        mnCopy.Size = New Size(244, 22)
        mnCopy.Text = "Markierung kopieren"
        '
        'ToolStripSeparator1
        '
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Size(241, 6)
        '
        'mnReset
        '
        mnReset.Name = "mnReset"
        mnReset.Size = New Size(244, 22)
        mnReset.Text = "Wiederherstellen original Layout"

        ' With False, mnDEL and mnADD still exist and still get their Visible set in Opening, but
        ' they are never added to the strip.
        If showNewDelete Then
            '
            'ToolStripSeparator2
            '
            ToolStripSeparator2.Name = "ToolStripSeparator2"
            ToolStripSeparator2.Size = New Size(241, 6)
            '
            'mnDEL
            '
            mnDEL.Name = "mnDEL"
            mnDEL.Size = New Size(244, 22)
            mnDEL.Text = Sprache("Löschen")
            '
            'mnADD
            '
            mnADD.Name = "mnADD"
            mnADD.Size = New Size(244, 22)
            mnADD.Text = Sprache("Hinzufügen")

            mnMenu.Items.AddRange(New ToolStripItem() {ToolStripSeparator2, mnDEL, mnADD})
        End If

    End Sub

    Private Sub mnMenu_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles mnMenu.Opening
        ' The cast throws if the menu is attached to anything other than a GridControl.
        Dim control As GridControl = CType(CType(sender, ContextMenuStrip).SourceControl, GridControl)
        If Not TypeOf control.DefaultView Is GridView Then
            e.Cancel = True
            Exit Sub
        End If
        ' Hit-tests the current mouse position in the grid's client coordinates, so right-clicks
        ' on headers, group rows or empty space cancel the menu.
        Dim hitInfo As GridHitInfo = control.DefaultView.CalcHitInfo(control.PointToClient(Cursor.Position))
        If Not hitInfo.InDataRow Then
            e.Cancel = True
            Exit Sub
        End If

        If Not IsNothing(control) Then
            ' Add and delete appear only when the view allows editing.
            mnDEL.Visible = control.DefaultView.Editable
            mnADD.Visible = control.DefaultView.Editable
        End If
    End Sub

    ''' <summary>
    ''' If no snapshot exists for this grid, SetLayoutToGridDX finds no rows and the layout stays
    ''' unchanged.
    ''' </summary>
    Public Sub MnReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnReset.Click
        Dim mymenu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim myContextMenu As ContextMenuStrip = mymenu.Owner
        Dim control As GridControl = CType(myContextMenu.SourceControl, GridControl)
        DxGridLayout.SetOrigLayoutToGridDX(CType(control.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView))
    End Sub

    ''' <summary>
    ''' One handler for three items, told apart by the late-bound Name of sender; the clipboard copy
    ''' gets True for the copy-all item and False for the selection item, and the Excel export
    ''' receives the grid control's Text.
    ''' </summary>
    Public Sub MnXXX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnCopyAll.Click, mnCopy.Click, mnExcel.Click
        Dim mymenu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim myContextMenu As ContextMenuStrip = mymenu.Owner
        Dim control As GridControl = CType(myContextMenu.SourceControl, GridControl)
        If IsNothing(control) Then Exit Sub
        If (sender.name = "mnCopyAll") Then
            CopyDXGridToClipboard(control, True)
        ElseIf (sender.name = "mnCopy") Then
            CopyDXGridToClipboard(control, False)
        ElseIf (sender.name = "mnExcel") Then
            CopyDXGridToExcel(control, control.Text)
        End If
    End Sub

    ''' <summary>
    ''' Add appends a new row through the view; delete removes the row that currently has focus.
    ''' </summary>
    Public Sub MnADD_DEL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnADD.Click, mnDEL.Click
        Dim mymenu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim myContextMenu As ContextMenuStrip = mymenu.Owner
        Dim control As GridControl = CType(myContextMenu.SourceControl, GridControl)
        If Not IsNothing(control) Then
            Dim Grid As GridView = CType(control.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView)
            If (sender.name = "mnADD") Then
                Grid.AddNewRow()
            ElseIf (sender.name = "mnDEL") Then
                Grid.DeleteRow(Grid.FocusedRowHandle)
            End If
        Else

        End If
    End Sub

End Class
End Namespace
