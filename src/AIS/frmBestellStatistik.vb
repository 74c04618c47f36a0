' Shows a statistics grid with its colour, icon and localized title set on load; menu items print
' or copy the grid, and double-clicking the grid closes the form.
Namespace AIS
Public Class frmBestellStatistik

    Public Sub frmBestellStatistik_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = _Backcolor
        Me.Icon = My.Resources.AIS
        set_sprache()
    End Sub
    Sub set_sprache()
        Me.Text = Spracheinstellungen.sprache("Größenspiegel")
    End Sub
    Sub menDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menDrucken2.Click
        ' Or combines both flags, so a page-setup dialog opens and the grid is scaled to fit the
        ' page.
        Me.dgStatistik.PrintGrid("Statistik", C1.Win.C1FlexGrid.PrintGridFlags.FitToPage Or C1.Win.C1FlexGrid.PrintGridFlags.ShowPageSetupDialog)
    End Sub
    Sub dgStatistik_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgStatistik.DoubleClick
        Me.Close()
    End Sub
    Sub menKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menKopieren.Click
        ' The copy runs only while the grid has focus.
        If dgStatistik.Focused = True Then
            CopyFGridToClipboard(dgStatistik)
        End If
    End Sub
End Class
End Namespace
