' Shows one customer's open accounting items in a grid. init attaches a context menu and sets
' localized column captions. The first time the control becomes visible, a saved grid layout is
' applied. fill loads the rows for the current company and the given customer into the typed
' dataset table, then enriches the text and payment-term columns from lookup dictionaries.
Namespace AIS
Public Class ctlKD_Fibu
    Private Menge As Integer
    Private Menge2 As Integer
    Private Menge3 As Integer
    Private Wert As Decimal
    Private Wert2 As Decimal
    Private Wert3 As Decimal
    Private Wert4 As Decimal
    Private Ratio As Decimal = 1.38364779874214D
    ''' <summary>
    ''' Set to False on the first visible change, so the saved layout is applied once only.
    ''' </summary>
    Dim bolFirstLoad As Boolean = True


    Public Sub init()
        Dim dxMenu As New clsDXGridMenu(True)
        dgFibu.ContextMenuStrip = dxMenu.Menu
        Me.set_sprache()
    End Sub
    Public Sub ctlKD_Werbung_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True AndAlso bolFirstLoad = True Then
            bolFirstLoad = False
            AISUtils.DxGridLayout.SetLayoutToGridDX(Me.vwFibu)
        End If
    End Sub

    Public Sub finish()
    End Sub

    Public Sub set_sprache()
        colOPYFLG.Caption = Spracheinstellungen.sprache("Fällig am")
        colOPYRCH.Caption = Spracheinstellungen.sprache("Belegdatum")
        colOPBLNR.Caption = Spracheinstellungen.sprache("Beleg-Nr")
        colOPZTXT.Caption = Spracheinstellungen.sprache("Buchungstext")
        colOPWAER.Caption = Spracheinstellungen.sprache("Offene Posten")
        colOPWESL.Caption = Spracheinstellungen.sprache("Währung")
        colOPZABD.Caption = Spracheinstellungen.sprache("Zahlungsbedingung")
        colOPMSTF.Caption = Spracheinstellungen.sprache("Mahnstufe")
        colOPYMAN.Caption = Spracheinstellungen.sprache("Mahnung vom")
    End Sub


    Public Sub ChangeColor()
        vwFibu.Appearance.Empty.BackColor = AISUtils._Backcolor
    End Sub

    Public Sub fill(ByVal KDN As Integer)
        ' OPWAER is returned as the amount when it is nonzero, with OPWESL as currency; otherwise
        ' OPBETR is returned with 'EUR'. For example, OPWAER=0 and OPBETR=120 yields 120 EUR.
        Dim sqltext As String = "" &
                  vbCrLf & "select OPFIR,OPPKNR,OPYRCH,OPBUKR,OPBLNR,OPMWS1,case when OPWAER<>0 then OPWAER else OPBETR end as OPWAER,case when OPWAER<>0 then OPWESL else 'EUR' end as OPWESL,OPKURS,OPVRTR,OPYBCH,OPYFLG,OPYVLT,OPZABD,OPXTSC,OPZTXT,OPMSTF,OPYMAN,OPAKTDAT " &
                  vbCrLf & "from KundenFibuOP " &
                  vbCrLf & "where OPFIR=@FIR and OPPKNR=@KDN " &
                  vbCrLf & "order by OPYFLG,OPBLNR " &
                  vbCrLf & ""


        Dim dat As New SqlClient.SqlDataAdapter(sqltext, AISUtils._sqlcon)
        dat.SelectCommand.Parameters.Clear()
        dat.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = AISUtils._FIR
        dat.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        ' Clearing first means rows from a previous customer never remain; if the fill throws, a
        ' message is shown and the table stays empty.
        Me.DsKundenstamm.Kunden_Fibu.Clear()
        Try
            dat.Fill(Me.DsKundenstamm.Kunden_Fibu)
            ' The query text is kept in the grid's Tag only after a successful fill.
            dgFibu.Tag = sqltext
        Catch EX As Exception
            MsgBox(EX.Message)
        Finally
            dat.Dispose()
        End Try
        ' After a failed fill the table is empty, so this loop does nothing.
        For Each r As dsKundenstamm.Kunden_FibuRow In Me.DsKundenstamm.Kunden_Fibu
            If Not r.IsOPXTSCNull Then
                ' The dictionary text for OPXTSC is appended to the booking text, while OPZABD
                ' below is replaced by its lookup value.
                r.OPZTXT += AISUtils.getDIC(AISUtils.dicFibuText, r.OPXTSC, True)
            End If
            If Not r.IsOPZABDNull Then
                r.OPZABD = AISUtils.getDIC(AISUtils.dicZahlbed, r.OPZABD, True)
            End If
        Next
    End Sub
   

End Class
End Namespace
