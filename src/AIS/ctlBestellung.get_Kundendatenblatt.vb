' Handles the item quantity grid, customer number entry and the customer data sheet dialog of the
' order-entry control. Edits in grid columns 4 to 18 are cleaned and summed into column 19 per
' row, and all rows below row 1 are totalled into row 1, which sets the selected tree node's icon.
' Moving the mouse over those same columns shows a stock tooltip read from hidden columns 31 and
' 46 to the right. A seven-digit customer number shows the customer buttons and note info. The
' data sheet dialog opens in a new, change or post-save mode chosen from K_K2ERFDAT, and on OK its
' keys and address fields are copied back into this control.
Imports C1.Win.C1FlexGrid

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Public Sub fgAuf_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs)
        ' Only the quantity columns 4 to 18 are processed, so writes to the total column 19 return
        ' here at once.
        If e.Col < 4 Or e.Col > 18 Then Exit Sub

        ' The handler is detached while it writes cells, because each assignment to fgAuf raises
        ' CellChanged again and would re-enter this method; it is attached again at the end.
        RemoveHandler fgAuf.CellChanged, AddressOf fgAuf_CellChanged

        ' Non-numeric or negative input becomes 0, e.g. "abc" or -3 both give 0, and any cell
        ' styled cs_an is forced to 0 whatever was typed.
        If Not IsNumeric(fgAuf(e.Row, e.Col)) Then fgAuf(e.Row, e.Col) = 0
        If fgAuf(e.Row, e.Col) < 0 Then fgAuf(e.Row, e.Col) = 0
        If fgAuf.GetCellStyle(e.Row, e.Col) Is Nothing Then
        Else
            If fgAuf.GetCellStyle(e.Row, e.Col).Name = cs_an.Name Then fgAuf(e.Row, e.Col) = 0
        End If

        Try
            ' If any of the fifteen cells cannot be added, the exception is swallowed and column
            ' 19 keeps its previous value.
            fgAuf(e.Row, 19) = fgAuf(e.Row, 4) + fgAuf(e.Row, 5) + fgAuf(e.Row, 6) + fgAuf(e.Row, 7) + fgAuf(e.Row, 8) + fgAuf(e.Row, 9) + fgAuf(e.Row, 10) + fgAuf(e.Row, 11) + fgAuf(e.Row, 12) + fgAuf(e.Row, 13) + fgAuf(e.Row, 14) + fgAuf(e.Row, 15) + fgAuf(e.Row, 16) + fgAuf(e.Row, 17) + fgAuf(e.Row, 18)
        Catch
        End Try

        ' The grand total is rebuilt from scratch each time rather than adjusted by the edit's
        ' difference, e.g. row totals 4 and 6 in rows 2 and 3 give 10 in row 1.
        fgAuf(1, 19) = 0
        For cnt = 2 To fgAuf.Rows.Count - 1
            fgAuf(1, 19) += fgAuf(cnt, 19)
        Next

        If Not tvwArtikel.SelectedNode Is Nothing Then
            ' Image index 2 marks an article node with an ordered quantity, 0 one without.
            If fgAuf(1, 19) > 0 Then tvwArtikel.SelectedNode.ImageIndex = 2 Else tvwArtikel.SelectedNode.ImageIndex = 0
        End If
        AddHandler fgAuf.CellChanged, AddressOf fgAuf_CellChanged
    End Sub

    Public Sub fgauf_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fgAuf.MouseMove
        ' No tooltip is shown until a stock timestamp has been loaded.
        If LAGBEST_AKTDAT = Nothing Then Exit Sub

        Dim K_row As Integer = fgAuf.MouseRow
        Dim K_col As Integer = fgAuf.MouseCol

        ' Header rows 0 and 1 and any column outside 4 to 18 clear the tooltip.
        If K_row <= 1 Or K_col <= 3 Or K_col >= 19 Then
            C1SuperTooltip1.SetToolTip(fgAuf, Nothing)
            Exit Sub
        End If

        ' Immediate stock sits 31 columns and scheduled stock 46 columns to the right of the
        ' quantity cell, e.g. column 4 reads columns 35 and 50.
        If fgAuf(K_row, K_col + 31) <> 0 OrElse fgAuf(K_row, K_col + 46) <> 0 Then
            LB_Sofort = fgAuf(K_row, K_col + 31)
            LB_Termin = fgAuf(K_row, K_col + 46)
            ToolTipText = "<table>" &
                    "<tr>" &
                        "<td>" &
                            "<b>" & Spracheinstellungen.sprache("Stand") & " " & LAGBEST_AKTDAT.ToString("ddd, dd.MM.yy HH:mm") & "&nbsp;</b>" &
                        "</td>" &
                        "<td>" &
                            "<b>" & Spracheinstellungen.sprache("Uhr") & "</b>" &
                        "</td>" &
                    "</tr>"
            ' Rows are added only for positive amounts, so a nonzero negative value yields a
            ' tooltip with only the timestamp header.
            If LB_Sofort > 0 Then
                ToolTipText &= "<tr>" &
                                    "<td> " & Spracheinstellungen.sprache("Sofortbestand") & "&nbsp;</td>" &
                                    "<td style='Text-align:right'>" & LB_Sofort.ToString & " " & Spracheinstellungen.sprache("St.") & "</td>" &
                                "</tr>"
            End If
            If LB_Termin > 0 Then
                ToolTipText &= "<tr>" &
                                    "<td> " & Spracheinstellungen.sprache("Terminbestand") & "&nbsp;</td>" &
                                    "<td style='Text-align:right'>" & LB_Termin.ToString & " " & Spracheinstellungen.sprache("St.") & "</td>" &
                                "</tr>"
            End If
            ToolTipText &= "</table>"

            C1SuperTooltip1.IsBalloon = True
            C1SuperTooltip1.SetToolTip(fgAuf, ToolTipText)

        Else
            C1SuperTooltip1.SetToolTip(fgAuf, Nothing)
        End If

    End Sub

    Public Sub fgauf_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles fgAuf.MouseLeave
        ' Clears the tooltip so it does not stay attached to the grid after the pointer leaves.
        C1SuperTooltip1.SetToolTip(fgAuf, Nothing)
    End Sub

    Public Sub fill_KDN(ByVal KDN As Integer)
        K_KDN.Text = KDN.ToString
        ' The branch is passed as the first character of the cbxPBR text.
        kdkdn_Verarbeitung(cbxFIR, KDN, cbxPBR.Text.Substring(0, 1))

        If Kunde_STORNO Then MsgBox(Spracheinstellungen.sprache("MSG081: ACHTUNG: Kunde ist bereits gelöscht!"), MsgBoxStyle.SystemModal, Spracheinstellungen.sprache("Warnung"))
        ' A message is shown when chk_Preisliste returns True for the billing country.
        If chk_Preisliste(cbxSAI.Text.Substring(0, 2), cbxFIR, cbxPBR.Text.Substring(0, 1), K_rchlnd.Text, K_WAE, K_PRL, 0, 0) Then MsgBox(String.Format(Spracheinstellungen.sprache("MSG011: Für den Kunden aus Land '{0}' existiert keine gültige Preisliste!"), K_rchlnd.Text), MsgBoxStyle.SystemModal, Spracheinstellungen.sprache("Fehler"))
    End Sub

    Public Sub K_kdn_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles K_KDN.TextChanged
        ' Valid customer numbers are exactly seven digits; Val of empty or non-numeric text gives
        ' 0, which hides both buttons.
        If Val(K_KDN.Text) < 1000000 Or Val(K_KDN.Text) > 9999999 Then
            btnKunde.Visible = False
            btnKDNInfo.Visible = False
        Else
            btnKunde.Visible = True
            btnKDNInfo.Visible = True

            Dim notice As String = ""
            Dim tipText As String = ""
            Dim img As Image = Nothing
            ' notice, tipText and img are read after the call as the button's text, image and
            ' tooltip.
            get_NoteInfo(_FIR, Val(K_KDN.Text), 0, 0, notice, tipText, img)

            btnKDNInfo.BackgroundImage = img
            btnKDNInfo.Text = notice

            C1SuperTooltip3.SetToolTip(btnKDNInfo, tipText)
        End If
    End Sub

    Public Sub btnKundeNEU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKundeNEU.Click
        ' Setting 0 raises K_kdn_TextChanged and hides the customer buttons.
        K_KDN.Text = 0
        K_rchnam.Text = ""
        K_rchnam2.Text = ""
        K_rchnam3.Text = ""
        K_rchstr.Text = ""
        K_rchlnd.Text = ""
        K_rchplz.Text = ""
        K_rchort.Text = ""

        K_VSA_Nam.Text = ""
        K_VSA_Nam2.Text = ""
        K_VSA_Nam3.Text = ""
        K_VSA_Str.Text = ""
        K_VSA_Lnd.Text = ""
        K_VSA_Plz.Text = ""
        K_VSA_Ort.Text = ""
        K_Ansprech.Text = ""
        K_Tel.Text = ""

        K_VBN.Text = ""
        K_mail.Text = ""
        K_mail2.Text = ""
        K_KDRCHEMAIL.Text = ""
        K_www.Text = ""

        K_PRL = 0
        K_WAE = ""
        K_rchlnd.Text = ""
        K_REFPRL = 0
        K_REFLND = ""

        lblKDVerbund.Text = ""
        ' Resetting to midnight marks that no data sheet is linked, so get_Kundendatenblatt will
        ' open in NEW mode because the number 0 is outside the valid range.
        K_K2ERFDAT = "#12:00:00 AM#"

        get_Kundendatenblatt()
    End Sub

    Public Sub btnKundendatenblatt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKundendatenblatt.Click
        get_Kundendatenblatt()
    End Sub
    Public Sub get_Kundendatenblatt()
        Dim pdObj As New frmKundendatenblatt

        ' Midnight means no data sheet is linked yet; otherwise the saved keys from an earlier OK
        ' are reused and the dialog opens in CHG2 mode.
        If K_K2ERFDAT = "#12:00:00 AM#" Then
            If Val(K_KDN.Text) < 1000000 Or Val(K_KDN.Text) > 9999999 Then    ' neuer Kunde
                pdObj.parmUSR = _AISUSR
                pdObj.parmFIR = cbxFIR
                pdObj.parmKDN = 0
                pdObj.parmPBR = cbxPBR.Text.Substring(0, 1)
                pdObj.VWModus = "NEW"

                ' Set before the dialog is shown, so it stays True even if the dialog is
                ' cancelled.
                K_NeukundeKZ = True
            Else                                            ' bestehender Kunde
                pdObj.parmUSR = _AISUSR
                pdObj.parmFIR = cbxFIR
                pdObj.parmKDN = CInt(K_KDN.Text)
                pdObj.parmPBR = cbxPBR.Text.Substring(0, 1)
                pdObj.VWModus = "CHG"

            End If
        Else                                                ' Neukunde in der gleichen Bestellung, aber nach dem Speichern
            pdObj.parmUSR = K_K2USR
            pdObj.parmFIR = K_K2FIR
            pdObj.parmKDN = K_K2KDN
            pdObj.parmPBR = K_K2PBR
            pdObj.parmERFDAT = K_K2ERFDAT
            pdObj.VWModus = "CHG2"
        End If

        ' Only on OK are the keys stored and the fields copied; after that K_K2ERFDAT no longer
        ' equals midnight, so later calls use CHG2 mode.
        If pdObj.ShowDialog() = DialogResult.OK Then
            K_K2USR = pdObj.parmUSR
            K_K2FIR = pdObj.parmFIR
            K_K2KDN = pdObj.parmKDN
            K_K2PBR = pdObj.parmPBR
            K_K2ERFDAT = pdObj.parmERFDAT

            lblKDVerbund.Text = "(Die Bestellung ist verbunden mit Kundendatenblatt vom " & K_K2ERFDAT.ToShortDateString & ")"

            K_rchnam.Text = pdObj.txtRCHNAM.Text.TrimEnd
            K_rchnam2.Text = pdObj.txtRCHNAM2.Text.TrimEnd
            K_rchnam3.Text = pdObj.txtRCHNAM3.Text.TrimEnd
            K_rchstr.Text = pdObj.txtRCHStrasse.Text.TrimEnd
            K_rchlnd.Text = pdObj.cbxRCHLand.Text.TrimEnd
            K_rchplz.Text = pdObj.txtRCHPLZ.Text.TrimEnd
            K_rchort.Text = pdObj.txtRCHOrt.Text.TrimEnd

            K_Ansprech.Text = pdObj.cbxAnrede.Text.TrimEnd & " " & pdObj.txtAnspr.Text.TrimEnd
            K_Tel.Text = pdObj.txtTelVW.Text.TrimEnd & " - " & pdObj.txtTel.Text.TrimEnd
            K_VBN.Text = pdObj.txtVBN.Text.TrimEnd
            If pdObj.txtVBNMGL.Text.TrimEnd <> "" Then K_VBN.Text &= " / " & pdObj.txtVBNMGL.Text.TrimEnd

            K_www.Text = pdObj.txtURL.Text.TrimEnd
            K_www.Links.Clear()
            ' The link area covers the first 75 characters, so clicking the label opens the URL
            ' taken from the dialog.
            K_www.Links.Add(0, 75, pdObj.txtURL.Text.TrimEnd)

            K_mail.Text = pdObj.txtEMAIL.Text.TrimEnd
            K_mail2.Text = ""
            K_KDRCHEMAIL.Text = ""

            K_Bezeichnung_showhide()

            ' Printing uses the dialog's returned keys, including its entry date.
            If pdObj.cbxDrucken.CheckState = CheckState.Checked Then drucken_AISKunden(pdObj.parmUSR, pdObj.parmFIR, pdObj.parmPBR, pdObj.parmKDN, pdObj.parmERFDAT, "Drucken", Nothing)
        End If
        ' Disposed on both the OK and the cancel path, since a form shown with ShowDialog is not
        ' disposed when it closes.
        pdObj.Dispose()

    End Sub

    Public Sub btnLetzteKDN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLetzteKDN.Click
        ' A positive setting reloads that customer, -1 looks up the last customer via
        ' get_last_AISKUNDEN, and 0 or other negatives do nothing.
        If AnwendungsSettings.KDN > 0 Then
            K_KDN.Text = AnwendungsSettings.KDN.ToString
            kdkdn_Verarbeitung(cbxFIR, K_KDN.Text, cbxPBR.Text.Substring(0, 1))
        ElseIf AnwendungsSettings.KDN = -1 Then
            get_last_AISKUNDEN()
        End If
    End Sub

End Class
End Namespace
