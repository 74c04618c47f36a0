' Customer list: the list of the customer module on the seeded database AIS212 of the SQL Server stand-in
' (started as in .ci/test).
Imports AIS

Public Class CustomerListTests

    <Fact>
    Public Sub PdfOfAListLeftEmptyByTheFiltersIsWritten()
        OrderEntryTests.Verbinden()
        ' The export opens the file with xdg-open: a silent one of the test's own stands first in PATH.
        Dim bin As String = IO.Path.Combine(IO.Path.GetTempPath(), "ais_customer_list_tests_" & Process.GetCurrentProcess.Id.ToString)
        IO.Directory.CreateDirectory(bin)
        IO.File.WriteAllText(IO.Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "exit 0" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(bin, "xdg-open")).WaitForExit()
        Dim Pfad As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin & IO.Path.PathSeparator & Pfad)
        Dim pdf As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "Kundenliste.pdf")
        If IO.File.Exists(pdf) Then IO.File.Delete(pdf)
        Try
            Using f As New Form With {.Size = New Size(1280, 900)}, liste As New ctlKD_Liste
                f.Controls.Add(liste)
                f.Show()
                liste.init()
                ' Every seeded customer has an order of the season after its start date, so "≠ Main" leaves none.
                liste.btnSAI_no_Main.Checked = True
                Assert.Equal(0, liste.vwKunden.RowCount)
                liste.Drucken_Kundenliste()
                Assert.True(IO.File.Exists(pdf), pdf & " was not written")
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", Pfad)
            IO.Directory.Delete(bin, True)
        End Try
    End Sub

End Class
