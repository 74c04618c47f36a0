' Order management (ctlBestellungVW) on the seeded database AIS212 of the SQL Server stand-in
' (started as in .ci/test): the lists, the PDF of an order and deleting an order.
Public Class OrderManagementTests

    ''' <summary>Connects to the stand-in and shows the control on a form, which loads its lists.</summary>
    Private Shared Function Bestellverwaltung(ByRef Fenster As Form) As AIS.ctlBestellungVW
        ' Opens the connection through DBConnect and treats a result starting with ">" as a
        ' failure.
        Dim Ergebnis As String = AIS.AISUtils.DBConnect("Open", "AIS212")
        Assert.False(Ergebnis.StartsWith(">"), Ergebnis)
        Dim vw As New AIS.ctlBestellungVW With {.Dock = DockStyle.Fill}
        ' The form is handed back through ByRef so that each test's Finally can close it, while
        ' the function itself returns the control.
        Fenster = New Form With {.Width = 1200, .Height = 800}
        Fenster.Controls.Add(vw)
        Fenster.Show()
        ' Showing the control loads its lists. DoEvents handles the pending messages before the
        ' tests read the grids.
        Application.DoEvents()
        Return vw
    End Function

    Private Shared Function Grid(ByVal vw As AIS.ctlBestellungVW, ByVal Name As String) As C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Return CType(vw.Controls.Find(Name, True)(0), C1.Win.C1TrueDBGrid.C1TrueDBGrid)
    End Function

    ''' <summary>The shown row of the order, -1 when the list does not show it.</summary>
    Private Shared Function Zeile(ByVal dg As C1.Win.C1TrueDBGrid.C1TrueDBGrid, ByVal BST As Integer) As Integer
        ' Scans the rows shown in split 0 and returns the index of the first one with user 17,
        ' firm 1 and this order number. If order 2 is the third shown row, the result is 2.
        For i As Integer = 0 To dg.Splits(0).Rows.Count - 1
            If CInt(dg(i, "BKUSR")) = 17 AndAlso CInt(dg(i, "BKFIR")) = 1 AndAlso CInt(dg(i, "BKBST")) = BST Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub Lists_show_the_seeded_orders()
        Dim Fenster As Form = Nothing
        Dim vw = Bestellverwaltung(Fenster)
        Try
            ' Order 2 is entered (status E): customer 1020304, 15 pieces in three positions.
            Dim erfasst = Grid(vw, "dgErfasst")
            Dim i As Integer = Zeile(erfasst, 2)
            Assert.True(i >= 0)
            Assert.Equal("1020304", CStr(erfasst(i, "BKKDN")))
            Assert.Equal(15, CInt(erfasst(i, "BKMNG")))
            ' Order 1 is processed, so it must not appear among the entered orders.
            Assert.Equal(-1, Zeile(erfasst, 1))
            ' Order 1 is processed (status L).
            Assert.True(Zeile(Grid(vw, "dgVerarbeitet"), 1) >= 0)
            ' The direct orders (telephone, channel 50) of customer 1040506, this and last year.
            Dim direkt = Grid(vw, "dgDirektauftraege")
            Dim kunden As New List(Of Integer)
            For r As Integer = 0 To direkt.Splits(0).Rows.Count - 1
                kunden.Add(CInt(direkt(r, "AKKDN")))
            Next
            ' Counts exactly three rows of customer 1040506, not just one or more.
            Assert.Equal(3, kunden.Where(Function(k) k = 1040506).Count)
        Finally
            Fenster.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PDF_of_an_order_holds_its_positions()
        Dim Fenster As Form = Nothing
        Dim vw = Bestellverwaltung(Fenster)
        Try
            ' The order print puts the logo of the program folder on the page.
            Dim Logo As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(AIS.ctlBestellungVW).Assembly.Location), "Logo-1.jpg")
            ' When the program folder has no logo file, a small blank JPEG is written there so the
            ' print has a file to load.
            If Not IO.File.Exists(Logo) Then
                Using bmp As New Bitmap(10, 10)
                    bmp.Save(Logo, Imaging.ImageFormat.Jpeg)
                End Using
            End If
            Dim erfasst = Grid(vw, "dgErfasst")
            ' menPDF_Click prints the current row, so order 2's row is made current first.
            erfasst.Row = Zeile(erfasst, 2)
            ' Starting one second early allows for coarse file times. The PDF is then found by
            ' name pattern and write time, and Single requires exactly one new file.
            Dim Beginn As Date = Now.AddSeconds(-1)
            vw.menPDF_Click(Nothing, EventArgs.Empty)
            Dim pdf = New IO.DirectoryInfo(IO.Path.GetTempPath).GetFiles("Bestellung_*.pdf").Where(Function(f) f.LastWriteTime >= Beginn).Single
            ' Code page 1252 is a single-byte encoding, so each byte of the file becomes one
            ' character and plain-text numbers in it can be searched.
            Dim Inhalt As String = IO.File.ReadAllText(pdf.FullName, System.Text.Encoding.GetEncoding(1252))
            Assert.StartsWith("%PDF", Inhalt)
            ' The article numbers of order 2's positions must appear as text in the PDF.
            Assert.Contains("42030", Inhalt)
            Assert.Contains("44070", Inhalt)
        Finally
            Fenster.Close()
        End Try
    End Sub

    <Fact>
    Public Sub List_print_takes_an_order_of_a_new_customer()
        Dim Fenster As Form = Nothing
        Dim vw = Bestellverwaltung(Fenster)
        Try
            ' An entered order of a new customer, whose number is not in KUNDEN yet: the list has no name or place for it.
            Using con As New SqlClient.SqlConnection(AIS.AISUtils._connect)
                con.Open()
                Using cmd As New SqlClient.SqlCommand("insert into BSTKopf (BKUSR, BKFIR, BKBST, BKPBR, BKKDN, BKWAE, BKAEW, BKKDWDATV, BKKZNEUKDN, BKERFDAT, BKKZSTATUS) values (17, 1, 98, 1, 1999999, 'EUR', 1, @DAT, 'J', @DAT, 'E')", con)
                    cmd.Parameters.AddWithValue("@DAT", Today)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ' Reloads the lists so the inserted order is part of what gets printed.
            vw.fill_Bestellungen()
            Dim Beginn As Date = Now.AddSeconds(-1)
            vw.menDruckenListe_Click(Nothing, EventArgs.Empty)
            ' The list print always writes to Bestellungen.pdf in the temp folder, so the write
            ' time shows whether this run wrote it.
            Dim pdf As New IO.FileInfo(IO.Path.Combine(IO.Path.GetTempPath, "Bestellungen.pdf"))
            Assert.True(pdf.Exists AndAlso pdf.LastWriteTime >= Beginn)
            Assert.Contains("1999999", IO.File.ReadAllText(pdf.FullName, System.Text.Encoding.GetEncoding(1252)))
        Finally
            ' Removes order 98 again even when an assert failed, so the seeded data is unchanged
            ' for the other tests.
            Using con As New SqlClient.SqlConnection(AIS.AISUtils._connect)
                con.Open()
                Using cmd As New SqlClient.SqlCommand("delete from BSTKopf where BKUSR=17 and BKFIR=1 and BKBST=98", con)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Fenster.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Delete_removes_the_order()
        Dim Fenster As Form = Nothing
        Dim vw = Bestellverwaltung(Fenster)
        Try
            Using con As New SqlClient.SqlConnection(AIS.AISUtils._connect)
                con.Open()
                ' Inserts a header and one position as order 99. Both statements get the same four
                ' parameters, and the position statement does not name @DAT.
                For Each Anweisung As String In {"insert into BSTKopf (BKUSR, BKFIR, BKBST, BKPBR, BKKDN, BKWAE, BKERFDAT, BKKZSTATUS) values (@USR, @FIR, @BST, 1, 1010203, 'EUR', @DAT, 'E')",
                                 "insert into BSTPos (BPUSR, BPFIR, BPBST, BPPOS, BPSAI, BPKOL, BPPBR, BPPGR, BPART, BPVAR, BPFARBE, BPGROTAB, BPMNG, BPWRT) values (@USR, @FIR, @BST, 1, 67, 1, 1, 110, 41020, 1, 92, 1, 2, 59.80)"}
                    Using cmd As New SqlClient.SqlCommand(Anweisung, con)
                        cmd.Parameters.AddWithValue("@USR", 17)
                        cmd.Parameters.AddWithValue("@FIR", 1)
                        cmd.Parameters.AddWithValue("@BST", 99)
                        cmd.Parameters.AddWithValue("@DAT", Now)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
            vw.fill_Bestellungen()
            ' The order must be listed before deletion, so that its absence afterwards shows that
            ' the deletion worked.
            Assert.True(Zeile(Grid(vw, "dgErfasst"), 99) >= 0)

            vw.loeschen_Bestellung(17, 1, 99)
            vw.fill_Bestellungen()
            Assert.Equal(-1, Zeile(Grid(vw, "dgErfasst"), 99))
            Using con As New SqlClient.SqlConnection(AIS.AISUtils._connect)
                con.Open()
                ' The positions must be gone as well, not just the header that the list shows.
                Using cmd As New SqlClient.SqlCommand("select count(*) from BSTPos where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST", con)
                    cmd.Parameters.AddWithValue("@USR", 17)
                    cmd.Parameters.AddWithValue("@FIR", 1)
                    cmd.Parameters.AddWithValue("@BST", 99)
                    Assert.Equal(0, CInt(cmd.ExecuteScalar))
                End Using
            End Using
        Finally
            Fenster.Close()
        End Try
    End Sub

End Class
