''' <summary>
''' A jump from a statistics tab of the main window to the customer master, on the seeded database AIS212 of
''' the SQL Server stand-in. A message box or other modal window that comes up is closed and fails the test.
''' </summary>
Public Class CustomerJumpTests
    Implements IDisposable

    Private ReadOnly Dialoge As New List(Of String)
    Private WithEvents Waechter As New Timer With {.Interval = 200}

    Public Sub New()
        AIS.AISUtils.loadIni()
        AIS.AISUtils.loadSprachen()
        Dim antwort As String = AIS.AISUtils.DBConnect("Open", "AIS212")
        Assert.False(antwort.StartsWith(">"), antwort)
        Waechter.Start()
    End Sub

    Private Sub Waechter_Tick(sender As Object, e As EventArgs) Handles Waechter.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
            Dialoge.Add(frm.Text)
            frm.Close()
        Next
    End Sub

    <Fact>
    Public Sub DeletedPositionsJumpShowsTheCustomersDeletedPositions()
        Using haupt As New AIS.frmAIS
            haupt.Show()
            haupt.btnStatistik_Click(Nothing, EventArgs.Empty)
            Dim stat As AIS.ctlStatistik = haupt.tabModule.SelectedTab.Controls.OfType(Of AIS.ctlStatistik).Single
            ' The latest deletion, of customer 1010203, is the first row and has the focus.
            Dim vw = stat.ctlS_AufPosDel1.vwS_AufPosDel
            Assert.Equal(1010203, CInt(vw.GetDataRow(vw.FocusedRowHandle)("ADKDN")))
            stat.ctlS_AufPosDel1.dgPaket_DoubleClick(Nothing, EventArgs.Empty)

            ' The customer opens on its deleted positions tab, which holds its one deleted position.
            Dim kd As AIS.ctlKD = haupt.tabModule.SelectedTab.Controls.OfType(Of AIS.ctlKD).Single
            Dim kunde As AIS.ctlKD_Kunde = kd.TabPane1.SelectedPage.Controls.OfType(Of AIS.ctlKD_Kunde).Single
            Assert.Equal("tabAufPosDel", kunde.tabKD.SelectedTab.Name)
            Dim zeilen = kunde.CtlKD_AufPosDel1.vwAufPosDel
            Assert.Equal(1, zeilen.RowCount)
            Assert.Equal(1010203, CInt(zeilen.GetDataRow(0)("ADKDN")))
            Assert.Empty(Dialoge)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Waechter.Stop()
    End Sub

End Class
