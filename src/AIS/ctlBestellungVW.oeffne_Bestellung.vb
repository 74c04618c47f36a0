Namespace AIS
Partial Public Class ctlBestellungVW
    Inherits System.Windows.Forms.UserControl

    ' The order whose positions the picture panel shows (user, firm, order).
    Private PosBilderKey As String = ""

    Public Sub ctlBestellungVW_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The captions are the toggle states of btnLetzterKD_Click and chkHeute_CheckedChanged.
        btnLetzterKD.Text = sprache("letzter") & " " & sprache("Kunde")
        btnHeute.Text = sprache("Heute")
        cbxDesign.Visible = _LLDesigner
        ' The lists are filled before the stored layouts are applied. finish saves the layouts
        ' from the same four grids in the same order, so a grid added to one array needs adding to
        ' the other.
        fill_Bestellungen()
        For Each grid In {dgErfasst, dgVerarbeitet, dgAISKunden, dgDirektauftraege}
            setLayoutToGrid(grid)
        Next
    End Sub

    ''' <summary>
    ''' Counterpart of the Load handler: it reads the layout back from each of the four grids whose
    ''' layout Load restored.
    ''' </summary>
    Public Sub finish()
        For Each grid In {dgErfasst, dgVerarbeitet, dgAISKunden, dgDirektauftraege}
            getLayoutFromGrid(grid)
        Next
    End Sub

