' Shows sales-representative commission settlements in two linked grids: a header grid with one
' summed row per representative, settlement date, VPPBR and currency, and a detail grid with the
' document lines behind the focused header row. init sets up the shared context menu, captions,
' colours and column visibility, then loads the headers. Focusing a header row reloads the details
' through fill_ProvPos. When sub-agents are enabled, print builds a report table for one
' settlement date, computes sub-agent shares and, for an all-sub-agent run, the main
' representative's remaining share, then exports it through List & Label to a PDF in the temp
' folder. The Stand field is set while print runs and feeds the report's "as of" text.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports C1.Win.C1SuperTooltip
Imports combit.Reporting

Namespace AIS
Public Class ctlProvision

    ''' <summary>
    ''' Localized window title, set in set_sprache.
    ''' </summary>
    Public Titel As String
    ''' <summary>
    ''' Holds the VPAKTDAT of the first row read by the last print query. DateTime.MinValue means
    ''' "not set yet" inside the loops.
    ''' </summary>
    Private Stand As DateTime

    ''' <summary>
    ''' Must run before the control is shown. The same context menu instance goes to both grids, and
    ''' its inserted entry calls dgProvPos_Click, so it always uses the detail grid's focused row,
    ''' even when opened from the header grid.
    ''' </summary>
    Public Sub init()

        Me.Visible = False
        Me.Dock = DockStyle.Fill

        Dim ContextMenu As ContextMenuStrip
        Dim ToolStripMenuProv As ToolStripMenuItem
        Dim ToolStripSeparatorProv As ToolStripSeparator

        ContextMenu = (New clsDXGridMenu(True)).Menu
        ToolStripMenuProv = New ToolStripMenuItem(spracheinstellungen.sprache("Kundenstamm"), Nothing, AddressOf dgProvPos_Click)
        ToolStripMenuProv.Font = New Font(New FontFamily("Tahoma"), 10, FontStyle.Bold)
        ' Inserting at index 0 and then 1 places the customer-master entry and a separator above
        ' the standard grid menu items.
        ContextMenu.Items.Insert(0, ToolStripMenuProv)

        ToolStripSeparatorProv = New ToolStripSeparator
        ContextMenu.Items.Insert(1, ToolStripSeparatorProv)

        Me.dgProvKopf.ContextMenuStrip = ContextMenu
        Me.dgProvKopf.Text = spracheinstellungen.sprache("Provision")
        Me.dgProvPos.ContextMenuStrip = ContextMenu
        Me.dgProvPos.Text = spracheinstellungen.sprache("Provision")

        set_sprache()
        'changecolor
        ChangeColor()

        ' The settlement ribbon group and the three sub-agent detail columns exist only for the
        ' SubAgents setting.
        rpgAbrechnung.Visible = anwendungssettings.subagents

        colKPAISUSR1.Visible = AnwendungsSettings.SubAgents
        colKPAISUSRPRZ.Visible = AnwendungsSettings.SubAgents
        colKPAISUSRPRVEUR.Visible = AnwendungsSettings.SubAgents

        ' The state column's visibility follows ShowStaat.
        colPPKDSTAAT.Visible = ShowStaat()

        ' The report-designer checkbox needs both the designer flag and sub-agent mode.
        cbxDesign.Visible = _LLDesigner AndAlso anwendungssettings.subagents

        ' Headers load last, after captions and column visibility are in place.
        fill_ProvisionsKopf()

    End Sub

    ''' <summary>
    ''' Saved grid layouts are applied only on the first time the control becomes visible. Later
    ''' show/hide cycles do not apply them again.
    ''' </summary>
    Private bolFirstLoad As Boolean = True

    Public Sub ctlProvision_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso bolFirstLoad Then
            bolFirstLoad = False
            AISUtils.DxGridLayout.SetLayoutToGridDX(vwProvKopf)
            AISUtils.DxGridLayout.SetLayoutToGridDX(vwProvPos)
        End If
    End Sub
    ''' <summary>
    ''' Reapplies every translatable caption and can be called again after a language change.
    ''' </summary>
    Public Sub set_sprache()
        Titel = spracheinstellungen.sprache("Provisionsabrechnung")

        Me.pagProvision.Text = spracheinstellungen.sprache("Provision")
        rpgOptionen.Text = spracheinstellungen.sprache("Optionen")
        rpgAbrechnung.Text = spracheinstellungen.sprache("Abrechnung")

        btnProvision.Caption = spracheinstellungen.sprache("Provision") & " " & spracheinstellungen.sprache("Untervertreter")
        txtUVTR.Caption = spracheinstellungen.sprache("Untervertreter")

        colPKABRDAT.Caption = spracheinstellungen.sprache("Abrechnung")
        colVPPBR.Caption = spracheinstellungen.sprache("Pbr")
        ' The EUR and document-currency columns share one caption because ShowCurrency makes only
        ' one of them visible at a time.
        colPKPRVEUR.Caption = spracheinstellungen.sprache("Provision")
        colPKPRVWAE.Caption = spracheinstellungen.sprache("Provision")
        colPKBELWAEKZ.Caption = spracheinstellungen.sprache("Wae")

        'Provision Position
        colPPSAI.Caption = spracheinstellungen.sprache("Saison")
        colPPKDN.Caption = spracheinstellungen.sprache("Kunde")
        colPPKDNAM.Caption = spracheinstellungen.sprache("Name")
        colPPKDLND.Caption = spracheinstellungen.sprache("Land")
        colPPKDSTAAT.Caption = spracheinstellungen.sprache("Staat")
        colPPKDPLZ.Caption = spracheinstellungen.sprache("PLZ")
        colPPKDORT.Caption = spracheinstellungen.sprache("Ort")
        colPPBELNR.Caption = spracheinstellungen.sprache("Beleg")
        colPPBELDAT.Caption = spracheinstellungen.sprache("Belegdatum")
        colPPBELEUR.Caption = spracheinstellungen.sprache("Belegbetrag")
        colPPBELWAE.Caption = spracheinstellungen.sprache("Belegbetrag")
        colPPBELWAEKZ.Caption = spracheinstellungen.sprache("Wae")
        colPPBELPRVPR.Caption = spracheinstellungen.sprache("Provision")
        colPPPRVEUR.Caption = spracheinstellungen.sprache("Prov.Betrag")
        colPPPRVWAE.Caption = spracheinstellungen.sprache("Prov.Betrag")

        colKPAISUSR1.Caption = spracheinstellungen.sprache("Untervertreter")
        colKPAISUSRPRZ.Caption = spracheinstellungen.sprache("Provision")
        colKPAISUSRPRVEUR.Caption = spracheinstellungen.sprache("Untervertreter") & " " & spracheinstellungen.sprache("Provision")


    End Sub
    Public Sub ChangeColor()
        Me.BackColor = AISUtils._Backcolor
    End Sub
    Public Sub finish()

    End Sub

    Public Sub fill_ProvisionsKopf()

        Dim da As SqlDataAdapter
        Dim sql As String

        Dim PrvEur As Decimal = Nothing
        Dim PrvWae As Decimal = Nothing

        Me.Cursor = Cursors.WaitCursor

        sql = String.Format(vbNewLine &
            "select VPVTR,VPABRDAT as PKABRDAT,VPPBR,VPBELWHRBZ as PKBELWAEKZ,sum(vpprveur) as PKPRVEUR,sum(vpprvwhr) as PKPRVWAE " & vbNewLine &
            "from VertreterProvision " & vbNewLine &
            "where VPFIR=@FIR {0}" & vbNewLine &
            "group by VPVTR,VPABRDAT,VPPBR,VPBELWHRBZ " & vbNewLine &
            "order by VPABRDAT desc,VPPBR " & vbNewLine, IIf(checkServer(), "and VPVTR=@VTR ", ""))

        ' Uses the shared connection _sqlcon and the company number _FIR.
        da = New SqlDataAdapter(sql, _sqlcon)
        da.SelectCommand.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        da.SelectCommand.Parameters.Add(New SqlParameter("@VTR", SqlDbType.Int)).Value = _VTR

        DsAIS1.ProvKopf.Clear()
        da.Fill(DsAIS1.ProvKopf)

        ' The grid's Tag keeps the SQL text that filled it.
        dgProvKopf.Tag = sql

        colPKPRVEUR.Visible = Not AnwendungsSettings.ShowCurrency
        colPKPRVWAE.Visible = AnwendungsSettings.ShowCurrency

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' A negative handle means no data row has focus, for example a group row. Rows without a valid
    ''' settlement date are ignored, so the detail grid keeps its previous contents.
    ''' </summary>
    Public Sub vwProvKopf_FocusedRowChanged(sender As Object, e As EventArgs) Handles vwProvKopf.FocusedRowChanged

        If vwProvKopf.FocusedRowHandle < 0 Then Exit Sub
        Dim row As dsAIS.ProvKopfRow = CType(CType(vwProvKopf.GetRow(vwProvKopf.FocusedRowHandle), DataRowView).Row, dsAIS.ProvKopfRow)
        If row.IsPKABRDATNull OrElse Not IsDate(row.PKABRDAT) Then Exit Sub

        fill_ProvPos(_FIR, row.VPVTR, row.PKABRDAT)

    End Sub
    ''' <summary>
    ''' Loads the document lines of one representative and settlement date. The left joins keep
    ''' provision lines that have no matching customer or Kunden_PBR row, and isnull turns the
    ''' missing sub-agent into 0. VPBELPRVPR/100 turns the stored percentage into a fraction, so 8
    ''' becomes 0.08.
    ''' </summary>
    Public Sub fill_ProvPos(FIR As Integer, VPVTR As Integer, PKABRDAT As Date)


        Dim da As SqlDataAdapter
        Dim sql As String

        sql = vbNewLine &
                "select VPBELDAT as PPBELDAT,VPBELNR as PPBELNR,VPSAI as PPSAI,VPKDN as PPKDN,rtrim(KDNAM) as PPKDNAM,KDLND as PPKDLND,KDSTATE as PPKDSTAAT,rtrim(KDPLZ) as PPKDPLZ,rtrim(KDORT) as PPKDORT,VPBELEUR as PPBELEUR,VPBELWHR as PPBELWAE,VPBELWHRBZ as PPBELWAEKZ,VPBELPRVPR/100 as PPBELPRVPR,VPPRVEUR as PPPRVEUR,VPPRVWHR as PPPRVWAE,isnull(KPAISUSR1, 0) as KPAISUSR1 " & vbNewLine &
                "from VertreterProvision " & vbNewLine &
                "left join Kunden on VPKDN=KDKDN " & vbNewLine &
                "left join Kunden_PBR on KPFIR=VPFIR and KPPBR=VPPBR and KPKDN=VPKDN " & vbNewLine &
                "where VPFIR=@FIR and VPVTR=@VTR and VPABRDAT=@ABRDAT " & vbNewLine &
                "order by PPBELDAT,PPBELNR " & vbNewLine

        da = New SqlDataAdapter(sql, _sqlcon)
        da.SelectCommand.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = FIR
        da.SelectCommand.Parameters.Add(New SqlParameter("@VTR", SqlDbType.Int)).Value = VPVTR
        da.SelectCommand.Parameters.Add(New SqlParameter("@ABRDAT", SqlDbType.DateTime)).Value = PKABRDAT

        DsAIS1.ProvPos.Clear()
        da.Fill(DsAIS1.ProvPos)

        dgProvPos.Tag = sql

        If AnwendungsSettings.SubAgents Then

            Dim UserName As String

            ' KPAISUSR1 arrives as a numeric id. The user name from dicUSR is appended, turning
            ' "12" into "12 " plus the name. Val still reads the leading 12, so the zero test
            ' below keeps working after the append.
            For Each r As dsAIS.ProvPosRow In DsAIS1.ProvPos

                UserName = CStr(getDIC(dicUSR, r.KPAISUSR1, True))

                If UserName <> "" Then r.KPAISUSR1 &= " " & UserName

                ' With no sub-agent, the share and the id text are cleared.
                If Val(r.KPAISUSR1) = 0 Then
                    r.KPAISUSRPRZ = 0
                    r.KPAISUSR1 = ""

                Else
                    ' PPBELPRVPR is already a fraction here, so SubCommission is divided before
                    ' comparing. The sub-agent rate is the smaller of the two. With SubCommission
                    ' 5: a line at 0.08 gets 0.05, and a line at 0.03 keeps 0.03.
                    If r.PPBELPRVPR < (AnwendungsSettings.SubCommission / 100) Then
                        r.KPAISUSRPRZ = r.PPBELPRVPR
                    Else
                        r.KPAISUSRPRZ = AnwendungsSettings.SubCommission / 100
                    End If
                End If

                ' The share is based on the document amount, not on the commission amount. For
                ' example, 1000 × 0.05 gives 50.
                r.KPAISUSRPRVEUR = r.PPBELEUR * r.KPAISUSRPRZ

            Next

        End If

        colPPBELEUR.Visible = Not AnwendungsSettings.ShowCurrency
        colPPBELWAE.Visible = AnwendungsSettings.ShowCurrency
        colPPPRVEUR.Visible = Not AnwendungsSettings.ShowCurrency
        colPPPRVWAE.Visible = AnwendungsSettings.ShowCurrency

    End Sub
    ''' <summary>
    ''' Prints for the focused header's settlement date, or today if that date is not valid. An
    ''' empty or non-numeric sub-agent box gives 0, which means all sub-agents.
    ''' </summary>
    Public Sub btnProvision_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProvision.ItemClick

        If vwProvKopf.FocusedRowHandle < 0 Then Exit Sub

        Dim row As dsAIS.ProvKopfRow = CType(CType(vwProvKopf.GetRow(vwProvKopf.FocusedRowHandle), DataRowView).Row, dsAIS.ProvKopfRow)

        Dim PKABRDAT As Date
        If IsDate(row.PKABRDAT) Then
            PKABRDAT = row.PKABRDAT
        Else
            PKABRDAT = Today
        End If

        print("SubCommission.lst", PKABRDAT, CInt(Val(txtUVTR.EditValue)))

    End Sub
    ''' <summary>
    ''' Builds and exports the sub-agent commission report for one settlement date. UVTR 0 selects
    ''' all sub-agents and also appends the main representatives' remaining shares.
    ''' </summary>
    Public Sub print(LL_Liste As String, PKABRDAT As Date, UVTR As Integer)

        Dim da As SqlDataAdapter
        Dim sql As String
        Dim dt, dt2 As dsAIS.ProvDruckenDataTable
        Dim PDFName As String

        dt = New dsAIS.ProvDruckenDataTable
        dt2 = New dsAIS.ProvDruckenDataTable
        PDFName = ""

        PDFName = LL_Liste.Replace(".lst", ".pdf")

        ' An old PDF with the same name is deleted first. If the delete fails because the file is
        ' still open, the second existence check shows a message and stops the run.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & PDFName) Then

            Try

                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & PDFName)

            Catch ex As Exception

            End Try

        End If

        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & PDFName) Then
            MsgBox("PDF Provisionsabrechnung ist bereits geöffnet - bitte schliessen!", MsgBoxStyle.Information, Spracheinstellungen.sprache("Fehler"))
            Exit Sub

        End If

        ' First query: only lines that have a sub-agent, optionally limited to one. The three
        ' share columns start at 0 and are filled client-side. Here VPBELPRVPR is still a
        ' percentage.
        sql = String.Format(vbNewLine &
            "select VPABRDAT,VPAKTDAT,VPFIR,VPVTR,VTNAM,VTSTR,VTLND,VTPLZ,VTORT,VTUSTPRZ,VTUID,VPKDN,isnull(KDNAM,' ') as KDNAM,isnull(KDLND,' ') as KDLND,isnull(KDPLZ,' ') as KDPLZ,isnull(KDORT,' ') as KDORT,VPBELDAT,VPBELNR,VPBELEUR,VPBELPRVPR,VPPRVEUR,VPPRVEUR/100*VTUSTPRZ as VPPRVEURUST,VPPRVEUR+(VPPRVEUR/100*VTUSTPRZ) as VPPRVEURBRUTTO,VPBELWHR,VPPRVWHR,VPPRVWHRBZ,isnull(KPAISUSR1, 0) as KPAISUSR1,USANREDE, 0 as KPAISUSRPRZ, 0 as KPAISUSRPRVEUR, 0 as KPAISUSRPRVWHR " & vbNewLine &
            "from VertreterProvision " & vbNewLine &
            "left join Vertreter on VPFIR=VTFIR and VPVTR=VTVTR " & vbNewLine &
            "left join Kunden on VPKDN=KDKDN " & vbNewLine &
            "left join Kunden_PBR on VPKDN=KPKDN and VPPBR=KPPBR " & vbNewLine &
            "left join [User] on KPAISUSR1=USUSR " & vbNewLine &
            "where VPABRDAT=@PKABRDAT and KPAISUSR1<>0 {0} " & vbNewLine &
            "order by VPFIR,VTNAM,KPAISUSR1,VPBELDAT,VPVTR,VPKDN,VPBELNR " & vbNewLine, IIf(UVTR <> 0, "and KPAISUSR1=" & UVTR.ToString, ""))

        da = New SqlDataAdapter(sql, _sqlcon)
        da.SelectCommand.Parameters.Add(New SqlParameter("@PKABRDAT", SqlDbType.Date)).Value = PKABRDAT

        Try

            dt.Clear()
            da.Fill(dt)

            Stand = DateTime.MinValue
            For Each r As dsAIS.ProvDruckenRow In dt
                ' Stand takes the first row's VPAKTDAT.
                If Stand = DateTime.MinValue Then Stand = r.VPAKTDAT
                'Dies führte zu einem Fehler, da auch Vertreter angezeigt wurden, welche keine Untervertreter als substitute hatten
                'Solange dieser Datensatz min. in einem Provisionsdatensatz auftauchte, wurde es als ganzes angezeigt
                If Val(r.KPAISUSR1) = 0 Then
                    r.KPAISUSRPRZ = 0
                    r.KPAISUSR1 = ""

                Else

                    ' The comparison is done in percent and divided afterwards. For example, 8
                    ' against SubCommission 5 gives 0.05. The same rate is applied to both the EUR
                    ' amount and the document-currency amount.
                    If r.VPBELPRVPR < AnwendungsSettings.SubCommission Then
                        r.KPAISUSRPRZ = r.VPBELPRVPR / 100
                    Else
                        r.KPAISUSRPRZ = AnwendungsSettings.SubCommission / 100
                    End If


                End If

                r.KPAISUSRPRVEUR = r.VPBELEUR * r.KPAISUSRPRZ
                r.KPAISUSRPRVWHR = r.VPBELWHR * r.KPAISUSRPRZ

            Next

            ' Only for an all-sub-agent run. Every line of the date is reloaded to compute what
            ' remains for the main representative.
            If UVTR = 0 Then
                sql = vbNewLine &
                    "select VPABRDAT,VPAKTDAT,VPFIR,VPVTR,VTNAM,VTSTR,VTLND,VTPLZ,VTORT,VTUSTPRZ,VTUID,VPKDN,isnull(KDNAM,' ') as KDNAM,isnull(KDLND,' ') as KDLND,isnull(KDPLZ,' ') as KDPLZ,isnull(KDORT,' ') as KDORT,VPBELDAT,VPBELNR,VPBELEUR,VPBELPRVPR,VPPRVEUR,VPPRVEUR/100*VTUSTPRZ as VPPRVEURUST,VPPRVEUR+(VPPRVEUR/100*VTUSTPRZ) as VPPRVEURBRUTTO,VPBELWHR,VPPRVWHR,VPPRVWHRBZ,isnull(KPAISUSR1, 0) as KPAISUSR1,USANREDE, 0 as KPAISUSRPRZ, 0 as KPAISUSRPRVEUR, 0 as KPAISUSRPRVWHR " & vbNewLine &
                    "from VertreterProvision " & vbNewLine &
                    "left join Vertreter on VPFIR=VTFIR and VPVTR=VTVTR " & vbNewLine &
                    "left join Kunden on VPKDN=KDKDN " & vbNewLine &
                    "left join Kunden_PBR on VPKDN=KPKDN and VPPBR=KPPBR " & vbNewLine &
                    "left join [USER] on KPAISUSR1=USUSR " & vbNewLine &
                    "where VPABRDAT=@PKABRDAT " & vbNewLine &
                        "order by VPFIR,VPBELDAT,VPVTR,VPKDN,VPBELNR " & vbNewLine

                da = New SqlDataAdapter(sql, _sqlcon)
                da.SelectCommand.Parameters.Add(New SqlParameter("@PKABRDAT", SqlDbType.Date)).Value = PKABRDAT

                dt2.Clear()
                da.Fill(dt2)

                ' Stops with a message when the settlement date has no provision lines at all.
                If dt2.Rows.Count = 0 Then
                    MsgBox("Für das ausgewählte Provisionsmonat " & PKABRDAT.ToShortDateString & " existieren keine Untervertreterprovisionen", MsgBoxStyle.Exclamation, "Fehler")
                    Exit Sub

                End If

                Stand = DateTime.MinValue
                For Each r As dsAIS.ProvDruckenRow In dt2

                    If Stand = DateTime.MinValue Then Stand = r.VPAKTDAT

                    ' Without a sub-agent, the main representative keeps the full rate. Otherwise
                    ' it keeps only the excess over SubCommission: 8 − 5 gives 0.03. For 4 − 5 the
                    ' rate stays at the query's 0, and the row is not added.
                    If r.KPAISUSR1 = 0 Then
                        r.KPAISUSRPRZ = r.VPBELPRVPR / 100
                    Else
                        If (r.VPBELPRVPR - AnwendungsSettings.SubCommission) > 0 Then
                            r.KPAISUSRPRZ = (r.VPBELPRVPR - AnwendungsSettings.SubCommission) / 100
                        End If
                    End If
                    r.KPAISUSRPRVEUR = r.VPBELEUR * r.KPAISUSRPRZ
                    r.KPAISUSRPRVWHR = r.VPBELWHR * r.KPAISUSRPRZ
                    ' Overwriting the sub-agent id and salutation with _AISGruppe and _VTRNAM
                    ' makes these rows group as one extra recipient in the report.
                    r.KPAISUSR1 = CShort(_AISGruppe)
                    r.USANREDE = _VTRNAM
                    r.KDSTAAT = " "

                    ' Copies the values into dt as a new row, because a DataRow cannot belong to
                    ' two tables. Zero-rate rows are dropped.
                    If r.KPAISUSRPRZ <> 0 Then dt.AddProvDruckenRow(r.VPABRDAT, r.VPAKTDAT, r.VPFIR, r.VPVTR, r.VTNAM, r.VTSTR, r.VTLND, r.VTPLZ, r.VTORT, r.VTUSTPRZ, r.VTUID, r.VPKDN, r.KDNAM, r.KDLND, r.KDSTAAT, r.KDPLZ, r.KDORT, r.VPBELDAT, r.VPBELNR, r.VPBELEUR, r.VPBELPRVPR, r.VPPRVEUR, r.VPPRVEURUST, r.VPPRVEURBRUTTO, r.VPBELWHR, r.VPPRVWHR, r.VPPRVWHRBZ, r.KPAISUSR1, r.USANREDE, r.KPAISUSRPRZ, r.KPAISUSRPRVEUR, r.KPAISUSRPRVWHR)
                Next
            End If

            'This block of Variables in only temporary: With LL21 we are able to add sprache ind the print section directly.
            'This will avoid any further problems!
            LL.Variables.Add("_Abrechnung", Spracheinstellungen.sprache("Abrechnung"))
            ' Passes translated labels as report variables so the layout can show them in the
            ' current language.
            LL.Variables.Add("_Beleg", Spracheinstellungen.sprache("Beleg"))
            LL.Variables.Add("_Belegbetrag", Spracheinstellungen.sprache("Belegbetrag"))
            LL.Variables.Add("_Datum", Spracheinstellungen.sprache("Datum").ToLower)
            LL.Variables.Add("_Kunde", Spracheinstellungen.sprache("Kunde"))
            LL.Variables.Add("_Netto", Spracheinstellungen.sprache("Netto"))
            LL.Variables.Add("_Nr", Spracheinstellungen.sprache("Nr."))
            LL.Variables.Add("_Nummer", Spracheinstellungen.sprache("Nummer").ToLower)
            LL.Variables.Add("_Plz", Spracheinstellungen.sprache("Plz"))
            LL.Variables.Add("_Provisionsabrechnung", Spracheinstellungen.sprache("Provisionsabrechnung"))
            LL.Variables.Add("_Prov", Spracheinstellungen.sprache("Prov."))
            LL.Variables.Add("_Provision", Spracheinstellungen.sprache("Provision"))
            LL.Variables.Add("_Seite", Spracheinstellungen.sprache("Seite"))
            LL.Variables.Add("_Total", Spracheinstellungen.sprache("Total"))
            LL.Variables.Add("_Vtr", Spracheinstellungen.sprache("Vtr"))
            LL.Variables.Add("_Zeitraum", Spracheinstellungen.sprache("Zeitraum"))
            ' Removes a fixed domain prefix from the Windows account name.
            LL.Variables.Add("_Benutzer", My.User.Name.Replace("WELLAREL\", ""))


            LL.Variables.Add("ABRDAT", PKABRDAT)
            ' The month name is looked up through sprache, so it appears in the UI language.
            LL.Variables.Add("_Abrechnungsmonat", Spracheinstellungen.sprache(PKABRDAT.ToString("MMMM")) & " " & PKABRDAT.ToString("yyy"))
            ' Stand is MinValue here if no row was read, and that date is then printed.
            LL.Variables.Add("_Stand", Spracheinstellungen.sprache("Stand") & " " & Stand.ToShortDateString)

            ' Export goes silently to the temp folder under the name checked earlier, and the
            ' finished PDF is then opened.
            LL.ExportOptions.Clear()
            LL.ExportOptions.Add("Export.Target", "PDF")
            LL.ExportOptions.Add("Export.File", PDFName)
            LL.ExportOptions.Add("Export.Path", My.Computer.FileSystem.SpecialDirectories.Temp & "\")
            LL.ExportOptions.Add("Export.Quiet", "1")
            LL.ExportOptions.Add("Export.ShowResult", "1")

            LL.AutoShowPrintOptions = False
            LL.NoParameterCheck = True

            ' Licensing info is set only outside the development environment.
            If Check_Development() = False Then
                LL.LicensingInfo = "YOUR_LL_LICENSING_INFO"
            End If
            ' Report variables also become available as fields, and the preview uses the temp
            ' folder.
            LL.AddVarsToFields = True
            LL.Core.LlPreviewSetTempPath(My.Computer.FileSystem.SpecialDirectories.Temp & "\")

            ' Enter the tag dataset
            LL.DataSource = dt

            ' Start LL designer
            If cbxDesign.Checked Then
                ' With the checkbox set, the layout opens in the designer instead of being
                ' exported.
                LL.Design("Untervertreterprovision", LlProject.List, LL_Liste, False)
            Else
                'Normale List&Label Ausgabe
                LL.Print(LlProject.List, LL_Liste, False, LlPrintMode.Export)
            End If

        Catch expt As Exception
            ' Any failure while querying or building the report is shown as a message.
            System.Windows.Forms.MessageBox.Show("Information: " & expt.Message & vbNewLine & "List&Label Detailmeldung:", "Information", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Exports only the detail grid.
    ''' </summary>
    Public Sub btnExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcel.ItemClick
        CopyDXGridToExcel(dgProvPos, Spracheinstellungen.sprache("Provision"))
    End Sub

    ''' <summary>
    ''' Focuses the detail view, then shows or hides its find panel from the late-bound Checked
    ''' state of the sender.
    ''' </summary>
    Public Sub btnSuche_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSuche.CheckedChanged

        Me.vwProvPos.Focus()
        If sender.checked Then
            vwProvPos.ShowFindPanel()
        Else
            vwProvPos.HideFindPanel()
        End If
    End Sub
    ''' <summary>
    ''' Shows a tooltip with the VPPBR description for header cells in the VPPBR column. The tooltip
    ''' is cleared first, so moving to another cell or column removes an old text.
    ''' </summary>
    Public Sub dgProvKopf_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgProvKopf.MouseMove

        Dim hInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        hInfo = vwProvKopf.CalcHitInfo(e.Location)

        ' The row is Nothing when the mouse is not over a data row, and that case clears the
        ' tooltip.
        Dim row As dsAIS.ProvKopfRow = CType(vwProvKopf.GetDataRow(hInfo.RowHandle), dsAIS.ProvKopfRow)

        If Not hInfo.InRowCell OrElse row Is Nothing Then
            Me.C1SuperTooltip1.SetToolTip(vwProvKopf.GridControl, Nothing)
            Exit Sub

        End If

        Me.C1SuperTooltip1.SetToolTip(vwProvKopf.GridControl, Nothing)

        Dim Inhalt As String = ""

        If hInfo.Column.FieldName = colVPPBR.FieldName Then
            ' dicPBR2 is checked before dicPBR. If neither has the key, the content stays empty
            ' and no tooltip is set.
            If dicPBR2.ContainsKey(row.VPPBR) Then
                Inhalt = "<font size='5'>" & (dicPBR2.Item(row.VPPBR)) & "</font>"
            Else
                If dicPBR.ContainsKey(row.VPPBR) Then
                    Inhalt = "<font size='5'>" & (dicPBR.Item(row.VPPBR)) & "</font>"
                End If
            End If

        End If

        If Inhalt <> "" Then Me.C1SuperTooltip1.SetToolTip(vwProvKopf.GridControl, Inhalt)

    End Sub

    ''' <summary>
    ''' Lets the host open another module at a given record and tab.
    ''' </summary>
    Public Event show_AISModul(Modul As String, Nr As Integer, Tab As String)
    ''' <summary>
    ''' Used both by the double-click and by the context-menu entry. It opens the customer master
    ''' for the focused detail row's PPKDN, and a customer number of 0 does nothing.
    ''' </summary>
    Public Sub dgProvPos_Click(sender As Object, e As EventArgs) Handles dgProvPos.DoubleClick

        Dim dr As DataRow = vwProvPos.GetDataRow(vwProvPos.FocusedRowHandle)
        If dr Is Nothing Then Exit Sub
        Dim KDN As Integer = CInt(dr.Item("PPKDN"))
        If KDN <> 0 Then

            RaiseEvent show_AISModul("Kundenstamm", KDN, "tabAllgemein")

        End If

    End Sub

End Class
End Namespace
