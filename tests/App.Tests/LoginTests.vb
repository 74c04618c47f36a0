<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The login form against the SQL Server stand-in with AIS212 from db/ (seeded user demo/demo).</summary>
Public Class LoginTests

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
        frm.btnAnmelden.PerformClick()
        Return frm
    End Function

    <Fact>
    Public Sub SeededUserOpensTheMainWindow()
        Dim frm As AIS.frmAnmeldung = Anmelden("demo", "demo")
        Assert.Equal(17, AIS.AISUtils._AISUSR)
        Assert.True(frm.IsDisposed)
        Dim haupt As Form = AIS.AISUtils.frmAIS
        Assert.IsType(Of AIS.frmAIS)(haupt)
        Assert.Contains("AIS212", haupt.Text)
        haupt.Close()
    End Sub

    <Fact>
    Public Sub CustomerJumpFromAModuleOpensTheCustomersTab()
        Anmelden("demo", "demo")
        Dim haupt As AIS.frmAIS = CType(AIS.AISUtils.frmAIS, AIS.frmAIS)
        Try
            ' What the statistics, commissions and order entry raise on a double click.
            haupt.AIS_Modulwechsel("Kundenstamm", 1010203, "tabAllgemein")
            Dim kd As AIS.ctlKD = haupt.tabModule.SelectedTab.Controls.OfType(Of AIS.ctlKD).Single
            Assert.Equal(1010203, CInt(kd.TabPane1.SelectedPage.Tag))
            Assert.Equal("1010203", kd.TabPane1.SelectedPage.Text)
        Finally
            haupt.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedWithItsMessage()
        Using frm As AIS.frmAnmeldung = Anmelden("demo", "falsch")
            Assert.Equal(0, AIS.AISUtils._AISUSR)
            Assert.Contains("Ungültige Zugangsdaten", frm.lblStatus.Text)
            Assert.False(frm.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub AdministratorNameOfTheCodeIsRefused()
        Using frm As AIS.frmAnmeldung = Anmelden("ADMINISTRATOR", "ADMINKENNWORT")
            Assert.Equal(0, AIS.AISUtils._AISUSR)
            Assert.Contains("Ungültige Zugangsdaten", frm.lblStatus.Text)
        End Using
    End Sub

End Class
