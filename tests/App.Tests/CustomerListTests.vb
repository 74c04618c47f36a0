' Customer list: the list of the customer module on the seeded database AIS212 of the SQL Server stand-in
' (started as in .ci/test).
Imports AIS

Public Class CustomerListTests

    <Fact>
    Public Sub PdfOfAListLeftEmptyByTheFiltersIsWritten()
        OrderEntryTests.Verbinden()
        StockAndTrackingTests.Stilles_xdg_open()
        Dim pdf As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "Kundenliste.pdf")
        If IO.File.Exists(pdf) Then IO.File.Delete(pdf)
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
    End Sub

End Class
