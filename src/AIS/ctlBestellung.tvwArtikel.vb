' Event handlers for an order-entry control: they keep a date range in order, refresh the title
' when the name changes, and drive an article tree. Selecting a child node first commits and saves
' the grid, then looks up the node's Tag in dvkopf_art to load six key values and show that
' article, or hides the article when no row matches. Collapsed nodes are re-expanded at once, and
' only child nodes get a picture tooltip.
Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Public Sub K_kdwbis_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K_kdwdatbis.ValueChanged

        ' An end date set before the start date is moved up to the start date, so the range never
        ' runs backwards.
        If K_kdwdatbis.Value < K_kdwdatvon.Value Then
            K_kdwdatbis.Value = K_kdwdatvon.Value
        End If

    End Sub

    Public Sub K_rchnam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K_rchnam.TextChanged

        set_Titel()

    End Sub

    Public Sub tvwArtikel_AfterCollaps(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwArtikel.AfterCollapse

        ' Reopening each node on collapse keeps the whole tree expanded.
        e.Node.Expand()

    End Sub

    Public Sub tvwArtikel_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwArtikel.AfterSelect

        ' Finishing the edit first lets save_ArtGrid include a value still in the cell editor;
        ' both calls run even for top-level nodes.
        fgAuf.FinishEditing() 'Prüft die Eingabewerte im Grid

        save_ArtGrid() 'Speichert die Anzahl im Grid KOF_ART

        ' Top-level nodes are groups; only child nodes carry a row key in Tag.
        If tvwArtikel.SelectedNode.Parent Is Nothing Then Exit Sub

        Dim iPos As Integer

        ' Find searches on the view's sort key and returns -1 when no row matches.
        iPos = dvkopf_art.Find(tvwArtikel.SelectedNode.Tag)

        If iPos < 0 Then 'dann hide 
            hide_Artikel()
            Exit Sub
        End If

        SAI = CInt(dvkopf_art.Item(iPos)("SAI"))
        FIR = CInt(dvkopf_art.Item(iPos)("FIR"))
        PBR = CInt(dvkopf_art.Item(iPos)("PBR"))
        KOL = CInt(dvkopf_art.Item(iPos)("KOL"))
        ART = CInt(dvkopf_art.Item(iPos)("ART"))
        VAR = CInt(dvkopf_art.Item(iPos)("VAR"))

        show_Artikel(SAI, FIR, PBR, KOL, ART, VAR)

    End Sub

    Public Sub tvwArtikel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvwArtikel.MouseMove

        If tvwArtikel.GetNodeAt(e.Location) Is Nothing Then
            C1SuperTooltip1.SetToolTip(tvwArtikel, Nothing)
            Exit Sub
        End If

        ' The tooltip is built from the first two characters of cbxSAI, the first of cbxPBR and
        ' the node text.
        If tvwArtikel.GetNodeAt(e.Location).Parent Is Nothing Then
            C1SuperTooltip1.SetToolTip(tvwArtikel, Nothing)
            Exit Sub
        End If

        C1SuperTooltip1.IsBalloon = True
        C1SuperTooltip1.SetToolTip(tvwArtikel, AISUtils.getArtikelbildKlein(cbxSAI.Text.Substring(0, 2), cbxPBR.Text.Substring(0, 1), _
                                                                      tvwArtikel.GetNodeAt(e.Location).Text))

    End Sub

    Public Sub btnPOSLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPOSLoeschen.Click

        If P_ART Is Nothing Then Exit Sub

        delete_Artikel(CInt(P_ART.Text))

    End Sub

    Public Sub KEY_txtScan(ByVal o As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Only Enter with non-empty text processes the scan; marking it handled stops the text box
        ' from handling that key further.
        If e.KeyChar <> vbCr Then Exit Sub
        If txtScan.Text.Length = 0 Then Exit Sub

        verarbeiten_txtScan()

        txtScan.Focus()
        e.Handled = True

    End Sub

End Class
End Namespace