#Region "Auswahl"

    ''' <summary>The grid of the selected tab.</summary>
    Private Function aktuelles_Grid() As C1.Win.C1TrueDBGrid.C1TrueDBGrid
        ' The tab is matched by name. Any tab not listed, including the entered tab, falls to
        ' dgErfasst, so this never returns Nothing.
        Select Case tabBestellung.SelectedTab.Name
            Case tabVerarbeitet.Name : Return dgVerarbeitet
            Case tabKundendatenblatt.Name : Return dgAISKunden
            Case tabDirektAuftraege.Name : Return dgDirektauftraege
            Case Else : Return dgErfasst
        End Select
    End Function

    ''' <summary>The key of the order in the current row of the order lists; False when there is none.</summary>
    Private Function aktuelle_Bestellung(ByRef USR As Integer, ByRef FIR As Integer, ByRef BST As Integer) As Boolean
        Dim grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid = aktuelles_Grid()
        ' Only the two order lists carry the BKUSR/BKFIR/BKBST key. The data sheet and direct
        ' order lists give False and leave the ByRef arguments unchanged.
        If grid IsNot dgErfasst AndAlso grid IsNot dgVerarbeitet Then Return False
        ' Rejects an empty grid or a row outside the split's rows, so the reads below touch only
        ' existing rows.
        If grid.Row < 0 OrElse grid.Row >= grid.Splits(0).Rows.Count Then Return False
        ' CInt throws on a DBNull cell, so every row of both order lists needs all three key
        ' columns filled.
        USR = CInt(grid(grid.Row, "BKUSR"))
        FIR = CInt(grid(grid.Row, "BKFIR"))
        BST = CInt(grid(grid.Row, "BKBST"))
        Return True
    End Function

    ''' <summary>The customer of the current row of any list; 0 when there is none.</summary>
    Private Function aktueller_Kunde() As Integer
        Dim grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid = aktuelles_Grid()
        If grid.Row < 0 OrElse grid.Row >= grid.Splits(0).Rows.Count Then Return 0
        ' Select Case True takes the first case whose expression is True, and each list names its
        ' customer column differently. Val reads leading digits, e.g. "1234" gives 1234, while a
        ' text without leading digits gives 0, which callers treat as no customer.
        Select Case True
            Case grid Is dgAISKunden : Return CInt(Val(grid(grid.Row, "K2KDN")))
            Case grid Is dgDirektauftraege : Return CInt(Val(grid(grid.Row, "AKKDN")))
            Case Else : Return CInt(Val(grid(grid.Row, "BKKDN")))
        End Select
    End Function

    ''' <summary>Opens the order of the current row in order entry (DSP, CHG or CPY).</summary>
    Private Sub oeffne_Bestellung(ByVal Modus As String)
        Dim USR, FIR, BST As Integer
        ' The event carries 0, then the mode and the key. For the data sheet and direct order
        ' lists aktuelle_Bestellung is False, so nothing is raised.
        If aktuelle_Bestellung(USR, FIR, BST) Then RaiseEvent Bestellung(0, Modus, USR, FIR, BST)
    End Sub

    ''' <summary>Opens the data sheet of the current row of the data sheet list in the given mode.</summary>
    Private Sub oeffne_Kundendatenblatt(ByVal Modus As String)
        ' Checks the data sheet grid itself, whatever tab is selected. The callers only get here
        ' when that grid is current.
        If dgAISKunden.Row < 0 OrElse dgAISKunden.Row >= dgAISKunden.Splits(0).Rows.Count Then Exit Sub
        Dim KDB As New frmKundendatenblatt
        KDB.parmUSR = CInt(dgAISKunden(dgAISKunden.Row, "K2USR"))
        KDB.parmFIR = CInt(dgAISKunden(dgAISKunden.Row, "K2FIR"))
        KDB.parmKDN = CInt(dgAISKunden(dgAISKunden.Row, "K2KDN"))
        KDB.parmPBR = CInt(dgAISKunden(dgAISKunden.Row, "K2PBR"))
        ' CInt and CDate throw on a null cell, so the five key fields must be present.
        KDB.parmERFDAT = CDate(dgAISKunden(dgAISKunden.Row, "K2ERFDAT"))
        KDB.VWModus = Modus
        ' ShowDialog blocks until the form closes, so the reload below shows whatever the form
        ' changed or deleted.
        KDB.ShowDialog()
        fill_Bestellungen()
    End Sub

#End Region

#Region "Anzeigen, Ändern, Kopieren, Löschen"

    Public Sub menAnzeigen_Click(sender As Object, e As EventArgs) Handles menAnzeigen.Click
        ' Data sheets use the modes ending in 2. Every other list goes through oeffne_Bestellung,
        ' which does nothing for direct orders.
        If aktuelles_Grid() Is dgAISKunden Then oeffne_Kundendatenblatt("DSP2") Else oeffne_Bestellung("DSP")
    End Sub

    Public Sub menAendern_Click(sender As Object, e As EventArgs) Handles menAendern.Click
        If aktuelles_Grid() Is dgAISKunden Then oeffne_Kundendatenblatt("CHG2") Else oeffne_Bestellung("CHG")
    End Sub

    Public Sub menKopieren_Click(sender As Object, e As EventArgs) Handles menKopieren.Click
        If aktuelles_Grid() Is dgAISKunden Then oeffne_Kundendatenblatt("CPY2") Else oeffne_Bestellung("CPY")
    End Sub

    Public Sub dgErfasst_DoubleClick(sender As Object, e As EventArgs) Handles dgErfasst.DoubleClick
        oeffne_Bestellung("CHG")
    End Sub

    ''' <summary>
    ''' Processed orders open for display only, in line with the menu, which enables change just for
    ''' the entered list.
    ''' </summary>
    Public Sub dgVerarbeitet_DoubleClick(sender As Object, e As EventArgs) Handles dgVerarbeitet.DoubleClick
        oeffne_Bestellung("DSP")
    End Sub

    Public Sub dgDirektauftraege_DoubleClick(sender As Object, e As EventArgs) Handles dgDirektauftraege.DoubleClick
        Dim KDN As Integer = aktueller_Kunde()
        ' Direct orders open the customer master at its order tab instead of order entry. A
        ' customer number of 0 raises nothing.
        If KDN <> 0 Then RaiseEvent show_AISModul("Kundenstamm", KDN, "tabAuftrag")
    End Sub

    Public Sub menLoeschen_Click(sender As Object, e As EventArgs) Handles menLoeschen.Click
        If aktuelles_Grid() Is dgAISKunden Then
            ' The data sheet form asks and deletes itself in mode DEL2.
            oeffne_Kundendatenblatt("DEL2")
            Exit Sub
        End If
        Dim USR, FIR, BST As Integer
        ' Only the two order lists get past this point.
        If Not aktuelle_Bestellung(USR, FIR, BST) Then Exit Sub
        ' The question names only the order number BST. Any answer but Yes ends without deleting.
        If MsgBox(sprache("Soll die Bestellung") & " # " & BST.ToString & " " & sprache("tatsächlich gelöscht werden?"),
                  MsgBoxStyle.YesNo Or MsgBoxStyle.Question, sprache("Bestellung löschen")) <> MsgBoxResult.Yes Then Exit Sub
        loeschen_Bestellung(USR, FIR, BST)
        fill_Bestellungen()
    End Sub

    ''' <summary>Removes an order with its positions and texts.</summary>
    Public Sub loeschen_Bestellung(ByVal USR As Integer, ByVal FIR As Integer, ByVal BST As Integer)
        ' Texts and positions are removed before the header. Each statement runs on its own with
        ' the same three key parameters.
        ausfuehren("delete from BSTText where BTUSR=@USR and BTFIR=@FIR and BTBST=@BST",
                   Par("@USR", SqlDbType.Int, USR), Par("@FIR", SqlDbType.Int, FIR), Par("@BST", SqlDbType.Int, BST))
        ausfuehren("delete from BSTPos where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST",
                   Par("@USR", SqlDbType.Int, USR), Par("@FIR", SqlDbType.Int, FIR), Par("@BST", SqlDbType.Int, BST))
        ausfuehren("delete from BSTKopf where BKUSR=@USR and BKFIR=@FIR and BKBST=@BST",
                   Par("@USR", SqlDbType.Int, USR), Par("@FIR", SqlDbType.Int, FIR), Par("@BST", SqlDbType.Int, BST))
    End Sub

