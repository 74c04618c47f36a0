' Stock, commissions and the representative picker on the seeded database AIS212 (SQL Server stand-in on
' 127.0.0.1, see .ci/test). Message boxes are closed by a watchdog and fail the test instead of blocking it.
Public Class StockAndCommissionTests

    ''' <summary>
    ''' Connects once, when the class is first used; each test then checks the first character of
    ''' this result for "&gt;", which marks a failed connect here, instead of connecting again.
    ''' </summary>
    Private Shared ReadOnly Verbindung As String = Verbinden()

    ''' <summary>
    ''' Loads the ini and layout settings and sets the environment to AIS212 before opening it; the
    ''' result is returned unchecked so the shared field can keep it for every test.
    ''' </summary>
    Friend Shared Function Verbinden() As String
        AIS.AISUtils.loadIni()
        AIS.AISUtils.loadLayout()
        AIS.AISUtils._AISUmgebung = "AIS212"
        Return AIS.AISUtils.DBConnect("Open", "AIS212")
    End Function

    ''' <summary>Runs the action with the control shown on a form; every message box that opens meanwhile is closed and returned.</summary>
    Friend Shared Function Ausfuehren(ByVal ctl As Control, ByVal action As Action) As List(Of String)
        Dim meldungen As New List(Of String)
        Dim frm As New Form With {.Size = New Size(1200, 900)}
        frm.Controls.Add(ctl)
        frm.Show()
        ' The timer ticks on the UI thread even while a message box runs its own modal loop, so it
        ' can close each modal form other than the host and record its title and child texts,
        ' which keeps action() from blocking.
        Dim wache As New Timer With {.Interval = 300}
        AddHandler wache.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If f IsNot frm AndAlso f.Modal Then
                                           meldungen.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        wache.Start()
        Try
            action()
            ' Lets pending window messages run before the watchdog stops.
            Application.DoEvents()
        Finally
            ' Stops the timer and closes the host form even when the action throws.
            wache.Stop()
            frm.Close()
        End Try
        Return meldungen
    End Function

    ''' <summary>Counts the stock rows after a filter reset and again after the filter action; message boxes fail the test.</summary>
    Private Shared Function Filtern(ByVal filter As Action(Of AIS.ctlLagerbestand)) As Integer()
        ' Both counts come from one shown control: the row count after a filter reset, then after
        ' the filter action, returned as {all, filtered}.
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        Dim ctl As New AIS.ctlLagerbestand
        Dim grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid = ctl.dgBestand
        Dim alle, gefiltert As Integer
        Dim meldungen = Ausfuehren(ctl, Sub()
                                            ctl.init()
                                            ' The control is made visible before the reset, as on
                                            ' its tab.
                                            ctl.Visible = True
                                            ctl.btnFilterReset_Click(Nothing, EventArgs.Empty)
                                            alle = grid.Splits(0).Rows.Count
                                            filter(ctl)
                                            gefiltert = grid.Splits(0).Rows.Count
                                        End Sub)
        Assert.Empty(meldungen)
        Return {alle, gefiltert}
    End Function

    <Fact>
    Public Sub StockBrandFilterNarrowsTheList()
        Dim zeilen = Filtern(Sub(ctl)
                                 ' Sets the pressed state a click would leave, then calls the
                                 ' group handler directly with the button as sender.
                                 ctl.btnSM.Pressed = True
                                 ctl.grpMarke_Button_Click(ctl.btnSM, EventArgs.Empty)
                             End Sub)
        Dim alle = zeilen(0), gefiltert = zeilen(1)
        ' The brand must both show stock and show fewer rows than the unfiltered list.
        Assert.True(gefiltert > 0, "the brand shows no stock")
        Assert.True(gefiltert < alle, "the brand filter did not narrow " & alle.ToString & " rows")
    End Sub

    <Fact>
    Public Sub StockInnerUnderwireButtonNarrowsTheList()
        Dim zeilen = Filtern(Sub(ctl)
                                 ctl.btnIBU.Pressed = True
                                 ctl.grpBuegel_Button_Click(ctl.btnIBU, EventArgs.Empty)
                             End Sub)
        ' Only narrowing is checked here, so zero filtered rows pass.
        Dim alle = zeilen(0), gefiltert = zeilen(1)
        ' No stocked article of the seed has an inner underwire.
        Assert.True(gefiltert < alle, "the inner underwire button did not narrow " & alle.ToString & " rows")
    End Sub

    <Fact>
    Public Sub CommissionStatementPrintWritesItsLines()
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        ' These application-wide settings are set for the print and not put back afterwards.
        AIS.AISUtils.AnwendungsSettings.SubAgents = True
        AIS.AISUtils.AnwendungsSettings.SubCommission = 5
        Dim pdf As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "SubCommission.pdf")
        ' A leftover file is deleted first, so the existence check proves that this print wrote
        ' it.
        If IO.File.Exists(pdf) Then IO.File.Delete(pdf)
        Dim ctl As New AIS.ctlProvision
        ' The control's dataset is kept so that the document numbers can be read after the action
        ' has run.
        Dim ds As DataSet = ctl.DsAIS1
        Dim belege As New List(Of String)
        Dim meldungen = Ausfuehren(ctl, Sub()
                                            ctl.init()
                                            ctl.Visible = True
                                            ' The statement of the month with sub-agent lines (June 2026 in the seed).
                                            Dim kopf As DataRow = ds.Tables("ProvKopf").Select("PKABRDAT = #2026-06-30#")(0)
                                            ' The header's agent and date load the lines the print
                                            ' uses; their document numbers are collected before
                                            ' printing.
                                            ctl.fill_ProvPos(AIS.AISUtils._FIR, CInt(kopf("VPVTR")), CDate(kopf("PKABRDAT")))
                                            For Each r As DataRow In ds.Tables("ProvPos").Rows
                                                belege.Add(r("PPBELNR").ToString)
                                            Next
                                            ctl.print("SubCommission.lst", CDate(kopf("PKABRDAT")), 0)
                                        End Sub)
        Assert.Empty(meldungen)
        Assert.NotEmpty(belege)
        Assert.True(IO.File.Exists(pdf), pdf & " was not written")
        ' The file is read as code page 1252, and each collected number must appear as
        ' "VPBELNR=<number>;", for example "VPBELNR=4711;" for 4711.
        Dim inhalt As String = IO.File.ReadAllText(pdf, System.Text.Encoding.GetEncoding(1252))
        For Each beleg In belege
            Assert.Contains("VPBELNR=" & beleg & ";", inhalt)
        Next
    End Sub

    <Fact>
    Public Sub CommissionHeadersLoadForTheAgentOnTheCompanyServer()
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        ' A server that is not this machine narrows the headers to the agent's own (checkServer).
        Dim server As String = AIS.AISUtils.AnwendungsSettings.SQLServer
        ' The server setting is saved, replaced for init, and restored in the Finally so later
        ' tests get it back even when init fails.
        AIS.AISUtils.AnwendungsSettings.SQLServer = "aisserver,1433"
        AIS.AISUtils._VTR = 17
        Dim ctl As New AIS.ctlProvision
        Try
            Assert.Empty(Ausfuehren(ctl, Sub() ctl.init()))
        Finally
            AIS.AISUtils.AnwendungsSettings.SQLServer = server
        End Try
        ' With the server restored, the headers loaded for agent 17 must not be empty.
        Assert.NotEmpty(ctl.DsAIS1.Tables("ProvKopf").Rows)
    End Sub

    <Fact>
    Public Sub CommissionLinesDoubleClickOnAnEmptyGridOpensNothing()
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        Dim ctl As New AIS.ctlProvision
        Dim geoeffnet As Boolean
        ' The flag turns true only if the control raises show_AISModul.
        AddHandler ctl.show_AISModul, Sub(m, n, t) geoeffnet = True
        Dim meldungen = Ausfuehren(ctl, Sub()
                                            ctl.init()
                                            ctl.Visible = True
                                            ' Clearing the lines empties the grid before the click
                                            ' handler runs.
                                            ctl.DsAIS1.Tables("ProvPos").Clear()
                                            ctl.dgProvPos_Click(ctl.dgProvPos, EventArgs.Empty)
                                        End Sub)
        Assert.Empty(meldungen)
        Assert.False(geoeffnet)
    End Sub

    <Fact>
    Public Sub RepresentativePickerReturnsTheChosenRepresentative()
        Assert.DoesNotContain(">", Verbindung.Substring(0, 1))
        Dim frm As New AIS.frmVertretersuche
        frm.Show()
        Application.DoEvents()
        Dim ds As DataSet = frm.DsAIS1
        Assert.True(ds.Tables("Vertreter").Rows.Count > 1, "the picker lists fewer than two representatives")
        ' Focus the second row, as a click on it does, then double-click the grid.
        Dim zeilen As DataGridView = frm.dgVertreter.Controls.OfType(Of DataGridView).First(Function(g) g.ColumnHeadersVisible)
        ' A visible column is used because a DataGridView cannot make a cell of a hidden column
        ' current.
        zeilen.CurrentCell = zeilen.Rows(1).Cells(zeilen.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
        ' The expected number is read from row 1 of the table, which the test takes as the grid's
        ' second row.
        Dim erwartet As Integer = CInt(ds.Tables("Vertreter").Rows(1)("VTVTR"))
        ' The handler is called directly; it must set DialogResult to OK and expose the focused
        ' row's number as VTR.
        frm.dgVertreter_DoubleClick(Nothing, EventArgs.Empty)
        Assert.Equal(DialogResult.OK, frm.DialogResult)
        Assert.Equal(erwartet, frm.VTR)
    End Sub

End Class
