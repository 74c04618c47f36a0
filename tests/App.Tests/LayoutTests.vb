' Exit and grid layouts: the main window as the login form opens it on the seeded database AIS212 of
' the SQL Server stand-in (started as in .ci/test). The ini and the layout files go to a fresh folder per run.
Imports AIS

Public Class LayoutTests

    Private Shared ReadOnly Ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "ais_layout_tests_" & Guid.NewGuid.ToString("N"))

    ''' <summary>A start of the program: the login form reads the ini and the layouts, then opens the main window.</summary>
    Private Shared Function Programmstart() As frmAIS
        Environment.SetEnvironmentVariable("AIS_INIPATH", Ordner)
        If Not IO.Directory.Exists(Ordner) Then
            ' The grid layouts are kept in the resource folder of the ini.
            IO.Directory.CreateDirectory(Ordner)
            AISUtils.loadIni()
            AISUtils.AnwendungsSettings.pathResource = Ordner & IO.Path.DirectorySeparatorChar
            AISUtils.saveIni()
        End If
        AISUtils.DxGridLayout = New clsDXGridLayout
        Dim frm As New frmAnmeldung
        frm.Show()
        AISUtils.AnwendungsSettings.LastBackup = Today
        frm.cbxUmgebung.Text = "AIS212"
        frm.txtBenutzer.Text = "demo"
        frm.txtKennwort.Text = "demo"
        frm.btnAnmelden.PerformClick()
        Return CType(AISUtils.frmAIS, frmAIS)
    End Function

    Private Shared Function Finde(Of T As Control)(ByVal wurzel As Control, ByVal name As String) As T
        Return DirectCast(wurzel.Controls.Find(name, True).Single, T)
    End Function

    <Fact>
    Public Sub Customer_screen_keeps_the_window_it_is_shown_in_and_exit_closes_every_window()
        Dim haupt = Programmstart()
        haupt.btnBildschirm_Click(Nothing, EventArgs.Empty)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is frmScreenShot)
        ' A window dropped while shown stays on top, empty, at the saved place under Mono, and the mirror gets a new one elsewhere.
        Assert.True(Application.OpenForms.OfType(Of frmScreenShot).Single.IsHandleCreated)
        haupt.btnEnde_Click(Nothing, EventArgs.Empty)
        ' The program ends after all forms are closed.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is frmScreenShot)
    End Sub

    <Fact>
    Public Sub Widened_column_of_the_customer_statistics_is_kept_over_a_restart_and_restored()
        Dim haupt = Programmstart()
        haupt.btnStatistik_Click(Nothing, EventArgs.Empty)
        Dim spalte = DirectCast(Finde(Of DevExpress.XtraGrid.GridControl)(haupt, "dgKundenliste").MainView, DevExpress.XtraGrid.Views.Grid.GridView).Columns("KDNAM")
        Dim Designerbreite As Integer = spalte.Width
        spalte.Width = Designerbreite + 77
        haupt.btnEnde_Click(Nothing, EventArgs.Empty)

        haupt = Programmstart()
        Try
            haupt.btnStatistik_Click(Nothing, EventArgs.Empty)
            Dim grid = Finde(Of DevExpress.XtraGrid.GridControl)(haupt, "dgKundenliste")
            spalte = DirectCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView).Columns("KDNAM")
            Assert.Equal(Designerbreite + 77, spalte.Width)
            ' "Wiederherstellen original Layout" of the grid menu, after a right click (WM_CONTEXTMENU) on the grid.
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {Message.Create(grid.Handle, &H7B, grid.Handle, New IntPtr(-1))})
            grid.ContextMenuStrip.Items.OfType(Of ToolStripMenuItem).Single(Function(m) m.Text = "Wiederherstellen original Layout").PerformClick()
            Assert.Equal(Designerbreite, spalte.Width)
        Finally
            haupt.btnEnde_Click(Nothing, EventArgs.Empty)
        End Try
    End Sub

    <Fact>
    Public Sub Widened_column_of_the_order_list_is_kept_over_a_restart_and_restored()
        Dim haupt = Programmstart()
        haupt.btnBestellungVW_Click(Nothing, EventArgs.Empty)
        Application.DoEvents()
        Dim grid = Finde(Of C1.Win.C1TrueDBGrid.C1TrueDBGrid)(haupt, "dgErfasst")
        Dim spalte = grid.Splits(0).DisplayColumns(grid.Columns.IndexOf(grid.Columns("KDNAM")))
        Dim Designerbreite As Integer = spalte.Width
        spalte.Width = Designerbreite + 77
        haupt.btnEnde_Click(Nothing, EventArgs.Empty)

        haupt = Programmstart()
        Try
            haupt.btnBestellungVW_Click(Nothing, EventArgs.Empty)
            Application.DoEvents()
            grid = Finde(Of C1.Win.C1TrueDBGrid.C1TrueDBGrid)(haupt, "dgErfasst")
            spalte = grid.Splits(0).DisplayColumns(grid.Columns.IndexOf(grid.Columns("KDNAM")))
            Assert.Equal(Designerbreite + 77, spalte.Width)
            haupt.tabModule.SelectedTab.Controls.OfType(Of ctlBestellungVW).Single.menLayoutRestore_Click(Nothing, EventArgs.Empty)
            Assert.Equal(Designerbreite, spalte.Width)
        Finally
            haupt.btnEnde_Click(Nothing, EventArgs.Empty)
        End Try
    End Sub

End Class