#End Region

#Region "Drucken"

    ''' <summary>Prints the order of the current row (or the current data sheet) in the mode of mDrucken.</summary>
    Private Sub drucken(ByVal Modus As String)
        ' Any exception from either print path is shown as an information message, and the method
        ' then returns normally.
        Try
            If aktuelles_Grid() Is dgAISKunden Then
                If dgAISKunden.Row < 0 OrElse dgAISKunden.Row >= dgAISKunden.Splits(0).Rows.Count Then Exit Sub
                ' The argument order differs from the data sheet form: PBR comes before KDN here.
                drucken_AISKunden(CInt(dgAISKunden(dgAISKunden.Row, "K2USR")), CInt(dgAISKunden(dgAISKunden.Row, "K2FIR")), CInt(dgAISKunden(dgAISKunden.Row, "K2PBR")),
                                  CInt(dgAISKunden(dgAISKunden.Row, "K2KDN")), CDate(dgAISKunden(dgAISKunden.Row, "K2ERFDAT")), Modus, Nothing)
                Exit Sub
            End If
            Dim USR, FIR, BST As Integer
            ' Direct orders fail this check, so nothing is printed for them.
            If aktuelle_Bestellung(USR, FIR, BST) Then drucken_Bestellung(USR, FIR, BST, Modus)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, sprache("Fehler"))
        End Try
    End Sub

    ''' <summary>
    ''' The mode strings "Drucken", "Vorschau", "PDF" and "Mail" are passed through unchanged to the
    ''' print routines.
    ''' </summary>
    Public Sub menDrucken_Click(sender As Object, e As EventArgs) Handles menDrucken.Click
        drucken("Drucken")
    End Sub

    Public Sub menVoransicht_Click(sender As Object, e As EventArgs) Handles menVoransicht.Click
        drucken("Vorschau")
    End Sub

    Public Sub menPDF_Click(sender As Object, e As EventArgs) Handles menPDF.Click
        drucken("PDF")
    End Sub

    Public Sub menMail_Click(sender As Object, e As EventArgs) Handles menMail.Click
        drucken("Mail")
    End Sub

#End Region

#Region "Senden"

    ''' <summary>
    ''' Marks an entered order as sent: its status becomes 'L' (processed) and it moves to the
    ''' processed list. An order flagged for manual transfer (BKKZMANTFR 'J') is only sent by the
    ''' manual send. Returns False when nothing was sent.
    ''' </summary>
    Public Function senden_Bestellung(ByVal USR As Integer, ByVal FIR As Integer, ByVal BST As Integer, ByVal Manuell As Boolean) As Boolean
        ' Only a row not already 'L' changes, with a null status counting as unsent. Unless @MAN
        ' is 1, a row flagged 'J' is skipped, and a null flag counts as 'N'. Example: a 'J' order
        ' with Manuell False changes 0 rows, so the result is False. Sending an order twice
        ' changes it only once.
        Return ausfuehren("update BSTKopf set BKKZSTATUS='L' where BKUSR=@USR and BKFIR=@FIR and BKBST=@BST and isnull(BKKZSTATUS,'')<>'L' " &
                          "and (@MAN=1 or isnull(BKKZMANTFR,'N')<>'J')",
                          Par("@USR", SqlDbType.Int, USR), Par("@FIR", SqlDbType.Int, FIR), Par("@BST", SqlDbType.Int, BST),
                          Par("@MAN", SqlDbType.Int, If(Manuell, 1, 0))) > 0
    End Function

    ''' <summary>Sends the given rows of the entered list and reloads the lists.</summary>
    Private Sub senden(ByVal Zeilen As List(Of dsBestellung.BSTVWRow), ByVal Manuell As Boolean)
        ' Counts only orders whose row really changed.
        Dim gesendet As Integer = 0
        ' An exception stops the loop at that row. The count so far is still reported and the
        ' lists still reload.
        Try
            For Each row In Zeilen
                If senden_Bestellung(row.BKUSR, row.BKFIR, row.BKBST, Manuell) Then gesendet += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, sprache("Fehler"))
        End Try
        MsgBox(gesendet.ToString & " " & sprache("Bestellungen gesendet"), MsgBoxStyle.Information, sprache("Senden"))
        fill_Bestellungen()
    End Sub

    ''' <summary>The row of the entered list under the current row of its grid.</summary>
    Private Function aktuelle_Erfasst_Zeile() As dsBestellung.BSTVWRow
        If aktuelles_Grid() IsNot dgErfasst Then Return Nothing
        Dim USR, FIR, BST As Integer
        If Not aktuelle_Bestellung(USR, FIR, BST) Then Return Nothing
        ' Finds the typed row by the three-part key read from the grid. The result is Nothing when
        ' the key is not in the table.
        Return dsErfasst.BSTVW.FirstOrDefault(Function(r) r.BKUSR = USR AndAlso r.BKFIR = FIR AndAlso r.BKBST = BST)
    End Function

    ''' <summary>Sends the orders marked for sending, or all entered orders when none is marked.</summary>
    Public Sub btnSenden_Click(sender As Object, e As EventArgs) Handles btnSenden.Click
        ' Rows with BKKZTFR 1 are marked; a null mark counts as unmarked.
        Dim Zeilen As List(Of dsBestellung.BSTVWRow) = dsErfasst.BSTVW.Where(Function(r) Not r.IsBKKZTFRNull AndAlso r.BKKZTFR = 1).ToList
        ' With no marks, every entered row is offered. Rows flagged for manual transfer are
        ' counted in the question but skipped on sending, e.g. 3 rows with one flagged ask "3" and
        ' report 2.
        If Zeilen.Count = 0 Then Zeilen = dsErfasst.BSTVW.ToList
        If Zeilen.Count = 0 Then Exit Sub
        If MsgBox(Zeilen.Count.ToString & " " & sprache("Bestellungen senden?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, sprache("Senden")) <> MsgBoxResult.Yes Then Exit Sub
        senden(Zeilen, False)
    End Sub

    Public Sub menSofortSenden_Click(sender As Object, e As EventArgs) Handles menSofortSenden.Click
        Dim row As dsBestellung.BSTVWRow = aktuelle_Erfasst_Zeile()
        If row IsNot Nothing Then senden(New List(Of dsBestellung.BSTVWRow) From {row}, False)
    End Sub

    Public Sub menManuellesSenden_Click(sender As Object, e As EventArgs) Handles menManuellesSenden.Click
        Dim row As dsBestellung.BSTVWRow = aktuelle_Erfasst_Zeile()
        ' Differs from menSofortSenden_Click only in Manuell True, which lets a 'J'-flagged order
        ' through.
        If row IsNot Nothing Then senden(New List(Of dsBestellung.BSTVWRow) From {row}, True)
    End Sub

    ''' <summary>Sets or clears the send mark (BKKZTFR) of the current entered order.</summary>
    Public Sub menMarkieren_Click(sender As Object, e As EventArgs) Handles menMarkieren.Click
        Dim row As dsBestellung.BSTVWRow = aktuelle_Erfasst_Zeile()
        If row Is Nothing Then Exit Sub
        ' Toggles the mark: 1 becomes 0, and 0 or null becomes 1. btnSenden_Click reads the same
        ' table.
        row.BKKZTFR = If(Not row.IsBKKZTFRNull AndAlso row.BKKZTFR = 1, 0, 1)
    End Sub

