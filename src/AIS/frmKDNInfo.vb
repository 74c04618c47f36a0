' Shows order totals for the KDN and FIR values set on the form, plus payment and dunning data, in
' a grid with hover tooltips. On load, fill runs one query that sums order lines per season
' (APSAI) and ARMAR over the LJ and VJ table pairs into PRV/MAIN Vororder and Nachorder, SOPO and
' total columns. It then adds zero rows and two ARMAR 9 sum rows in memory and binds the sorted
' view. A second query fills the KundenFIBU labels. Hovering a sum cell queries the matching
' orders again, reusing the date boundaries stored on the row, and renders them as an HTML
' tooltip.
Namespace AIS
Public Class frmKDNInfo

    Inherits System.Windows.Forms.Form
    Friend WithEvents sqlcmd As System.Data.SqlClient.SqlCommand
    Friend WithEvents datenadapter As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents dsBestellung As AIS.dsBestellung
    Public FIR As Integer
    Public PBR As Integer
    Public KDN As Integer
    ''' <summary>
    ''' Shown unchanged in AktMenge, together with Bestellung_wrt and Bestellung_wae, when fill
    ''' runs.
    ''' </summary>
    Public Bestellung_mng As Decimal
    Public Bestellung_wrt As Decimal
    ''' <summary>
    ''' Written into wae.Text, which the tooltip functions also append to every value they render.
    ''' </summary>
    Public Bestellung_wae As String


    Public Sub btnEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnEnde.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' set_sprache must run before fill, because fill overwrites the colAPSUM caption that
    ''' set_sprache sets, depending on the selected radio button.
    ''' </summary>
    Public Sub frmKDNInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load

        ChangeColor()
        Me.Icon = My.Resources.AIS
        set_sprache()
        fill()


    End Sub

    ''' <summary>
    ''' Rebuilds the whole form from the database: the grid query, the in-memory placeholder and sum
    ''' rows, and the payment labels. It runs on load and again after every radio switch.
    ''' </summary>
    Public Sub fill()
        sqlcmd = New SqlClient.SqlCommand()
        sqlcmd.Connection = _sqlcon
        datenadapter = New SqlClient.SqlDataAdapter()
        datenadapter.SelectCommand = sqlcmd
        Me.dsBestellung = New dsBestellung

        'Aktuelle Bestellungswerte abfüllen
        AktWert.Text = Me.Bestellung_wrt
        wae.Text = Me.Bestellung_wae
        AktMenge.Text = Me.Bestellung_mng


        ' Six date variables set the period boundaries separately for the LJ and VJ table pairs.
        ' MAIN is the earliest order date with an ARMAR 1 article. PRV_VO is the earliest AKAEW 1
        ' or 10 order before MAIN, and MAIN_VO is the earliest such order on or after MAIN. Each
        ' falls back to today when nothing matches. A VO column sums orders dated on that boundary
        ' day or the next (between is inclusive), so boundary day D covers D and D+1. The matching
        ' NO column takes the rest of that phase. AKAEW 901 goes only into SOPO, and APSUM takes
        ' everything.
        Dim quer As String = "
declare @LJ_MAIN date;
declare @LJ_PRV_VO date;
declare @LJ_MAIN_VO date;
declare @VJ_MAIN date;
declare @VJ_PRV_VO date;
declare @VJ_MAIN_VO date;
set @LJ_Main = isnull((select min(AKBESTDAT) as AKBESTDAT from LJAufPos join Artikel on ARARTKEY=APARTKEY join LJAufKopf on AKAUFKEY=APAUFKEY where AKFIR=@FIR and AKKDN=@KDN and APPGR<@PGR and ARMAC=1),CURRENT_TIMESTAMP);
set @LJ_PRV_VO = isnull((select min(AKBESTDAT) as AKBESTDAT from LJAufKopf where AKFIR=@FIR and AKKDN=@KDN and AKBESTDAT<@LJ_Main and AKAEW in (1,10)),CURRENT_TIMESTAMP);
set @LJ_Main_VO = isnull((select min(AKBESTDAT) as AKBESTDAT from LJAufKopf where AKFIR=@FIR and AKKDN=@KDN and AKBESTDAT>=@LJ_Main and AKAEW in (1,10)),CURRENT_TIMESTAMP);
set @VJ_Main = isnull((select min(AKBESTDAT) as AKBESTDAT from VJAufPos join Artikel on ARARTKEY=APARTKEY join VJAufKopf on AKAUFKEY=APAUFKEY where AKFIR=@FIR and AKKDN=@KDN and APPGR<@PGR and ARMAC=1),CURRENT_TIMESTAMP);
set @VJ_PRV_VO = isnull((select min(AKBESTDAT) as AKBESTDAT from VJAufKopf where AKFIR=@FIR and AKKDN=@KDN and AKBESTDAT<@VJ_Main and AKAEW in (1,10)),CURRENT_TIMESTAMP);
set @VJ_Main_VO = isnull((select min(AKBESTDAT) as AKBESTDAT from VJAufKopf where AKFIR=@FIR and AKKDN=@KDN and AKBESTDAT>=@VJ_Main and AKAEW in (1,10)),CURRENT_TIMESTAMP);

select AKFIR,APSAI,ARMAR,MABEZ,@LJ_MAIN as MAIN_START,AKWAEKZ,@LJ_PRV_VO as PRV_VO,
sum(case when AKAEW<>901 and AKBESTDAT<@LJ_MAIN and AKBESTDAT between @LJ_PRV_VO and dateadd(day,1,@LJ_PRV_VO) then APWAE else 0 end) as APSUM_PRV_VO,
sum(case when AKAEW<>901 and AKBESTDAT<@LJ_MAIN and AKBESTDAT not between @LJ_PRV_VO and dateadd(day,1,@LJ_PRV_VO) then APWAE else 0 end) as APSUM_PRV_NO,
@LJ_MAIN_VO as MAIN_VO,
sum(case when AKAEW<>901 and AKBESTDAT>=@LJ_MAIN and AKBESTDAT between @LJ_MAIN_VO and dateadd(day,1,@LJ_MAIN_VO) then APWAE else 0 end) as APSUM_MAIN_VO,
sum(case when AKAEW<>901 and AKBESTDAT>=@LJ_MAIN and AKBESTDAT not between @LJ_MAIN_VO and dateadd(day,1,@LJ_MAIN_VO) then APWAE else 0 end) as APSUM_MAIN_NO,
sum(case when AKAEW=901 then APWAE else 0 end) as APSUM_SOPO,
sum(APWAE) as APSUM 
from LJAufKopf 
join LJAufPos on APAUFKEY=AKAUFKEY 
join Artikel on ARARTKEY=APARTKEY 
join Marke on MAMAR=isnull(ARMAR,APPBR) 
where AKFIR=@FIR and AKKDN=@KDN and APPGR<@PGR 
group by AKFIR,APSAI,ARMAR,MABEZ,AKWAEKZ 
UNION ALL 
select AKFIR,APSAI,ARMAR,MABEZ,@VJ_MAIN as MAIN_START,AKWAEKZ,@VJ_PRV_VO as PRV_VO,
sum(case when AKAEW<>901 and AKBESTDAT<@VJ_MAIN and AKBESTDAT between @VJ_PRV_VO and dateadd(day,1,@VJ_PRV_VO) then APWAE else 0 end) as APSUM_PRV_VO,
sum(case when AKAEW<>901 and AKBESTDAT<@VJ_MAIN and AKBESTDAT not between @VJ_PRV_VO and dateadd(day,1,@VJ_PRV_VO) then APWAE else 0 end) as APSUM_PRV_NO,
@VJ_MAIN_VO as MAIN_VO,
sum(case when AKAEW<>901 and AKBESTDAT>=@VJ_MAIN and AKBESTDAT between @VJ_MAIN_VO and dateadd(day,1,@VJ_MAIN_VO) then APWAE else 0 end) as APSUM_MAIN_VO,
sum(case when AKAEW<>901 and AKBESTDAT>=@VJ_MAIN and AKBESTDAT not between @VJ_MAIN_VO and dateadd(day,1,@VJ_MAIN_VO) then APWAE else 0 end) as APSUM_MAIN_NO,
sum(case when AKAEW=901 then APWAE else 0 end) as APSUM_SOPO,
sum(APWAE) as APSUM 
from VJAufKopf 
join VJAufPos on APAUFKEY=AKAUFKEY 
join Artikel on ARARTKEY=APARTKEY 
join Marke on MAMAR=isnull(ARMAR,APPBR) 
where AKFIR=@FIR and AKKDN=@KDN and APPGR<@PGR 
group by AKFIR,APSAI,ARMAR,MABEZ,AKWAEKZ 
order by ARMAR,APSAI desc; 
"

        'Plus Wert als mit "APWAE" ausgewiesen.
        If Me.radMNG.Checked = True Then
            ' Every APWAE in the text becomes APMNG, so all sums turn into quantities while the
            ' aliases stay the same, because none of them contains APWAE. The currency column is
            ' hidden since quantities carry no currency.
            quer = quer.Replace("APWAE", "APMNG")
            colAPSUM.Caption = "∑ " & sprache("Menge")
            colAKWAEKZ.Visible = False
        Else
            colAPSUM.Caption = "∑ " & sprache("Wert")
            colAKWAEKZ.Visible = True
        End If

        ' Rows whose APPGR is at or above _PGR_Werbung are excluded by the query's APPGR<@PGR
        ' filter.
        Dim da As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(quer, _sqlcon)
        da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = FIR
        da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung

        ' Cleared first so a rerun after a radio switch replaces the rows instead of appending to
        ' them.
        Me.DsBestellung1.KDNInfo.Clear()
        da.Fill(DsBestellung1.KDNInfo)

        ' Holds the text after the APWAE/APMNG swap, so it matches the currently selected mode.
        dgKDNInfo.Tag = quer 'wird für Excel-Export benötigt

        Dim ta As List(Of String) = New List(Of String)
        ' Ends as the smallest APSAI found; 0 means no row has been seen yet.
        Dim last_sai As Integer = 0
        Dim sWae As String = ""

        ' With no rows, no placeholder or sum rows are added and the grid binding is left as it
        ' was.
        If DsBestellung1.KDNInfo.Count > 0 Then

            For Each k As dsBestellung.KDNInfoRow In DsBestellung1.KDNInfo
                ' Keeps the minimum: for seasons 24 and 23 in any order, last_sai ends as 23.
                If last_sai = 0 Or last_sai > k.apsai Then last_sai = k.apsai
                ' Takes the currency of the last row enumerated; the rows added below reuse it.
                sWae = k.AKWAEKZ
                ' Key of three-digit season plus three-digit ARMAR, e.g. season 23 with ARMAR 5
                ' gives "023005". This depends on both values staying below 1000.
                ta.Add(k.apsai.ToString("000") & k.ARMAR.ToString("000"))
            Next
            '-> Letzte Saison hat nur ein MAIN
            For Each item As String In ta
                ' The first three characters select keys from the smallest season; the last three
                ' hold the ARMAR.
                If item.Substring(0, 3) = last_sai.ToString("000") Then
                    ' Adds a zero row for the following season when that ARMAR has no row there,
                    ' so every ARMAR of the smallest season also appears one season later. The row
                    ' uses AKFIR 1, today for every date, and the name from dicMAR.
                    If Not ta.Contains((last_sai + 1).ToString("000") & item.Substring(3, 3)) Then
                        DsBestellung1.KDNInfo.AddKDNInfoRow(1, last_sai + 1, Val(item.Substring(3, 3)), getDIC(dicMAR, Val(item.Substring(3, 3)), False), Today, sWae, Today, 0, 0, Today, 0, 0, 0, 0)
                    End If
                End If
            Next

            'Summe letzte Saison
            Dim lsum_apsum_prv_vo As Decimal = 0
            ' Totals for rows of the smallest season.
            Dim lsum_apsum_prv_no As Decimal = 0
            Dim lsum_apsum_main_vo As Decimal = 0
            Dim lsum_apsum_main_no As Decimal = 0
            Dim lsum_apsum_sopo As Decimal = 0
            Dim lsum_apsum As Decimal = 0
            'Summe Rest
            Dim vsum_apsum_prv_vo As Decimal = 0
            ' Totals for every row whose season differs from the smallest one, including the zero
            ' rows added above.
            Dim vsum_apsum_prv_no As Decimal = 0
            Dim vsum_apsum_main_vo As Decimal = 0
            Dim vsum_apsum_main_no As Decimal = 0
            Dim vsum_apsum_sopo As Decimal = 0
            Dim vsum_apsum As Decimal = 0



            ' The zero placeholder rows land in the second group but add nothing to it.
            For Each l As dsBestellung.KDNInfoRow In DsBestellung1.KDNInfo
                If l.apsai = last_sai Then
                    lsum_apsum_prv_vo = lsum_apsum_prv_vo + l.APSUM_PRV_VO
                    lsum_apsum_prv_no = lsum_apsum_prv_no + l.APSUM_PRV_NO

                    lsum_apsum_main_vo = lsum_apsum_main_vo + l.APSUM_MAIN_VO
                    lsum_apsum_main_no = lsum_apsum_main_no + l.APSUM_MAIN_NO

                    lsum_apsum_sopo = lsum_apsum_sopo + l.APSUM_SOPO
                    lsum_apsum = lsum_apsum + l.APSUM
                Else
                    vsum_apsum_prv_vo = vsum_apsum_prv_vo + l.APSUM_PRV_VO
                    vsum_apsum_prv_no = vsum_apsum_prv_no + l.APSUM_PRV_NO

                    vsum_apsum_main_vo = vsum_apsum_main_vo + l.APSUM_MAIN_VO
                    vsum_apsum_main_no = vsum_apsum_main_no + l.APSUM_MAIN_NO

                    vsum_apsum_sopo = vsum_apsum_sopo + l.APSUM_SOPO
                    vsum_apsum = vsum_apsum + l.APSUM
                End If
            Next
            ' Sum rows use APSAI 0 and ARMAR 9, which gives them the colour for 9 and no tooltip.
            ' This row is labelled with last_sai+1 but holds every season other than last_sai.
            DsBestellung1.KDNInfo.AddKDNInfoRow(1, 0, 9, sprache("Saison") & " " & (last_sai + 1).ToString & " ∑", Today, sWae, Today, vsum_apsum_prv_vo, vsum_apsum_prv_no, Today, vsum_apsum_main_vo, vsum_apsum_main_no, vsum_apsum_sopo, vsum_apsum)
            DsBestellung1.KDNInfo.AddKDNInfoRow(1, 0, 9, sprache("Saison") & " " & last_sai.ToString & " ∑", Today, sWae, Today, lsum_apsum_prv_vo, lsum_apsum_prv_no, Today, lsum_apsum_main_vo, lsum_apsum_main_no, lsum_apsum_sopo, lsum_apsum)
            'sortieren
            DsBestellung1.KDNInfo.DefaultView.Sort = "ARMAR,APSAI desc"
            ' DataMember is cleared because the DataView itself is the bound list; binding the
            ' view applies its sort string.
            Me.dgKDNInfo.DataMember = Nothing
            Me.dgKDNInfo.DataSource = DsBestellung1.KDNInfo.DefaultView

        End If

        '-> DetailInfo
        quer = "
select KFKDN,KFOFFEN,KFWAE,KFMAHNST1,KFMAHNST2,KFMAHNST3,KFGUTHABEN,KFLMAHNDAT,KFAKTDAT,max(KPWERBEKZ) as KPWERBEKZ,max(KPSTORNOKZ) as KPSTORNOKZ 
from KundenFIBU 
left join Kunden_PBR on KPKDN=KFKDN and KPPBR in (1, 2) 
where KFFIR=@FIR and KFKDN=@KDN 
group by KFKDN,KFOFFEN,KFWAE,KFMAHNST1,KFMAHNST2,KFMAHNST3,KFGUTHABEN,KFLMAHNDAT,KFAKTDAT 
"

        ' Kunden_PBR is left-joined for KPPBR 1 or 2, and max() folds several matches into one row
        ' per KundenFIBU group; only the first row returned is read.
        Dim cmd2 As New SqlClient.SqlCommand(quer, _sqlcon)
        cmd2.Parameters.Clear()
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = FIR
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        ' Opened on the shared _sqlcon; the Finally block must close it before any other command
        ' on that connection, such as a tooltip query, can read.
        Dim reader As SqlClient.SqlDataReader = cmd2.ExecuteReader
        Try

            If reader.Read Then
                ' A NULL code becomes an empty string through ToString, matches no case, and
                ' leaves the label empty.
                lblAchtung.Text = getKPWERBEKZ_Text(reader.GetValue(reader.GetOrdinal("KPWERBEKZ")).ToString)

                'Fibu
                offeneur.Text = reader.GetValue(reader.GetOrdinal("KFOFFEN"))
                ' Trailing blanks are removed once here, and the other four currency labels copy
                ' this result.
                wae1.Text = reader.GetValue(reader.GetOrdinal("KFWAE")).TrimEnd()
                'Diese beziehen die Werte aus wae1.Text-> siehe unten 1zu1 Beziehung
                wae2.Text = wae1.Text
                wae3.Text = wae1.Text
                wae4.Text = wae1.Text
                wae5.Text = wae1.Text

                mahn1eur.Text = reader.GetValue(reader.GetOrdinal("KFMAHNST1"))
                mahn2eur.Text = reader.GetValue(reader.GetOrdinal("KFMAHNST2"))
                mahn3eur.Text = reader.GetValue(reader.GetOrdinal("KFMAHNST3"))

                GuthabenEUR.Text = reader.GetValue(reader.GetOrdinal("KFGUTHABEN"))
                mahndat.Text = ""
                ' Without a last dunning date, mahndat stays empty.
                If reader.IsDBNull(reader.GetOrdinal("KFLMAHNDAT")) = False Then
                    Dim l As Date = reader.GetValue(reader.GetOrdinal("KFLMAHNDAT"))
                    mahndat.Text = l.ToShortDateString
                End If

                stand.Text = reader.GetValue(reader.GetOrdinal("KFAKTDAT")).ToShortDateString
            Else
                lblAchtung.Text = ""

                'Fibu
                offeneur.Text = ""
                wae1.Text = ""
                wae2.Text = ""
                wae3.Text = ""
                wae4.Text = ""
                wae5.Text = ""
                ' Zero rather than empty, because the visibility check after the reader compares
                ' these texts numerically with 0.
                mahn1eur.Text = 0
                mahn2eur.Text = 0
                mahn3eur.Text = 0
                GuthabenEUR.Text = 0
                mahndat.Text = ""
                stand.Text = ""
            End If

        Finally
            ' A connection can have only one open reader at a time, so closing it here frees
            ' _sqlcon for later commands.
            reader.Close()
            cmd2.Dispose()
        End Try

        ' Each text is converted to a number for the comparison. If any dunning level is non-zero,
        ' all dunning fields, the credit balance and the extra currency labels are shown;
        ' otherwise they are all hidden.
        Dim bool As Boolean = mahn1eur.Text <> 0 Or mahn2eur.Text <> 0 Or mahn3eur.Text <> 0
        lblmahn1eur.Visible = bool
        lblmahn2eur.Visible = bool
        lblmahn3eur.Visible = bool
        lblmahndat.Visible = bool
        lblGuthaben.Visible = bool


        mahn1eur.Visible = bool
        mahn2eur.Visible = bool
        mahn3eur.Visible = bool
        GuthabenEUR.Visible = bool

        wae2.Visible = bool
        wae3.Visible = bool
        wae4.Visible = bool
        wae5.Visible = bool
        mahndat.Visible = bool

    End Sub

    ''' <summary>
    ''' Maps the code to localized warning text; any code not listed, including an empty one,
    ''' returns an empty string.
    ''' </summary>
    Public Function getKPWERBEKZ_Text(ByVal KPWERBEKZ As String) As String
        Dim s As String = ""
        Select Case KPWERBEKZ
            Case "ANWAL"
                s = sprache("ACHTUNG") & ": " & sprache("Anwaltsstatus") & "!"
            Case "AUFGA"
                s = sprache("Geschäftsaufgabe")
            Case "INSOL"
                s = sprache("ACHTUNG") & ": " & sprache("Insolvenz") & "!"
            Case "NBLVT"
                s = sprache("Nicht beliefern laut Vertreter!")
            Case "SPERR"
                s = sprache("Liefersperre")
            Case "UNEIN"
                s = sprache("ACHTUNG") & ": " & sprache("Uneinbringlich") & "!"
            Case "VORKA"
                s = sprache("Kunde erhält Ware nur gegen Vorkasse!")
        End Select
        Return s
    End Function

    ''' <summary>
    ''' Applies the localized texts to labels, buttons and grid captions; fill later overrides the
    ''' colAPSUM caption depending on the mode.
    ''' </summary>
    Public Sub set_sprache()
        lblAtkBestellung.Text = sprache("Aktuelle") & " " & sprache("Bestellung")
        lbloffeneur.Text = sprache("Offene Posten")
        lblStand.Text = sprache("Zahlungsinfo") & " " & sprache("vom")
        lblVororder.Text = sprache("Bestellungen")
        lblmahn1eur.Text = sprache("Mahnstufe") & " 1"
        lblmahn2eur.Text = sprache("Mahnstufe") & " 2"
        lblmahn3eur.Text = sprache("Mahnstufe") & " 3"
        lblmahndat.Text = sprache("letzte Mahnung am")
        lblGuthaben.Text = sprache("Guthaben")
        lblEinheit.Text = sprache("Stück")

        btnEnde.Text = sprache("zurück")

        ' With showCurrency off, the value radio button shows a fixed currency text instead of a
        ' translated word.
        If AnwendungsSettings().showCurrency Then
            radWRT.Text = sprache("Währung")
        Else
            radWRT.Text = "EUR" '' wird im Kasten links davon angezeigt
        End If
        radMNG.Text = sprache("Stück")
        colMABEZ.Caption = sprache("Marke")
        colAPSAI.Caption = sprache("Saison")
        colAPSUM_PRV_VO.Caption = "PRV " & sprache("Vororder")
        colAPSUM_PRV_NO.Caption = "PRV " & sprache("Nachorder")
        colAPSUM_MAIN_VO.Caption = "MAIN " & sprache("Vororder")
        colAPSUM_MAIN_NO.Caption = "MAIN " & sprache("Nachorder")
        colAPSUM_SOPO.Caption = sprache("SOPO")
        colAPSUM.Caption = "∑ " & sprache("Wert")

    End Sub

    ''' <summary>
    ''' Uses the shared _Backcolor and _BackgroundImage values, stretched over the form.
    ''' </summary>
    Public Sub ChangeColor()

        Me.BackColor = _Backcolor
        Me.BackgroundImage = _BackgroundImage
        Me.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the button losing the check and for the one gaining it; reacting
    ''' only to the checked one runs fill once per switch.
    ''' </summary>
    Public Sub rad_CheckedChanged(ByVal sender As System.Windows.Forms.RadioButton, ByVal e As System.EventArgs) _
    Handles radMNG.CheckedChanged, radWRT.CheckedChanged
        If sender.Checked = False Then Exit Sub
        fill()
    End Sub

    ''' <summary>
    ''' Each move over a sum cell runs a database query to build the tooltip, so the cost is paid on
    ''' every mouse move.
    ''' </summary>
    Public Sub dgKDNInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles dgKDNInfo.MouseMove
        Dim hittest As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = vwKDNInfo.CalcHitInfo(e.Location)
        Dim row As dsBestellung.KDNInfoRow = vwKDNInfo.GetDataRow(hittest.RowHandle)
        ' Outside a data cell the tooltip is cleared instead of keeping the previous one.
        If hittest.InRowCell = False OrElse row Is Nothing Then
            C1SuperTooltip1.SetToolTip(vwKDNInfo.GridControl, Nothing)
            Exit Sub
        End If

        'Summenzeilen (Marke 9) bekommen keinen Tooltip
        If row.ARMAR = 9 Then
            C1SuperTooltip1.SetToolTip(vwKDNInfo.GridControl, Nothing)
            Exit Sub
        End If

        Dim sTooltip As String = Nothing
        Dim szusatzbedingung As String = ""

        ' Each branch rebuilds the condition for the hovered column from the row's Main_Start and
        ' PRV_VO or MAIN_VO values. The yyyy-MM-dd literals keep the date parsing independent of
        ' the client's culture.
        If hittest.Column.FieldName = colAPSUM_PRV_VO.FieldName Then
            Dim sTitel As String = String.Format("PREVIEW {0} {1} <br> AIS {2} {3} {4}", sprache("Saison"), row.apsai, sprache("Vororder"), sprache("am"), row.PRV_VO.ToShortDateString)
            szusatzbedingung = String.Format(" and cast(AKBESTDAT as DATE)<'{0}' and cast(AKBESTDAT as DATE) between '{1}' and '{2}' ", row.Main_Start.ToString("yyyy-MM-dd"), row.PRV_VO.ToString("yyyy-MM-dd"), row.PRV_VO.AddDays(1).ToString("yyyy-MM-dd"))

            sTooltip = getAE_Tooltip(Me.KDN, row.apsai, row.ARMAR, sTitel, szusatzbedingung)
        ElseIf hittest.Column.FieldName = colAPSUM_PRV_NO.FieldName Then
            Dim sTitel As String = String.Format("PREVIEW {0} {1} <br> {2} {3} &nbsp;&nbsp;({4} {5})", sprache("Saison"), row.apsai, sprache("Nachorder"), sprache("Aufträge"), sprache("ab"), row.PRV_VO.AddDays(1).ToShortDateString)
            ' Mirrors the APSUM_PRV_NO sum: orders before MAIN, outside the PRV_VO day and the day
            ' after, and not AKAEW 901.
            szusatzbedingung = String.Format(" and AKAEW<>901 and cast(AKBESTDAT as DATE)<'{0}' and cast(AKBESTDAT as DATE) not between '{1}' and '{2}' ", row.Main_Start.ToString("yyyy-MM-dd"), row.PRV_VO.ToString("yyyy-MM-dd"), row.PRV_VO.AddDays(1).ToString("yyyy-MM-dd"))

            sTooltip = getAE_Tooltip(Me.KDN, row.apsai, row.ARMAR, sTitel, szusatzbedingung)
        ElseIf hittest.Column.FieldName = colAPSUM_MAIN_VO.FieldName Then

            Dim sTitel As String = String.Format("MAIN {0} {1} <br> AIS {2} {3} {4}", sprache("Saison"), row.apsai, sprache("Vororder"), sprache("am"), row.MAIN_VO.ToShortDateString)
            szusatzbedingung = String.Format(" and cast(AKBESTDAT as DATE)>='{0}' and cast(AKBESTDAT as DATE) between '{1}' and '{2}' ", row.Main_Start.ToString("yyyy-MM-dd"), row.MAIN_VO.ToString("yyyy-MM-dd"), row.MAIN_VO.AddDays(1).ToString("yyyy-MM-dd"))

            sTooltip = getAE_Tooltip(Me.KDN, row.apsai, row.ARMAR, sTitel, szusatzbedingung)
        ElseIf hittest.Column.FieldName = colAPSUM_MAIN_NO.FieldName Then
            Dim sTitel As String = String.Format("MAIN {0} {1} <br> {2} {3} &nbsp;&nbsp;({4} {5})", sprache("Saison"), row.apsai, sprache("Nachorder"), sprache("Aufträge"), sprache("ab"), row.MAIN_VO.AddDays(1).ToShortDateString)
            ' Same as the PRV Nachorder condition, but for orders on or after Main_Start with the
            ' MAIN_VO window.
            szusatzbedingung = String.Format(" and AKAEW<>901 and cast(AKBESTDAT as DATE)>='{0}' and cast(AKBESTDAT as DATE) not between '{1}' and '{2}' ", row.Main_Start.ToString("yyyy-MM-dd"), row.MAIN_VO.ToString("yyyy-MM-dd"), row.MAIN_VO.AddDays(1).ToString("yyyy-MM-dd"))

            sTooltip = getAE_Tooltip(Me.KDN, row.apsai, row.ARMAR, sTitel, szusatzbedingung)
        ElseIf hittest.Column.FieldName = colAPSUM_SOPO.FieldName Then
            Dim sTitel As String = String.Format("{0} {1} {2} <br> {3} {4}", sprache("Sonderposten"), sprache("Saison"), row.apsai, sprache("Nachorder"), sprache("Aufträge"))
            ' Only AKAEW 901 lines, matching the APSUM_SOPO column.
            szusatzbedingung = " and AKAEW=901 "
            sTooltip = getAE_Tooltip(Me.KDN, row.apsai, row.ARMAR, sTitel, szusatzbedingung)
        ElseIf hittest.Column.FieldName = colAPSUM.FieldName Then
            Dim sTitel As String = String.Format("{0} {1}", sprache("Auftragseingangsweg"), sprache("Übersicht"))
            szusatzbedingung = ""
            ' The total column uses the per-AKAEW summary without an extra condition instead of
            ' the per-order list.
            sTooltip = getAE_AEW_Tooltip(Me.KDN, row.apsai, row.ARMAR, sTitel, szusatzbedingung)
        End If

        ' Columns without a branch, and tooltip functions that found nothing, leave sTooltip as
        ' Nothing, which removes the tooltip.
        C1SuperTooltip1.SetToolTip(vwKDNInfo.GridControl, sTooltip)


    End Sub

    ''' <summary>
    ''' Lists single orders for one KDN, season and ARMAR. getSaiKZ(SAI) supplies the table prefix
    ''' for both joined tables, and Zusatzbedingung is appended verbatim to the WHERE clause. The
    ''' result is an HTML table with one row per order group, a Total row, or Nothing when both
    ''' totals are zero.
    ''' </summary>
    Public Function getAE_Tooltip(ByVal KDN As Integer,
                             ByVal SAI As Integer,
                             ByVal MAR As Integer,
                             ByVal Titel As String,
                             ByVal Zusatzbedingung As String) As String

        Dim s As String
        Dim total_menge, total_wert As Decimal

        ' AKBST shows AKKDAUFNR when AKAISBST is 0; otherwise it joins AKAISUSR and AKAISBST,
        ' padded by str() to widths 3 and 5.
        Dim quer As String = String.Format("
select APSAI,AKAEW,AKBESTDAT,isnull(ARMAR,APPBR) as ARMAR,AKAUF,case when AKAISBST=0 then AKKDAUFNR else str(AKAISUSR,3,0)+'-'+str(AKAISBST,5,0) end as AKBST,APKDWDATV,sum(APMNG) as APMNG,sum(APWAE) as APWAE,AKWAEKZ 
from {0}AUFKOPF 
join {1}AUFPOS on AKAUFKEY=APAUFKEY 
left join Artikel on ARARTKEY=APARTKEY 
where AKFIR=@FIR and AKKDN=@KDN and APSAI=@SAI and ARMAR=@MAR and APPGR<@PGR_WERBUNG {2}   
group by APSAI,AKAEW,AKBESTDAT,isnull(ARMAR,APPBR),AKAUF,case when AKAISBST=0 then AKKDAUFNR else str(AKAISUSR,3,0)+'-'+str(AKAISBST,5,0) end,APKDWDATV,AKWAEKZ 
order by AKBESTDAT,isnull(ARMAR,APPBR),APKDWDATV
", getSaiKZ(SAI), getSaiKZ(SAI), Zusatzbedingung)

        Dim cmd2 As New SqlClient.SqlCommand(quer, _sqlcon)

        cmd2.Parameters.Clear()
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = FIR
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@SAI", SqlDbType.Int)).Value = SAI
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@MAR", SqlDbType.Int)).Value = MAR
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung
        ' Opened before the Try but closed in its Finally, so a failure while reading still
        ' releases the shared connection.
        Dim reader As SqlClient.SqlDataReader = cmd2.ExecuteReader

        s = "<b>" & Titel & "</b><table border='0'><tr><td><b>" & sprache("Weg") & "</b> &nbsp;</td><td><b>" & sprache("Sai") & "</b> &nbsp;</td><td><b>" & sprache("bestellt") & "</b> &nbsp;</td><td><b>" & sprache("Marke") & "</b> &nbsp;</td><td><b>" & sprache("Auftrag") & "</b> &nbsp;</td><td><b>" & sprache("Bestellung") & " &nbsp;</b></td><td><b>" & sprache("KDW ab") & "</b> &nbsp;</td><td style='text-align:right'><b>" & sprache("Menge") & "</b> &nbsp;</td><td style='text-align:right'><b>" & sprache("Wert") & "</b>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;</td></tr>"

        Try
            total_menge = 0
            total_wert = 0

            Dim last_AEW As Integer
            ' Rows arrive ordered by order date, ARMAR and APKDWDATV, so the HTML table lists them
            ' chronologically.
            While reader.Read
                last_AEW = reader.GetValue(reader.GetOrdinal("AKAEW"))
                Dim bestdat As Date = CDate(reader.GetValue(reader.GetOrdinal("AKBESTDAT")))
                Dim kdwdat As Date = CDate(reader.GetValue(reader.GetOrdinal("APKDWDATV")))
                Dim menge As Integer = CInt(reader.GetValue(reader.GetOrdinal("APMNG")))
                Dim wert As Decimal = CDec(reader.GetValue(reader.GetOrdinal("APWAE")))
                s += "<tr><td>" + getAEWBez(last_AEW) + " &nbsp;</td><td>" +
                    reader.GetValue(reader.GetOrdinal("APSAI")).ToString + " &nbsp;</td><td>" +
                    bestdat.ToString("dd.MM.yy") + " &nbsp;</td><td>" +
                    getDIC(dicMAR, reader.GetValue(reader.GetOrdinal("ARMAR")), False) + " &nbsp;</td>" +
                    "<td>" + reader.GetValue(reader.GetOrdinal("AKAUF")).ToString + "</td>" +
                    "<td>" + reader.GetValue(reader.GetOrdinal("AKBST")).ToString + "</td>" +
                    "<td>" + kdwdat.ToString("dd.MM.yy") + "</td>" +
                    "<td style='text-align:right'>" + menge.ToString("#,###,##0 ") + "St." + " &nbsp;</td>" +
                    "<td style='text-align:right'>" + wert.ToString("#,###,##0 ") + wae.Text + "</td></tr>"
                total_menge = total_menge + menge
                total_wert = total_wert + wert
            End While
        Catch ex As Exception
            ' A read error is shown in a message box, and the table is still finished with the
            ' totals gathered so far.
            MsgBox(ex.Message)
        Finally

            reader.Close()
            reader.Dispose()
            cmd2.Dispose()
        End Try

        ' colspan 9 spans all nine header columns; the Total cell plus six blank columns line the
        ' sums up under Menge and Wert.
        s = s & "<tr><td colspan='9'><hr></td></tr><tr><td><b>Total</b></td><td colspan='6'>&nbsp;</td><td style='text-align:right;'>&nbsp; <b>" & total_menge.ToString("##,###,##0 St.") & "</b> &nbsp;</td><td style='text-align:right;'><b>" & total_wert.ToString("##,###,##0 ") & wae.Text & "</b></td></tr>"



        ' No matching rows leave both totals at 0, which gives Nothing and so no tooltip; rows
        ' whose sums cancel out to zero have the same effect.
        If total_menge = 0 AndAlso total_wert = 0 Then
            s = Nothing
        End If

        Return s
    End Function

    ''' <summary>
    ''' Same flow as getAE_Tooltip, but grouped only by AKAEW, season, ARMAR and currency, giving
    ''' one line per AKAEW and a five-column table.
    ''' </summary>
    Public Function getAE_AEW_Tooltip(ByVal KDN As Integer,
                         ByVal SAI As Integer,
                         ByVal MAR As Integer,
                         ByVal Titel As String,
                         ByVal Zusatzbedingung As String) As String

        Dim s As String
        Dim total_menge, total_wert As Decimal

        ' Ordered by AKAEW, so each AKAEW appears once with its summed quantity and value.
        Dim quer As String = String.Format("
select APSAI,AKAEW,isnull(ARMAR,APPBR) as ARMAR,AKWAEKZ,sum(APMNG) as APMNG,sum(APWAE) as APWAE
from {0}AUFKOPF 
join {1}AUFPOS on AKAUFKEY=APAUFKEY 
left join Artikel on ARARTKEY=APARTKEY 
where AKFIR=@FIR and AKKDN=@KDN and APSAI=@SAI and ARMAR=@MAR and APPGR<@PGR_WERBUNG {2}   
group by APSAI,AKAEW,isnull(ARMAR,APPBR),AKWAEKZ 
order by AKAEW 
", getSaiKZ(SAI), getSaiKZ(SAI), Zusatzbedingung)


        Dim cmd2 As New SqlClient.SqlCommand(quer, _sqlcon)

        cmd2.Parameters.Clear()
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = FIR
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@SAI", SqlDbType.Int)).Value = SAI
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@MAR", SqlDbType.Int)).Value = MAR
        cmd2.Parameters.Add(New SqlClient.SqlParameter("@PGR_WERBUNG", SqlDbType.Int)).Value = _PGR_Werbung

        Dim reader As SqlClient.SqlDataReader = cmd2.ExecuteReader

        s = "<b>" & Titel & "</b><table border='0'><tr><td><b>" & sprache("Weg") & "</b> &nbsp;</td><td><b>" & sprache("Sai") & "</b> &nbsp;</td><td><b>" & sprache("Marke") & "</b> &nbsp;</td><td style='text-align:right'><b>" & sprache("Menge") & "</b> &nbsp;</td><td style='text-align:right'><b>" & sprache("Wert") & "</b>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;</td></tr>"

        Try
            total_menge = 0
            total_wert = 0
            Dim last_AEW As Integer
            While reader.Read
                last_AEW = reader.GetValue(reader.GetOrdinal("AKAEW"))
                Dim menge As Integer = CInt(reader.GetValue(reader.GetOrdinal("APMNG")))
                Dim wert As Decimal = CDec(reader.GetValue(reader.GetOrdinal("APWAE")))
                s += "<tr><td>" + getAEWBez(last_AEW) + " &nbsp;</td><td>" +
                    reader.GetValue(reader.GetOrdinal("APSAI")).ToString + " &nbsp;</td><td>" +
                    getDIC(dicMAR, reader.GetValue(reader.GetOrdinal("ARMAR")), False) + " &nbsp;</td>" +
                    "<td style='text-align:right'>" + menge.ToString("#,###,##0 ") + "St." + " &nbsp;</td>" +
                    "<td style='text-align:right'>" + wert.ToString("#,###,##0 ") + wae.Text + "</td></tr>"
                total_menge = total_menge + menge
                total_wert = total_wert + wert
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            reader.Close()
            reader.Dispose()
            cmd2.Dispose()
        End Try

        ' colspan 5 matches the five header columns; two blank cells place the totals under Menge
        ' and Wert.
        s = s & "<tr><td colspan='5'><hr></td></tr><tr><td><b>Total</b></td><td colspan='2'>&nbsp;</td><td style='text-align:right;'>&nbsp; <b>" & total_menge.ToString("##,###,##0 St.") & "</b> &nbsp;</td><td style='text-align:right;'><b>" & total_wert.ToString("##,###,##0 ") & wae.Text & "</b></td></tr>"


        ' An empty result gives Nothing, and the grid then shows no tooltip for the total column.
        If total_menge = 0 AndAlso total_wert = 0 Then
            s = Nothing
        End If

        Return s
    End Function

    Public Sub vwKDNInfo_CustomDrawCell(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) _
    Handles vwKDNInfo.CustomDrawCell
        If e.RowHandle < 0 Then Exit Sub ' CustomDraw bei Gruppenbanden abfangen!

        ' Grid rows wrap DataRowView objects of the bound view, so the typed row is unwrapped in
        ' two casts.
        Dim row As dsBestellung.KDNInfoRow = DirectCast(DirectCast(vwKDNInfo.GetRow(e.RowHandle), System.Data.DataRowView).Row, dsBestellung.KDNInfoRow)

        ' getMAR_Color returns the default Color for unmapped ARMAR values, which equals Nothing;
        ' those cells keep the grid's appearance.
        If Not getMAR_Color(row.ARMAR) = Nothing Then
            e.Appearance.BackColor = getMAR_Color(row.ARMAR)
            e.Appearance.ForeColor = Color.Black
        End If

        ' Drawn on every data cell, coloured or not, as a 5-pixel black line along the cell's
        ' bottom edge.
        e.Graphics.DrawLine(New System.Drawing.Pen(Color.Black, 5), e.Bounds.Left, e.Bounds.Bottom - 1, e.Bounds.Right, e.Bounds.Bottom - 1)
    End Sub

    ''' <summary>
    ''' Fixed colours for ARMAR 1 to 5 and for 9, which fill uses for its sum rows; any other value
    ''' returns the empty default Color.
    ''' </summary>
    Public Function getMAR_Color(ByVal MAR As Integer) As Color
        Dim Color As Color
        If MAR = 1 Then
            Color = Drawing.Color.PaleTurquoise
        ElseIf MAR = 2 Then
            Color = Drawing.Color.LightGoldenrodYellow
        ElseIf MAR = 3 Then
            Color = Drawing.Color.LightBlue
        ElseIf MAR = 4 Then
            Color = Drawing.Color.Yellow
        ElseIf MAR = 5 Then
            Color = Drawing.Color.Orange
        ElseIf MAR = 9 Then
            Color = Drawing.Color.LightSlateGray
        Else
            Color = Nothing
        End If
        Return Color
    End Function

End Class
End Namespace
