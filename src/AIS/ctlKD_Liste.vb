' Provides a customer list control: a ribbon of toggle buttons narrows a customer query, the
' result fills a grid, and several buttons export reports to Excel or PDF. Each button group
' handler builds an SQL condition string and stores it in its ribbon page group's Tag, then calls
' fill. fill collects every non-empty Tag, joins them with " and ", adds them to the base query
' and reloads the KundenListe table. init must run first because it creates the shared command and
' adapter that fill uses. Double-click and the context menu raise vwKundenListeDoubleClick with
' the chosen customer number for the hosting form.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient


Namespace AIS
''' <summary>
''' The Tags of the ribbon page groups hold the state of the filter between handler calls; fill
''' reads them back every time, so a group's filter persists until its handler sets the Tag to
''' Nothing.
''' </summary>
Public Class ctlKD_Liste
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Caption reported to the host through chg_Titel when set_Titel is used.
    ''' </summary>
    Public Titel As String

    ''' <summary>
    ''' Created in init and reused by fill for every reload, with only CommandText replaced each
    ''' time.
    ''' </summary>
    Friend WithEvents sqlcmd As SqlCommand
    Friend WithEvents datenadapter As SqlDataAdapter
    ''' <summary>
    ''' Holds only the KDNDruck rows built for printing; init replaces it with a fresh instance.
    ''' </summary>
    Private dsAIS As dsAIS = New dsAIS
    Public FIR As String
    Public PBR As String

    Public KDN As Integer
    Public Filter_KDNAM As String = ""              'Suchfilter von Kunden - oder Anschriftensuche, Vorsicht nicht genutzt
    Private SQLFilter_Artikel As String = ""    'SQL-Filter aus Artikelliste

    Private menge, menge2 As Decimal
    Private wert, wert2 As Decimal
    Private ToolTip As String
    ''' <summary>
    ''' Must be called once before any ribbon button is used, since fill depends on sqlcmd and
    ''' datenadapter created here; it ends by loading the unfiltered list.
    ''' </summary>
    Public Sub init()
        sqlcmd = New SqlCommand
        sqlcmd.Connection = _sqlcon
        datenadapter = New SqlDataAdapter
        datenadapter.SelectCommand = sqlcmd
        dsAIS = New dsAIS

        'ContextMenu ins Grid setzen
        Dim mnu = New clsDXGridMenu(True).Menu

        ' Inserting at indexes 0 to 3 places these two entries and their separators above the
        ' items the shared grid menu already has.
        mnu.Items.Insert(0, New ToolStripMenuItem(sprache("Kundenstamm"), My.Resources.Personen, AddressOf menKundenstamm_Click))
        mnu.Items.Insert(1, New ToolStripSeparator)
        mnu.Items.Insert(2, New ToolStripMenuItem(sprache("Drucken") & " " & sprache("Kundenliste"), My.Resources.note, AddressOf menDrucken_Click))
        mnu.Items.Insert(3, New ToolStripSeparator)

        dgKunden.ContextMenuStrip = mnu

        set_sprache()
        ChangeColor()
        cbxDesign.Visible = _LLDesigner
        ' Seeds the Saison date editor, which btnSAI_CheckedChanged later reads to build its date
        ' literal.
        datMAIN_Start.EditValue = get_Main_Info()

        ' The sub-agent columns are shown only when the setting is on, matching the loop in fill
        ' that fills their text only under that same setting.
        colKPAISUSR1.Visible = AnwendungsSettings.SubAgents
        colKPAISUSR2.Visible = AnwendungsSettings.SubAgents

        colKDSTATE.Visible = showStaat()

        ' At this point every group Tag is still empty unless set before, so the first load uses
        ' only the base conditions.
        fill("")
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Reapplies the stored grid layout each time the control becomes visible; a hidden control is
    ''' skipped.
    ''' </summary>
    Public Sub ctlKD_Liste_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        DxGridLayout.SetLayoutToGridDX(vwKunden)
    End Sub

    ''' <summary>
    ''' Every visible text goes through sprache, so calling this again after a language change
    ''' relabels the ribbon, menus and grid columns in place.
    ''' </summary>
    Public Sub set_sprache()
        Titel = sprache("Kundensuche")

        menDrucken.Text = sprache("Drucken") & " " & sprache("Kundenliste")
        menKundenstamm.Text = sprache("Kundenstamm")

        menKopieren.Text = sprache("Kopieren In Zwischenablage")
        menExcel.Text = sprache("Kopieren In Excel")
        menLayoutReset.Text = sprache("Wiederherstellen original Layout") 'Layout im Grid zurücksetzen

        pagKunden.Text = sprache("Kunden")
        rpgSuche.Text = sprache("Suche")
        rpgMarke.Text = sprache("Marke")

        ' The Saison group caption also shows the current season returned by getSaison("LJ").
        rpgSaison.Text = sprache("Saison") & " " & getSaison("LJ").ToString
        rpgAlterstruktur.Text = sprache("Altersstruktur")
        rpgAEW.Text = sprache("Eingangsweg")
        rpgKanal.Text = sprache("VK-Kanal")
        rpgSonstiges.Text = sprache("Sonstiges")
        rpgFunktion.Text = sprache("Funktion")

        btnS_Mahnung.Caption = sprache("Mahnung")
        btnS_WKZ.Caption = sprache("WKZ")

        colKPKDN.Caption = sprache("KundenNr")
        colKDNAM.Caption = sprache("Name")
        colKDNAM2.Caption = sprache("Name") & " 2"
        colKDNAM3.Caption = sprache("Name") & " 3"
        colKPANSPR.Caption = sprache("Ansprechpartner")
        colKDSTR.Caption = sprache("Strasse")
        colKDLND.Caption = sprache("Land")
        colKDPLZ.Caption = sprache("Plz")
        colKDORT.Caption = sprache("Ort")
        colKPTELNR.Caption = sprache("Telefon")
        colKPWERBEKZ.Caption = sprache("Status")
        colVBNAM.Caption = sprache("Verband")
        colKPUID.Caption = sprache("UST ID")
        colKDHVEMAIL.Caption = sprache("E-Mail")
        colKDRCHEMAIL.Caption = sprache("Rechnung") & " " & sprache("E-Mail")
        colKPAISUSR1.Caption = sprache("Untervertreter") & " 1"
        colKPAISUSR2.Caption = sprache("Untervertreter") & " 2"
        colKDAKTDAT.Caption = sprache("Stand")

    End Sub

    ''' <summary>
    ''' Uses the shared background settings so the grid's empty area matches the control's color.
    ''' </summary>
    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
        Me.BackgroundImage = _BackgroundImage
        Me.BackgroundImageLayout = ImageLayout.Stretch
        vwKunden.Appearance.Empty.BackColor = _Backcolor
    End Sub

    Public Sub finish()
    End Sub

    ''' <summary>
    ''' Builds and runs the customer query from the base conditions, the optional caller filter and
    ''' all ribbon group Tags. With rpgMarke.Tag = "(A)" and rpgKanal.Tag = "(B)" and an empty
    ''' parameter, the string becomes "(A) and (B) ", and the query gets "and (A) and (B) " after
    ''' the fixed where clause. Groups without a Tag add nothing, so with no buttons checked the
    ''' full list is loaded.
    ''' </summary>
    Public Sub fill(parm_SQLFilter As String)
        Me.Visible = True
        set_Titel(sprache("Kundenstamm"))
        ' 1.Teil: Erzeuge Filterstring aus Tags
        Dim filter As New List(Of String)
        ' Walks every page and group, so any group given a Tag takes part in the filter, not only
        ' the ones set by the handlers below.
        For Each pg As RibbonPage In ribKundenListe.Pages
            For Each rg As RibbonPageGroup In pg.Groups
                If Not IsNothing(rg.Tag) Then
                    filter.Add(CType(rg.Tag, String))
                End If
            Next
        Next

        Dim SQLFilter As String = ""
        SQLFilter = String.Join(" and ", filter)   ' Tags werden miteinander verknüpft
        If SQLFilter <> "" Then
            ' The " and " separator is added only when the caller passed a non-blank filter, so
            ' the joined Tags never start with a stray operator.
            If parm_SQLFilter.Trim <> "" Then parm_SQLFilter &= " and "
            parm_SQLFilter = parm_SQLFilter & SQLFilter & " "
        End If

        ' Kundenstamm ermitteln 
        DsKundenstamm.KundenListe.Clear()
        ' Each customer can have one KUNDEN_PBR row per KPPBR 1 and 2; every first_value column is
        ' partitioned by KDKDN, so all its values are constant within a customer and DISTINCT
        ' collapses the joined rows to one grid row per customer.
        sqlcmd.CommandText =
            "
select distinct KDKDN as KPKDN,rtrim(KDNAM) as KDNAM,rtrim(KDNAM2) as KDNAM2,rtrim(KDNAM3) as KDNAM3,rtrim(KDSTR) as KDSTR,
rtrim(KDLND) as KDLND,rtrim(KDSTATE) as KDSTATE,rtrim(KDPLZ) as KDPLZ,rtrim(KDORT) as KDORT,KDWWW,rtrim(KDHVEMAIL) as KDHVEMAIL,
case when KDRCHEMAIL like '%EDI%' then '' else rtrim(KDRCHEMAIL) end as KDRCHEMAIL, 
first_value(KPPBR)			  over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPPBR,
first_value(rtrim(KPANSPR))	  over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPANSPR,
first_value(rtrim(KPTELVW)+' '+ rtrim(KPTELNR)) over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPTELNR,
first_value(rtrim(KPUID))	  over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPUID,
first_value(rtrim(KPWERBEKZ)) over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPWERBEKZ,
first_value(rtrim(VBNAM))	  over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as VBNAM,
first_value(KPAISUSR1)		  over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPAISUSR1,
first_value(KPAISUSR2)		  over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPAISUSR2,KDAKTDAT
from KUNDEN
join KUNDEN_PBR on KPKDN=KDKDN 
left join VERBAND on KPFIR=VBFIR and KPPBR=VBPBR and KPVBN=VBVBN 
where KPPBR in (1, 2) and KPSTORNOKZ ='N' 
"
        ' When checkServer returns true, only customers whose first or second representative
        ' equals _VTR are loaded.
        If checkServer() Then sqlcmd.CommandText &= "and (KPVTR1=" & _VTR.ToString & " or KPVTR2=" & _VTR.ToString & ") " ' Nur zugewiesene Kunden
        ' Statisk Auswahl aus Verkaufsaußendienst
        If parm_SQLFilter.Trim <> "" Then sqlcmd.CommandText &= "and " & parm_SQLFilter & " "              ' Dynamische Auswahl aus Vertreterauswahl und Suchfilter

        ' All dynamic conditions must be appended before this order by clause, because the text is
        ' built strictly in sequence.
        sqlcmd.CommandText &= "order by KDNAM,KDORT "
        ' The table was cleared above, so Fill loads a complete new result rather than merging
        ' with the previous one.
        datenadapter.Fill(DsKundenstamm.KundenListe)


        ' Turns the stored user numbers into display text: "0" becomes an empty cell, and any
        ' other value keeps its number and gets the text from getDIC appended after a space when
        ' that text is not empty, e.g. "17" becomes "17 " followed by the looked-up text.
        If AnwendungsSettings.SubAgents Then
            Dim Filt As String
            For Each dr As dsKundenstamm.KundenListeRow In DsKundenstamm.KundenListe
                If dr.KPAISUSR1 = "0" Then
                    dr.KPAISUSR1 = ""
                Else
                    Filt = getDIC(dicUSR, dr.KPAISUSR1, True)
                    If Filt <> "" Then
                        dr.KPAISUSR1 &= " " & Filt
                    End If
                End If
                If dr.KPAISUSR2 = "0" Then
                    dr.KPAISUSR2 = ""
                Else
                    Filt = getDIC(dicUSR, dr.KPAISUSR2, True)
                    If Filt <> "" Then
                        dr.KPAISUSR2 &= " " & Filt
                    End If
                End If
            Next
        End If

        ' Filter_KDNAM is reset after every load, so a value set by a caller affects at most one
        ' call.
        If Filter_KDNAM <> "" Then Filter_KDNAM = ""
    End Sub

    ''' <summary>
    ''' Returns the earliest order date of positions on articles with ARMAC=1 and a product group
    ''' below _PGR_Werbung. The aggregate query always returns one row; if no position matches, the
    ''' value is NULL, GetDateTime throws, the empty Catch swallows it, and Today is returned.
    ''' </summary>
    Function get_Main_Info() As Date
        Dim sqltext As String =
