' Hosts a customer list page and opens one detail tab per customer number in a DevExpress tab
' pane. init must run first: it creates the dataset, docks and initializes the list control, then
' applies language and colors. A double-click in the list, or a call to fill, goes to
' add_KundenPage, which reuses a tab whose Tag matches the customer number or builds a new detail
' control. Each new tab gets a tooltip that get_Tooltip_KDN builds from two queries on the shared
' connection _sqlcon. Title changes from either child control are passed upward with -1 as the
' control number.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Navigation

Namespace AIS
Public Class ctlKD
#Region "subs"
    Public Sub init()
        Me.Dock = DockStyle.Fill
        ' Replaces the dataset instance created by the field initializer, so each init call starts
        ' from a fresh dataset.
        dsKD = New dsKundenstamm
        pagKundenListe.Controls.Add(CtlKD_Liste1)
        CtlKD_Liste1.Dock = DockStyle.Fill
        ' The list control is added and docked before its own init runs.
        CtlKD_Liste1.init()
        set_sprache()
        ChangeColor()
    End Sub
    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
        Me.BackgroundImage = _BackgroundImage
        Me.BackgroundImageLayout = ImageLayout.Stretch
        ' Only the two field controls are recolored here; detail controls created in
        ' add_KundenPage are not reached by this call.
        CtlKD_Kunde1.ChangeColor()
        CtlKD_Liste1.ChangeColor()
    End Sub
    Public Sub finish()
        CtlKD_Kunde1.finish()
        CtlKD_Liste1.finish()
    End Sub
    Public Sub set_sprache()
        Me.Text = sprache("Kundenstamm")
        pagKundenListe.Caption = sprache("Kundenliste")
        menKopieren.Text = sprache("Kopieren in Zwischenablage")
        menExcel.Text = sprache("Kopieren in Excel")
        menLayoutRestore.Text = sprache("Wiederherstellen original Layout")
        ' Language changes cascade to both child controls after this control's own captions are
        ' set.
        CtlKD_Kunde1.set_sprache()
        CtlKD_Liste1.set_sprache()
    End Sub
