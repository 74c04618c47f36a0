Namespace AIS
''' <summary>Customer tab "Eigene Notizen": the own notes (AISINFO) on the customer and its articles.</summary>
Public Class ctlKD_CRM
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Read-only with no new-row line, so the notes can only be viewed here.
    ''' </summary>
    Friend WithEvents dgNotizen As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
    Private lblTitel As New Label With {.Dock = DockStyle.Top, .Height = 22, .Text = "Eigene Notizen"}

    Public Sub init()
        Controls.Add(dgNotizen)
        ' Added after the grid, the label docks at the top first and the Fill grid takes the rest.
        Controls.Add(lblTitel)
    End Sub

    Public Sub fill(KDN As Integer)
        ' Notes of the firm in _FIR for the given customer, ordered by season and article. Each
        ' call binds a new table, replacing the previous list.
        Dim da As New SqlClient.SqlDataAdapter("select AISAI, AIART, AIINFO from AISINFO where AIFIR=@FIR and AIKDN=@KDN order by AISAI, AIART", _sqlcon)
        da.SelectCommand.Parameters.AddWithValue("@FIR", _FIR)
        da.SelectCommand.Parameters.AddWithValue("@KDN", KDN)
        Dim dt As New DataTable
        da.Fill(dt)
        dgNotizen.DataSource = dt
    End Sub

    Public Sub ChangeColor()
        BackColor = _Backcolor
    End Sub

    Public Sub set_sprache()
        lblTitel.Text = sprache("Eigene Notizen")
    End Sub

    Public Sub finish()
    End Sub
End Class
End Namespace
