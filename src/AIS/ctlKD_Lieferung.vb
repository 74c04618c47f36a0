' Lists a customer's shipped parcels in a grid and opens carrier tracking for the parcel the user
' selects. fill loads the PAKET rows for the current firm and a given customer into the typed
' dataset table that the grid shows. The context-menu entry from init, a double-click on the grid
' and the link editor all lead to open_Tracking, which reads the focused row. The saved grid
' layout is applied once, the first time the control becomes visible.
Namespace AIS
Partial Public Class ctlKD_Lieferung
    Dim Menge%
    Dim Menge2%
    Dim Menge3%
    Dim Wert@
    Dim Wert2@
    Dim Wert3@
    Dim Wert4@
    Dim Ratio As Decimal = 1.38364779874214D
    Private bolFirstLoad As Boolean = True

    Public Sub init()
        Dim _Menu As ContextMenuStrip = (New clsDXGridMenu(False)).Menu
        ' Inserting at index 0 puts the tracking entry above the grid menu's own items, with a
        ' separator at index 1 between them.
        _Menu.Items.Insert(0, New ToolStripMenuItem(Spracheinstellungen.sprache("Sendungsverfolgung"), My.Resources.Karton, AddressOf open_Tracking))
        _Menu.Items.Insert(1, New ToolStripSeparator)
        dgPaket.ContextMenuStrip = _Menu
    End Sub
    Public Sub ctlKD_Lieferung_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' bolFirstLoad is cleared before the layout is applied, so later visibility changes do not
        ' apply it again.
        If Me.Visible AndAlso bolFirstLoad Then
            Me.bolFirstLoad = False
            AISUtils.DxGridLayout.SetLayoutToGridDX(vwPaket)
        End If
    End Sub
    Public Sub finish()
    End Sub

    Public Sub set_sprache()
        colPATIM.Caption = Spracheinstellungen.sprache("Versendet")
        colPALSN.Caption = Spracheinstellungen.sprache("Lieferschein")
        colPAPAK.Caption = Spracheinstellungen.sprache("Paketnummer")
        colPAGEW.Caption = Spracheinstellungen.sprache("Gewicht")
        colPAVER.Caption = Spracheinstellungen.sprache("Versandart")
        colPAMNG.Caption = Spracheinstellungen.sprache("Anzahl")
        colPAKDN.Caption = Spracheinstellungen.sprache("KD-Nr")
        colPANAM.Caption = Spracheinstellungen.sprache("Lieferadresse") & " " & Spracheinstellungen.sprache("Name")
        colPANAM2.Caption = Spracheinstellungen.sprache("Name") & " 2"
        colPANAM3.Caption = Spracheinstellungen.sprache("Name") & " 3"
        colPASTR.Caption = Spracheinstellungen.sprache("Strasse")
        colPALND.Caption = Spracheinstellungen.sprache("Land")
        colPAPLZ.Caption = Spracheinstellungen.sprache("Plz")
        colPAORT.Caption = Spracheinstellungen.sprache("Ort")

    End Sub
    Public Sub ChangeColor()
        Me.vwPaket.Appearance.Empty.BackColor = AISUtils._Backcolor
    End Sub
    Public Sub fill(KDN%)
        ' Text columns are right-trimmed to drop padding. Rows are sorted newest shipment first,
        ' then by delivery note.
        Dim sql$ = _
         "
select PAFIR,PAKDN,rtrim(PANAM) as PANAM,rtrim(PANAM2) as PANAM2,rtrim(PANAM3) as PANAM3,rtrim(PASTR) as PASTR,PALND,rtrim(PAPLZ) as PAPLZ,rtrim(PAORT) as PAORT,PALSN,PAPAK,PAGEW,PAVAN,PAVER,PAMNG,PATIM 
from PAKET 
where PAFIR=@FIR and PAKDN=@KDN 
order by PATIM desc, PALSN 
"
        Dim da As New SqlClient.SqlDataAdapter(sql, AISUtils._sqlcon)
        da.SelectCommand.Parameters.Clear()
        da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = AISUtils._FIR
        da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN

        ' The table is emptied before filling, so no rows from a previous customer remain. If the
        ' fill fails, the grid stays empty and the error text is shown.
        DsKundenstamm.Paket.Clear()
        Try
            da.Fill(DsKundenstamm.Paket)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The adapter is disposed even when the fill fails. The shared connection is not
            ' disposed.
            da.Dispose()
        End Try
    End Sub
    Public Sub dgPaket_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPaket.DoubleClick
        open_Tracking()
    End Sub

    Public Sub hylPAKPAK_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles hylPAKPAK.OpenLink
        open_Tracking()
        ' Marking the event handled keeps the editor from also opening the cell value itself as a
        ' link.
        e.Handled = True
    End Sub

    Public Sub open_Tracking()
        ' A negative handle means no data row has focus, for example when the grid is empty.
        If vwPaket.FocusedRowHandle < 0 Then Exit Sub
        Me.Cursor = Cursors.AppStarting
        Dim dr As dsKundenstamm.PaketRow = CType(CType(vwPaket.GetRow(vwPaket.FocusedRowHandle), System.Data.DataRowView).Row, dsKundenstamm.PaketRow)
        Dim _VerNr As String = dr.PAVAN.ToString
        Dim PaketNr As String = dr.PAPAK.ToString.TrimEnd
        Dim LieferLand As String = dr.PALND.ToString.TrimEnd
        Dim LieferPlz As String = dr.PAPLZ.ToString.TrimEnd
        Dim Trackinglink As String = AISUtils.get_Trackinglink(CInt(_VerNr), PaketNr, LieferLand, LieferPlz)
        ' An empty link is treated as a shipping method without tracking.
        If Trackinglink <> "" Then
            Try
                start_Process(Trackinglink, Nothing)
            Catch ex As Exception
                MsgBox("Fehler beim Öffnen des Internet-Browsers aufgetreten!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Fehler")
            End Try
        Else
            MsgBox("Eine Sendungsverfolgung ist für diese Versandart leider nicht möglich")
        End If
        Me.Cursor = Cursors.Default
    End Sub
End Class
End Namespace
