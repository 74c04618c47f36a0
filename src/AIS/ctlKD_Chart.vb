' Builds order charts for one season. init fills the season and brand pickers. Each breakdown
' button sends its caption to fuellen_Daten_Diagramm, which builds SQL from a shared filter, fills
' the Chart table and, for most breakdowns, the Artikelliste table of dsChart1. btn_Click then
' passes the data set to the List & Label component, either to preview it in llpvwChart or to open
' the report designer. Titel, Titel_Filter, Summe and Report are set while the data is filled.
' LL_AutoDefineNewPage reads them once per print run. Changing a radio button or combo box replays
' the last button.
Imports System.Data.SqlClient
Imports combit.Reporting

Namespace AIS
Public Class ctlKD_Chart
    ''' <summary>
    ''' When not empty, this customer number limits every query to one customer and hides the
    ''' customer-wide buttons in init. KDNAM is appended to the chart title.
    ''' </summary>
    Public KDN As String
    Public KDNAM As String
    ''' <summary>
    ''' Guard so LL_AutoDefineNewPage adds the report variables only once per print run. btn_Click
    ''' resets it before each print.
    ''' </summary>
    Dim LL_Variables_defined As Boolean
    ''' <summary>
    ''' Table-name prefix taken from the selected season. It is put in front of AUFPOS, AUFPOS2 and
    ''' AUFKOPF, so each season reads its own order tables.
    ''' </summary>
    Dim DateiPrefix As String
    ''' <summary>
    ''' Filter shared by every breakdown. It is written with AUFPOS column names (APxxx) and
    ''' rewritten to AP2xxx for AUFPOS2 queries.
    ''' </summary>
    Dim SQL_where As String
    Dim Titel As String
    Dim Titel_Filter As String
    ''' <summary>
    ''' Report project file picked by the breakdown: KuchenDD.lst, Kuchen.lst or Linien.lst.
    ''' </summary>
    Public Report As String
    ''' <summary>
    ''' Total of the MNG column or the WRT column, depending on the radio button. It is handed to
    ''' the report as the variable Summe.
    ''' </summary>
    Dim Summe As Decimal
    Dim z, menge As Int32
    Dim wert, wert2, wert3 As Decimal
    ''' <summary>
    ''' Button whose breakdown is shown now. The radio and combo handlers replay it, and it stays
    ''' Nothing until the first click.
    ''' </summary>
    Dim lastButton As Button
    ''' <summary>
    ''' Typed data set bound to the report. Its Chart table holds the BEZ/WRT/MNG rows and its
    ''' Artikelliste table holds per-article detail rows.
    ''' </summary>
    Dim dsChart1 As New dsChart
    Dim strSQL_Chart, strSQL_Artikelliste As String

    ''' <summary>
    ''' Must run before any button is used, because fuellen_Daten_Diagramm reads the season and
    ''' brand from the combo boxes filled here.
    ''' </summary>
    Sub init()
        cbxDesign.Visible = _LLDesigner
        rdbWRT.Text = _WAE
        set_sprache()
        ' Lists seasons from SAISON2 back to the earliest SASAIVV in SAISON, newest first, so the
        ' first item is the latest season.
        sqlcmd.CommandText = "select SASAI,SABEZ,SASAIKZ from SAISON2 where SASAI>=(select min(SASAIVV) from SAISON) order by SASAI desc"
        reader = sqlcmd.ExecuteReader()
        cbxSAI.Items.Clear()
        ' Each item reads "SASAI - SABEZ" with two long phrases shortened. Later code takes the
        ' season with Val on the text, so an item "45 - ..." gives 45.
        While reader.Read() : cbxSAI.Items.Add(Dbget("SASAI").ToString + " - " + Dbget("SABEZ").ToString.Trim.Replace("Trendkollektion", "Trend").Replace("Frühjahr/Sommer", "FS")) : End While
        reader.Close()
        setLast_SAI(cbxSAI)
        cbxMAR_fill(cbxMAR, True)
        ' Breakdowns that compare customers, customer groups or months across all customers are
        ' hidden when the control shows a single customer.
        btnTOPKunden.Visible = (KDN = "") : btnVerband.Visible = (KDN = "") : btnKundengruppe.Visible = (KDN = "") : btnBestellmonat.Visible = (KDN = "") : btnLiefermonat.Visible = (KDN = "")
    End Sub
    ''' <summary>
    ''' The captions set here are the keys btn_Click passes to fuellen_Daten_Diagramm. Each caption
    ''' must equal a Case label there, for example "Top 10 " + sprache("Artikel"), or the button
    ''' finds no breakdown.
    ''' </summary>
    Sub set_sprache()
        gbxFilter.Text = sprache("Filter")
        gbxEinstellungen.Text = sprache("Einstellungen")
        rdbMNG.Text = sprache("Stück") : cbxDesign.Text = sprache("Designer") : cbxToolbar.Text = sprache("Werkzeugleiste")
        btnMarken.Text = sprache("Marken")
        btnProduktgruppe.Text = sprache("Produktgruppe")
        btnGroesse.Text = sprache("Größe")
        btnCup.Text = sprache("Cup")
        btnGroesseCup.Text = sprache("Größe") + "-" + sprache("Cup")
        btnFarbe.Text = (sprache("Farbe"))
        btnEinzelteil.Text = (sprache("Einzelteil"))
        btnKundengruppe.Text = (sprache("Kundengruppe"))
        btnNOS.Text = (sprache("NOS"))
        btnTOPArtikel.Text = "Top 10 " + sprache("Artikel")
        btnTOPKunden.Text = "Top 10 " + sprache("Kunden")
        btnCUYL.Text = (sprache("ColorUpYourLife"))
        btnVerband.Text = (sprache("Verband"))
        btnQualität.Text = (sprache("Qualität"))
        btnBestellmonat.Text = (sprache("Bestellmonat"))
        btnLiefermonat.Text = (sprache("Liefermonat"))
        btnAEW.Text = (sprache("Eingangsweg"))
        btnVKPreis.Text = (sprache("Preis"))
    End Sub
    Sub Finish()
    End Sub

    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
        SplitContainer1.Panel1.BackColor = _Backcolor
        SplitContainer1.Panel1.BackgroundImage = _BackgroundImage
        SplitContainer1.Panel1.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' One handler serves every breakdown button. It builds the data through
    ''' fuellen_Daten_Diagramm, then previews or designs the report chosen there.
    ''' </summary>
    Sub btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCUYL.Click, btnVerband.Click, btnKundengruppe.Click, btnNOS.Click, btnFarbe.Click, btnBestellmonat.Click, btnAEW.Click, btnVKPreis.Click, btnLiefermonat.Click, btnTOPKunden.Click, btnTOPArtikel.Click, btnQualität.Click, btnEinzelteil.Click, btnCup.Click, btnGroesseCup.Click, btnGroesse.Click, btnMarken.Click, btnProduktgruppe.Click
        ' Stored before filling so that later radio and combo changes can rebuild the same
        ' breakdown.
        lastButton = sender
        fuellen_Daten_Diagramm(sender.text)
        ' An empty Chart table ends the click with a message, and the preview is left as it was.
        If dsChart1.Chart.Rows.Count = 0 Then MsgBox(sprache("MSG051: Für die ausgewählte Saison existieren keine Daten"), MsgBoxStyle.Exclamation, sprache("Fehler")) : Exit Sub
        LL.DataSource = dsChart1
        Try
            If Not Check_Development() Then LL.LicensingInfo = "<LISTLABEL_LICENSING_INFO>"
            LL.AutoShowPrintOptions = False 'No print options dialog
            LL.NoParameterCheck = True
            LL.PreviewControl = llpvwChart : llpvwChart.SlideshowMode = False
            ' Cleared so the AutoDefineNewPage event of this print run defines the variables again
            ' with the current title and total.
            LL_Variables_defined = False
            LL.AutoBoxType = -1
            LL.Core.LlSetPrinterDefaultsDir(_PfadResourcen & "\")
            LL.Core.LlPreviewSetTempPath(My.Computer.FileSystem.SpecialDirectories.Temp & "\")
            ' Sets a file name that the current tick count makes unique for each call.
            LL.Core.LlSetOptionString(CType(46, LlOptionString), "Chart_" & Now.Ticks.ToString & ".LL")
            ' When the designer box is checked, Report opens for editing; otherwise it prints into
            ' the preview control set above.
            If cbxDesign.Checked Then LL.Design("Designer", LlProject.List, Report, False) Else LL.Print(LlProject.List, Report, False, CType(513, LlPrintMode))
        Catch ex As Exception : MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Diagrammart is a button caption. It selects the grouping, the report file and the title, and
    ''' it leaves strSQL_Chart and strSQL_Artikelliste ready before both tables are filled.
    ''' </summary>
    Sub fuellen_Daten_Diagramm(ByVal Diagrammart As String)
        ' Base filter for every breakdown. It drops the listed AKAEW values and keeps only APVAR=1
        ' and APPGR below 950.
        SQL_where = "where AKAEW not in (30,32,35,150) and APVAR=1 and APPGR<950 "
        ' Brand filter, used only when the brand text starts with a number above 0. Only the first
        ' character becomes the brand code, so "3 - ..." gives ARMAR=3.
        If Val(cbxMAR.Text) > 0 Then SQL_where += "and APARTKEY in (select distinct ARARTKEY from Artikel where ARMAR=" + cbxMAR.Text.Substring(0, 1) + ") "
        SQL_where += "and APSAI=" + Val(cbxSAI.Text).ToString + " "
        If KDN <> "" Then SQL_where += "and AKKDN=" + Val(KDN).ToString + " "
        ' The season number read from the combo text picks the table prefix for this season.
        DateiPrefix = dicSAIKZ(Val(cbxSAI.Text))

        Titel = sprache("Auftrag") + " " + sprache("nach") + " "
        ' Reset so that breakdowns without an article list (Bestellmonat, Liefermonat,
        ' Eingangsweg, Top 10 Artikel) leave strSQL_Artikelliste empty and skip its fill.
        strSQL_Chart = "" : strSQL_Artikelliste = ""

        ' The Case labels are compared with translated captions, so they have to be built with the
        ' same sprache keys as set_sprache.
        Select Case Diagrammart
            Case sprache("Marken")
                Report = "KuchenDD.lst" : Titel += sprache("Marken")
                ' Sums value and quantity per brand name. The brand comes from the article, or
                ' from APPBR when the article row is missing. Each Chart query returns BEZ, WRT
                ' and MNG.
                strSQL_Chart = String.Format("
select rtrim(MABEZ) as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG 
from {0}AUFPOS  
left join ARTIKEL on APARTKEY=ARARTKEY 
left join {1}AUFKOPF on APAUFKEY=AKAUFKEY 
left join MARKE on MAMAR=isnull(ARMAR,APPBR) 
{2}   
group by rtrim(MABEZ)
", DateiPrefix, DateiPrefix, SQL_where)
                ' Detail rows per brand and article, with a picture path built as
                ' _PfadBilder\season\APPBR\article.jpg. STR pads to the given width, so season 45,
                ' APPBR 1 and article 12345 give "45\1\12345", and shorter numbers get leading
                ' blanks.
                strSQL_Artikelliste = String.Format("
select rtrim(MABEZ) as KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'{0}\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR  
from {1}AUFPOS   
join {2}AUFKOPF on APAUFKEY=AKAUFKEY  
left join ARTIKEL on APARTKEY=ARARTKEY  
left join MARKE on MAMAR=isnull(ARMAR,APPBR) 
{3} 
group by rtrim(MABEZ),APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'{4}\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' 
order by rtrim(MABEZ),sum(APMNG) desc
", _PfadBilder, DateiPrefix, DateiPrefix, SQL_where, _PfadBilder)
            Case sprache("Produktgruppe")
                Report = "KuchenDD.lst" : Titel += sprache("Produktgruppe")
                ' Product groups are joined on the hundreds of APPGR, so APPGR 437 maps to PGPGR
                ' 400.
                strSQL_Chart = "select rtrim(PGBEZ) as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join PRODUKTGRUPPE on cast(APPGR /100 AS int)*100 =PGPGR " + SQL_where + "group by rtrim(PGBEZ) "
                strSQL_Artikelliste = "select rtrim(PGBEZ) As KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join ARTIKEL on APARTKEY=ARARTKEY left join PRODUKTGRUPPE on cast(APPGR /100 AS int)*100 = PGPGR " + SQL_where + "group by rtrim(PGBEZ),APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' order by rtrim(PGBEZ),sum(APMNG) desc "
            Case sprache("Größe")
                Report = "KuchenDD.lst" : Titel += sprache("Größe")
                ' Size data comes from AUFPOS2. ARTIKEL is joined only when the brand filter is in
                ' SQL_where; the AP column names in that filter are renamed to AP2 after the
                ' Select.
                strSQL_Chart = "select rtrim(AP2GROESSE) AS BEZ,sum(AP2EUR) as WRT,sum(AP2MNG) as MNG from " + DateiPrefix + "AUFPOS2 join " + DateiPrefix + "AUFKOPF on AP2AUFKEY=AKAUFKEY " + IIf(SQL_where.Contains("ARMAR"), "left join ARTIKEL on AP2ARTKEY=ARARTKEY ", "") + SQL_where + "group by  rtrim(AP2GROESSE) "
                strSQL_Artikelliste = "select rtrim(AP2GROESSE) As KEYBEZ,AP2ART as APART,isnull(ARBEZ,'Variante '+str(AP2VAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(AP2SAI,2,0)+'\'+str(AP2PBR,1,0)+'\'+str(AP2ART,5,0)+'.jpg' as BILDPFAD,sum(AP2MNG) as MNG,sum(AP2EUR) as EUR from " + DateiPrefix + "AUFPOS2 join " + DateiPrefix + "AUFKOPF on AP2AUFKEY=AKAUFKEY left join ARTIKEL on AP2ARTKEY=ARARTKEY " + SQL_where + "group by rtrim(AP2GROESSE),AP2ART,isnull(ARBEZ,'Variante '+str(AP2VAR,2,0)),'" + _PfadBilder + "\' + str(AP2SAI,2,0) +'\'+str(AP2PBR,1,0)+'\'+str(AP2ART,5,0)+'.jpg' order by rtrim(AP2GROESSE),sum(AP2MNG) desc "
            Case sprache("Cup")
                Report = "KuchenDD.lst" : Titel += sprache("Cup")
                ' The cup label gets "-Cup" added, so cup B shows as "B-Cup". The same expression
                ' is used in GROUP BY so the labels group alike.
                strSQL_Chart = "select rtrim(AP2CUP)+'-Cup' as BEZ,sum(AP2EUR) as WRT,sum(AP2MNG) as MNG from " + DateiPrefix + "AUFPOS2 join " + DateiPrefix + "AUFKOPF on AP2AUFKEY=AKAUFKEY " + IIf(SQL_where.Contains("ARMAR"), "left join ARTIKEL on ARARTKEY=AP2ARTKEY ", "") + SQL_where + "group by rtrim(AP2CUP)+'-Cup' "
                strSQL_Artikelliste = "select rtrim(AP2CUP)+'-Cup' as KEYBEZ,AP2ART as APART,isnull(ARBEZ,'Variante '+str(AP2VAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(AP2SAI,2,0)+'\'+str(AP2PBR,1,0)+'\'+str(AP2ART,5,0)+'.jpg' as BILDPFAD,sum(AP2MNG) as MNG,sum(AP2EUR) as EUR from " + DateiPrefix + "AUFPOS2 join " + DateiPrefix + "AUFKOPF on AP2AUFKEY=AKAUFKEY left join ARTIKEL on AP2ARTKEY=ARARTKEY " + SQL_where + "group by rtrim(AP2CUP)+'-Cup',AP2ART,isnull(ARBEZ,'Variante '+str(AP2VAR,2,0)),'" + _PfadBilder + "\' + str(AP2SAI,2,0) +'\'+str(AP2PBR,1,0)+'\'+str(AP2ART,5,0)+'.jpg' order by rtrim(AP2CUP)+'-Cup',sum(AP2MNG) desc "
            Case sprache("Größe") + "-" + sprache("Cup")
                Report = "KuchenDD.lst" : Titel += sprache("Größe") + "-" + sprache("Cup")
                ' Groups by the combined size-cup value stored in AP2GROCUP.
                strSQL_Chart = "select rtrim(AP2GROCUP) AS BEZ,sum(AP2EUR) as WRT,sum(AP2MNG) as MNG from " + DateiPrefix + "AUFPOS2 join " + DateiPrefix + "AUFKOPF on AP2AUFKEY=AKAUFKEY " + SQL_where + "group by  rtrim(AP2GROCUP) "
                strSQL_Artikelliste = "select rtrim(AP2GROCUP) As KEYBEZ,AP2ART as APART,isnull(ARBEZ,'Variante '+str(AP2VAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(AP2SAI,2,0)+'\'+str(AP2PBR,1,0)+'\'+str(AP2ART,5,0)+'.jpg' as BILDPFAD,sum(AP2MNG) as MNG,sum(AP2EUR) as EUR from " + DateiPrefix + "AUFPOS2 join " + DateiPrefix + "AUFKOPF on AP2AUFKEY=AKAUFKEY left join ARTIKEL on AP2ARTKEY=ARARTKEY " + SQL_where + "group by rtrim(AP2GROCUP),AP2ART,isnull(ARBEZ,'Variante '+str(AP2VAR,2,0)),'" + _PfadBilder + "\' + str(AP2SAI,2,0) +'\'+str(AP2PBR,1,0)+'\'+str(AP2ART,5,0)+'.jpg' order by rtrim(AP2GROCUP),sum(AP2MNG) desc "

            Case sprache("Farbe")
                Report = "KuchenDD.lst" : Titel += sprache("Farbe")
                ' Positions are grouped by colour name through APFARBE. These labels are
                ' translated later with sprache_FAR instead of sprache.
                strSQL_Chart = "select rtrim(FBBEZ) as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join FARBE on APFARBE=FBFARBE " + SQL_where + "group by rtrim(FBBEZ) "
                strSQL_Artikelliste = "select rtrim(FBBEZ) As KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join FARBE on APFARBE=FBFARBE left join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + "group by rtrim(FBBEZ),APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' order by rtrim(FBBEZ),sum(APMNG) desc "
            Case sprache("Einzelteil")
                Report = "KuchenDD.lst" : Titel += sprache("Einzelteil-Anteil")
                ' Splits into AREZT=1 and everything else. Positions without a matching article
                ' fall into "Regulär", because the ARTIKEL join is a left join.
                strSQL_Chart = "select case when AREZT=1 then 'Einzelteil' else 'Regulär' end as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join ARTIKEL on ARARTKEY=APARTKEY " + SQL_where + "group by case when AREZT=1 then 'Einzelteil' else 'Regulär' end "
                strSQL_Artikelliste = "select case when AREZT=1 then 'Einzelteil' else 'Regulär' end as KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + "group by case when AREZT=1 then 'Einzelteil' else 'Regulär' end,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' order by case when AREZT=1 then 'Einzelteil' else 'Regulär' end,sum(APMNG) desc "
            Case sprache("Bestellmonat")
                ' A line chart by order month. ZEIT is the year padded to 4 places, then ".", then
                ' the month padded to 2, so month 3 appears as " 3".
                Report = "Linien.lst" : Titel += sprache("Bestellmonat")
                strSQL_Chart = "select 'Auftrag' as BEZ,str(year(AKBESTDAT),4)+'.'+str(month(AKBESTDAT),2) as ZEIT,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY " + SQL_where + "group by str(year(AKBESTDAT),4)+'.'+str(month(AKBESTDAT),2) "
            Case sprache("Liefermonat")
                Report = "Linien.lst" : Titel += sprache("Liefermonat")
                ' The same monthly line chart, keyed on the position's APKDWDATV date instead of
                ' the order header's date.
                strSQL_Chart = "select 'Auftrag' as BEZ,str(year(APKDWDATV),4)+'.'+str(month(APKDWDATV),2) as ZEIT,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY " + SQL_where + "group by str(year(APKDWDATV),4)+'.'+str(month(APKDWDATV),2) "
            Case sprache("NOS")
                Report = "KuchenDD.lst" : Titel += sprache("NOS") + " " + sprache("Artikel")
                ' Uses an inner join to ARTIKEL, so positions without an article row are left out
                ' here, unlike the NOS article list below.
                strSQL_Chart = "select case when ARNOS=1 then 'NOS' else 'Regulär' end as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + "group by case when ARNOS=1 then 'NOS' else 'Regulär' end "
                ' Sorted by the measure the radio buttons select.
                If rdbMNG.Checked Then strSQL_Chart += "order by sum(APMNG) desc " Else strSQL_Chart += "order by sum(APEUR) desc "
                strSQL_Artikelliste = "select case when ARNOS=1 then 'NOS' else 'Regulär' end as KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + "group by case when ARNOS=1 then 'NOS' else 'Regulär' end,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' order by case when ARNOS=1 then 'NOS' else 'Regulär' end,sum(APMNG) desc "
            Case sprache("Eingangsweg")
                ' Replaces the whole title with a fixed, untranslated text instead of extending
                ' "Auftrag nach".
                Report = "Kuchen.lst" : Titel = "Auftragseingang Eingangsweg"
                strSQL_Chart = "select AWBEZ as BEZ, sum(APEUR) as WRT, sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join Auftragseingangsweg on AKAEW=AWAEW " + SQL_where + "group by AWBEZ "

            Case sprache("Preis")
                Report = "KuchenDD.lst" : Titel += sprache("Preis")
                ' Groups by unit price, AP2LPREUR divided by AP2MNG, shown with 2 decimals and "
                ' €". For example, 59.90 over 2 pieces gives "29.95 €". WRT here sums those unit
                ' prices rather than order values.
                strSQL_Chart = "select rtrim(str((AP2LPREUR/AP2MNG),6,2)+' €') as BEZ,sum((AP2LPREUR/AP2MNG)) as WRT,sum(AP2MNG) as MNG from " + DateiPrefix + "AUFPOS2 join " + DateiPrefix + "AUFKOPF on AP2AUFKEY=AKAUFKEY " + SQL_where + "group by rtrim(str((AP2LPREUR/AP2MNG),6,2)+' €') "
                strSQL_Artikelliste = "select rtrim(str((AP2LPREUR/AP2MNG),6,2)+' €') as KEYBEZ,AP2ART as APART,isnull(ARBEZ,'Variante '+str(AP2VAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(AP2SAI,2,0)+'\'+str(AP2PBR,1,0)+'\'+str(AP2ART,5,0)+'.jpg' as BILDPFAD,sum(AP2MNG) as MNG,sum(AP2EUR) as EUR from " + DateiPrefix + "AUFPOS2 join " + DateiPrefix + "AUFKOPF on AP2AUFKEY=AKAUFKEY left join ARTIKEL on AP2ARTKEY=ARARTKEY " + SQL_where + "group by rtrim(str((AP2LPREUR/AP2MNG),6,2)+' €'),AP2ART,isnull(ARBEZ,'Variante '+str(AP2VAR,2,0)),'" + _PfadBilder + "\' + str(AP2SAI,2,0) +'\'+str(AP2PBR,1,0)+'\'+str(AP2ART,5,0)+'.jpg' order by rtrim(str((AP2LPREUR/AP2MNG),6,2)+' €'),sum(AP2MNG) desc "

            Case sprache("ColorUpYourLife")
                Report = "KuchenDD.lst" : Titel += sprache("Color Up Your Life")
                ' Splits articles by ARCUL=1 against the rest. Missing articles count as
                ' "Regulär".
                strSQL_Chart = "select case when ARCUL=1 then 'CUYL' else 'Regulär' end as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join ARTIKEL on APARTKEY=ARARTKEY left join SERIE on ARSER=SESER " + SQL_where + "group by case when ARCUL=1 then 'CUYL' else 'Regulär' end "
                strSQL_Artikelliste = "select case when ARCUL=1 then 'CUYL' else 'Regulär' end as KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join ARTIKEL on APARTKEY=ARARTKEY left join SERIE on ARSER=SESER " + SQL_where + "group by case when ARCUL=1 then 'CUYL' else 'Regulär' end,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' order by case when ARCUL=1 then 'CUYL' else 'Regulär' end,sum(APMNG) desc "

            Case sprache("Qualität")
                Report = "KuchenDD.lst" : Titel += sprache("Qualität")
                ' Joins the three quality fields, with nulls read as empty and the result trimmed.
                ' "A", "B" and null give "A B".
                strSQL_Chart = "select rtrim(rtrim(isnull(arqual1,''))+' '+rtrim(isnull(arqual2,''))+' '+rtrim(isnull(arqual3,''))) as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + "group by rtrim(rtrim(isnull(arqual1,''))+' '+rtrim(isnull(arqual2,''))+' '+rtrim(isnull(arqual3,''))) "
                strSQL_Artikelliste = "select rtrim(rtrim(isnull(arqual1,''))+' '+rtrim(isnull(arqual2,''))+' '+rtrim(isnull(arqual3,''))) as KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + "group by rtrim(rtrim(isnull(arqual1,''))+' '+rtrim(isnull(arqual2,''))+' '+rtrim(isnull(arqual3,''))),APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' order by rtrim(rtrim(isnull(arqual1,''))+' '+rtrim(isnull(arqual2,''))+' '+rtrim(isnull(arqual3,''))),sum(APMNG) desc "
            Case sprache("Kundengruppe")
                Report = "KuchenDD.lst" : Titel += sprache("Kundengruppe")
                ' Groups by the customer group stored on the order header.
                strSQL_Chart = "select rtrim(KGBEZ) as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join KUNDENGRUPPE on AKKDNGRP=KGKDNGRP " + SQL_where + "group by rtrim(KGBEZ) "
                strSQL_Artikelliste = "select rtrim(KGBEZ) as KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join KUNDENGRUPPE on AKKDNGRP=KGKDNGRP left join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + "group by rtrim(KGBEZ),APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' order by rtrim(KGBEZ),sum(APMNG) desc "

            Case sprache("Verband")
                Report = "KuchenDD.lst" : Titel += sprache("Verband")
                ' Verband rows are matched on company, APPBR-like branch and association number
                ' from the order header.
                strSQL_Chart = "select rtrim(VBNAM) as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join VERBAND on akfir=vbfir and akpbr=vbpbr and akvbn=vbvbn " + SQL_where + "group by rtrim(VBNAM) "
                strSQL_Artikelliste = "select rtrim(VBNAM) as KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join VERBAND on akfir=vbfir and akpbr=vbpbr and akvbn=vbvbn left join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + "group by rtrim(VBNAM),APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' order by rtrim(VBNAM),sum(APMNG) desc "

            Case "Top 10 " + sprache("Kunden")
                Report = "KuchenDD.lst" : Titel += "Top 10 " + sprache("Kunden")
                ' Takes the ten customers with the highest sum, grouped by number and name so that
                ' two customers with the same name stay apart. The ORDER BY added next decides
                ' which ten are taken.
                strSQL_Chart = "select TOP 10 KDKDN,rtrim(KDNAM) as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join KUNDEN on AKKDN=KDKDN " + SQL_where + "group by KDKDN,rtrim(KDNAM) "
                If rdbMNG.Checked Then strSQL_Chart += "order by sum(APMNG) desc " Else strSQL_Chart += "order by sum(APEUR) desc "
                ' The article list keeps only customers from a nested TOP 10 query that ranks by
                ' the same measure as the chart. It repeats SQL_where inside the subquery so both
                ' rankings match.
                strSQL_Artikelliste = "select rtrim(KDNAM) as KEYBEZ,APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)) as ARBEZ,'" + _PfadBilder + "\'+str(APSAI,2,0)+'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' as BILDPFAD,sum(APMNG) as MNG,sum(APEUR) as EUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY left join KUNDEN on AKKDN=KDKDN left join ARTIKEL on APARTKEY=ARARTKEY " + SQL_where + " and AKKDN in (select AKKDN from (select TOP 10 AKKDN,sum(APEUR)as APEUR from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY " + SQL_where + "group by AKKDN order by " + If(rdbMNG.Checked, "SUM(APMNG)", "SUM(APEUR)") + " desc) as T) group by rtrim(KDNAM),APART,isnull(ARBEZ,'Variante '+str(APVAR,2,0)),'" + _PfadBilder + "\' + str(APSAI,2,0) +'\'+str(APPBR,1,0)+'\'+str(APART,5,0)+'.jpg' "
                If rdbMNG.Checked Then strSQL_Artikelliste += "order by rtrim(KDNAM),sum(APMNG) desc " Else strSQL_Artikelliste += "order by rtrim(KDNAM),sum(APEUR) desc "

            Case "Top 10 " + sprache("Artikel") 'nach Menge und Wert machbar
                Report = "Kuchen.lst" : Titel += "Top 10 " + sprache("Artikel")
                ' Top ten article numbers, shown as 5-wide text, by the chosen measure. There is
                ' no article list.
                strSQL_Chart = "select TOP 10 str(APART,5,0) as BEZ,sum(APEUR) as WRT,sum(APMNG) as MNG from " + DateiPrefix + "AUFPOS join " + DateiPrefix + "AUFKOPF on APAUFKEY=AKAUFKEY " + SQL_where + "group by str(APART,5,0) "
                If rdbMNG.Checked Then strSQL_Chart += "order by sum(APMNG) desc " Else strSQL_Chart += "order by sum(APEUR) desc "
        End Select

        ' When the currency is not "€", value columns are swapped to their WAE versions. This runs
        ' before the AP2 rename so that any APWAE left over becomes AP2WAE.
        If _WAE <> "€" Then strSQL_Chart = strSQL_Chart.Replace("APEUR", "APWAE") : strSQL_Chart = strSQL_Chart.Replace("AP2EUR", "AP2WAE") : strSQL_Artikelliste = strSQL_Artikelliste.Replace("APEUR", "APWAE") : strSQL_Artikelliste = strSQL_Artikelliste.Replace("AP2EUR", "AP2WAE")
        ' AUFPOS2 queries contain "AP2". The AP column names coming from SQL_where are then
        ' renamed, for example "APSAI=45" becomes "AP2SAI=45".
        If strSQL_Chart.Contains("AP2") Then
            strSQL_Chart = strSQL_Chart.Replace("APFIR", "AP2FIR") : strSQL_Chart = strSQL_Chart.Replace("APPBR", "AP2PBR") : strSQL_Chart = strSQL_Chart.Replace("APSAI", "AP2SAI") : strSQL_Chart = strSQL_Chart.Replace("APKOL", "AP2KOL")
            strSQL_Chart = strSQL_Chart.Replace("APARTKEY", "AP2ARTKEY") : strSQL_Chart = strSQL_Chart.Replace("APVAR", "AP2VAR") : strSQL_Chart = strSQL_Chart.Replace("APPGR", "AP2PGR") : strSQL_Chart = strSQL_Chart.Replace("APWAE", "AP2WAE")
        End If
        If strSQL_Artikelliste.Contains("AP2") Then
            strSQL_Artikelliste = strSQL_Artikelliste.Replace("APFIR", "AP2FIR") : strSQL_Artikelliste = strSQL_Artikelliste.Replace("APPBR", "AP2PBR") : strSQL_Artikelliste = strSQL_Artikelliste.Replace("APSAI", "AP2SAI") : strSQL_Artikelliste = strSQL_Artikelliste.Replace("APKOL", "AP2KOL")
            strSQL_Artikelliste = strSQL_Artikelliste.Replace("APARTKEY", "AP2ARTKEY") : strSQL_Artikelliste = strSQL_Artikelliste.Replace("APVAR", "AP2VAR") : strSQL_Artikelliste = strSQL_Artikelliste.Replace("APPGR", "AP2PGR") : strSQL_Artikelliste = strSQL_Artikelliste.Replace("APWAE", "AP2WAE")
        End If

        ' The table is cleared first because Fill appends rows. An SQL error shows its message and
        ' leaves the table empty, which btn_Click then reports as "no data".
        dsChart1.Chart.Clear()
        Try
            sqlcmd.CommandText = strSQL_Chart
            datenadapter.SelectCommand = sqlcmd
            datenadapter.Fill(dsChart1.Chart)
        Catch ex As Exception : MsgBox(ex.Message)
        End Try
        ' Runs only for breakdowns that built an article list.
        If strSQL_Artikelliste <> "" Then
            dsChart1.Artikelliste.Clear()
            Try
                sqlcmd.CommandText = strSQL_Artikelliste
                datenadapter.SelectCommand = sqlcmd
                datenadapter.Fill(dsChart1.Artikelliste)
            Catch ex As Exception : MsgBox(ex.Message)
            End Try
        End If
        ' For languages other than German, the group labels are translated after the fill. Null
        ' labels from unmatched left joins are kept, and apostrophes are removed before each
        ' lookup.
        If _SPR <> "DE" Then
            For i As Integer = 0 To dsChart1.Chart.Rows.Count - 1
                If Not IsDBNull(dsChart1.Chart.Item(i).Item("BEZ")) Then
                    If Diagrammart = sprache("Farbe") Then dsChart1.Chart.Item(i).Item("BEZ") = sprache_FAR(dsChart1.Chart.Item(i).Item("BEZ").trim.replace("'", "")) Else dsChart1.Chart.Item(i).Item("BEZ") = sprache(dsChart1.Chart.Item(i).Item("BEZ").trim.replace("'", ""))
                End If
            Next
        End If

        ' The title ends with the customer name in single-customer mode; otherwise it ends with
        ' the representative name when one is set.
        If KDN <> "" Then Titel += " - " + KDNAM Else If _VTRNAM <> "" Then Titel += " - " + _VTRNAM
        ' The brand part is added only when the brand text does not start with "*". It skips the
        ' first three characters, so "3 - Name" adds "Name".
        Titel_Filter = sprache("Filter") + ":" : If Not cbxMAR.Text.StartsWith("*") Then Titel_Filter += " " + cbxMAR.Text.Substring(3)
        Titel_Filter += " " + sprache("Saison") + " " + cbxSAI.Text
        'calc sum
        Summe = 0
        ' Adds MNG or WRT over all chart rows and skips null values only for WRT. Rows with WRT
        ' 120.5, null and 79.5 give 200.
        For z As Integer = 0 To dsChart1.Chart.Rows.Count - 1
            If rdbMNG.Checked Then Summe += dsChart1.Chart.Rows(z).Item("MNG") _
            Else If Not IsDBNull(dsChart1.Chart.Rows(z).Item("WRT")) Then Summe += dsChart1.Chart.Rows(z).Item("WRT")
        Next
        cbxDesign.Visible = _LLDesigner
    End Sub

    ''' <summary>
    ''' Can be raised for each page. The flag makes the variables be added once per print run, after
    ''' fuellen_Daten_Diagramm has set Titel, Titel_Filter and Summe.
    ''' </summary>
    Private Sub LL_AutoDefineNewPage(ByVal sender As Object, ByVal e As System.EventArgs) Handles LL.AutoDefineNewPage
        If LL_Variables_defined Then Exit Sub
        LL_Variables_defined = True

        ' The user name has a fixed domain prefix removed.
        LL.Variables.Add("_Benutzer", My.User.Name.Replace("WELLAREL\", ""))
        LL.Variables.Add("Stand", _AISDatenstand)
        LL.Variables.Add("Intern", True)
        LL.Variables.Add("_Firma", _FIRNAM)
        LL.Variables.Add("Sonstige", sprache("Sonstige"))
        ' True when values are shown, false for quantities, so the report can choose the field.
        LL.Variables.Add("Wert", Not rdbMNG.Checked)
        ' Unit label for value mode: "T€" for EUR, "k$" for USD, and "T" plus the code for others,
        ' for example "TCHF".
        If rdbWRT.Checked Then
            If _WAE = "EUR" Then LL.Variables.Add("Einheit", "T€")
            If _WAE = "USD" Then LL.Variables.Add("Einheit", "k$")
            If _WAE <> "EUR" And _WAE <> "USD" Then LL.Variables.Add("Einheit", "T" & _WAE)
        ElseIf rdbMNG.Checked Then
            LL.Variables.Add("Einheit", sprache("Stück"))
        End If
        LL.Variables.Add("Titel", Titel)
        LL.Variables.Add("Titel_Filter", Titel_Filter)
        LL.Variables.Add("Summe", Summe)
    End Sub

    Private Sub cbxToolbar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxToolbar.CheckedChanged
        ' The check state of the box switches the toolbar of the preview control.
        llpvwChart.ShowToolbar = CBool(cbxToolbar.CheckState)
    End Sub

    ''' <summary>
    ''' Both radio buttons raise CheckedChanged on a switch. Acting only for the one now checked
    ''' redraws the chart once instead of twice.
    ''' </summary>
    Private Sub rdb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbMNG.CheckedChanged, rdbWRT.CheckedChanged
        If lastButton Is Nothing Then Exit Sub
        If Not sender.checked Then Exit Sub
        btn_Click(lastButton, Nothing)
    End Sub

    ''' <summary>
    ''' A new season or brand rebuilds the current breakdown. While init fills the boxes, lastButton
    ''' is still Nothing, so no query runs then.
    ''' </summary>
    Private Sub cbx_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxMAR.SelectedIndexChanged, cbxSAI.SelectedIndexChanged
        If lastButton Is Nothing Then Exit Sub
        btn_Click(lastButton, Nothing)
    End Sub
End Class
End Namespace
