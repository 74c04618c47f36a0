' Stock filters, parcel tracking addresses and the customer export on the seeded database AIS212 (SQL
' Server stand-in on 127.0.0.1, see .ci/test). Message boxes are closed by a watchdog and fail the test instead.
Public Class StockAndTrackingTests

    ''' <summary>
    ''' Built once when the class is first used, and read at the start of each of the four tests
    ''' here.
    ''' </summary>
    Private Shared ReadOnly Verbindung As String = StockAndCommissionTests.Verbinden()

    <Fact>
    Public Sub StockSeasonFilterKeepsTheBrandAndItsLaunchersReset()
        ' Substring(0, 1) takes only the first character of the connection text, so this check
        ' looks at that character alone.
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        Dim ctl As New AIS.ctlLagerbestand
        Dim grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid = ctl.dgBestand
        ' A lambda rather than a list, so each call reads the grid's rows as they are at that
        ' moment. It walks split 0 and joins ABSAI and ABART with "/"; Distinct drops repeats, so
        ' rows ("X","7"), ("X","7"), ("Y","7") give ["X/7", "Y/7"].
        Dim artikel = Function() Enumerable.Range(0, grid.Splits(0).Rows.Count).Select(Function(i) grid(i, "ABSAI").ToString & "/" & grid(i, "ABART").ToString).Distinct.ToList
        Dim marke, mitNOS, nachSaison, nachGroesse As List(Of String)
        Dim meldungen = StockAndCommissionTests.Ausfuehren(ctl, Sub()
                                                                    ctl.init()
                                                                    ctl.Visible = True
                                                                    ' The filters are cleared first, so the brand filter
                                                                    ' that follows is the only one in force when marke
                                                                    ' is read.
                                                                    ctl.btnFilterReset_Click(Nothing, EventArgs.Empty)
                                                                    ' The button is marked pressed before its handler is
                                                                    ' called by hand, so the handler sees the same state
                                                                    ' a real click would leave.
                                                                    ctl.btnOL.Pressed = True
                                                                    ctl.grpMarke_Button_Click(ctl.btnOL, EventArgs.Empty)
                                                                    marke = artikel()
                                                                    ctl.btnSaiNOS.Pressed = True
                                                                    ctl.grpSAI_Button_Click(ctl.btnSaiNOS, EventArgs.Empty)
                                                                    mitNOS = artikel()
                                                                    ' This runs after the NOS season filter is applied.
                                                                    ' Below, nachSaison must equal marke again.
                                                                    ctl.grpSAI.PerformDialogLauncherClick()
                                                                    nachSaison = artikel()
                                                                    ctl.btnSiz34.Pressed = True
                                                                    ctl.grpSIZ_Button_Click(ctl.btnSiz34, EventArgs.Empty)
                                                                    ' The size filter is set and then dropped by its own
                                                                    ' launcher, so nachGroesse shows whether the brand
                                                                    ' filter survived that.
                                                                    ctl.grpSIZ.PerformDialogLauncherClick()
                                                                    nachGroesse = artikel()
                                                                End Sub)
        ' An empty list means no message box came up while the steps ran.
        Assert.Empty(meldungen)
        ' Without rows for the brand, the subset and equality checks below would pass on empty
        ' lists.
        Assert.NotEmpty(marke)
        ' Brand and season together: only articles of the brand stay.
        Assert.Empty(mitNOS.Except(marke))
        ' The launchers of Saison and Größe drop their own group's filter and keep the brand's.
        Assert.Equal(marke, nachSaison)
        Assert.Equal(marke, nachGroesse)
    End Sub

    <Fact>
    Public Sub StockListShowsAndCopiesTheDesignersColumnsInItsOrder()
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        Dim ctl As New AIS.ctlLagerbestand
        Dim grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid = ctl.dgBestand
        Dim gezeigt As List(Of String), kopiert As String()
        Dim meldungen = StockAndCommissionTests.Ausfuehren(ctl, Sub()
                                                                    ctl.init()
                                                                    ctl.Visible = True
                                                                    ctl.btnSaiMain.Pressed = True
                                                                    ctl.grpSAI_Button_Click(ctl.btnSaiMain, EventArgs.Empty)
                                                                    ' The visible columns are sorted by DisplayIndex and
                                                                    ' their header texts taken, giving the order a user
                                                                    ' sees from left to right.
                                                                    gezeigt = DirectCast(grid, DataGridView).Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText).ToList
                                                                    grid.Focus()
                                                                    ctl.menKopieren_Click(Nothing, EventArgs.Empty)
                                                                    ' Only the first clipboard line is used, split on
                                                                    ' tabs. For example, "ABFIR\tABSAI\r\n..." gives
                                                                    ' {"ABFIR", "ABSAI"}.
                                                                    kopiert = Clipboard.GetText.Split({vbCrLf}, StringSplitOptions.None)(0).Split(vbTab)
                                                                End Sub)
        Assert.Empty(meldungen)
        ' The columns of dgBestand.PropBag, in its order; the typed table's unfilled ABTERMINNG/ABSFREIEMNG are not shown.
        Dim designer = {"ABFIR", "ABSAI", "ABPBR", "Produktgruppe", "Artikel", "Bezeichnung", "Name", "Farbe", "Größe", "Cup", "Seite", "ARKATLINK", "Sofort", "Termin", "Liefertermin", "ABAKTDAT"}
        Assert.Equal(designer, gezeigt)
        ' The copied header must match the shown columns name for name and in the same order.
        Assert.Equal(designer, kopiert)
    End Sub

    <Fact>
    Public Sub EverySeededParcelHasATrackingAddress()
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        Dim ctl As New AIS.ctlS_Lieferungen
        Dim view = ctl.vwS_Lieferungen
        Dim links As New List(Of Tuple(Of DataRow, String))
        ' The resource folder beside the program (the ini's default; the test runs from a shadow copy).
        Dim vorher As String = AIS.AISUtils._PfadResourcen
        ' The separator is appended so the value ends in one, like a folder path.
        AIS.AISUtils._PfadResourcen = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resourcen") & IO.Path.DirectorySeparatorChar
        Dim meldungen As List(Of String)
        ' The Finally puts the shared path back even when Ausfuehren throws, so later tests see
        ' the value they started with.
        Try
            meldungen = StockAndCommissionTests.Ausfuehren(ctl, Sub()
                                                                    ctl.init()
                                                                    ctl.Visible = True
                                                                    ' Pending window messages are processed before the
                                                                    ' view's rows are read.
                                                                    Application.DoEvents()
                                                                    ' The values the double-click on a parcel hands to the tracking address.
                                                                    For i = 0 To view.RowCount - 1
                                                                        Dim r As DataRow = view.GetDataRow(i)
                                                                        ' Each row is kept with its address, so a failure
                                                                        ' below can name the row's carrier.
                                                                        links.Add(Tuple.Create(r, AIS.AISUtils.get_Trackinglink(r("PAVAN"), r("PAPAK"), r("PALND"), r("PAPLZ"))))
                                                                    Next
                                                                End Sub)
        Finally
            AIS.AISUtils._PfadResourcen = vorher
        End Try
        Assert.Empty(meldungen)
        ' Without this check, an empty view would make the loop below pass without checking
        ' anything.
        Assert.NotEmpty(links)
        For Each l In links
            Assert.True(l.Item2 <> "", "no tracking address for carrier " & l.Item1("PAVAN").ToString)
            ' The Uri constructor throws on text that is not an absolute address, which fails the
            ' test.
            Dim adresse As New Uri(l.Item2)
            Assert.EndsWith(".example", adresse.Host)
            For Each feld In {"PAPAK", "PALND", "PAPLZ"}
                ' Each of the three fields must appear in the query as Uri.EscapeDataString writes
                ' it. For example, "12345 AB" must appear as "12345%20AB".
                Assert.Contains(Uri.EscapeDataString(l.Item1(feld).ToString), adresse.Query)
            Next
        Next
    End Sub

    ' An export opens its file with xdg-open: a silent one of the test's own stands first in PATH.
    Friend Shared Sub Stilles_xdg_open()
        ' The process id keeps the folders of two concurrent test runs apart. A second call in the
        ' same process reuses the folder and rewrites the script.
        Dim bin As String = IO.Path.Combine(IO.Path.GetTempPath(), "ais_export_tests_" & Process.GetCurrentProcess.Id.ToString)
        IO.Directory.CreateDirectory(bin)
        IO.File.WriteAllText(IO.Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "exit 0" & vbLf)
        ' The wait ensures the script is executable before any export can start it.
        Process.Start("chmod", "+x " & IO.Path.Combine(bin, "xdg-open")).WaitForExit()
        ' Only this process's PATH changes, and programs it starts inherit it. Each call puts the
        ' folder in front once more.
        Environment.SetEnvironmentVariable("PATH", bin & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    <Fact>
    Public Sub CustomerExportKeepsTheDecimalsOfTheCoordinates()
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        ' This must come before the export, since the export opens its file with xdg-open.
        Stilles_xdg_open()
        Dim datei As String = IO.Path.Combine(AIS.AISUtils._PfadTransfer, "Kunden.xlsx")
        ' A leftover file is removed, so the Exists check below can only pass if this run wrote
        ' the file.
        If IO.File.Exists(datei) Then IO.File.Delete(datei)
        Dim ctl As New AIS.ctlKD_Liste
        Dim meldungen = StockAndCommissionTests.Ausfuehren(ctl, Sub()
                                                                    ctl.init()
                                                                    ctl.btnKunden_ItemClick(Nothing, Nothing)
                                                                End Sub)
        Assert.Empty(meldungen)
        Assert.True(IO.File.Exists(datei), datei & " was not written")
        Using wb As New ClosedXML.Excel.XLWorkbook(datei)
            Dim ws = wb.Worksheet(1)
            ' The column number is found by the exact header text in row 1. First throws when no
            ' header matches, so a renamed column fails here.
            Dim spalte = Function(name As String) ws.Row(1).CellsUsed.First(Function(c) c.GetString = name).Address.ColumnNumber
            ' The seeded customer row is found by its KDKDN value. First throws if it is missing.
            Dim zeile = ws.RowsUsed.First(Function(r) r.Cell(spalte("KDKDN")).GetString = "1020304")
            ' Kunden.KDGEOLAT / KDGEOLNG are decimal(9,6): 53.551086 / 9.993682 in the seed.
            Assert.Equal(53.551086, zeile.Cell(spalte("KDGEOLAT")).GetDouble, 6)
            ' Precision 6 compares both values rounded to six decimals, so a value cut to fewer
            ' places, such as 9.99, fails.
            Assert.Equal(9.993682, zeile.Cell(spalte("KDGEOLNG")).GetDouble, 6)
        End Using
    End Sub

End Class