"
select min(AKBESTDAT) as AKBESTDAT,min(APSAI) as APSAI 
from LJAufKopf 
join LJAufPos on AKAUFKEY=APAUFKEY 
join ARTIKEL on ARARTKEY=APARTKEY 
where ARMAC=1 and ARPGR<@PGR_Werbung 
"
        Dim sqlcmd As New SqlCommand(sqltext, _sqlcon)
        sqlcmd.Parameters.Clear()
        ' The product group limit is passed as a typed parameter instead of being concatenated
        ' into the text.
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter With {.ParameterName = "@PGR_Werbung", .SqlDbType = SqlDbType.Int}).Value = _PGR_Werbung
        Dim reader As SqlDataReader = sqlcmd.ExecuteReader
        Dim AKBESTDAT = Today
        Dim APSAI = 0
        Try
            While reader.Read
                AKBESTDAT = reader.GetDateTime(reader.GetOrdinal("AKBESTDAT"))
                APSAI = reader.GetInt32(reader.GetOrdinal("APSAI"))
            End While
        Catch ex As Exception
        Finally
            ' The reader, then the command, are released in Finally so they are closed even after
            ' the swallowed exception.
            reader.Close()
            reader.Dispose()
            sqlcmd.Dispose()
        End Try
        Return AKBESTDAT
    End Function

    ''' <summary>
    ''' Each brand button adds a condition on customers with orders for an article of that ARMAR
    ''' value in the LJ or VJ order tables; the matching "no" button adds the negated condition. The
    ''' conditions are joined with " Or ", so checking both buttons of one pair matches every
    ''' customer.
    ''' </summary>
    Public Sub btnMAR_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnMAR_SM.CheckedChanged, btnMAR_OL.CheckedChanged, btnMAR_WB.CheckedChanged, btnMAR_SF.CheckedChanged, btnMAR_OP.CheckedChanged, btnMAR_noSM.CheckedChanged, btnMAR_noOL.CheckedChanged, btnMAR_noWB.CheckedChanged, btnMAR_noSF.CheckedChanged, btnMAR_noOP.CheckedChanged
        Dim FilterList As New List(Of String)
        If btnMAR_SM.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=1 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=1)")
        If btnMAR_noSM.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=1 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=1)")
        If btnMAR_OL.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=3 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=3)")
        If btnMAR_noOL.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=3 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=3)")
        If btnMAR_WB.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=5 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=5)")
        If btnMAR_noWB.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=5 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=5)")
        If btnMAR_SF.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=2 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=2)")
        If btnMAR_noSF.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=2 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=2)")
        If btnMAR_OP.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=4 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=4)")
        If btnMAR_noOP.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=4 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARMAR=4)")
        Dim sqlfilter As String = ""
        If FilterList.Count > 0 Then
            ' The brackets keep the " Or " conditions together when fill later joins this Tag with
            ' the other groups using " and ".
            sqlfilter = "(" & Join(FilterList.ToArray, " Or ") & ")"
            rpgMarke.Tag = sqlfilter
        Else
            rpgMarke.Tag = Nothing
        End If
        fill("")
    End Sub

    ''' <summary>
    ''' Main selects customers with a current order on or after the editor's date. no_Main selects
    ''' customers with current orders but none from that date on. Checked together, the or-join
    ''' matches every customer who has any LJAufKopf order.
    ''' </summary>
    Public Sub btnSAI_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnSAI_Main.CheckedChanged, btnSAI_no_Main.CheckedChanged
        Dim FilterList As New List(Of String)
        ' The date in the Saison group is built into the SQL as an ISO 'yyyy-MM-ddThh:mm:ss' literal.
        ' For example, 5 March 2024 becomes '2024-03-05T00:00:00'.
        Dim akbestdat As Date = CDate(datMAIN_Start.EditValue)
        ' Formatting with InvariantCulture keeps the literal independent of the user's regional
        ' settings.
        Dim dat As String = "'" & akbestdat.ToString("yyyy-MM-ddT00:00:00", System.Globalization.CultureInfo.InvariantCulture) & "'"
        If btnSAI_Main.Checked Then FilterList.Add($"KDKDN in (select distinct AKKDN from LJAufKopf where AKBESTDAT>={dat})")
        If btnSAI_no_Main.Checked Then FilterList.Add($"KDKDN in (select distinct AKKDN from LJAufKopf) and KDKDN not in (select distinct AKKDN from LJAufKopf where AKBESTDAT>={dat})")

        Dim sqlfilter As String = ""
        If FilterList.Count > 0 Then
            sqlfilter = "(" & Join(FilterList.ToArray, " or ") & ")"
            rpgSaison.Tag = sqlfilter
        Else
            rpgSaison.Tag = Nothing
        End If
        fill("")
    End Sub

    ''' <summary>
    ''' The three cases do not overlap: ordered in LJ, ordered only in VJ or HJ, or never ordered in
    ''' any of the three tables. Checking all three therefore selects every customer.
    ''' </summary>
    Public Sub btnAE_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAE_SAI_LJ.CheckedChanged, btnAE_SAI_VJ.CheckedChanged, btnAE_ALT.CheckedChanged
        Dim FilterList As New List(Of String)
        If btnAE_SAI_LJ.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf)")
        ' LJ customers are excluded first, so a customer who ordered in both years appears only
        ' under the LJ button.
        If btnAE_SAI_VJ.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf) and KDKDN in (select distinct AKKDN from VJAufKopf union select distinct AKKDN from HJAufKopf)")
        If btnAE_ALT.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf union select distinct AKKDN from VJAufKopf union select distinct AKKDN from HJAufKopf)")

        Dim sqlfilter As String = ""
        If FilterList.Count > 0 Then
            sqlfilter = "(" & Join(FilterList.ToArray, " or ") & ")"
            rpgAlterstruktur.Tag = sqlfilter
        Else
            rpgAlterstruktur.Tag = Nothing
        End If
        fill("")
    End Sub

    ''' <summary>
    ''' Each pair tests whether any order in the LJ, VJ or HJ tables has the given AKAEW code (25,
    ''' 26 or 50); the "no" variant negates that set.
    ''' </summary>
    Public Sub btnAEW_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAEW_B2B.CheckedChanged, btnAEW_EDI.CheckedChanged, btnAEW_TEL.CheckedChanged, btnAEW_noB2B.CheckedChanged, btnAEW_noEDI.CheckedChanged, btnAEW_noTEL.CheckedChanged
        Dim FilterList As New List(Of String)
        If btnAEW_B2B.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf where AKAEW=25 union select distinct AKKDN from VJAufKopf where AKAEW=25 union select distinct AKKDN from HJAufKopf where AKAEW=25)")
        If btnAEW_noB2B.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf where AKAEW=25 union select distinct AKKDN from VJAufKopf where AKAEW=25 union select distinct AKKDN from HJAufKopf where AKAEW=25)")
        If btnAEW_EDI.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf where AKAEW=26 union select distinct AKKDN from VJAufKopf where AKAEW=26 union select distinct AKKDN from HJAufKopf where AKAEW=26)")
        If btnAEW_noEDI.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf where AKAEW=26 union select distinct AKKDN from VJAufKopf where AKAEW=26 union select distinct AKKDN from HJAufKopf where AKAEW=26)")
        If btnAEW_TEL.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf where AKAEW=50 union select distinct AKKDN from VJAufKopf where AKAEW=50 union select distinct AKKDN from HJAufKopf where AKAEW=50)")
        If btnAEW_noTEL.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf where AKAEW=50 union select distinct AKKDN from VJAufKopf where AKAEW=50 union select distinct AKKDN from HJAufKopf where AKAEW=50)")

        Dim sqlfilter As String = ""
        ' Conditions are or-joined, so checking a button and its "no" partner removes the filter
        ' effect for that code.
        If FilterList.Count > 0 Then
            sqlfilter = "(" & Join(FilterList.ToArray, " or ") & ")"
            rpgAEW.Tag = sqlfilter
        Else
            rpgAEW.Tag = Nothing
        End If
        fill("")
    End Sub

    ''' <summary>
    ''' NOS and CUYL test article flags on positions in LJ and VJ orders, while Flyer tests order
    ''' headers with AKAEW=10; each has a negated partner.
    ''' </summary>
    Public Sub btnKAN_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKAN_noNOS.CheckedChanged, btnKAN_CUYL.CheckedChanged, btnKAN_NOS.CheckedChanged, btnKAN_Flyer.CheckedChanged, btnKAN_noCUYL.CheckedChanged, btnKAN_noFlyer.CheckedChanged
        Dim FilterList As New List(Of String)
        If btnKAN_NOS.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARNOS=1 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARNOS=1)")
        If btnKAN_noNOS.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL On ARARTKEY=APARTKEY where ARNOS=1 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARNOS=1)")
        If btnKAN_CUYL.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARCUL=1 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARCUL=1)")
        If btnKAN_noCUYL.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf join LJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARCUL=1 union select distinct AKKDN from VJAufKopf join VJAufPos on AKAUFKEY=APAUFKEY join ARTIKEL on ARARTKEY=APARTKEY where ARCUL=1)")
        If btnKAN_Flyer.Checked Then FilterList.Add("KDKDN in (select distinct AKKDN from LJAufKopf where AKAEW=10 union select distinct AKKDN from VJAufKopf where AKAEW=10)")
        If btnKAN_noFlyer.Checked Then FilterList.Add("KDKDN not in (select distinct AKKDN from LJAufKopf where AKAEW=10 union select distinct AKKDN from VJAufKopf where AKAEW=10)")

        Dim sqlfilter As String = ""
        If FilterList.Count > 0 Then
            sqlfilter = "(" & Join(FilterList.ToArray, " or ") & ")"
            rpgKanal.Tag = sqlfilter
        Else
            rpgKanal.Tag = Nothing
        End If

        fill("")
    End Sub

    ''' <summary>
    ''' Both conditions share rpgSonstiges.Tag, which btnS_no_WWW_CheckedChanged clears when the "≠
    ''' WWW" button is switched on.
    ''' </summary>
    Public Sub btnS_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnS_Mahnung.CheckedChanged, btnS_WKZ.CheckedChanged
        Dim FilterList As New List(Of String)
        ' A customer qualifies when the four dunning level amounts plus KFGUTHABEN together exceed
        ' zero.
        If btnS_Mahnung.Checked Then FilterList.Add("KDKDN in (select KFKDN from KUNDENFIBU where KFMAHNST1+KFMAHNST2+KFMAHNST3+KFMAHNST4+KFGUTHABEN>0)")
        ' Looks for invoice positions with the listed product groups in the LJ, VJ and HJ invoice
        ' tables.
        If btnS_WKZ.Checked Then FilterList.Add("KDKDN in (select distinct RKKDN from LJRECHKOPF join LJRECHPOS on RKRCHKEY=RPRCHKEY where RPPGR In (981, 982, 983, 984, 996) union select distinct RKKDN from VJRECHKOPF join VJRECHPOS on RKRCHKEY=RPRCHKEY where RPPGR in (981, 982, 983, 984, 996) union select distinct RKKDN from HJRECHKOPF join HJRECHPOS on RKRCHKEY=RPRCHKEY where RPPGR in (981, 982, 983, 984, 996))")

        Dim sqlfilter As String = ""
        If FilterList.Count > 0 Then
            sqlfilter = "(" & Join(FilterList.ToArray, " or ") & ")"
            rpgSonstiges.Tag = sqlfilter
        Else
            rpgSonstiges.Tag = Nothing
        End If
        fill("")
        ' Changing Mahnung or WKZ clears the grid's KDWWW filter unless the "≠ WWW" button is
        ' checked, because that filter belongs to the "≠ WWW" button.
        If Not btnS_no_WWW.Checked Then vwKunden.Columns("KDWWW").ClearFilter()
    End Sub

    ''' <summary>
    ''' Unlike the other buttons, this filter works on the grid only: it sets a column filter
    ''' showing rows whose KDWWW is empty, without reloading from the database.
    ''' </summary>
    Public Sub btnS_no_WWW_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnS_no_WWW.CheckedChanged
        ' The sender is late-bound, so its Name is compared to make sure only this button's event
        ' is handled.
        If sender.name = btnS_no_WWW.Name Then
            If sender.Checked Then
                ' When switched on, it drops the Mahnung/WKZ condition and reloads only if that
                ' condition was set, avoiding a needless query.
                If rpgSonstiges.Tag <> Nothing Then
                    rpgSonstiges.Tag = Nothing
                    fill("")
                End If
                vwKunden.Columns("KDWWW").FilterInfo = New ColumnFilterInfo("[KDWWW] = ''")
            Else
                vwKunden.Columns("KDWWW").ClearFilter()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the host react to title changes without polling the Titel field.
    ''' </summary>
    Public Event chg_Titel(Titel As String)
    Sub set_Titel(newTitel As String)
        Titel = newTitel
        RaiseEvent chg_Titel(Titel)
    End Sub

    ''' <summary>
    ''' Carries the customer number and this control's Name, so the host can tell which list raised
    ''' it.
    ''' </summary>
    Public Event vwKundenListeDoubleClick(KDNR As Integer, sender As String)
    Public Sub vwKundenListe_DoubleClick(sender As Object, e As MouseEventArgs) Handles vwKunden.DoubleClick
        ' The hit test maps the mouse position to a row handle; clicks on headers, group rows or
        ' empty space yield no data row, and the Nothing check below skips them.
        Dim hitinfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = vwKunden.CalcHitInfo(e.Location)
        Dim dr As dsKundenstamm.KundenListeRow = vwKunden.GetDataRow(hitinfo.RowHandle)
        If Not dr Is Nothing Then
            RaiseEvent vwKundenListeDoubleClick(dr.KPKDN, Me.Name)
        End If
    End Sub

    ''' <summary>
    ''' Opens the focused customer through the same event used for double-click.
    ''' </summary>
    Public Sub menKundenstamm_Click(sender As Object, e As EventArgs) Handles menKundenstamm.Click
        ' A negative handle means no data row is focused (for example a group row), so nothing is
        ' raised.
        If vwKunden.FocusedRowHandle < 0 Then Exit Sub

        ' GetRow returns a DataRowView, whose Row is cast to the typed KundenListe row to read
        ' KPKDN.
        Dim dr As dsKundenstamm.KundenListeRow = CType(CType(vwKunden.GetRow(vwKunden.FocusedRowHandle), System.Data.DataRowView).Row, dsKundenstamm.KundenListeRow)
        RaiseEvent vwKundenListeDoubleClick(dr.KPKDN, Me.Name)
    End Sub

    ''' <summary>
    ''' Exports the grid as it is shown, under the translated sheet name.
    ''' </summary>
    Public Sub btnF_XLS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnF_XLS.ItemClick
        CopyDXGridToExcel(dgKunden, sprache("Kundenliste"))
    End Sub

    ''' <summary>
    ''' Focusing the grid first lets the find panel open on the list the user sees.
    ''' </summary>
    Public Sub btnSuche_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSuche.CheckedChanged
        Me.vwKunden.Focus()
        If CBool(sender.checked) Then
            vwKunden.ShowFindPanel()
        Else
            vwKunden.HideFindPanel()
        End If
    End Sub

    Public Sub btnSTA_VO_NA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSTA_VO_NA.ItemClick
        Me.Cursor = Cursors.AppStarting

        ' Each cutoff is the earliest order date with AKAEW 1 or 10 on ARMAC=1 articles, falling
        ' back to the current time when none exists. HJ data is limited to the latest HJ season in
        ' SAISON2, both for its cutoff and its rows.
        Dim sql As String =
"
-- Variablen init
declare @KDN INT= 1000001

declare @LJ_STICHTAG DATE = (
select isnull(min(AKBESTDAT), CURRENT_TIMESTAMP) as AKBESTDAT 
from LJAufKopf 
left join LJAufPos on APAUFKEY=AKAUFKEY 
left join ARTIKEL on ARARTKEY=APARTKEY 
where AKAEW in (1, 10) and ARMAC=1 )

declare @VJ_STICHTAG DATE = (
select isnull(min(AKBESTDAT), CURRENT_TIMESTAMP) as AKBESTDAT
from VJAufKopf 
left join VJAufPos on APAUFKEY=AKAUFKEY 
left join ARTIKEL on ARARTKEY=APARTKEY 
where AKAEW in (1, 10) and ARMAC=1 )
declare @VVJ_STICHTAG DATE = (
select isnull(min(AKBESTDAT), CURRENT_TIMESTAMP) as AKBESTDAT
from HJAufKopf 
left join HJAufPos on APAUFKEY=AKAUFKEY 
left join ARTIKEL on ARARTKEY=APARTKEY 
where AKAEW in (1, 10) and APSAI=(select max(SASAI) from SAISON2 where SASAIKZ='HJ') and ARMAC=1 )

-- SQL Abfrage
select AKKDN,KDNAM,KDLND,KDPLZ,KDORT,MAMAR,MABEZ,sum(LJPEUR) as LJPEUR,sum(LJMEUR) as LJMEUR,sum(VJPEUR) as VJPEUR,sum(VJMEUR) as VJMEUR,sum(VVJPEUR) as VVJPEUR,sum(VVJMEUR) as VVJMEUR
from (
select AKKDN,MAMAR,MABEZ,case when AKBESTDAT<@LJ_STICHTAG then APEUR else 0 end as LJPEUR,case when AKBESTDAT>=@LJ_STICHTAG then APEUR else 0 end as LJMEUR, 0 as VJPEUR, 0 as VJMEUR, 0 as VVJPEUR, 0 as VVJMEUR 
from LJAufKopf 
join LJAufPos on APAUFKEY=AKAUFKEY 
left join Artikel on ARARTKEY=APARTKEY
left join Marke on MAMAR=isnull(ARMAR,APPBR)
where AKKDN not in (@KDN)  
union all
select AKKDN,MAMAR,MABEZ, 0 as LJPEUR, 0 as LJMEUR,case when AKBESTDAT<@VJ_STICHTAG then APEUR else 0 end as VJPEUR,case when AKBESTDAT>=@VJ_STICHTAG then APEUR else 0 end as VJMEUR, 0 as VVJPEUR, 0 as VVJMEUR 
from VJAufKopf 
join VJAufPos on APAUFKEY=AKAUFKEY 
left join Artikel on ARARTKEY=APARTKEY
left join Marke on MAMAR=isnull(ARMAR,APPBR)
where AKKDN not in (@KDN)  
union all
select AKKDN,MAMAR,MABEZ, 0 as LJPEUR, 0 as LJMEUR, 0 as VJPEUR, 0 as VJMEUR,case when AKBESTDAT<@VVJ_STICHTAG then APEUR else 0 end as VVJPEUR,case when AKBESTDAT>=@VVJ_STICHTAG then APEUR else 0 end as VVJMEUR 
from HJAufKopf 
join HJAufPos on APAUFKEY=AKAUFKEY 
left join Artikel on ARARTKEY=APARTKEY
left join Marke on MAMAR=isnull(ARMAR,APPBR)
where AKKDN not in (@KDN) and APSAI=(select max(SASAI) from SAISON2 where SASAIKZ='HJ')
) as T1
join Kunden on AKKDN=KDKDN 
group by AKKDN,KDNAM,KDLND,KDPLZ,KDORT,MAMAR,MABEZ 
order by AKKDN,MAMAR 
"
        ' Each entry pairs a result column with a .NET number format; n0 rounds to whole numbers
        ' with group separators, so 12345.6 shows as 12,346 plus the unit in an English culture.
        Dim format() As String = {"LJPEUR={0:n0} €", "LJMEUR={0:n0} €", "VJPEUR={0:n0} €", "VJMEUR={0:n0} €", "VVJPEUR={0:n0} €", "VVJMEUR={0:n0} €"}
        ' Removing ",MAMAR" and ",MABEZ" strips the brand from select, group by and order by in
        ' one step, e.g. "order by AKKDN,MAMAR" becomes "order by AKKDN". The join "on MAMAR=" has
        ' no leading comma, so it stays intact.
        If Not chkMarkenEinzeln.Checked Then
            sql = sql.Replace(",MAMAR", "").Replace(",MABEZ", "")
        End If
        If rdbMengen.Checked Then
            ' Replaces every "EUR" in the text, so APEUR becomes APMNG and LJPEUR becomes LJPMNG;
            ' the format strings are changed the same way so their column names still match, and
            ' the unit becomes "Stk.".
            sql = sql.Replace("EUR", "MNG")
            format = Array.ConvertAll(format, Function(s) s.Replace("EUR", "MNG").Replace("€", "Stk."))
        End If
        Dim dt = New DataTable
        ' A failed fill is reported by message box but does not stop the call to ExcelAusgabe
        ' below.
        Dim da As New SqlDataAdapter(sql, _sqlcon)
        Try
            da.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            da.Dispose()
        End Try
        ExcelAusgabe(sql, format, "Kunden_Vororder_Nachorder")
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub btnKunden_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKunden.ItemClick
        ' Passes an empty format array, so the whole Kunden table is exported without column
        ' formats.
        ExcelAusgabe("select * from Kunden", {}, "Kunden")
    End Sub

    ''' <summary>
    ''' Exports every order position from the VJ and LJ position-2 tables with customer, article,
    ''' EAN and price list data into an Excel sheet named "Kundenauftrag".
    ''' </summary>
    Public Sub btnKundenAuftrag_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKundenAuftrag.ItemClick
        ' Both halves of the union must keep the same column list and order. Rows are grouped on
        ' all descriptive columns, so AP2MNG is summed per group; the unit price is AP2EUR/AP2MNG,
        ' e.g. 59.90 over 2 gives 29.95. The doubled quotes in the VB literal become single quotes
        ' inside an Excel HYPERLINK formula in the URL column, and LEER1 to LEER4 produce four
        ' empty columns.
        Dim sql =
"
select AP2SAI,AKAUF,AKKDN,rtrim(KDNAM) as KDNAM,rtrim(KDNAM2) as KDNAM2,rtrim(KDSTR) as KDSTR,KDPLZ,rtrim(KDORT) as KDORT,KDLND,KPVBN,KPVBNMGL,'' as LEER1,'' as LEER2,'' as LEER3,'' as LEER4,AEEAN,ARLIEFDATVON,AP2KDWDATV,ARART,AP2FARBE,AP2GROCUP,rtrim(ARNAME) as ARNAME,cast(AP2EUR/AP2MNG as decimal(7,2)) as AP2EUR,PLVKP,AKBESTDAT,AKERFDAT,sum(AP2MNG) as AP2MNG, 
'=HYPERLINK(""https://360.shop.example/' + cast(AP2SAI as varchar) +'/' + cast(AP2ART as varchar) + '/ "")' as URL 
from VJAufKopf 
join VJAufPos2 on AP2AUFKEY=AKAUFKEY 
left join Artikel on ARARTKEY=AP2ARTKEY 
left join ArtikelEAN on AEARTKEY=AP2ARTKEY and AEFARBE=AP2FARBE and AEGROCUP=AP2GROCUP 
join Kunden on KDKDN=AKKDN 
left join Kunden_PBR on KPKDN=KDKDN and KPPBR=AP2PBR 
left join Preisliste_AIS on PLARTKEY=AP2ARTKEY and PLWAE=KPWAE and PLPRL=KPPRL 
group by AP2SAI,AKAUF,AKKDN,rtrim(KDNAM),rtrim(KDNAM2),rtrim(KDSTR),KDPLZ,rtrim(KDORT),KDLND,KPVBN,KPVBNMGL,AEEAN,ARLIEFDATVON,AP2KDWDATV,ARART,AP2FARBE,AP2GROCUP,rtrim(ARNAME),cast(AP2EUR/AP2MNG as decimal(7,2)),PLVKP,AKBESTDAT,AKERFDAT,'=HYPERLINK(""https://360.shop.example/' + cast(AP2SAI as varchar) +'/' + cast(AP2ART as varchar) + '/ "")' 
union all
select AP2SAI,AKAUF,AKKDN,rtrim(KDNAM) as KDNAM,rtrim(KDNAM2) as KDNAM2,rtrim(KDSTR) as KDSTR,KDPLZ,rtrim(KDORT) as KDORT,KDLND,KPVBN,KPVBNMGL,'' as LEER1,'' as LEER2,'' as LEER3,'' as LEER4,AEEAN,ARLIEFDATVON,AP2KDWDATV,ARART,AP2FARBE,AP2GROCUP,rtrim(ARNAME) as ARNAME,cast(AP2EUR/AP2MNG as decimal(7,2)) as AP2EUR,PLVKP,AKBESTDAT,AKERFDAT,sum(AP2MNG) as AP2MNG, 
'=HYPERLINK(""https://360.shop.example/' + cast(AP2SAI as varchar) +'/' + cast(AP2ART as varchar) + '/ "")' as URL 
from LJAufKopf 
join LJAufPos2 on AP2AUFKEY=AKAUFKEY 
left join Artikel on ARARTKEY=AP2ARTKEY 
left join ArtikelEAN on AEARTKEY=AP2ARTKEY and AEFARBE=AP2FARBE and AEGROCUP=AP2GROCUP 
join Kunden on KDKDN=AKKDN 
left join Kunden_PBR on KPKDN=KDKDN and KPPBR=AP2PBR 
left join Preisliste_AIS on PLARTKEY=AP2ARTKEY and PLWAE=KPWAE and PLPRL=KPPRL 
group by AP2SAI,AKAUF,AKKDN,rtrim(KDNAM),rtrim(KDNAM2),rtrim(KDSTR),KDPLZ,rtrim(KDORT),KDLND,KPVBN,KPVBNMGL,AEEAN,ARLIEFDATVON,AP2KDWDATV,ARART,AP2FARBE,AP2GROCUP,rtrim(ARNAME),cast(AP2EUR/AP2MNG as decimal(7,2)),PLVKP,AKBESTDAT,AKERFDAT,'=HYPERLINK(""https://360.shop.example/' + cast(AP2SAI as varchar) +'/' + cast(AP2ART as varchar) + '/ "")' 
order by AP2SAI,AKKDN,AEEAN 
"
        ' Runs through the same export routine as the other reports, with no column formats.
        ExcelAusgabe(sql, {}, "Kundenauftrag")
    End Sub

    Public Sub menDrucken_Click(sender As Object, e As EventArgs) Handles menDrucken.Click
        Drucken_Kundenliste()
    End Sub

    Public Sub btnF_PDF_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnF_PDF.ItemClick
        Drucken_Kundenliste()
    End Sub

    ''' <summary>
    ''' Prints the customers currently shown in the grid to a PDF in the temp folder, or opens the
    ''' report designer when cbxDesign is checked.
    ''' </summary>
    Public Sub Drucken_Kundenliste()
        Dim PDFName As String = ""
        PDFName = "Kundenliste.pdf"
        ' An older Kundenliste.pdf is deleted first; a failure is ignored and detected by the
        ' existence check that follows.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & PDFName) Then
            Try
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & PDFName)
            Catch ex As Exception
            End Try
        End If

        ' If the file survived the delete it is usually held open by a viewer, so the user is
        ' asked to close it and nothing is printed.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & PDFName) Then
            Dim ergebnis = MsgBox("PDF Bestellungen bereits geöffnet - bitte schliessen!", MsgBoxStyle.Information, sprache("Fehler"))
        Else
            Me.Cursor = Cursors.AppStarting
            dsAIS.KDNDruck.Clear()
            'Get Kunden
            Dim Rows = (From r In Enumerable.Range(0, vwKunden.RowCount) Select vwKunden.GetDataRow(r)).ToList
            ' The rows come from the grid view in its current order, so only rows passing the grid
            ' filters (including the KDWWW filter) are printed.
            For Each row As dsKundenstamm.KundenListeRow In Rows
                dsAIS.KDNDruck.AddKDNDruckRow(row.KPPBR, row.KPKDN, row.KDNAM, "", row.KPANSPR, row.KDSTR, row.KDLND, row.KDPLZ, row.KDORT, row.KPTELNR, row.KPWERBEKZ)
            Next
            ' KDNDruck was cleared above, so repeated prints never accumulate rows from earlier
            ' runs.
            LL.DataSource = dsAIS.KDNDruck
            LL.Variables.Add("_Statistikname", sprache("Kundenliste"))
            LL.Variables.Add("_Firma", _FIRNAM)
            ' The "Stand" value is taken from the first loaded row; with an empty list the
            ' variable is not added.
            If DsKundenstamm.KundenListe.Count > 0 Then LL.Variables.Add("_Stand", DsKundenstamm.KundenListe(0).KDAKTDAT)
            ' Removes the "DOMAIN\" prefix from the login name before it is printed.
            LL.Variables.Add("_Benutzer", _Benutzername.Replace("DOMAIN\", ""))
            LL.Variables.Add("_Statistikname", sprache("Kundenliste"))
            LL.Variables.Add("_Filter", "")

            Try
                ' Options are cleared each time so the settings of an earlier call do not carry
                ' over.
                LL.ExportOptions.Clear()
                LL.ExportOptions.Add("Export.Target", "PDF")
                LL.ExportOptions.Add("Export.File", PDFName)
                LL.ExportOptions.Add("Export.Path", My.Computer.FileSystem.SpecialDirectories.Temp & "\")
                LL.ExportOptions.Add("Export.Quiet", "1")
                LL.ExportOptions.Add("Export.ShowResult", "1")
                LL.AutoShowPrintOptions = False
                LL.NoParameterCheck = True
                If Not Check_Development() Then LL.LicensingInfo = "<LL_LICENSING_INFO>"
                LL.AddVarsToFields = True
                LL.Core.LlPreviewSetTempPath(My.Computer.FileSystem.SpecialDirectories.Temp & "\")
                ' The designer opens the same list project file that Print uses for the PDF
                ' export.
                If cbxDesign.Checked Then
                    LL.Design("Kundenstamm", combit.Reporting.LlProject.List, "Kundenstamm.lst", False)
                Else
                    LL.Print(combit.Reporting.LlProject.List, "Kundenstamm.lst", False, combit.Reporting.LlPrintMode.Export)
                End If
            Catch ex As Exception
                ' Any report error is shown as information; the cursor is reset afterwards in both
                ' cases.
                MessageBox.Show("Information: " & ex.Message & vbCrLf & "Fehler in List&Label aufgetreten:",
                     "Information",
                      MessageBoxButtons.OK,
                      MessageBoxIcon.Information)
            End Try
            Me.Cursor = Cursors.Default
        End If 'File bereit existing

    End Sub

End Class
End Namespace
