' Links handed to the system: under Mono they reach xdg-open through start_Process. An xdg-open of
' the test's own, first in PATH, writes down what it was given. Runs against the SQL Server stand-in started by
' .ci/test (AIS212 from db/); a message box that comes up is closed.
Imports AIS

Public Class LinkTests

    <Fact>
    Public Sub OrderEntryWebLinkReachesXdgOpen()
        OrderEntryTests.Verbinden()

        Dim Ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "ais_link_tests_" & Process.GetCurrentProcess.Id.ToString)
        Dim Protokoll As String = IO.Path.Combine(Ordner, "xdg-open.log")
        IO.Directory.CreateDirectory(Ordner)
        IO.File.WriteAllText(IO.Path.Combine(Ordner, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s\n' ""$@"" > """ & Protokoll & ".tmp""; mv """ & Protokoll & ".tmp"" """ & Protokoll & """" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(Ordner, "xdg-open")).WaitForExit()
        Dim Pfad As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Ordner & IO.Path.PathSeparator & Pfad)

        Dim Meldungen As New List(Of String)
        Dim Wache As New Timer With {.Interval = 300}
        AddHandler Wache.Tick, Sub()
                                   For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
                                       Meldungen.Add(String.Join(" ", m.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                       m.Close()
                                   Next
                               End Sub
        Try
            Using f As New Form With {.Size = New Size(1280, 800)}
                Dim ctl As ctlBestellung = OrderEntryTests.neue_Bestellung(f)
                ' The seeded customer's web site has no scheme: www.sonnenschein.example.
                ctl.fill_KDN(1010203)
                Wache.Start()
                Dim www = CType(ctl.Controls.Find("K_www", True)(0), LinkLabel)
                ctl.K_www_LinkClicked(www, Nothing)
                Dim Ende As Date = Now.AddSeconds(10)
                While Not IO.File.Exists(Protokoll) AndAlso Now < Ende
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
                Assert.Empty(Meldungen)
                Assert.Equal("www.sonnenschein.example" & vbLf, IO.File.ReadAllText(Protokoll))
            End Using
        Finally
            Wache.Stop()
            Environment.SetEnvironmentVariable("PATH", Pfad)
            IO.Directory.Delete(Ordner, True)
        End Try
    End Sub

End Class
