' Builds a filtered stock list for the grid and an optional picture view of the same rows.
' fill_LagerListe gathers SQL condition fragments from the article and page boxes, from the Tag
' strings of the name and customer combo boxes, and from every ribbon group. It joins them into
' SQL_Filter and runs one query through the shared sqlcmd and datenadapter into dsKunden.Bestand.
' It then translates text columns for languages other than DE, raises chg_Titel and refills the
' pictures when their panel is visible. Selecting a customer stores a subquery in cbxKunde.Tag and
' reloads the list. The combo fillers reuse the same sqlcmd and reader, replacing its CommandText.
Imports C1.Win.C1List
Imports C1.Win.C1TrueDBGrid
Namespace AIS
Partial Public Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    Public Sub fill_LagerListe()
        Dim fils As List(Of String) = New List(Of String)()
        ' Only positive values become equality conditions; for example, article 1234 adds
        ' "ABART=1234", while zero adds nothing.
        If txtART.Value > 0 AndAlso Not txtART.ValueIsNull Then fils.Add("ABART=" & txtART.Value.ToString)
        If txtSeite.Value > 0 AndAlso Not txtSeite.ValueIsNull Then fils.Add("ARKATSEITE=" & txtSeite.Value.ToString)
        If Not cbxNAM.Tag Is Nothing Then fils.Add(cbxNAM.Tag)
        If Not cbxKunde.Tag Is Nothing Then fils.Add(cbxKunde.Tag)
        Dim III As Integer
        ' Each group's Tag is added as it stands, so a Tag must already be a complete SQL
        ' condition.
        For Each tabRib As Object In C1Ribbon1.Tabs
            For Each grpRib As Object In tabRib.Groups
                If Not IsNothing(grpRib.Tag) Then
                    fils.Add(grpRib.Tag)
                End If
            Next
        Next
        ' With no fragments the filter is empty; with two it reads, for example, "ABART=1234 and
        ' ARKATSEITE=12".
        SQL_Filter = String.Join(" and ", fils)

        Try
            sqlcmd.CommandText = "select ABFIR,ABSAI,ABPBR,rtrim(Produktgruppe.pgbez) as PGBEZ,ABART,rtrim(ARBEZ) as ARBEZ," & _
                "rtrim(ARNAME) as ARNAME,rtrim(fbbez) as FBBEZ,rtrim(ABGROESSE) as ABGROESSE,ABCUP,ARKATSEITE, 'https://catalog.shop.example/' + str(ARSAI,2,0) + '/' + " & _
                "case when ARMAR=1 then 'Elrolor' when ARMAR=2 then 'Solrinia' when ARMAR=3 then 'Olympia' when ARMAR=4 then 'Solrinia' when ARMAR=5 then 'Allalix' end  + '/katalog/#' + ltrim(str(ARKATSEITE)) as ARKATLINK," & _
                "ABFREIEMNG,ABTERMINMNG,ABTERMINDAT,ABAKTDAT from Artikelbestand left join Artikel on ARSAI=ABSAI and ARFIR=ABFIR and ARPBR=ABPBR and ARART=ABART and ARVAR=ABVAR left join Produktgruppe on Produktgruppe.PGPGR=ARPGR left join Farbe on ABFARBE=FBFARBE "
            ' Keeps seasons up to the latest one whose delivery start has passed, and product
            ' groups below the @PGR value bound further down.
            sqlcmd.CommandText &= "where ARSAI<=(select max(ARSAI) from Artikel where ARLIEFDATVON<=CURRENT_TIMESTAMP) and ARPGR<@PGR "
            ' An empty filter is skipped so no dangling "and" is appended.
            If SQL_Filter.Trim.Length > 1 Then
                sqlcmd.CommandText &= " and " & SQL_Filter & " "
            End If
            If checkServer() Then
                sqlcmd.CommandText &= " and ABVAR=1 and ABFARBE<>'9999' and (ABFREIEMNG<>0 or ABTERMINMNG<>0) "
            End If
            sqlcmd.CommandText &= "order by ABPBR,ABSAI,ABART,ABFARBE,ABGROESSE,ABCUP"

            ' sqlcmd is shared, so old parameters are removed before @PGR is added again on each
            ' call.
            sqlcmd.Parameters.Clear()
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
            datenadapter.SelectCommand = sqlcmd

            ' Clearing before Fill keeps rows from the previous filter out of the result.
            dsKunden.Bestand.Clear()
            Me.datenadapter.Fill(Me.dsKunden.Bestand)
            dgBestand.SetDataBinding(Me.dsKunden, "Bestand", True)
        Catch x As Exception
            ' After an error, the method goes on with whatever rows the table holds.
            MsgBox(x.Message)
        End Try
        If Not _SPR = "DE" Then
            ' Translation edits the data set row by row after filling, and the grid is refreshed
            ' to show the new texts; colour names use their own lookup.
            For III = 0 To Me.dsKunden.Bestand.Count - 1
                Me.dsKunden.Bestand(III).ARBEZ = Spracheinstellungen.sprache(Me.dsKunden.Bestand(III).ARBEZ)
                Me.dsKunden.Bestand(III).PGBEZ = Spracheinstellungen.sprache(Me.dsKunden.Bestand(III).PGBEZ)
                Me.dsKunden.Bestand(III).FBBEZ = Spracheinstellungen.sprache_FAR(Me.dsKunden.Bestand(III).FBBEZ)
            Next
            dgBestand.Refresh()
        End If

        Titel = Spracheinstellungen.sprache("Lagerbestand")
        If dsKunden.Bestand.Rows.Count > 0 Then
            ' The first row's ABAKTDAT stands as the date for the whole list.
            Titel &= " " & Spracheinstellungen.sprache("vom") & " " & dsKunden.Bestand.Rows(0).Item("ABAKTDAT").ToString.Replace(":00", " Uhr")
        End If

        RaiseEvent chg_Titel(Titel, -1)

        If C1PanelBild.Visible = True Then
            fill_Bilder()
        End If

    End Sub

    ''' <summary>
    ''' Adds one thumbnail per distinct season|article key, so colour and size rows of one article
    ''' share a picture. Images and list items are added in step, which keeps the image index _pr
    ''' equal to the item index.
    ''' </summary>
    Public Sub fill_Bilder()
        imlBilder.ImageSize = New Size(159, 220)
        imlBilder.ColorDepth = ColorDepth.Depth32Bit
        imlBilder.TransparentColor = Color.White
        lvwBilder.LargeImageList = imlBilder
        lvwBilder.Items.Clear()
        imlBilder.Images.Clear()
        Cursor = Cursors.AppStarting
        Dim _artikelbild As String = ""
        Dim _pr As Integer = 0
        Dim ArtKey_Liste As List(Of String) = New List(Of String)()
        For Each rowBestand In dsKunden.Bestand
            If Not ArtKey_Liste.Contains(rowBestand.ABSAI.ToString & "|" & rowBestand.ABART.ToString) Then
                ArtKey_Liste.Add(rowBestand.ABSAI.ToString & "|" & rowBestand.ABART.ToString)
                _artikelbild = _PfadBilder & rowBestand.ABSAI.ToString & "\" & rowBestand.ABPBR.ToString & "\"
                imlBilder.Images.Add(get_ImageThumb(rowBestand.ABART.ToString, _artikelbild))
                lvwBilder.Items.Add("S" & rowBestand.ABSAI.ToString & " " & rowBestand.ABART.ToString & RTrim(" " & rowBestand.ARNAME), _pr)
                ' Tag is the season as two digits, then ABPBR, then the article; season 5, ABPBR 2
                ' and article 1234 give "0521234".
                lvwBilder.Items(_pr).Tag = rowBestand.ABSAI.ToString("00") & rowBestand.ABPBR.ToString("0") & rowBestand.ABART.ToString
                ' Every 35th item is scrolled into view and redrawn, so the list updates visibly
                ' while it loads.
                If (_pr + 1) Mod 35 = 0 Then
                    lvwBilder.Items(_pr).EnsureVisible()
                    lvwBilder.Refresh()
                End If
                _pr += 1
            End If
        Next
        If lvwBilder.Items.Count > 0 Then
            lvwBilder.Items(0).EnsureVisible()
        End If

        Cursor = Cursors.Default

    End Sub
    Public Sub finish()
        getLayoutFromGrid(dgBestand)
    End Sub

    ''' <summary>
    ''' Only TERMIN and SOFORT cells with non-zero numeric text get a labelled tip; other columns
    ''' get an empty tip, and empty or zero tips stay as they are.
    ''' </summary>
    Public Sub dgBestand_FetchCellTips(sender As Object, e As C1.Win.C1TrueDBGrid.FetchCellTipsEventArgs) Handles dgBestand.FetchCellTips
        If IsNothing(dgBestand.Columns(e.ColIndex)) Then
            e.CellTip = ""
            Exit Sub
        End If

        If e.CellTip = "" Then Exit Sub

        If Val(e.CellTip) = 0 Then Exit Sub

        If e.Column.DataColumn.DataField = "TERMIN" Then
            e.CellTip = "Verfügbar bis Liefertermin: " & Val(e.CellTip).ToString
            Exit Sub
        End If

        If e.Column.DataColumn.DataField = "SOFORT" Then
            e.CellTip = "Sofort verfügbar ab Lager: " & Val(e.CellTip).ToString
            Exit Sub
        End If
        e.CellTip = ""
    End Sub

    Public Sub dgBestand_MouseMove(sender As Object, e As MouseEventArgs) Handles dgBestand.MouseMove
        Dim row As Integer, col As Integer
        ' The small article image shows as a tooltip only over ABART cells; anywhere else the
        ' tooltip is cleared.
        If dgBestand.CellContaining(e.X, e.Y, row, col) Then
            If dgBestand.Splits(0).DisplayColumns(col).DataColumn.DataField <> "ABART" Then
                C1Tooltip.SetToolTip(dgBestand, Nothing)
                Exit Sub
            End If
            C1Tooltip.SetToolTip(dgBestand, getArtikelbildKlein(dgBestand.Item(row, "ABSAI"), dgBestand.Item(row, "ABPBR"), dgBestand.Item(row, "ABART")))
        Else
            C1Tooltip.SetToolTip(dgBestand, Nothing)
        End If
    End Sub

    Public Sub fill_cbxNAM()
        cbxNAM.Items.Clear()
        ' Lists the distinct non-empty names of stocked articles whose product group is below 950.
        sqlcmd.CommandText = "select distinct ARNAME from Artikelbestand join Artikel on ABARTKEY=ARARTKEY where ARPGR<950 and ARNAME<>'' " +
                                "order by 1"
        Try
            reader = sqlcmd.ExecuteReader
            While reader.Read
                cbxNAM.Items.Add(reader.GetValue(reader.GetOrdinal("ARNAME")))
            End While

        Catch ex As Exception
        Finally
            ' Errors are swallowed, and the shared reader is always closed so sqlcmd can run its
            ' next command.
            If Not reader Is Nothing Then reader.Close()
        End Try
    End Sub

    Public Sub tabKunde_click(sender As Object, e As EventArgs) Handles tabKunde.Select
        ' Customers load only the first time the tab is selected while the list is still empty.
        If cbxKunde.Items.Count = 0 Then
            fill_cbxKunde()
        End If
    End Sub

    Public Sub fill_cbxKunde()
        cbxKunde.Items.Clear()
        ' Each entry starts with the customer number right-aligned in 7 characters, which the
        ' selection handler reads back.
        sqlcmd.CommandText = "select str(KDKDN,7,0)+' | '+rtrim(KDNAM) +', '+rtrim(KDSTR)+', '+KDLND+' '+rtrim(KDPLZ)+' '+rtrim(KDORT) as KDADR from Kunden where KDKDN in (select distinct AKKDN from LJAufkopf join LJAUFPOS on AKAUFKEY=APAUFKEY join Artikelbestand on APARTKEY=ABARTKEY) order by KDNAM,KDORT"
        Try
            reader = sqlcmd.ExecuteReader
            While reader.Read
                cbxKunde.Items.Add(reader.GetValue(reader.GetOrdinal("KDADR")))
            End While

        Catch ex As Exception
        Finally
            If Not reader Is Nothing Then reader.Close()
        End Try
    End Sub

    Public Sub cbxKunde_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxKunde.SelectedIndexChanged
        If String.IsNullOrEmpty(cbxKunde.Text) Then
            cbxKunde.Tag = Nothing
        Else
            ' For example, "  12345 | ..." gives Val 12345, which limits the list to articles in
            ' that customer's order positions with a product group below 950.
            cbxKunde.Tag = "(ABART in (select distinct APART from LJAUFKOPF join LJAUFPOS on AKAUFKEY=APAUFKEY where AKKDN=" & CLng(Val(cbxKunde.Text.Substring(0, 7))).ToString & " and APPGR<950))"
        End If
        fill_LagerListe()
    End Sub

End Class
End Namespace
