' Customer master: the customer module on the seeded database AIS212 of the SQL Server stand-in
' (started as in .ci/test). The ini is written fresh into a temporary folder, so the program's defaults apply.
Imports AIS

Public Class CustomerTests

    Private Shared Sub Anmelden()
        Environment.SetEnvironmentVariable("AIS_INIPATH", IO.Path.Combine(IO.Path.GetTempPath(), "ais_customer_tests_" & Process.GetCurrentProcess.Id.ToString))
        IO.Directory.CreateDirectory(Environment.GetEnvironmentVariable("AIS_INIPATH"))
        If AISUtils._sqlcon.State = ConnectionState.Open Then Exit Sub
        AISUtils.loadIni()
        Dim r As String = AISUtils.DBConnect("Open", "AIS212")
        Assert.False(r.StartsWith(">"), r)
    End Sub

    Private Shared Function Finde(Of T As Control)(ByVal wurzel As Control, ByVal name As String) As T
        Dim c = wurzel.Controls.Find(name, True)
        Assert.NotEmpty(c)
        Return DirectCast(c(0), T)
    End Function

    ''' <summary>Shows the customer module on the form and opens the customer's tab.</summary>
    Private Shared Function Oeffnen(ByVal f As Form, ByVal kd As ctlKD, ByVal KDN As Integer) As ctlKD_Kunde
        f.Controls.Add(kd)
        f.Show()
        kd.init()
        kd.fill(KDN, "tabAllgemein")
        Return kd.TabPane1.SelectedPage.Controls.OfType(Of ctlKD_Kunde).Single
    End Function

    Private Shared Function Zeilen(ByVal grid As DevExpress.XtraGrid.GridControl) As Integer
        Return DirectCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView).RowCount
    End Function

    <Fact>
    Public Sub Seeded_customer_opens_with_header_and_invoice_rows()
        Anmelden()
        Using f As New Form With {.Size = New Size(1280, 900)}, kd As New ctlKD
            f.Controls.Add(kd)
            f.Show()
            kd.init()
            kd.fill(1010203, "tabAllgemein")
            Dim kunde As Control = kd.Controls.Find("txtKDNAM", True)(0)
            Do Until TypeOf kunde Is ctlKD_Kunde
                kunde = kunde.Parent
            Loop
            Assert.Equal("Modehaus Sonnenschein", Finde(Of TextBox)(kunde, "txtKDNAM").Text)
            Assert.Equal("DE 80331 München", Finde(Of TextBox)(kunde, "txtKDLndPlzOrt").Text)

            ' The invoice tab lists the customer's six seeded invoices (LJ, VJ and HJ).
            DirectCast(kunde, ctlKD_Kunde).selectTab("tabRechnung")
            Application.DoEvents()
            Assert.Equal(6, Zeilen(Finde(Of DevExpress.XtraGrid.GridControl)(kunde, "dgRechKopf")))
        End Using
    End Sub

    <Fact>
    Public Sub Closed_customer_tab_is_released()
        Anmelden()
        Using f As New Form With {.Size = New Size(1280, 900)}, kd As New ctlKD
            Dim kunde As ctlKD_Kunde = Oeffnen(f, kd, 1010203)
            kunde.btnEnde_Click(Nothing, EventArgs.Empty)
            Assert.True(kunde.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub Search_without_match_gives_an_empty_list()
        Anmelden()
        Using f As New Form With {.Size = New Size(1280, 900)}, liste As New ctlKD_Liste
            f.Controls.Add(liste)
            f.Show()
            liste.init()
            Dim grid = Finde(Of DevExpress.XtraGrid.GridControl)(liste, "dgKunden")
            Dim view = DirectCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Assert.Equal(6, view.RowCount)
            view.ShowFindPanel()
            view.FindFilterText = "Gibt es nicht"
            Application.DoEvents()
            Assert.Equal(0, view.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub Changed_data_sheet_is_saved_and_read_back()
        Anmelden()
        Dim ERFDAT As Date
        Using blatt As New frmKundendatenblatt With {.parmUSR = 17, .parmFIR = 1, .parmKDN = 1020304, .parmPBR = 2, .VWModus = "CHG"}
            blatt.Show()
            Assert.Equal("Bademoden Meerblick", Finde(Of TextBox)(blatt, "txtRCHNAM").Text)
            Finde(Of TextBox)(blatt, "txtRCHNAM").Text = "Bademoden Meerblick Nord"
            Finde(Of Button)(blatt, "btnSpeichern").PerformClick()
            Assert.Equal(DialogResult.OK, blatt.DialogResult)
            ERFDAT = blatt.parmERFDAT
        End Using
        ' The saved sheet opens again under its key (user, firm, customer, area, capture time).
        Using blatt As New frmKundendatenblatt With {.parmUSR = 17, .parmFIR = 1, .parmKDN = 1020304, .parmPBR = 2, .parmERFDAT = ERFDAT, .VWModus = "DSP2"}
            blatt.Show()
            Assert.Equal("Bademoden Meerblick Nord", Finde(Of TextBox)(blatt, "txtRCHNAM").Text)
            Assert.Equal("Strandallee 7", Finde(Of TextBox)(blatt, "txtRCHStrasse").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Order_channel_button_keeps_the_delivery_and_credit_note_rows()
        Anmelden()
        Using f As New Form With {.Size = New Size(1280, 900)}, kd As New ctlKD
            Dim kunde As ctlKD_Kunde = Oeffnen(f, kd, 1020304)
            Finde(Of RadioButton)(kunde, "radART_EDI").Checked = True
            ' The order-channel buttons filter the order rows; the totals of the delivery row (9) and the
            ' credit-note row (12) stay those of all invoices, as their tooltips list them.
            Dim grid = Finde(Of C1.Win.C1FlexGrid.C1FlexGrid)(kunde, "dgKD_Uebersicht")
            Assert.Equal(1007D, CDec(grid(9, 13)))
            Assert.Equal(-59.8D, CDec(grid(12, 13)))
        End Using
    End Sub

End Class
