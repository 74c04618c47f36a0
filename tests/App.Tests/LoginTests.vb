<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The login form against the SQL Server stand-in with AIS212 from db/ (seeded user demo/demo).</summary>
Public Class LoginTests

    ''' <summary>
    ''' Each call runs a whole login: it fills the environment, user and password, clicks the button
    ''' and returns the login form. The tests then read the outcome from AISUtils. After a success,
    ''' _AISUSR holds the user number, the form is disposed and AISUtils.frmAIS is the main window.
    ''' After a refusal, _AISUSR is 0 and the form stays open, showing its message in lblStatus.
    ''' </summary>
    Private Shared Function Anmelden(ByVal Benutzer As String, ByVal Kennwort As String) As AIS.frmAnmeldung
        ' Each login is a start of the program, which reads the grid layout file once into a new store.
        AIS.AISUtils.DxGridLayout = New AIS.clsDXGridLayout
        Dim frm As New AIS.frmAnmeldung
        frm.Show()
        ' The last backup is recent, so the 14-day backup question does not come up.
        AIS.AISUtils.AnwendungsSettings.LastBackup = Today
        frm.cbxUmgebung.Text = "AIS212"
        frm.txtBenutzer.Text = Benutzer
        frm.txtKennwort.Text = Kennwort
        ' PerformClick runs the click handler before it returns, so the outcome can be read
        ' directly afterwards.
        frm.btnAnmelden.PerformClick()
        Return frm
    End Function

    <Fact>
    Public Sub SeededUserOpensTheMainWindow()
        Dim frm As AIS.frmAnmeldung = Anmelden("demo", "demo")
        ' 17 is the user number of the seeded demo user; the order tests write and query their
        ' rows under the same number.
        Assert.Equal(17, AIS.AISUtils._AISUSR)
        Assert.True(frm.IsDisposed)
        Dim haupt As Form = AIS.AISUtils.frmAIS
        Assert.IsType(Of AIS.frmAIS)(haupt)
        Assert.Contains("AIS212", haupt.Text)
        ' The tests share the static state of AISUtils and run one after another, so each one
        ' closes the main window it opened.
        haupt.Close()
    End Sub

    <Fact>
    Public Sub CustomerJumpFromAModuleOpensTheCustomersTab()
        Anmelden("demo", "demo")
        Dim haupt As AIS.frmAIS = CType(AIS.AISUtils.frmAIS, AIS.frmAIS)
        Try
            ' What the statistics, commissions and order entry raise on a double click.
            haupt.AIS_Modulwechsel("Kundenstamm", 1010203, "tabAllgemein")
            ' The jump selects the module tab that holds a ctlKD. That control names the
            ' customer's page after the number: the number is kept in Tag and shown as text in
            ' Text.
            Dim kd As AIS.ctlKD = haupt.tabModule.SelectedTab.Controls.OfType(Of AIS.ctlKD).Single
            Assert.Equal(1010203, CInt(kd.TabPane1.SelectedPage.Tag))
            Assert.Equal("1010203", kd.TabPane1.SelectedPage.Text)
        Finally
            ' Finally closes the main window even when an assert fails, so later tests do not find
            ' it still open.
            haupt.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedWithItsMessage()
        ' A refused login leaves the form open, so Using disposes it.
        Using frm As AIS.frmAnmeldung = Anmelden("demo", "falsch")
            Assert.Equal(0, AIS.AISUtils._AISUSR)
            Assert.Contains("Ungültige Zugangsdaten", frm.lblStatus.Text)
            Assert.False(frm.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub AdministratorNameOfTheCodeIsRefused()
        ' This pair must get the same refusal and message as a wrong password.
        Using frm As AIS.frmAnmeldung = Anmelden("ADMINISTRATOR", "ADMINKENNWORT")
            Assert.Equal(0, AIS.AISUtils._AISUSR)
            Assert.Contains("Ungültige Zugangsdaten", frm.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DownloadNewerThanTheLastOfAnotherMonthIsOffered()
        ' The old AIS_INIPATH is kept so that Finally can point the later tests back to their own
        ' ini.
        Dim vorher As String = Environment.GetEnvironmentVariable("AIS_INIPATH")
        Dim ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "ais_login_tests_" & Process.GetCurrentProcess.Id.ToString)
        IO.Directory.CreateDirectory(ordner)
        Environment.SetEnvironmentVariable("AIS_INIPATH", ordner)
        Dim Titel As New List(Of String)
        ' The timer ticks on the UI thread, also while a modal dialog runs its own message loop.
        ' It notes the dialog's title and answers No, which closes the dialog and lets the login
        ' go on.
        Dim wache As New Timer With {.Interval = 200}
        AddHandler wache.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                       Titel.Add(f.Text)
                                       f.DialogResult = DialogResult.No
                                   Next
                               End Sub
        Try
            ' Last download in December, the update in the download folder from January.
            AIS.AISUtils.loadIni()
            AIS.AISUtils.AnwendungsSettings.pathDownload = ordner
            AIS.AISUtils.AnwendungsSettings.LastDownload = New Date(2024, 12, 5)
            AIS.AISUtils.saveIni()
            ' The file is empty; the test sets only its name and its write time.
            IO.File.WriteAllText(IO.Path.Combine(ordner, "UPDAIS1.zip"), "")
            IO.File.SetLastWriteTime(IO.Path.Combine(ordner, "UPDAIS1.zip"), New Date(2025, 1, 2))
            wache.Start()
            Anmelden("demo", "demo")
            AIS.AISUtils.frmAIS.Close()
            ' The check only asks that a dialog with this title came up at least once during the
            ' login.
            Assert.Contains("Datenaktualisierung", Titel)
        Finally
            wache.Stop()
            Environment.SetEnvironmentVariable("AIS_INIPATH", vorher)
            ' Deletes the folder, together with the ini and the zip written into it.
            IO.Directory.Delete(ordner, True)
        End Try
    End Sub

End Class
