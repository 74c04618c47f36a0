Namespace AIS
''' <summary>Customer tab "Aufträge": the orders entered for the customer (BSTKopf).</summary>
Public Class ctlKD_Auftrag
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Read-only with no new-row line, so the grid only displays the query result.
    ''' </summary>
    Friend WithEvents dgAuftraege As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
    Private lblTitel As New Label With {.Dock = DockStyle.Top, .Height = 22, .Text = "Aufträge"}

    Public Sub init()
        Controls.Add(dgAuftraege)
        ' The label is added after the grid, so docking places it at the top first and the Fill
        ' grid takes the remaining space.
        Controls.Add(lblTitel)
    End Sub

    Public Sub fill(KDN As Integer)
        ' Filters by the firm in _FIR and the given customer, newest entry first. Each call binds
        ' a new table, replacing the previous list.
        Dim da As New SqlClient.SqlDataAdapter("select BKBST, BKERFDAT, BKPBR, BKKDWDATV, BKKDWDATB, BKKDAUFNR, BKKZSTATUS from BSTKopf where BKFIR=@FIR and BKKDN=@KDN order by BKERFDAT desc", _sqlcon)
        da.SelectCommand.Parameters.AddWithValue("@FIR", _FIR)
        da.SelectCommand.Parameters.AddWithValue("@KDN", KDN)
        Dim dt As New DataTable
        da.Fill(dt)
        dgAuftraege.DataSource = dt
    End Sub

    Public Sub ChangeColor()
        BackColor = _Backcolor
    End Sub

    Public Sub set_sprache()
        lblTitel.Text = sprache("Aufträge")
    End Sub

    Public Sub finish()
    End Sub
End Class
End Namespace
