' Switches the stock control between a list panel, a picture panel, or both, and ties a clicked
' picture back to its grid rows. The three view buttons share one handler that toggles the panels,
' filling pictures only when the picture panel was hidden. Clicking a picture selects every grid
' row whose ABSAI and ABART match the picture's Tag.
Namespace AIS
Partial Public Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub chg_TitelEventHandler(ByVal Titel As String, ByVal CtlNr As Integer)

#Region " Ribbon & Toolbar Items "

    Public Sub btnViewListe_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnViewListe.Click, btnViewBild.Click, btnViewTabBild.Click

        ' One handler serves all three buttons, so it branches on the sender's Name.
        Select Case sender.name

            Case CType(btnViewListe, C1.Win.C1Ribbon.RibbonItem).Name
                C1PanelListe.Visible = True
                C1PanelBild.Visible = False

            Case CType(btnViewBild, C1.Win.C1Ribbon.RibbonItem).Name
                ' Filling only when hidden avoids reloading pictures already on screen.
                If Not C1PanelBild.Visible Then fill_Bilder()
                C1PanelListe.Visible = False
                C1PanelBild.Visible = True

            Case CType(btnViewTabBild, C1.Win.C1Ribbon.RibbonItem).Name
                If Not C1PanelBild.Visible Then fill_Bilder()
                C1PanelListe.Visible = True
                C1PanelBild.Visible = True

        End Select

    End Sub


    Public Sub lvwBilder_click(ByVal sender As Object, ByVal e As EventArgs) Handles lvwBilder.Click

        ' In picture-only view the grid is hidden, so there is nothing to sync.
        If btnViewBild.Pressed Then Exit Sub

        Dim ABSAI As Integer
        Dim ABART As Integer
        Dim FirstFoundRow As Integer = -1

        ' The Tag's first two characters give ABSAI and the third is skipped, so a Tag like
        ' "12x345" gives ABSAI 12 and ABART 345.
        ABSAI = CInt(lvwBilder.SelectedItems(0).Tag.ToString.Substring(0, 2))
        ABART = CInt(lvwBilder.SelectedItems(0).Tag.ToString.Substring(3))

        dgBestand.SelectedRows.Clear()

        For i As Integer = 0 To dgBestand.Splits(0).Rows.Count - 1
            If dgBestand.Item(i, "ABART") = ABART AndAlso dgBestand.Item(i, "ABSAI") = ABSAI Then
                dgBestand.SelectedRows.Add(i)
                If FirstFoundRow = -1 Then FirstFoundRow = i
            End If
        Next

        ' Scrolls so the first match is the top visible row, and leaves the scroll unchanged when
        ' nothing matched.
        If Not FirstFoundRow = -1 Then dgBestand.FirstRow = FirstFoundRow

    End Sub

#End Region

End Class
End Namespace
