Imports AIS

''' <summary>Order entry (ctlBestellung) against the SQL Server stand-in started by .ci/test (AIS212 from db/).</summary>
Public Class OrderEntryTests

    ''' <summary>
    ''' Sets the session globals that the order controls read (language DE, user 17, firm 1,
    ''' environment AIS212), then opens the shared connection AISUtils._sqlcon. A DBConnect result
    ''' that starts with "&gt;" counts as a failure and becomes the assert's message. LinkTests
    ''' reuses this method, which is why it is Friend.
    ''' </summary>
    Friend Shared Sub Verbinden()
        AISUtils.loadIni()
        AISUtils._SPR = "DE"
        AISUtils._AISUSR = 17
        AISUtils._FIR = 1
        AISUtils._AISUmgebung = "AIS212"
        Dim Ergebnis As String = AISUtils.DBConnect("Open", "AIS212")
        Assert.False(Ergebnis.StartsWith(">"), Ergebnis)
    End Sub

    ''' <summary>A new order control on a form, initialised on the seeded season 67 and brand 1.</summary>
    Friend Shared Function neue_Bestellung(ByVal f As Form) As ctlBestellung
        ' parmUSR and parmFIR match the globals, so the order is saved under user 17 and firm 1,
        ' the keys that the queries below filter on.
        Dim ctl As New ctlBestellung With {.CtlNr = 1, .VWModus = "NEW", .parmUSR = 17, .parmFIR = 1}
        f.Controls.Add(ctl)
        f.Show()
        ctl.Init()
        Return ctl
    End Function

    ''' <summary>
    ''' Takes the first match of a recursive search by name. The name does not have to be unique,
    ''' and a name that is not found throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function Finde(Of T As Control)(ByVal ctl As Control, ByVal Name As String) As T
        Return CType(ctl.Controls.Find(Name, True)(0), T)
    End Function

    <Fact>
    Public Sub EnteredOrderIsSavedToBSTKopfAndBSTPos()
        Verbinden()
        Using f As New Form With {.Size = New Size(1280, 800)}
            Dim ctl As ctlBestellung = neue_Bestellung(f)
            ctl.fill_KDN(1010203)
            ' On to the positions tab, as the user goes there after the header.
            Finde(Of TabControl)(ctl, "tabBestellung").SelectedIndex = 1
            ' Both articles are taken into the order, and the grid shows the first one.
            ctl.uebernehmen_Artikel({41020, 43050})

            ' The grid shows the first article: 2 pieces of the first colour in size 38.
            Dim fg = Finde(Of C1.Win.C1FlexGrid.C1FlexGrid)(ctl, "fgAuf")
            ' Row 2 is the first colour row and column 5 the first size. This cell lands in
            ' BPMNG02 of position 1 and column 6 in BPMNG03, as the asserts below show: 2 goes to
            ' BPMNG02 of 41020 and 3 goes to BPMNG03 of 43050.
            fg(2, 5) = 2
            ' The second article through the tree: 3 pieces of the first colour and cup in size 80.
            Dim tree = Finde(Of TreeView)(ctl, "tvwArtikel")
            ' The top nodes are groups and their children are articles, each with its article
            ' number in Tag. Selecting the node of 43050 switches the grid to that article, so the
            ' next cell write belongs to it.
            tree.SelectedNode = tree.Nodes.Cast(Of TreeNode).SelectMany(Function(g) g.Nodes.Cast(Of TreeNode)).First(Function(n) CInt(n.Tag) = 43050)
            fg(2, 6) = 3

            ' pruefen_Bestellung returns an empty string when the order can be saved, and
            ' otherwise the message (see OrderWithoutCustomerNumberIsRefused).
            Assert.Equal("", ctl.pruefen_Bestellung())
            ' The returned number is the BKBST/BPBST key of the saved order, and the queries below
            ' filter on it.
            Dim BST As Integer = ctl.speichern_Bestellung()

            ' Runs on the shared connection that Verbinden opened.
            Using cmd As New SqlClient.SqlCommand("select BKKDN, BKPBR, BKLND from BSTKOPF where BKUSR=17 and BKFIR=1 and BKBST=@BST", AISUtils._sqlcon)
                cmd.Parameters.AddWithValue("@BST", BST)
                Using r = cmd.ExecuteReader()
                    Assert.True(r.Read())
                    Assert.Equal(1010203, CInt(r("BKKDN")))
                    Assert.Equal(1, CInt(r("BKPBR")))
                    Assert.Equal("DE", r("BKLND").ToString.Trim)
                End Using
            End Using
            Using cmd As New SqlClient.SqlCommand("select BPART, BPMNG02, BPMNG03, BPMNG from BSTPOS where BPUSR=17 and BPFIR=1 and BPBST=@BST order by BPPOS", AISUtils._sqlcon)
                cmd.Parameters.AddWithValue("@BST", BST)
                Dim t As New DataTable
                Call New SqlClient.SqlDataAdapter(cmd).Fill(t)
                Assert.Equal(2, t.Rows.Count)
                Assert.Equal(41020, CInt(t.Rows(0)("BPART")))
                Assert.Equal(2, CInt(t.Rows(0)("BPMNG02")))
                Assert.Equal(43050, CInt(t.Rows(1)("BPART")))
                Assert.Equal(3, CInt(t.Rows(1)("BPMNG03")))
                ' BPMNG is the position's total quantity. Only size 80 holds 3 pieces, so the
                ' total is 3.
                Assert.Equal(3D, CDec(t.Rows(1)("BPMNG")))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CustomerInfoTooltipShowsOnlyOrdersOfTheFirm()
        Verbinden()
        ' Customer 1010203 has a special-items order (channel 901) of season 67, brand 1 under firm 2 only.
        Using x As New frmKDNInfo With {.FIR = 1, .KDN = 1010203}
            x.Show()
            ' Nothing means no order matched. The only channel-901 order of this season and brand
            ' belongs to firm 2, but the form was opened for firm 1.
            Assert.Null(x.getAE_Tooltip(x.KDN, 67, 1, "SOPO", " and AKAEW=901 "))
        End Using
    End Sub

    <Fact>
    Public Sub CustomerInfoChannelSummaryMatchesTheGridTotal()
        Verbinden()
        Using x As New frmKDNInfo With {.FIR = 1, .KDN = 1010203, .Bestellung_wae = "EUR"}
            x.Show()
            ' The grid row of season 67 and brand 1. The pattern "##,###,##0 " rounds to whole
            ' units with group separators, for example 12345.6 becomes "12,346 " in an English
            ' culture. That text, followed by the currency, must appear in bold in the channel
            ' tooltip.
            Dim Zeile As DataRow = x.DsBestellung1.Tables("KDNInfo").Select("APSAI=67 and ARMAR=1")(0)
            Assert.Contains("<b>" & CDec(Zeile("APSUM")).ToString("##,###,##0 ") & x.wae.Text & "</b>", x.getAE_AEW_Tooltip(x.KDN, 67, 1, "", ""))
        End Using
    End Sub

    <Fact>
    Public Sub CustomerInfoOpensForACustomerWithoutProductArea()
        Verbinden()
        ' 1070809 has accounting data but no row in KUNDEN_PBR, so its status code comes back NULL.
        Using x As New frmKDNInfo With {.FIR = 1, .KDN = 1070809}
            ' Called as the Load event calls it: Show() under Mono does not pass on an exception of Load.
            x.frmKDNInfo_Load(x, EventArgs.Empty)
            ' A NULL status code must leave the warning label empty.
            Assert.Equal("", x.lblAchtung.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OrderWithoutCustomerNumberIsRefused()
        Verbinden()
        Using f As New Form
            Dim ctl As ctlBestellung = neue_Bestellung(f)
            ctl.uebernehmen_Artikel({41020})
            ' An order with articles but no customer fails the check with this message.
            Assert.Equal("Kunde nicht gefunden!", ctl.pruefen_Bestellung())
        End Using
    End Sub

    Private Shared Function Positionen(ByVal BST As Integer, ByVal sql As String) As DataTable
        Dim t As New DataTable
        Using cmd As New SqlClient.SqlCommand(sql, AIS.AISUtils._sqlcon)
            cmd.Parameters.AddWithValue("@BST", BST)
            Call New SqlClient.SqlDataAdapter(cmd).Fill(t)
        End Using
        Return t
    End Function

    <Fact>
    Public Sub BrandLinkShowsTheBrandOfTheArticle()
        Verbinden()
        Using f As New Form With {.Size = New Size(1280, 800)}
            Dim ctl As AIS.ctlBestellung = neue_Bestellung(f)
            ctl.fill_KDN(1010203)
            Finde(Of TabControl)(ctl, "tabBestellung").SelectedIndex = 1
            ctl.uebernehmen_Artikel({43050})
            ' 43050 is of brand 3 (Olympia).
            Dim lnk = Finde(Of LinkLabel)(ctl, "lnkMAR")
            Assert.Equal("Olympia", lnk.Text)
            ' Tag holds the brand as a filter text, including its trailing space.
            Assert.Equal("ARMAR=3 ", lnk.Tag)
        End Using
    End Sub

    <Fact>
    Public Sub SizesWithCupsAreSavedAsTyped()
        Verbinden()
        Using f As New Form With {.Size = New Size(1280, 800)}
            Dim ctl As AIS.ctlBestellung = neue_Bestellung(f)
            ctl.fill_KDN(1010203)
            Finde(Of TabControl)(ctl, "tabBestellung").SelectedIndex = 1
            ctl.uebernehmen_Artikel({43050})
            ' Rows 5-schwarz B, 5-schwarz C, 310-koralle B, 310-koralle C; columns 5 and 6 are the sizes 75 and 80.
            Dim fg = Finde(Of C1.Win.C1FlexGrid.C1FlexGrid)(ctl, "fgAuf")
            ' Cell (2,5) is 5-schwarz B in size 75 and cell (5,6) is 310-koralle C in size 80.
            ' Each filled row becomes its own position. The cup comes from the row and the size
            ' from the column, so the labels read back are 75B in field 02 and 80C in field 03.
            fg(2, 5) = 4
            fg(5, 6) = 2
            Assert.Equal("", ctl.pruefen_Bestellung())
            Dim BST As Integer = ctl.speichern_Bestellung()

            ' The size labels as the size distribution and the print read them.
            Dim t = Positionen(BST, "select BPFARBE, BPMNG02, BPMNG03, GTGROESS02, GTGROESS03 from BSTPOS left join GROESSENTABELLE on BPFIR=GTFIR and BPPBR=GTPBR and BPGROTAB=GTGROTAB " &
                                    "where BPUSR=17 and BPFIR=1 and BPBST=@BST order by BPPOS")
            Assert.Equal(2, t.Rows.Count)
            Assert.Equal(5, CInt(t.Rows(0)("BPFARBE")))
            Assert.Equal(4, CInt(t.Rows(0)("BPMNG02")))
            Assert.Equal("75B", t.Rows(0)("GTGROESS02").ToString.Trim)
            Assert.Equal(310, CInt(t.Rows(1)("BPFARBE")))
            Assert.Equal(2, CInt(t.Rows(1)("BPMNG03")))
            Assert.Equal("80C", t.Rows(1)("GTGROESS03").ToString.Trim)
        End Using
    End Sub

    <Fact>
    Public Sub OrderOfANewGermanCustomerIsSaved()
        Verbinden()
        Dim Meldungen As New List(Of String)
        Using f As New Form With {.Size = New Size(1280, 800)}, wache As New Timer With {.Interval = 200}
            ' The data sheet of the new customer is filled in and saved; every other dialog is noted by its title and closed.
            AddHandler wache.Tick, Sub()
                                       For Each d As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
                                           ' Only modal forms reach this point, so the data sheet
                                           ' must open modally for it to be filled and saved here.
                                           If TypeOf d Is AIS.frmKundendatenblatt Then
                                               Finde(Of TextBox)(d, "txtRCHNAM").Text = "Bademoden Neu"
                                               Finde(Of TextBox)(d, "txtRCHStrasse").Text = "Seestraße 1"
                                               Finde(Of ComboBox)(d, "cbxRCHLand").Text = "DE"
                                               Finde(Of TextBox)(d, "txtRCHPLZ").Text = "24103"
                                               Finde(Of TextBox)(d, "txtRCHOrt").Text = "Kiel"
                                               Finde(Of Button)(d, "btnSpeichern").PerformClick()
                                           Else
                                               Meldungen.Add(d.Text)
                                               d.Close()
                                           End If
                                       Next
                                   End Sub
            wache.Start()
            Dim ctl As AIS.ctlBestellung = neue_Bestellung(f)
            ' Opens the new-customer data sheet, which the timer fills in while its modal loop
            ' runs.
            ctl.btnKundeNEU_Click(Nothing, EventArgs.Empty)
            Finde(Of TabControl)(ctl, "tabBestellung").SelectedIndex = 1
            ctl.uebernehmen_Artikel({41020})
            Finde(Of C1.Win.C1FlexGrid.C1FlexGrid)(ctl, "fgAuf")(2, 5) = 2
            Assert.Equal("", ctl.pruefen_Bestellung())
            Dim BST As Integer = ctl.speichern_Bestellung()
            ' Stopped before the asserts, so that no later dialog gets closed or noted.
            wache.Stop()

            ' No "no valid price list" message (MSG010, MSG011).
            Assert.DoesNotContain("Fehler", Meldungen)
            Dim t = Positionen(BST, "select BKKDN, BKLND, BKPRL, BKWAE, BKKZNEUKDN from BSTKOPF where BKUSR=17 and BKFIR=1 and BKBST=@BST")
            ' A new customer has no number yet, so BKKDN is 0 and BKKZNEUKDN marks the order with
            ' "J". Price list 1 and EUR are expected for the German address.
            Assert.Equal(0, CInt(t.Rows(0)("BKKDN")))
            Assert.Equal("DE", t.Rows(0)("BKLND").ToString.Trim)
            Assert.Equal(1, CInt(t.Rows(0)("BKPRL")))
            Assert.Equal("EUR", t.Rows(0)("BKWAE").ToString.Trim)
            Assert.Equal("J", t.Rows(0)("BKKZNEUKDN").ToString.Trim)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOnTheEmptyCustomerNumberOfANewOrderOpensNothing()
        Verbinden()
        Using f As New Form
            Dim ctl As ctlBestellung = neue_Bestellung(f)
            Dim geoeffnet As Boolean = False
            ' show_AISModul is the event that requests a module jump, so the flag stays False
            ' unless the double click raises it.
            AddHandler ctl.show_AISModul, Sub(Modul, Nr, Tab) geoeffnet = True
            ctl.K_KDN_DoubleClick(Nothing, EventArgs.Empty)
            Assert.False(geoeffnet)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnASizeCaptionOfAFreshlyLoadedArticleEntersNothing()
        Verbinden()
        Using f As New Form With {.Size = New Size(1280, 800)}
            Dim ctl As ctlBestellung = neue_Bestellung(f)
            ctl.fill_KDN(1010203)
            Finde(Of TabControl)(ctl, "tabBestellung").SelectedIndex = 1
            ctl.uebernehmen_Artikel({41020})
            Dim fg = Finde(Of C1.Win.C1FlexGrid.C1FlexGrid)(ctl, "fgAuf")
            ' Processes the pending messages so the grid is laid out and the cell rectangle has
            ' real coordinates.
            Application.DoEvents()
            ' A left press on the caption of size 38 (row 0), as the mouse gives it to the grid.
            Dim zelle = fg.GetCellDisplayRectangle(5, 0, False)
            ' OnMouseDown is protected, so it is called through reflection. The call dispatches
            ' virtually, so the grid's own handling runs, with the press placed in the middle of
            ' the caption cell.
            GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                Invoke(fg, {New MouseEventArgs(MouseButtons.Left, 1, zelle.X + zelle.Width \ 2, zelle.Y + zelle.Height \ 2, 0)})
            ' The data cell below the caption must still hold 0.
            Assert.Equal(0, CInt(fg(2, 5)))
        End Using
    End Sub

End Class
