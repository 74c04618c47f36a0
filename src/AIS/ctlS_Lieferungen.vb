' A user control that lists shipped parcels from the Paket table, newest first, in a grid with a
' context menu. init must run first: it builds the menu, sets the column captions and loads the
' data. A double-click or the first menu item opens the focused parcel's tracking link through
' get_Trackinglink and start_Process. The second menu item raises show_AISModul so the host can
' open the customer record. The saved grid layout is applied once, the first time the control
' becomes visible.
Namespace AIS
Public Class ctlS_Lieferungen

    ''' <summary>
    ''' Set to False after the first visible event so the stored layout is not re-applied over the
    ''' user's changes.
    ''' </summary>
    Private bolFirstLoad As Boolean = True

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
    End Sub
    Public Sub init()


        ' The inserts at 0, 1 and 2 place two entries and a separator ahead of the items the grid
        ' menu already has, so Items(0) and Items(1) refer to the entries just inserted.
        Dim objMenu As ContextMenuStrip = New clsDXGridMenu(True).Menu
        objMenu.Items.Insert(0, New ToolStripMenuItem(Spracheinstellungen.sprache("Zustellnachweis Online"), Nothing, New EventHandler(AddressOf Me.dgPaket_DoubleClick)))
        objMenu.Items(0).Font = New Drawing.Font("Tahoma", 10, FontStyle.Bold)
        objMenu.Items.Insert(1, New ToolStripMenuItem(Spracheinstellungen.sprache("Kundenstamm"), Nothing, AddressOf Me.menKundenstamm_Click))
        objMenu.Items(1).Font = New Drawing.Font("Tahoma", 10)
        objMenu.Items.Insert(2, New ToolStripSeparator())
        dgS_Lieferungen.ContextMenuStrip = objMenu
        dgS_Lieferungen.Text = "Lieferungen"
        set_sprache()
        fill()
    End Sub

    Public Sub ctlS_Lieferungen_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso bolFirstLoad Then
            bolFirstLoad = False
            AISUtils.DxGridLayout.SetLayoutToGridDX(vwS_Lieferungen)
        End If
    End Sub

    Public Sub finish()

    End Sub


    Public Sub set_sprache()
        colPATIM.Caption = Spracheinstellungen.sprache("Versendet")
        colPAKDN.Caption = Spracheinstellungen.sprache("Kunde")
        colPANAM.Caption = Spracheinstellungen.sprache("Name")
        colPANAM2.Caption = Spracheinstellungen.sprache("Name") + " 2"
        colPASTR.Caption = Spracheinstellungen.sprache("Strasse")
        colPALND.Caption = Spracheinstellungen.sprache("Land")
        colPAPLZ.Caption = Spracheinstellungen.sprache("Plz")
        colPAORT.Caption = Spracheinstellungen.sprache("Ort")
        colPALSN.Caption = Spracheinstellungen.sprache("Lieferschein")
        colPAPAK.Caption = Spracheinstellungen.sprache("Tracking-Nr")
        colPAVER.Caption = Spracheinstellungen.sprache("Versandart")
        colPAGEW.Caption = Spracheinstellungen.sprache("Gewicht")
    End Sub
    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
    End Sub
    Public Sub fill()

        Dim strsql As String
        Dim objcom As SqlClient.SqlDataAdapter
        ' PAVAN is loaded without a caption because it is the carrier code passed to
        ' get_Trackinglink. rtrim removes trailing blanks so the padded values show and compare
        ' without spaces.
        strsql = "
select PAFIR,PATIM,PAKDN,rtrim(PANAM) as PANAM,rtrim(PANAM2) as PANAM2,rtrim(PASTR) as PASTR,PALND,rtrim(PAPLZ) as PAPLZ,rtrim(PAORT) as PAORT,PALSN,PAPAK,PAVAN,PAVER,PAMNG,PAGEW 
from Paket
order by PATIM desc
"
        objcom = New SqlClient.SqlDataAdapter(strsql, _sqlcon)
        ' Clearing first stops a repeated fill from adding the same rows twice. If Fill fails, the
        ' grid stays empty and only the message is shown.
        DsKundenstamm1.Paket.Clear()
        dgS_Lieferungen.Refresh()
        Try
            objcom.Fill(DsKundenstamm1.Paket)
            dgS_Lieferungen.DataSource = DsKundenstamm1.Paket.DefaultView
            dgS_Lieferungen.Tag = strsql
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            objcom.Dispose()
        End Try
    End Sub
    Public Sub dgPaket_DoubleClick(sender As Object, e As EventArgs) Handles dgS_Lieferungen.DoubleClick
        Dim intCarrier As Integer
        Dim strTrackingLink As String
        Dim strPaketnr As String
        Dim strLand As String
        Dim strPlz As String

        ' GetDataRow returns Nothing when no data row is focused, for example on an empty grid.
        If vwS_Lieferungen.GetDataRow(vwS_Lieferungen.FocusedRowHandle) Is Nothing Then Exit Sub
        intCarrier = vwS_Lieferungen.GetDataRow(vwS_Lieferungen.FocusedRowHandle)("PAVAN")
        strPaketnr = vwS_Lieferungen.GetDataRow(vwS_Lieferungen.FocusedRowHandle)("PAPAK")
        strLand = vwS_Lieferungen.GetDataRow(vwS_Lieferungen.FocusedRowHandle)("PALND")
        strPlz = vwS_Lieferungen.GetDataRow(vwS_Lieferungen.FocusedRowHandle)("PAPLZ")


        strTrackingLink = get_Trackinglink(intCarrier, strPaketnr, strLand, strPlz)
        ' An empty link means the carrier code has no known tracking address.
        If strTrackingLink <> "" Then
            Try
                start_Process(strTrackingLink, Nothing)
            Catch ex As Exception
                MsgBox("Fehler beim Öffnen des Internet-Browsers aufgetreten!" & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, "Fehler")
            End Try
        Else
            MsgBox("Eine Prüfung für diese Versandart ist noch nicht möglich")
        End If
    End Sub

    ''' <summary>
    ''' The host handles this event. It receives the module name, a record number and the tab to
    ''' select.
    ''' </summary>
    Public Event show_AISModul(ByVal Modul As String, ByVal Nr As Integer, ByVal Tab As String)


    Public Sub menKundenstamm_Click(sender As Object, e As EventArgs)
        Dim intKDNR As Integer

        If vwS_Lieferungen.GetDataRow(vwS_Lieferungen.FocusedRowHandle) Is Nothing Then Exit Sub
        intKDNR = vwS_Lieferungen.GetDataRow(vwS_Lieferungen.FocusedRowHandle)("PAKDN")
        ' A customer number of 0 means the parcel has no customer, so no module is requested.
        If intKDNR <> 0 Then
            RaiseEvent show_AISModul("Kundenstamm", intKDNR, "tabLieferung")
        End If
    End Sub

End Class
End Namespace
