' Loads one customer's order lines for a single product group into the Werbung table of a typed
' dataset shown in a DevExpress grid view, with captions and article descriptions localized
' through sprache. The fields declared below are not read by any method here. init attaches the
' grid's context menu, showing the control reapplies the saved view layout, and fill replaces the
' table contents for the given customer number.
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1SuperTooltip
Imports C1.C1Excel
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting


Namespace AIS
Public Class ctlKD_Werbung

    Dim Menge As Integer
    Dim Menge2 As Integer
    Dim Menge3 As Integer
    Dim Wert As Decimal
    Dim Wert2 As Decimal
    Dim Wert3 As Decimal
    Dim Wert4 As Decimal
    Dim Ratio As Decimal = 1.38364779874214D


    Public Sub init()
        Dim MenuStrip = New clsDXGridMenu(False).Menu
        Me.dgKD_Werbung.ContextMenuStrip = MenuStrip
    End Sub

    Public Sub ctlKD_Werbung_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            ' Runs on every change to visible, so the stored layout is reapplied each time the
            ' control is shown, not only the first time.
            DxGridLayout.SetLayoutToGridDX(vwKD_Werbung)
        End If
    End Sub

    Public Sub finish()
    End Sub


    Sub set_sprache()
        ' The German caption text is the lookup key passed to sprache.
        Me.colAKBESTDAT.Caption = sprache("Bestellt am")
        Me.colMABEZ.Caption = sprache("Marke")
        Me.colAPSAI.Caption = sprache("Saison")
        Me.colAPAUF.Caption = sprache("Auftrag")
        Me.colAPKDWDATV.Caption = sprache("Liefern von")
        Me.colAPKDWDATB.Caption = sprache("Liefern bis")
        Me.colAPART.Caption = sprache("Artikel")
        Me.colARBEZ.Caption = sprache("Bezeichnung")
        Me.colAPMNG.Caption = sprache("Menge")
        Me.colAPWAE.Caption = sprache("Wert")
        Me.colAKWAEKZ.Caption = sprache("Wae")
    End Sub

    Sub ChangeColor()

        Me.vwKD_Werbung.Appearance.Empty.BackColor = _Backcolor

    End Sub

    Public Sub fill(KDN As Integer)

        Dim sql As String
        ' The three union all branches differ only in table prefix (LJ, VJ, HJ), so a change to
        ' one branch must be copied to the others. Quantity and value are summed per order,
        ' article, dates and currency, and the rows are sorted newest order date first, then by
        ' order number.
        sql = "
select AKBESTDAT,AKFIR,MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ) as ARBEZ,AKWAEKZ,sum(APMNG) as APMNG,sum(APWAE) as APWAE
from LJAUFKOPF 
join LJAUFPOS on APAUFKEY=AKAUFKEY 
left join ARTIKEL on APARTKEY=ARARTKEY 
left join MARKE on MAMAR=isnull(ARMAR,APPBR) 
where AKFIR=@FIR and AKKDN=@KDN and APPGR=@PGR 
group by AKBESTDAT,AKFIR,MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ),AKWAEKZ 
union all 
select AKBESTDAT,AKFIR,MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ) as ARBEZ,AKWAEKZ,sum(APMNG) as APMNG,sum(APWAE) as APWAE 
from VJAUFKOPF 
join VJAUFPOS on APAUFKEY=AKAUFKEY 
left join ARTIKEL on APARTKEY=ARARTKEY 
left join MARKE on MAMAR=isnull(ARMAR,APPBR) 
where AKFIR=@FIR and AKKDN=@KDN and APPGR=@PGR 
group by AKBESTDAT,AKFIR,MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ),AKWAEKZ 
union all 
select AKBESTDAT,AKFIR,MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ) as ARBEZ,AKWAEKZ,sum(APMNG) as APMNG,sum(APWAE) as APWAE 
from HJAUFKOPF 
join HJAUFPOS on APAUFKEY=AKAUFKEY 
left join ARTIKEL on APARTKEY=ARARTKEY 
left join MARKE on MAMAR=isnull(ARMAR,APPBR) 
where AKFIR=@FIR and AKKDN=@KDN and APPGR=@PGR 
group by AKBESTDAT,AKFIR,MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ),AKWAEKZ 
order by AKBESTDAT desc,APAUF 
"
        Dim da = New SqlClient.SqlDataAdapter(sql, _sqlcon)
        With da.SelectCommand
            .Parameters.Clear()
            ' Company and product group come from shared values, so only the customer number
            ' varies per call.
            .Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
            .Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
            .Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
        End With

        ' The table is cleared before loading, so after a failed query the grid is left empty
        ' rather than showing the previous customer.
        Me.DsKundenstamm.Werbung.Clear()

        Try

            da.Fill(Me.DsKundenstamm.Werbung)
            ' The grid's Tag keeps the query text only when loading succeeded.
            dgKD_Werbung.Tag = sql

        Catch ex As Exception

            ' The error is shown and then swallowed, so the translation step below still runs on
            ' whatever rows were loaded.
            MsgBox(ex.Message)

        Finally
            da.Dispose()

        End Try

        If _SPR <> "DE" Then
            Dim w As dsKundenstamm.WerbungRow
            For Each w In Me.DsKundenstamm.Werbung
                ' The null check is needed because the typed ARBEZ property throws on DBNull.
                If w.IsARBEZNull() = False Then
                    w.ARBEZ = sprache(w.ARBEZ.Trim())
                End If
            Next
        End If

    End Sub

End Class
End Namespace
