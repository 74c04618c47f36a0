' Part of the ctlBestellung order control: it fills visible captions and tooltips with texts
' looked up through sprache, applies the shared theme fields to the tab pages and grids, and
' handles input on the quantity grid fgAuf. In fgAuf, row 1 holds size labels, columns 4 to 18
' hold one quantity per size, and column 0 holds a price (row 0) or a colour (rows 2 and below).
' Clicking column 0 builds an SQL condition and passes it to lnkLink_LinkClicked in the Tag of a
' LinkLabel created for that call. Double-clicking column 3 copies or pastes a row's quantities
' through the field dicMEMMng. Mouse buttons and plus/minus keys change a cell by Menge.
Imports AIS.ctlBestellung
Imports C1.Win.C1FlexGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Resizing
Imports C1.Win.C1Command
Imports DevExpress.XtraPrinting
Imports C1.Win.C1TrueDBGrid

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Public Sub Set_sprache()

        'Panel Kopf
        tabBestellung.Controls(0).Text = sprache("Bestellung") & "->"

        lblBestellung.Text = sprache("Bestellung")
        lblRechnungsanschrift.Text = sprache("Rechnungsanschrift")
        lblVbn.Text = sprache("Verband") & " / " & sprache("Mitglied")
        lblAnsprechpartner.Text = sprache("Ansprechpartner")
        lblKdn.Text = sprache("KundenNr")
        lblPBR.Text = sprache("Marke")
        lblSaison.Text = sprache("Saison")
        lblLiefertermin.Text = sprache("Liefertermin")
        lblKDWTermin.Text = sprache("Kundenwunschtermin")
        lblBISw.Text = sprache("bis")
        lblTelefon.Text = sprache("Telefon")
        lblVersandadresse.Text = sprache("Versandadresse")

        cbxAuslifdat.Text = sprache("Auslieferung ab")
        ' Only the words are looked up; the "+12" stays fixed text whatever the language.
        cbxNachlif.Text = "(+12 " & sprache("Tage") & " " & sprache("Nachlieferfrist") & ")"
        cbxLiefertermin.Text = sprache("bitte auswählen") & "..."
        grpHinweis.Text = sprache("Achtung").ToUpper
        btnKundeNEU.Text = sprache("neuer") & " " & sprache("Kunde")
        btnLetzteKDN.Text = sprache("letzter") & " " & sprache("Kunde")
        btnKundendatenblatt.Text = sprache("Stammblatt")

        'Panel Positionen
        tabBestellung.Controls(1).Text = sprache("Positionen") & "->"

        lblSET.Text = sprache("Lieferset")
        C1SuperTooltip1.SetToolTip(Me.P_ArtBSTTxt, sprache("Artikeltext"))
        C1SuperTooltip1.SetToolTip(Me.btnPOSLoeschen, sprache("Löschen"))

        lnkSCH.Text = sprache("Schnitt")
        lnkSCH2.Text = sprache("Schnitt") & " 2"
        lnkALO.Text = sprache("Allover")
        lnkANI.Text = sprache("Animal")
        lnkBLU.Text = sprache("Blumen")
        ' This label alone is looked up through sprache_FAR instead of sprache.
        lnkBLW.Text = sprache_FAR("schwarz/weiss")
        lnkBUN.Text = sprache("Bunt")
        lnkETH.Text = sprache("Ethno")
        lnkFOT.Text = sprache("Foto")
        lnkGRA.Text = sprache("Grafik")
        lnkKAR.Text = sprache("Karo")
        lnkMARI.Text = sprache("Maritim")
        lnkPAI.Text = sprache("Paisley")
        lnkPLA.Text = sprache("Platzierung")
        lnkSTK.Text = sprache("Struktur")
        lnkSTR.Text = sprache("Streifen")
        lnkTUP.Text = sprache("Tupfen")

        lnkBEA.Text = sprache("Beautyform/Shape")
        lnkUNI.Text = sprache("Uni")
        lnkNOS.Text = sprache("NOS")
        lnkBAN.Text = sprache("Bandeau")
        lnkBLA.Text = sprache("Blenden")
        lnkTRI.Text = sprache("Triangel")
        lnkPUP.Text = sprache("Push Up")
        lnkBUS.Text = sprache("Bustier")

        lnkBUE.Text = sprache("mit") & " " & sprache("Bügel")
        lnkIBU.Text = sprache("Innenbügel")

        lnkSCL.Text = sprache("mit") & " " & sprache("Schalen")
        lnkHSC.Text = sprache("Schalen") & " " & sprache("herausnehmbar")

        lnkHUE.Text = sprache("Hüfthose")
        lnkTSL.Text = sprache("Taillienslip")
        lnkVSH.Text = sprache("Hose") & " " & sprache("verstellbar")

        lnkTRV.Text = sprache("Träger") & " " & sprache("verstellbar")
        lnkTAU.Text = sprache("Träger") & " " & sprache("aushakbar")
        lnkTAB.Text = sprache("Träger") & " " & sprache("abnehmbar")
        lnkTWA.Text = sprache("Träger") & " " & sprache("mitwachsend")

        lnkSTU.Text = sprache("Futterstütze")
        lnkHST.Text = sprache("Petticoat/Tüll")

        lnkHRU.Text = sprache("Hoher") & " " & sprache("Rücken")
        lnkTRU.Text = sprache("Tiefer") & " " & sprache("Rücken")
        lnkKRU.Text = sprache("Kreuzrücken")
        lnkSRU.Text = sprache("Sportrücken")

        lnkKMV.Text = sprache("Komfort VS")
        P_PRDEND.Text = sprache("Produktionsende")

        ' cbxPBR must hold at least one character here, because Substring(0, 1) takes its first
        ' character as the brand filter for get_aktDat; an empty text raises an exception. The
        ' sentence about 6 and 13 o'clock is fixed German text that is not looked up.
        C1SuperTooltip1.SetToolTip(Me.btnLBUpdate, "<table><tr><td><b>" & sprache("Aktualisieren") & " " & sprache("Lagerbestand") & "</b><br />Um 6 Uhr und 13 Uhr stehen täglich<br />aktuelle Bestandsdaten bereit<br /><br />" & sprache("MSG047: Aktueller Stand") & ": " & get_aktDat("artikelbestand", "abaktdat", "abpbr = " & cbxPBR.Text.Substring(0, 1)) & "</td></tr></table>")

        C1SuperTooltip1.SetToolTip(Me.btnFlyer, sprache("Flyer"))
        C1SuperTooltip1.SetToolTip(Me.btnArtikelsuche, sprache("Artikelsuche"))
        C1SuperTooltip1.SetToolTip(Me.btnKunde, sprache("Kundeninformation"))
        C1SuperTooltip1.SetToolTip(Me.btnKunde2, sprache("Kundeninformation"))

        'Panel Ende
        tabBestellung.Controls(2).Text = sprache("Fertig") & "!"
        cbxNeulif.Text = sprache("Unterschiedliche Lieferanschrift")
        cbxManTfr.Text = sprache("MSG036: Bestellung manuell übertragen")
        cbxManPrc.Text = sprache("MSG035: Bestellung manuell bearbeiten, weil")

        K_gAuslieferung.Text = sprache("Geschlossene Auslieferung")
        lblBestelltext.Text = sprache("Bestelltext")
        K_Zusatz.Text = sprache("Zusatzangaben")
        lblLieferanschrift.Text = sprache("Lieferanschrift")
        lblKDAufNr.Text = sprache("Kundenauftragsnr.")

        cbxValdat.Text = sprache("Valutadatum") & ":"
        cbxValtage.Text = sprache("Valutatage") & ":"
        K_Werbung.Text = sprache("Werbung")

        colMNG.Caption = sprache("Menge")
        colMAKUR.Caption = sprache("Marke")
        colART.Caption = sprache("Artikel")
        colARMAC.Caption = sprache("Kollektion")
        colBEZ.Caption = sprache("Werbemittel")
        colFARBE.Caption = sprache("Farbe")
        colLIEFDATVON.Caption = sprache("Liefertermin")
        colPRS.Caption = sprache("Preis")

        btnBSTStatistik.Text = sprache("Größenspiegel")
        btnAbbrechen.Text = sprache("Abbrechen")
        ' With VWModus "DSP" the save button is captioned as a back button; in any other mode it
        ' reads save plus print.
        If VWModus = "DSP" Then
            btnSpeichern.Text = sprache("Zurück")
        Else
            btnSpeichern.Text = sprache("Speichern") & "+" & sprache("Drucken")
        End If
    End Sub
    Public Sub ChangeColor()

        ' The control, the three tab pages and the position panel all take the same _Backcolor and
        ' _BackgroundImage, so changing those fields and calling this again re-themes everything
        ' together.
        Me.BackColor = _Backcolor
        Me.BackgroundImage = _BackgroundImage
        Me.BackgroundImageLayout = ImageLayout.Stretch
        'Panel Kopf
        tpBstKopf.BackColor = _Backcolor
        'Panel Pos
        tpBstPos.BackColor = _Backcolor
        tpBstEnde.BackColor = _Backcolor

        tpBstKopf.BackgroundImage = _BackgroundImage
        tpBstKopf.BackgroundImageLayout = ImageLayout.Stretch
        ' The position page gets its image through SplitContainer.Panel2, while tpBstPos itself
        ' only receives the colour.
        SplitContainer.Panel2.BackgroundImage = _BackgroundImage
        SplitContainer.Panel2.BackgroundImageLayout = ImageLayout.Stretch

        tpBstEnde.BackgroundImage = _BackgroundImage
        tpBstEnde.BackgroundImageLayout = ImageLayout.Stretch
        ' The customer combo and the quantity grid share one visual style so they look alike.
        cbxKDNR.VisualStyle = _VisualStyleTDB
        fgAuf.VisualStyle = _VisualStyleTDB

    End Sub
    Public Sub fgAuf_Click(sender As Object, e As EventArgs) Handles fgAuf.Click

        ' Builds the line from the selected cell. Column 0 of the row has hyphens turned into
        ' spaces, then the size label from row 1 of the column and column 3 of the row are
        ' appended. For example, "010-schwarz" with size "38" and column 3 "B" gives "Farbe 010
        ' schwarz - Größe 38B" in German.
        If fgAuf.ColSel >= 4 And fgAuf.ColSel <= 18 Then
            P_Artbez.Text = sprache("Farbe") & " " & Trim(fgAuf.Item(fgAuf.RowSel, 0)).Replace("-", " ") & " - " & sprache("Größe") & " " & Trim(fgAuf.Item(1, fgAuf.ColSel)) & Trim(fgAuf.Item(fgAuf.RowSel, 3))
        Else
            P_Artbez.Text = ""
        End If
        ' Uses the cell under the mouse, not the selection, to decide whether column 0 was
        ' clicked.
        If fgAuf.MouseCol = 0 Then
            ' row is a field, not a local, and fgAuf_DoubleClick writes the same field.
            row = fgAuf.MouseRow
            Dim l As New LinkLabel
            If row = 0 AndAlso fgAuf.Item(row, 0) <> "" Then
                ' Strips the "UVP " prefix, the currency text K_WAE and "€", and turns a comma
                ' into a point. "UVP 39,95 €" becomes "39.95". A value with a thousands point such
                ' as "1.234,56" becomes "1.234.56", fails the parse, and nothing is filtered.
                Dim vk As String = fgAuf.Item(row, 0).ToString.Replace("UVP ", "").Replace(K_WAE, "").Replace("€", "").Replace(",", ".").Trim
                Dim vkWert As Decimal
                If Decimal.TryParse(vk, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture, vkWert) Then
                    ' Matches articles whose price-list entry for the current SAI, FIR, PBR and
                    ' K_PRL equals the parsed price. Invariant formatting keeps the decimal point
                    ' as "." in the SQL text.
                    l.Tag = "ARART in (select distinct PLART from PREISLISTE_AIS where PLSAI=" & SAI.ToString & " and PLFIR=" & FIR.ToString & " and PLPBR=" & PBR.ToString & " and PLVAR=1 and PLPRL=" & K_PRL.ToString & " and PLVKP = " & vkWert.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") "
                    lnkLink_LinkClicked(l, Nothing)
                End If
            ElseIf row >= 2 Then
                ' Val reads only the leading number of the colour cell, so "010-schwarz" gives 10.
                ' A click on row 1, the size labels, does nothing.
                l.Tag = "ARART in (select distinct AFART from ARTIKELFARBE where AFSAI=" & SAI.ToString & " and AFFIR=" & FIR.ToString & " and AFPBR=" & PBR.ToString & " and AFVAR=1 and AFFARBE = " & Val(fgAuf.Item(row, 0)).ToString & ") "
                lnkLink_LinkClicked(l, Nothing)
            End If
        Else

        End If


    End Sub
    Public Sub fgAuf_DoubleClick(sender As Object, e As EventArgs) Handles fgAuf.DoubleClick

        ' Commits a pending cell edit first, so the zero check below sees the value just typed.
        fgAuf.FinishEditing()
        If fgAuf.MouseCol = 3 Then
            row = fgAuf.MouseRow
            ' A row whose 15 quantity cells are all zero is a paste target; any other row is
            ' copied.
            If fgAuf.Item(row, 4) = 0 And fgAuf.Item(row, 5) = 0 And
               fgAuf.Item(row, 6) = 0 And fgAuf.Item(row, 7) = 0 And
               fgAuf.Item(row, 8) = 0 And fgAuf.Item(row, 9) = 0 And
               fgAuf.Item(row, 10) = 0 And fgAuf.Item(row, 11) = 0 And
               fgAuf.Item(row, 12) = 0 And fgAuf.Item(row, 13) = 0 And
               fgAuf.Item(row, 14) = 0 And fgAuf.Item(row, 15) = 0 And
               fgAuf.Item(row, 16) = 0 And fgAuf.Item(row, 17) = 0 And
               fgAuf.Item(row, 18) = 0 Then
                ' Nothing has been copied yet, so there is nothing to paste.
                If dicMEMMng.Count = 0 Then Exit Sub
                For i = 0 To dicMEMMng.Count - 1
                    For j = 0 To 14
                        ' Values are matched by size label in row 1, not by column position. Only
                        ' non-zero copied amounts are written, so sizes copied as zero leave the
                        ' target cells as they are.
                        If fgAuf.Item(1, 4 + j) = dicMEMMng.Keys.ElementAtOrDefault(i) And
                            dicMEMMng(dicMEMMng.Keys.ElementAtOrDefault(i)) <> 0 Then
                            fgAuf.Item(row, 4 + j) = dicMEMMng(dicMEMMng.Keys.ElementAtOrDefault(i))
                        End If
                    Next
                Next
            Else
                ' A copy replaces the previous one completely. Two equal size labels in row 1
                ' would make Add raise an exception for the duplicate key.
                dicMEMMng.Clear()
                For i = 0 To 14
                    ' Columns without a size label are not memorised.
                    If fgAuf.Item(1, 4 + i) <> Nothing Then dicMEMMng.Add(fgAuf.Item(1, 4 + i), fgAuf.Item(row, 4 + i))
                Next
            End If
        End If

    End Sub
    Public Sub fgAuf_MouseDown(ByVal sender As Object, e As MouseEventArgs) Handles fgAuf.MouseDown
        ' The mouse position picks the quantity area, but the change is applied to the selected
        ' cell RowSel/ColSel.
        If fgAuf.MouseCol >= 4 AndAlso fgAuf.MouseCol <= 18 Then

            ' Cells without a style, or with style cs_an, are not changed by mouse clicks.
            If fgAuf.GetCellStyle(fgAuf.RowSel, fgAuf.ColSel) Is Nothing OrElse fgAuf.GetCellStyle(fgAuf.RowSel, fgAuf.ColSel).Name = cs_an.Name Then
                Exit Sub
            Else
                If e.Button = System.Windows.Forms.MouseButtons.Left Then
                    ' The left button adds Menge and the right button subtracts it. No lower limit
                    ' is applied here, so a value can go below zero; other buttons change nothing.
                    fgAuf.SetData(fgAuf.RowSel, fgAuf.ColSel, fgAuf.GetData(fgAuf.RowSel, fgAuf.ColSel) + Menge)
                Else
                    If e.Button = System.Windows.Forms.MouseButtons.Right Then
                        fgAuf.SetData(fgAuf.RowSel, fgAuf.ColSel, fgAuf.GetData(fgAuf.RowSel, fgAuf.ColSel) - Menge)
                    Else

                    End If
                End If
            End If
        End If

    End Sub
    Public Sub fgAuf_KeyDown(ByVal sender As Object, e As KeyEventArgs) Handles fgAuf.KeyDown

        ' Unlike the mouse handler, only cells styled cs_aus react to keys, so any other style
        ' ignores plus and minus.
        If fgAuf.GetCellStyle(fgAuf.RowSel, fgAuf.ColSel) Is Nothing Then Exit Sub

        If fgAuf.GetCellStyle(fgAuf.RowSel, fgAuf.ColSel).Name = cs_aus.Name Then

            ' The numeric-keypad and main-keyboard plus keys both count; Shift gives the same step
            ' Menge as without it.
            If e.KeyCode = Keys.Add Or e.KeyCode = Keys.Oemplus Then
                If e.Shift Then
                    fgAuf.SetData(fgAuf.RowSel, fgAuf.ColSel, fgAuf.GetData(fgAuf.RowSel, fgAuf.ColSel) + Menge)
                Else
                    fgAuf.SetData(fgAuf.RowSel, fgAuf.ColSel, fgAuf.GetData(fgAuf.RowSel, fgAuf.ColSel) + Menge)

                End If
                ' Marking the key handled stops the grid from also processing the plus sign as
                ' normal key input.
                e.Handled = True
            ElseIf e.KeyCode = Keys.Subtract Or e.KeyCode = Keys.OemMinus Then
                If e.Shift Then
                    fgAuf.SetData(fgAuf.RowSel, fgAuf.ColSel, fgAuf.GetData(fgAuf.RowSel, fgAuf.ColSel) - Menge)
                Else
                    fgAuf.SetData(fgAuf.RowSel, fgAuf.ColSel, fgAuf.GetData(fgAuf.RowSel, fgAuf.ColSel) - Menge)

                End If
                ' Minus is handled the same way, subtracting Menge, with or without Shift.
                e.Handled = True
            Else

            End If
        Else


        End If

    End Sub

End Class
End Namespace
