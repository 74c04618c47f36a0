' Settings the program keeps in AIS.ini: the last customer of a saved order and the picked representative,
' on the seeded database AIS212 of the SQL Server stand-in (started as in .ci/test). The ini is written into a fresh
' temporary folder per run, so the program's defaults apply.
Public Class SettingsTests

    Private Shared Sub Anmelden()
        Environment.SetEnvironmentVariable("AIS_INIPATH", IO.Path.Combine(IO.Path.GetTempPath(), "ais_settings_tests_" & Process.GetCurrentProcess.Id.ToString))
        IO.Directory.CreateDirectory(Environment.GetEnvironmentVariable("AIS_INIPATH"))
        AIS.AISUtils.loadIni()
        AIS.AISUtils._SPR = "DE"
        AIS.AISUtils._AISUSR = 17
        AIS.AISUtils._FIR = 1
        AIS.AISUtils._AISUmgebung = "AIS212"
        If AIS.AISUtils._sqlcon.State = ConnectionState.Open Then Exit Sub
        Dim r As String = AIS.AISUtils.DBConnect("Open", "AIS212")
        Assert.False(r.StartsWith(">"), r)
    End Sub

    Private Shared Function neue_Bestellung(ByVal f As Form) As AIS.ctlBestellung
        Dim ctl As New AIS.ctlBestellung With {.CtlNr = 1, .VWModus = "NEW", .parmUSR = 17, .parmFIR = 1}
        f.Controls.Add(ctl)
        f.Show()
        ctl.Init()
        ' Shown as the main window shows it on its tab.
        ctl.Visible = True
        Return ctl
    End Function

    <Fact>
    Public Sub Saved_order_gives_the_last_customer_after_a_restart()
        Anmelden()
        Using f As New Form With {.Size = New Size(1280, 800)}
            Dim ctl As AIS.ctlBestellung = neue_Bestellung(f)
            ctl.fill_KDN(1020304)
            ctl.tabBestellung.SelectedIndex = 1
            ctl.uebernehmen_Artikel({41020})
            ctl.fgAuf(2, 5) = 2
            Assert.Equal("", ctl.pruefen_Bestellung())
            ctl.speichern_Bestellung()
        End Using
        ' Exit writes the ini, the next start reads it.
        AIS.AISUtils.saveIni()
        AIS.AISUtils.loadIni()
        Using f As New Form With {.Size = New Size(1280, 800)}
            Dim ctl As AIS.ctlBestellung = neue_Bestellung(f)
            ctl.btnLetzteKDN.PerformClick()
            Assert.Equal("1020304", ctl.K_KDN.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Picked_representative_is_kept_for_the_next_start()
        Anmelden()
        Dim haupt As New AIS.frmAIS
        haupt.Show()
        ' Picks representative 23 in the modal picker, as a double click on its row does.
        Dim wache As New Timer With {.Interval = 300}
        AddHandler wache.Tick, Sub()
                                   For Each frm As AIS.frmVertretersuche In Application.OpenForms.OfType(Of AIS.frmVertretersuche).ToList
                                       wache.Stop()
                                       Dim zeilen As DataGridView = frm.dgVertreter.Controls.OfType(Of DataGridView).First(Function(g) g.ColumnHeadersVisible)
                                       Dim t As DataTable = CType(frm.DsAIS1, DataSet).Tables("Vertreter")
                                       Dim nr As Integer = t.Rows.IndexOf(t.Select("VTVTR = 23")(0))
                                       zeilen.CurrentCell = zeilen.Rows(nr).Cells(zeilen.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
                                       frm.dgVertreter_DoubleClick(Nothing, EventArgs.Empty)
                                   Next
                               End Sub
        wache.Start()
        Try
            haupt.btnVertretersuche.PerformClick()
        Finally
            wache.Stop()
            haupt.Close()
        End Try
        AIS.AISUtils._VTR = 0
        AIS.AISUtils.loadIni()
        Assert.Equal(23, AIS.AISUtils._VTR)
    End Sub

    <Fact>
    Public Sub Double_click_on_an_emptied_representative_list_picks_nobody()
        Anmelden()
        Using frm As New AIS.frmVertretersuche
            frm.Show()
            frm.vwVertreter.ShowFindPanel()
            frm.vwVertreter.FindFilterText = "Gibt es nicht"
            Application.DoEvents()
            Assert.Equal(0, frm.vwVertreter.RowCount)
            frm.dgVertreter_DoubleClick(Nothing, EventArgs.Empty)
            Assert.Equal(0, frm.VTR)
        End Using
    End Sub

End Class
