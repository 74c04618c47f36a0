' Fills the order grid fgAuf with one row per colour/cup position of the chosen article and sizes
' the grid to its content. The article header row is looked up first to set the set selector and
' order text. The ARTPOS rows are then filtered and sorted, and each row's size labels,
' quantities, row total and hidden values are written into fixed column blocks. Column 19 holds
' the row totals and row 1 the grand total, which also picks the tree node icon. The CellChanged
' handler is detached for the whole fill and reattached at the end.
Imports C1.Win.C1FlexGrid

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

#Region "Auftragsgrid"

    ''' <summary>
    ''' Columns are laid out as: 0 label, 1 hidden colour number, 2 hidden size table, 3 cup, 4–18
    ''' size quantities, 19 total, 20–34 hidden values. Row 0 is the header, row 1 holds size labels
    ''' and the grand total, and data starts at row 2.
    ''' </summary>
    Sub load_ArtGrid(ByVal SAI As Integer, ByVal FIR As Integer, ByVal PBR As Integer, ByVal KOL As Integer, ByVal ART As Integer, ByVal VAR As Integer)


        Dim I As Integer

        Dim VKPreis As String
        Dim dblVKPreis_text As Decimal
        Dim row_it As Integer

        LAGBEST_AKTDAT = Nothing

        ' DataView.Find searches on the view's sort key, so dvkopf_art must be sorted on the
        ' article column; -1 means not found, and the header fields are then left unchanged.
        Dim ii As Integer = dvkopf_art.Find(ART)
        If ii < 0 Then
            MsgBox("Fehler beim Finden Artikel in ARTKOPF!", MsgBoxStyle.SystemModal)
        Else
            Dim R_KOPF As DataRowView = dvkopf_art.Item(ii)
            With R_KOPF
                cbxSET.SelectedIndex = CInt(.Item("liefset"))
                P_ArtBSTTxt.Text = CStr(.Item("ArtBSTTXT"))
            End With
        End If


        ' Detached so that the programmatic writes below do not run fgAuf_CellChanged for every
        ' cell; it is reattached at the end.
        RemoveHandler fgAuf.CellChanged, AddressOf fgAuf_CellChanged
        fgAuf.Cols.Count = 35
        fgAuf.Rows.Count = 2
        fgAuf.Visible = True

        ' lade alle Positionen zu dem gewählten Artikel
        dsBestellung.ARTPOS.DefaultView.RowFilter = ""
        ' The default view is filtered too, for other code that reads it; the loop itself iterates
        ' the separate view built next.
        dsBestellung.ARTPOS.DefaultView.RowFilter = "art = " & ART.ToString
        dsBestellung.ARTPOS.DefaultView.Sort = "farbe ASC, cup ASC"

        Dim dv_artpos As DataView = New DataView(dsBestellung.ARTPOS)
        dv_artpos.RowFilter = ""
        dv_artpos.RowFilter = "art = " & ART.ToString
        dv_artpos.Sort = "farbe ASC, Cup ASC"

        fgAuf.Clear()

        fgAuf.BeginUpdate()
        fgAuf.AllowMerging = AllowMergingEnum.FixedOnly
        fgAuf.Rows(0).AllowMerging = True
        Dim crgFix As CellRange = fgAuf.GetCellRange(0, 1, 0, fgAuf.Cols.Count - 1)
        crgFix.StyleDisplay.TextAlign = TextAlignEnum.CenterCenter
        fgAuf.Cols(0).AllowMerging = True
        fgAuf.KeyActionEnter = KeyActionEnum.MoveAcross
        fgAuf.KeyActionTab = KeyActionEnum.MoveAcross
        fgAuf.AllowDragging = AllowDraggingEnum.None
        fgAuf.AllowResizing = AllowResizingEnum.None
        fgAuf.AllowSorting = AllowSortingEnum.None
        fgAuf.Cols.Fixed = 4
        fgAuf.Rows.Fixed = 2

        ' The currency text "EUR" in the returned price string is replaced by the euro sign before
        ' it is shown in the header cell.
        VKPreis = get_VKPreis(SAI, FIR, PBR, KOL, ART, VAR, K_rchlnd.Text, K_PRL, K_WAE, _sqlcon).Replace("EUR", "€").Trim

        If VKPreis <> "" And _showUVP Then
            fgAuf(0, 0) = "UVP " & VKPreis
        Else
            fgAuf(0, 0) = ""
        End If
        fgAuf.Cols(0).Width = 130
        fgAuf.Cols(0).TextAlignFixed = TextAlignEnum.LeftTop
        fgAuf.Cols(0).TextAlign = TextAlignEnum.LeftTop
        fgAuf(1, 0) = " " & sprache("Farbe")
        fgAuf.Cols(1).Width = 1
        fgAuf.Cols(1).Caption = "FarbNr"
        fgAuf.Cols(1).Visible = False
        fgAuf.Cols(2).Width = 1
        fgAuf.Cols(2).Caption = "GroTab"
        fgAuf.Cols(2).Visible = False
        fgAuf.Cols(3).Width = 40
        fgAuf.Cols(3).TextAlign = TextAlignEnum.CenterCenter

        ' Starts at 1 and is incremented before each AddItem, so the first data row is 2, directly
        ' after the two fixed rows.
        row_it = 1
        Dim CupText As String = ""

        For Each _row As DataRowView In dv_artpos
            row_it += 1
            ' Str puts a leading space before a positive number, so the label reads like "
            ' 3023-<colour name>".
            fgAuf.AddItem(Microsoft.VisualBasic.Str(_row.Item("farbe")) & "-" & sprache_FAR(_row.Item("fbbez").ToString().Trim()))

            ' The listed colour codes select a shared style name for the cup cell; any other code
            ' uses its own trimmed text as the style name.
            Select Case _row.Item("farbe").ToString.Trim

                Case "2370"
                    CupText = "23"
                Case "2399"
                    CupText = "23"

                Case "2601"
                    CupText = "26"
                Case "2623"
                    CupText = "26"
                Case "2643"
                    CupText = "26"

                Case "3023"
                    CupText = "30"
                Case "3043"
                    CupText = "30"
                Case "3046"
                    CupText = "30"
                Case "3050"
                    CupText = "30"
                Case "3052"
                    CupText = "30"
                Case "3058"
                    CupText = "30"
                Case "3067"
                    CupText = "30"
                Case "3074"
                    CupText = "30"
                Case "3075"
                    CupText = "30"
                Case "3099"
                    CupText = "30"

                Case "5030"
                    CupText = "50"
                Case "5205"
                    CupText = "52"
                Case "5867"
                    CupText = "58"
                Case "6770"
                    CupText = "67"
                Case "7405"
                    CupText = "74"

                Case "901"
                    CupText = "5"
                Case "904"
                    CupText = "5"
                Case "907"
                    CupText = "5"
                Case "910"
                    CupText = "5"
                Case "923"
                    CupText = "5"
                Case "926"
                    CupText = "5"
                Case "941"
                    CupText = "5"
                Case "943"
                    CupText = "5"
                Case "946"
                    CupText = "5"
                Case "952"
                    CupText = "5"
                Case "957"
                    CupText = "5"
                Case "958"
                    CupText = "5"
                Case "963"
                    CupText = "5"
                Case "967"
                    CupText = "5"
                Case "975"
                    CupText = "5"

                Case Else

                    CupText = _row.Item("farbe").ToString.Trim
            End Select
            ' Any exception from applying the style is swallowed, so the row is still filled.
            Try
                fgAuf.SetCellStyle(row_it, 3, CupText)
            Catch
                ' irrelevant
            End Try
            fgAuf(row_it, 1) = _row.Item("farbe")
            fgAuf(row_it, 2) = _row.Item("grotab")
            fgAuf(row_it, 3) = _row.Item("cup")

            For I = 4 To 18
                fgAuf.Cols(I).Width = 50
                fgAuf.Cols(I).EditMask = "#####"
                fgAuf.Cols(I).Format = "#####"

                ' Row items 10–24 hold the size labels for grid columns 4–18 (I=4 reads item 10).
                ' A non-blank label is written to row 1 and the cell gets cs_aus; four spaces
                ' means no size, and the cell gets cs_an.
                If _row.Item(I + 6) <> "    " Then
                    fgAuf(1, I) = _row.Item(I + 6)
                    fgAuf.SetCellStyle(row_it, I, cs_aus)
                Else
                    fgAuf.SetCellStyle(row_it, I, cs_an)
                End If
            Next I

            'Menge eintragen
            For I = 4 To 18
                ' Row items 25–39 are the quantities for columns 4–18; a DBNull shows as 0.
                If _row(I + 21) Is DBNull.Value Then
                    fgAuf(row_it, I) = 0
                Else
                    fgAuf(row_it, I) = _row.Item(I + 21)
                End If
            Next

            ' Gesamtzeile Spalte
            dblVKPreis_text = (fgAuf(row_it, 4) + fgAuf(row_it, 5) + fgAuf(row_it, 6) + fgAuf(row_it, 7) + fgAuf(row_it, 8) + fgAuf(row_it, 9) + fgAuf(row_it, 10) + fgAuf(row_it, 11) + fgAuf(row_it, 12) + fgAuf(row_it, 13) + fgAuf(row_it, 14) + fgAuf(row_it, 15) + fgAuf(row_it, 16) + fgAuf(row_it, 17) + fgAuf(row_it, 18))
            ' A zero total is not written, so rows without quantities show an empty total cell.
            If dblVKPreis_text <> 0 Then
                fgAuf(row_it, 19) = dblVKPreis_text
            End If

            For I = 20 To 34
                ' Items 40–54 go to the hidden columns 20–34.
                fgAuf(row_it, I) = _row.Item(I + 20)
            Next

        Next

        fgAuf(0, 3) = K_WAE

        ' Zeile 1 und 2: Übertragen!
        For I = 4 To 18
            ' The header cells over the size columns take the hidden values of the first data row
            ' (row 2, columns 20–34).
            fgAuf(0, I) = fgAuf(2, I + 16)
        Next I

        ' Sichtbarkeit der Größen = Inhalt.
        For I = 4 To 18
            fgAuf.SetCellStyle(1, I, "GroessenZeile")
            ' A size column stays visible only if some data row gave it a label in row 1.
            If fgAuf(1, I) = Nothing Then
                fgAuf.Cols(I).Visible = False
            Else
                fgAuf.Cols(I).Visible = True
            End If
        Next I

        ' The "Cup" heading is shown unless the first data row's cup value is a single space.
        If fgAuf(2, 3) = " " Then
            fgAuf(1, 3) = " "
        Else
            fgAuf(1, 3) = "Cup"
        End If

        fgAuf.Cols(19).Width = 40
        fgAuf.Cols(19).TextAlignFixed = TextAlignEnum.RightTop
        fgAuf.Cols(19).TextAlign = TextAlignEnum.RightTop
        fgAuf.Cols(19).Caption = sprache("Total")
        fgAuf.Cols(19).Visible = True
        fgAuf.Cols(19).AllowDragging = False
        fgAuf.Cols(19).AllowEditing = False
        fgAuf.Cols(19).AllowMerging = False

        ' Reihengesamtbestellung
        For row_it = 2 To fgAuf.Rows.Count - 1
            fgAuf.SetCellStyle(row_it, 19, cs_total)
        Next row_it

        fgAuf(1, 19) = 0
        For row_it = 2 To fgAuf.Rows.Count - 1
            ' The grand total in row 1 is the sum of the row totals in column 19.
            fgAuf(1, 19) += fgAuf(row_it, 19)
        Next row_it

        If Not tvwArtikel.SelectedNode Is Nothing Then
            If fgAuf(1, 19) > 0 Then
                ' Image 2 marks the article node as having ordered quantities, and image 0 marks
                ' it as having none.
                tvwArtikel.SelectedNode.ImageIndex = 2
            Else
                tvwArtikel.SelectedNode.ImageIndex = 0
            End If
        End If

        ' Menge/Aufgegeben
        For I = 20 To 34
            fgAuf.Cols(I).Width = 40
            fgAuf.Cols(I).EditMask = "##0.00"
            fgAuf.Cols(I).Format = "##0.00"
            ' Column 20 takes column 4's caption and column 34 takes column 18's caption.
            fgAuf.Cols(I).Caption = fgAuf.Cols(I - 16).Caption
            fgAuf.Cols(I).Visible = False
        Next I


        Dim w As Integer = 0
        Dim h As Integer = 0
        ' The grid's natural size is the sum of the displayed widths and heights of all columns
        ' and rows.
        For i = 0 To fgAuf.Cols.Count - 1
            w += fgAuf.Cols(i).WidthDisplay
        Next
        For i = 0 To fgAuf.Rows.Count - 1
            h += fgAuf.Rows(i).HeightDisplay
        Next
        ' If the grid is wider than the space right of the tree, it is clamped. For example, with
        ' a Panel2 width of 900 and a tree width of 200, any width above 682 becomes 678, and 17
        ' pixels of height are added for the horizontal scrollbar.
        If w > SplitContainer.Panel2.Width - tvwArtikel.Size.Width - 18 Then
            w = SplitContainer.Panel2.Width - tvwArtikel.Size.Width - 22
            h += 17
        End If
        fgAuf.Size = New Size(w + 2, h + 2)
        fgAuf.EndUpdate()

        AddHandler fgAuf.CellChanged, AddressOf fgAuf_CellChanged
    End Sub
#End Region

End Class
End Namespace
