''' <summary>The customer's CDH tab (ctlKD_CDH) on a copy of the seeded FoxPro tables of db/cdh, read and written
''' through the OleDb stand-in.</summary>
Public Class CdhTests

    ''' <summary>A fresh copy of db/cdh in a scratch folder.</summary>
    Private Shared Function CDH_Kopie() As String
        Dim d As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until IO.Directory.Exists(IO.Path.Combine(d.FullName, "db", "cdh"))
            d = d.Parent
        Loop
        Dim ziel As String = IO.Path.Combine(IO.Path.GetTempPath, "cdh-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(ziel)
        For Each f As String In IO.Directory.GetFiles(IO.Path.Combine(d.FullName, "db", "cdh"))
            IO.File.Copy(f, IO.Path.Combine(ziel, IO.Path.GetFileName(f)))
        Next
        Return ziel & IO.Path.DirectorySeparatorChar
    End Function

    ''' <summary>The tab with its connection to the tables of Pfad (the program's CDH path).</summary>
    Private Shared Function CDH_Tab(ByVal Pfad As String) As AIS.ctlKD_CDH
        AIS._PfadCDHWinner = Pfad
        Dim ctl As New AIS.ctlKD_CDH
        ctl.init()
        Return ctl
    End Function

    ''' <summary>A field of the tab by its name (the designer's fields are Friend).</summary>
    Private Shared Function Feld(ByVal ctl As Control, ByVal Name As String) As TextBoxBase
        Return CType(ctl.Controls.Find(Name, True)(0), TextBoxBase)
    End Function

    <Fact>
    Public Sub SeededCustomerShowsTheValuesOfKundeDbf()
        Using ctl As AIS.ctlKD_CDH = CDH_Tab(CDH_Kopie())
            ' Found through KV by the program's customer number (KV.kvn1 "1 010 203").
            ctl.fill("1010203", "")
            Assert.Equal("1010203", Feld(ctl, "txtKDNR").Text)
            Assert.Equal("Modehaus Sonnenschein", Feld(ctl, "txtName1").Text)
            Assert.Equal("München", Feld(ctl, "txtOrt").Text)
            Assert.Contains("Jörg Bäumer", Feld(ctl, "rtbAnsprechpartner").Text)

            ' A customer missing from the CDH tables leaves the tab empty.
            ctl.fill("1060708", "")
            Assert.Equal("", Feld(ctl, "txtKDNR").Text)
            Assert.Equal("", Feld(ctl, "txtName1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavedChangeIsWrittenToKundeDbfAndReadsBack()
        Dim Pfad As String = CDH_Kopie()
        Using ctl As AIS.ctlKD_CDH = CDH_Tab(Pfad)
            ctl.fill("", "1010203")
            ' The key is found, so the update hits one record and the save shows no message box.
            Assert.Equal("1010203", Feld(ctl, "txtKDNR").Text)
            Feld(ctl, "txtOrt").Text = "Fürth"
            Feld(ctl, "txtOrt").Modified = True
            ctl.btnSpeichern_Click(Nothing, EventArgs.Empty)
        End Using
        Using ctl As AIS.ctlKD_CDH = CDH_Tab(Pfad)
            ctl.fill("", "1010203")
            Assert.Equal("Fürth", Feld(ctl, "txtOrt").Text)
            Assert.Equal("Modehaus Sonnenschein", Feld(ctl, "txtName1").Text)
        End Using
    End Sub
End Class