#End Region

    '################global################################################################################
    Public Titel As String
    Friend WithEvents dsKD As New dsKundenstamm
    Public memCKKDN As Integer

    '################Kundenliste##########################################################################
    Private WithEvents CtlKD_Liste1 As New ctlKD_Liste
    '################Kundendetails########################################################################
    Private WithEvents CtlKD_Kunde1 As New ctlKD_Kunde

    ''' <summary>
    ''' The list raises the customer number, and the detail view always opens on the "tabAllgemein"
    ''' tab.
    ''' </summary>
    Public Sub vwKundenListe_DoubleClick(KDNR As Integer, sender As Object) Handles CtlKD_Liste1.vwKundenListeDoubleClick
        add_KundenPage(KDNR, "tabAllgemein")
    End Sub
    Public Sub add_KundenPage(KDNR As Integer, Tab As String)
        ' If a page already carries this customer number in its Tag, that page is selected and
        ' nothing new is built.
        For Each pg As TabNavigationPage In Me.TabPane1.Pages
            If pg.Tag = KDNR Then
                Me.TabPane1.SelectedPage = pg
                Exit Sub
            End If
        Next
        ' The new detail control is initialized before a tab is selected and the customer is
        ' loaded into it.
        Dim ctlKD_Kunde As New ctlKD_Kunde
        ctlKD_Kunde.init()
        ctlKD_Kunde.selectTab(Tab)
        ctlKD_Kunde.fill(KDNR)
        ctlKD_Kunde.Dock = DockStyle.Fill

        ' The detail control's parent is the tab page it is added to below, so closing removes
        ' that page, selects the last remaining page, and disposes the page together with its
        ' controls.
        AddHandler ctlKD_Kunde.CloseTab, Sub(ctl, e)
                                             Dim pgClose As TabNavigationPage = ctl.parent
                                             Me.TabPane1.Pages.Remove(pgClose)
                                             Me.TabPane1.SelectedPage = Me.TabPane1.Pages.Last
                                             pgClose.Dispose()
                                         End Sub
        Me.TabPane1.AddPage(KDNR.ToString, "page" & Me.TabPane1.Pages.Count.ToString).Controls.Add(ctlKD_Kunde)
        Me.TabPane1.SelectedPage = Me.TabPane1.Pages.Last
        Me.TabPane1.SelectedPage.Name = "page" & Me.TabPane1.Pages.Count.ToString
        ' The Tag set here is what the duplicate check at the top of this method compares against.
        Me.TabPane1.SelectedPage.Tag = KDNR
        Me.TabPane1.SelectedPage.SuperTip = get_Tooltip_KDN(KDNR)
        ' MaxWidth and HTML are set on the tooltip object that the preceding call just built.
        Me.TabPane1.SelectedPage.SuperTip.MaxWidth = 450
        Me.TabPane1.SelectedPage.SuperTip.AllowHtmlText = True
    End Sub

    ''' <summary>
    ''' Builds three parts: the customer name as a bold header, an address and contact block, and,
    ''' when present, the latest order date per entry channel.
    ''' </summary>
    Public Function get_Tooltip_KDN(KDN As Integer) As DevExpress.Utils.SuperToolTip
        Dim tTip1 As New DevExpress.Utils.SuperToolTip()
        Dim tiFaxMail As New DevExpress.Utils.ToolTipItem
        Dim tiAnschrift As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim tiBewegungen As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ' The first_value window columns return the partition's first row for every row of the
        ' customer, so DISTINCT collapses the contact joins to one row.
        Dim sql As String = vbCrLf & "select distinct KDKDN as KPKDN,rtrim(KDNAM) as KDNAM,rtrim(KDNAM2) as KDNAM2,rtrim(KDNAM3) as KDNAM3,rtrim(KDSTR) as KDSTR," & vbCrLf &
                            "rtrim(KDLND) as KDLND,rtrim(KDSTATE) as  KDSTATE,rtrim(KDPLZ) as KDPLZ,rtrim(KDORT) as KDORT,KDWWW,rtrim(KDHVEMAIL) as KDHVEMAIL," & vbCrLf &
                            "first_value(rtrim(KPANSPR))	 over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPANSPR," & vbCrLf &
                            "first_value(rtrim(KPTELVW)+' '+ rtrim(KPTELNR)) over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as KPTELNR," & vbCrLf &
                            "first_value(rtrim(VBNAM))	 over (PARTITION BY KDKDN ORDER BY KDKDN ROWS UNBOUNDED PRECEDING) as VBNAM " & vbCrLf &
                            "from KUNDEN" & vbCrLf &
                            "join KUNDEN_PBR on KPKDN=KDKDN " & vbCrLf &
                            "left join VERBAND on KPFIR=VBFIR and KPPBR=VBPBR and KPVBN=VBVBN " & vbCrLf &
                            "where KDKDN=@KDN and KPPBR in (1,2)" & vbCrLf
        Dim cmd As SqlCommand

        cmd = New SqlCommand(sql, _sqlcon)
        cmd.Parameters.Clear()
        cmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        ' ExecuteReader runs outside the Try, so a query failure propagates to the caller instead
        ' of reaching the Catch below.
        Dim reader As SqlDataReader = cmd.ExecuteReader
        Try
            ' Text fields are reassigned on each row, so if several rows come back the last one
            ' wins; with no rows the items stay empty.
            While reader.Read()
                ' GetString throws on database nulls, and that exception lands in the Catch. Only
                ' KDHVEMAIL is read through ToString, which turns a null into an empty string.
                tiFaxMail.Text = reader.GetString(reader.GetOrdinal("KDNAM"))
                tiFaxMail.Font = New Font(tiFaxMail.Font.FontFamily, 15, FontStyle.Bold)

                tiAnschrift.Text = reader.GetString(reader.GetOrdinal("KDNAM2"))
                If Not String.IsNullOrEmpty(reader.GetString(reader.GetOrdinal("KDNAM3"))) Then
                    tiAnschrift.Text &= Environment.NewLine & reader.GetString(reader.GetOrdinal("KDNAM3"))
                End If
                tiAnschrift.Text &= Environment.NewLine & reader.GetString(reader.GetOrdinal("KDSTR"))
                ' Joins country, postal code and city as "country-postcode city" on one line.
                tiAnschrift.Text &= Environment.NewLine & reader.GetString(reader.GetOrdinal("KDLND")) & "-" & reader.GetString(reader.GetOrdinal("KDPLZ")) & " " & reader.GetString(reader.GetOrdinal("KDORT"))

                tiAnschrift.Text &= Environment.NewLine & Environment.NewLine & "<b>" & sprache("Kontakt") & "</b>" & Environment.NewLine
                If Not String.IsNullOrEmpty(reader.GetString(reader.GetOrdinal("KPANSPR"))) Then
                    tiAnschrift.Text &= reader.GetString(reader.GetOrdinal("KPANSPR")) & "  "
                End If
                If Not String.IsNullOrEmpty(reader.GetString(reader.GetOrdinal("KPTELNR"))) Then
                    tiAnschrift.Text &= reader.GetString(reader.GetOrdinal("KPTELNR"))
                End If
                If Not String.IsNullOrEmpty(reader("KDHVEMAIL").ToString) Then
                    tiAnschrift.Text &= Environment.NewLine & reader("KDHVEMAIL").ToString
                End If
                If Not String.IsNullOrEmpty(reader.GetString(reader.GetOrdinal("KDWWW"))) Then
                    tiAnschrift.Text &= Environment.NewLine & reader.GetString(reader.GetOrdinal("KDWWW"))
                End If
                tiAnschrift.Font = New Font(tiAnschrift.Font.FontFamily, 12)

                tiAnschrift.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
            End While
        Catch ex As System.Exception
            ' On any read error the exception text replaces the header item's text.
            tiFaxMail.Text = ex.Message
        Finally
            reader.Close()
            reader.Dispose()
            cmd.Dispose()
        End Try

        ' Unions the three order header tables for this customer and keeps the newest order date
        ' per entry channel, newest first.
        sql = vbCrLf & "select AKAEW,AWBEZ,max(AKBESTDAT) as AKBESTDAT from " & vbCrLf &
            "(" & vbCrLf &
            "select AKAEW,AKBESTDAT from LJAufKopf where AKKDN=@KDN and AKAEW in (1, 10, 25, 26, 50) " & vbCrLf &
            "union all " & vbCrLf &
            "select AKAEW,AKBESTDAT from VJAufKopf where AKKDN=@KDN and AKAEW in (1, 10, 25, 26, 50) " & vbCrLf &
            "union all" & vbCrLf &
            "select AKAEW,AKBESTDAT from HJAufKopf where AKKDN=@KDN and AKAEW in (1, 10, 25, 26, 50) " & vbCrLf &
            ") as T " & vbCrLf &
            "join AUFTRAGSEINGANGSWEG on AWAEW=AKAEW" & vbCrLf &
            "group by AKAEW,AWBEZ " & vbCrLf &
            "order by AKBESTDAT desc,AWBEZ " & vbCrLf

        cmd = New SqlCommand(sql, _sqlcon)
        cmd.Parameters.Clear()
        cmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        reader = cmd.ExecuteReader
        tiBewegungen.Text = ""
        Try
            While reader.Read()
                ' The Replace removes that phrase from the channel description so the line stays
                ' short.
                tiBewegungen.Text &= reader.GetDateTime(reader.GetOrdinal("AKBESTDAT")).ToShortDateString & "  " & reader.GetString(reader.GetOrdinal("AWBEZ")).Replace("Kundenauftrag (tel/schriftl", "") & Environment.NewLine
            End While
        Catch ex As System.Exception
            tiBewegungen.Text = ex.Message
        Finally
            reader.Close()
            reader.Dispose()
            cmd.Dispose()
        End Try
        ' The heading and font are added only when a row or an error message produced text.
        If Not String.IsNullOrEmpty(tiBewegungen.Text) Then
            tiBewegungen.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
            tiBewegungen.Text = "<b>" & sprache("Bewegungen") & "</b>" & Environment.NewLine & tiBewegungen.Text
            tiBewegungen.Font = New Font(tiBewegungen.Font.FontFamily, 12)
        End If

        tTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        tTip1.Items.Add(tiFaxMail)
        tTip1.Items.AddSeparator()
        tTip1.Items.Add(tiAnschrift)
        ' The separator and the history item appear only when there is history text, so customers
        ' without orders show just the name and address.
        If Not String.IsNullOrEmpty(tiBewegungen.Text) Then
            tTip1.Items.AddSeparator()
            tTip1.Items.Add(tiBewegungen)
        End If
        Return tTip1
    End Function
    ''' <summary>
    ''' Public entry point that opens or reselects a customer tab on a given sub-tab.
    ''' </summary>
    Public Sub fill(KDNR As Integer, Tab As String)
        add_KundenPage(KDNR, Tab)
    End Sub

    '################Titel########################################################################
    Public Event chg_Titel(ByVal Titel As String, CtlNr As Integer)
    ''' <summary>
    ''' Handles title events from both child controls. It stores the title and raises it with -1 as
    ''' the control number.
    ''' </summary>
    Public Sub set_Titel(ByVal newTitel As String) Handles CtlKD_Liste1.chg_Titel, CtlKD_Kunde1.chg_Titel
        Titel = newTitel
        RaiseEvent chg_Titel(Titel, -1)
    End Sub

End Class
End Namespace