#End Region

#Region "Menü, Kopieren, Layout, Kundenstamm"

    ''' <summary>Offers only what the selected list supports.</summary>
    Public Sub menMenu_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles menMenu.Opening
        Dim grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid = aktuelles_Grid()
        ' "Bestellung" covers the entered and processed lists.
        Dim Bestellung As Boolean = grid Is dgErfasst OrElse grid Is dgVerarbeitet
        Dim Datenblatt As Boolean = grid Is dgAISKunden
        menBestellinfo.Enabled = Bestellung
        menAnzeigen.Enabled = Bestellung OrElse Datenblatt
        menKopieren.Enabled = Bestellung OrElse Datenblatt
        ' Change, delete and the three send items need the entered list or, for change and delete,
        ' a data sheet. PDF and list printing are for orders only. For direct orders every item
        ' set here is disabled.
        menAendern.Enabled = grid Is dgErfasst OrElse Datenblatt
        menLoeschen.Enabled = grid Is dgErfasst OrElse Datenblatt
        menDrucken.Enabled = Bestellung OrElse Datenblatt
        menVoransicht.Enabled = Bestellung OrElse Datenblatt
        menPDF.Enabled = Bestellung
        menDruckenListe.Enabled = Bestellung
        menSofortSenden.Enabled = grid Is dgErfasst
        menMarkieren.Enabled = grid Is dgErfasst
        menManuellesSenden.Enabled = grid Is dgErfasst
    End Sub

    Public Sub menKundenstamm_Click(sender As Object, e As EventArgs) Handles menKundenstamm.Click
        Dim KDN As Integer = aktueller_Kunde()
        ' Opens the general tab, whereas a double-click on a direct order opens the order tab.
        If KDN <> 0 Then RaiseEvent show_AISModul("Kundenstamm", KDN, "tabAllgemein")
    End Sub

    Public Sub menKopierenZA_Click(sender As Object, e As EventArgs) Handles menKopierenZA.Click
        Me.Cursor = Cursors.AppStarting
        CopyTGridToClipboard(aktuelles_Grid())
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub menExcel_Click(sender As Object, e As EventArgs) Handles menExcel.Click
        Me.Cursor = Cursors.AppStarting
        ' The tab caption, passed through sprache, becomes the title of the export.
        CopyTGridToExcel(aktuelles_Grid(), sprache(tabBestellung.SelectedTab.Text))
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub menLayoutRestore_Click(sender As Object, e As EventArgs) Handles menLayoutRestore.Click
        setOrigLayoutToGrid(aktuelles_Grid())
    End Sub

    Public Sub btnAktualisieren_Click(sender As Object, e As EventArgs) Handles btnAktualisieren.Click
        fill_Bestellungen()
    End Sub

    ''' <summary>The filter buttons and sending work on the entered list only.</summary>
    Public Sub tabBestellung_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabBestellung.SelectedIndexChanged
        Dim erfasst As Boolean = tabBestellung.SelectedTab Is tabErfasst
        btnLetzterKD.Visible = erfasst
        btnHeute.Visible = erfasst
        btnSenden.Enabled = erfasst
        ' Clearing both the key and the picture tables makes the next cell tip rebuild the panel
        ' for the new list. Clearing the key alone would leave the old positions visible.
        PosBilderKey = ""
        dsErfasst.PosBilder.Clear()
        dsVerarbeitet.PosBilder.Clear()
    End Sub

#End Region

#Region "Tipps und Bilder"

    ''' <summary>
    ''' Over an order the picture panel shows its positions; over the customer of a new customer's
    ''' order the tip names the customer from the order texts.
    ''' </summary>
    Public Sub dgBestellung_FetchCellTips(sender As Object, e As C1.Win.C1TrueDBGrid.FetchCellTipsEventArgs) Handles dgErfasst.FetchCellTips, dgVerarbeitet.FetchCellTips
        Dim grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid = CType(sender, C1.Win.C1TrueDBGrid.C1TrueDBGrid)
        ' The cell is found from the current mouse position. A point outside the cells, or in a
        ' header row (below 0), ends here.
        Dim pt As Point = grid.PointToClient(Control.MousePosition)
        Dim row, col As Integer
        If Not grid.CellContaining(pt.X, pt.Y, row, col) OrElse row < 0 Then Exit Sub

        ' The key has the form "USR/FIR/BST", e.g. "3/1/1042". Pictures reload only while the
        ' panel is shown and when the mouse reaches a different order, so moving within one order
        ' sends no new query.
        Dim key As String = grid(row, "BKUSR").ToString & "/" & grid(row, "BKFIR").ToString & "/" & grid(row, "BKBST").ToString
        If Not SplitContainer1.Panel2Collapsed AndAlso key <> PosBilderKey Then
            PosBilderKey = key
            ' An error is swallowed. Since the key is already set, that order is not retried until
            ' another order is hovered.
            Try
                fill_PosBilder(CInt(grid(row, "BKUSR")), CInt(grid(row, "BKFIR")), CInt(grid(row, "BKBST")))
            Catch ex As Exception
            End Try
        End If

        Dim field As String = e.Column.DataColumn.DataField
        ' Only the three customer columns of rows flagged 'J' get this tip; other cells keep the
        ' default.
        If (field = "KDNAM" OrElse field = "KDORT" OrElse field = "BKKDN") AndAlso alsText(grid(row, "BKKZNEUKDN")) = "J" Then
            e.CellTip = sprache("Neukunde") & ": " & alsText(grid(row, "NEUNAM")) & ", " & alsText(grid(row, "NEUORT"))
        End If
    End Sub

    ''' <summary>Over a position the tip shows the article's picture.</summary>
    Public Sub dgPosBilder_MouseMove(sender As Object, e As MouseEventArgs) Handles dgPosBilder.MouseMove
        Dim row, col As Integer
        ' Each position's tip comes from its SAI, PBR and ART cells. Leaving the rows clears it,
        ' so no stale picture remains.
        If dgPosBilder.CellContaining(e.X, e.Y, row, col) AndAlso row >= 0 Then
            C1SuperTooltip1.SetToolTip(dgPosBilder, getArtikelbildKlein(dgPosBilder(row, "SAI").ToString, dgPosBilder(row, "PBR").ToString, dgPosBilder(row, "ART").ToString))
        Else
            C1SuperTooltip1.SetToolTip(dgPosBilder, Nothing)
        End If
    End Sub

#End Region

End Class
End Namespace
