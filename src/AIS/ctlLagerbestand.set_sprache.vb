' Prepares the stock-level user control and applies its translated captions and shared colours.
' `init` creates the SQL command and data adapter on the shared connection and reads the data date
' into `strDatenStand`. It then calls `set_sprache`, `fill_cbxNAM` and `ChangeColor` in that
' order, and finally picks the list or picture view from the screen width. `set_sprache` and
' `ChangeColor` are public, so they can be run again later to re-apply language or colours.
Namespace AIS
Partial Public Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    Public Sub init()

        Visible = False
        Dock = DockStyle.Fill

        ' The command uses the shared connection in `AISUtils._sqlcon`, and the adapter holds a
        ' reference to this same command object as its `SelectCommand`. Any later change to
        ' `sqlcmd.CommandText` or its parameters therefore changes what `datenadapter` fills.
        sqlcmd = New SqlClient.SqlCommand
        sqlcmd.Connection = AISUtils._sqlcon
        datenadapter = New SqlClient.SqlDataAdapter
        datenadapter.SelectCommand = sqlcmd
        dsKunden = New AIS.dsKunden

        AISUtils.setLayoutToGrid(Me.dgBestand)
        ' This must run before `set_sprache` on the next call, because the window title there
        ' embeds `strDatenStand`.
        strDatenStand = AISUtils.get_aktDat("artikelbestand", "abaktdat", "")

        set_sprache()

        fill_cbxNAM()

        ChangeColor()

        ' The design combo box is shown only when `AISUtils._LLDesigner` is true and stays hidden
        ' otherwise.
        cbxDesign.Visible = AISUtils._LLDesigner

        ' Working-area width decides the starting view. At 1920 pixels the table-and-picture
        ' button is marked pressed and its click handler is invoked directly, with that button as
        ' sender and no event args. At 1366 pixels only the list panel is shown and the picture
        ' panel is hidden.
        If (My.Computer.Screen.WorkingArea.Width > 1500) Then
            btnViewTabBild.Pressed = True
            btnViewListe_Click(btnViewTabBild, Nothing)
        Else
            C1PanelListe.Visible = True
            C1PanelBild.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Every visible caption, label, tooltip and grid column header is looked up through
    ''' `Spracheinstellungen.sprache`, keyed by the German text. Calling this again after a language
    ''' change re-translates the whole control in place.
    ''' </summary>
    Public Sub set_sprache()

        ' The title is the translated word, nine spaces, then the data date in parentheses. For
        ' example, the translation of `Lagerbestand` followed by `         (` + `strDatenStand` +
        ' `)`.
        Titel = Spracheinstellungen.sprache("Lagerbestand") + "         (" + strDatenStand + ")"

        menKopieren.Text = Spracheinstellungen.sprache("Kopieren in Zwischenablage")
        menExcel.Text = Spracheinstellungen.sprache("Kopieren in Excel")
        menLayoutReset.Text = Spracheinstellungen.sprache("Wiederherstellen original Layout")

        tabAllgemein.Text = Spracheinstellungen.sprache("Allgemein")
        tabMerkmale.Text = Spracheinstellungen.sprache("Merkmale")
        tabKunde.Text = Spracheinstellungen.sprache("Kunde")

        btnDrucken.Text = Spracheinstellungen.sprache("Überhangliste")
        ' The reset caption is built from two separate lookups joined by a space. Only the single
        ' words need translation entries, not the phrase.
        btnFilterReset.Text = Spracheinstellungen.sprache("Filter") & " " & Spracheinstellungen.sprache("zurücksetzen")
        grpDirekt.Text = Spracheinstellungen.sprache("Direktsuche")
        txtART.Label = Spracheinstellungen.sprache("Artikel")
        txtSeite.Label = Spracheinstellungen.sprache("Seite")

        grpSAI.Text = Spracheinstellungen.sprache("Saison")
        btnSaiNOS.Text = Spracheinstellungen.sprache("NOS")
        btnSaiPreview.Text = Spracheinstellungen.sprache("Preview")
        btnSaiMain.Text = Spracheinstellungen.sprache("Main")
        grpPBR.Text = Spracheinstellungen.sprache("Marke")
        grpPGR.Text = Spracheinstellungen.sprache("Gruppe")
        btnBikini.Text = Spracheinstellungen.sprache("Bikini")
        btnBadeanzug.Text = Spracheinstellungen.sprache("Badeanzug")
        btnTankini.Text = Spracheinstellungen.sprache("Tankini")
        btnStrand.Text = Spracheinstellungen.sprache("Strand")
        btnHerren.Text = Spracheinstellungen.sprache("Herren")
        grpLIT.Text = Spracheinstellungen.sprache("Lieferung")
        btnLITsofort.Text = Spracheinstellungen.sprache("Sofort")
        ' The leading space in `" 7 "` pads the one-digit label to the same width as `"14 "`, so
        ' the two delivery buttons line up.
        btnLIT7.Text = " 7 " & Spracheinstellungen.sprache("Tage")
        btnLIT14.Text = "14 " & Spracheinstellungen.sprache("Tage")

        grpCOL.Text = Spracheinstellungen.sprache("Farbe")
        btnColBlack.Text = Spracheinstellungen.sprache("schwarz")
        ' Each colour button's tooltip lists the translated shades it groups, joined by commas.
        ' Red covers five shades, and green, turquoise and multi get no tooltip here.
        btnColBlack.ToolTip = Spracheinstellungen.sprache("schwarz") & "," & Spracheinstellungen.sprache("grau") & "," & Spracheinstellungen.sprache("silber")
        btnColWhite.Text = Spracheinstellungen.sprache("weiss")
        btnColWhite.ToolTip = Spracheinstellungen.sprache("weiss") & "," & Spracheinstellungen.sprache("beige") & "," & Spracheinstellungen.sprache("natur")
        btnColBlue.Text = Spracheinstellungen.sprache("Blau")
        btnColBlue.ToolTip = Spracheinstellungen.sprache("blau") & "," & Spracheinstellungen.sprache("lila")
        btnColYellow.Text = Spracheinstellungen.sprache("Gelb")
        btnColYellow.ToolTip = Spracheinstellungen.sprache("gelb") & "," & Spracheinstellungen.sprache("orange") & "," & Spracheinstellungen.sprache("gold")
        btnColBrown.Text = Spracheinstellungen.sprache("Braun")
        btnColBrown.ToolTip = Spracheinstellungen.sprache("braun") & "," & Spracheinstellungen.sprache("beige") & "," & Spracheinstellungen.sprache("natur")
        btnColRed.Text = Spracheinstellungen.sprache("Rot")
        btnColRed.ToolTip = Spracheinstellungen.sprache("rot") & "," & Spracheinstellungen.sprache("orange") & "," & Spracheinstellungen.sprache("rosa") & "," & Spracheinstellungen.sprache("pink") & "," & Spracheinstellungen.sprache("lila")
        btnColGreen.Text = Spracheinstellungen.sprache("Grün")
        btnColTurquoise.Text = Spracheinstellungen.sprache("Türkis")
        btnColMulti.Text = Spracheinstellungen.sprache("Multi")

        grpSIZ.Text = Spracheinstellungen.sprache("Größe")

        grpCUP.Text = Spracheinstellungen.sprache("CUP")
        grpSpezial.Text = Spracheinstellungen.sprache("Spezial")
        btnWEI.Text = Spracheinstellungen.sprache("Weiterläufer")
        btnBEA.Text = Spracheinstellungen.sprache("Beautyform")
        btnCorsage12.Text = Spracheinstellungen.sprache("1/2 Corsage")
        btnFLY.Text = Spracheinstellungen.sprache("Flyer")
        btnNOS.Text = Spracheinstellungen.sprache("NOS")
        btnUNI.Text = Spracheinstellungen.sprache("UNI")
        btnCAB.Text = Spracheinstellungen.sprache("City&&Beach")
        btnMAS.Text = Spracheinstellungen.sprache("Mastectomy")

        grpQualitaet.Text = Spracheinstellungen.sprache("Qualität")
        btnQuaChlorresistent.Text = Spracheinstellungen.sprache("Chlorresistent")
        btnQuaViskose.Text = Spracheinstellungen.sprache("Viskose")
        btnQuaBaumwolle.Text = Spracheinstellungen.sprache("Baumwolle")
        grpSchnitt.Text = Spracheinstellungen.sprache("Schnitt")
        btnBAN.Text = Spracheinstellungen.sprache("Bandeau")
        btnPUP.Text = Spracheinstellungen.sprache("Push Up")
        btnBLA.Text = Spracheinstellungen.sprache("Blenden")
        btnTRI.Text = Spracheinstellungen.sprache("Triangel")
        btnSOE.Text = Spracheinstellungen.sprache("Schößchen")
        btnWEN.Text = Spracheinstellungen.sprache("Wendbar")

        grpSCL.Text = Spracheinstellungen.sprache("Schalen")
        ' The with/without captions for cups and underwires (the `Bügel` buttons below) are
        ' composed from a translated prefix and the translated group word.
        btnSCLohne.Text = Spracheinstellungen.sprache("ohne") & " " & Spracheinstellungen.sprache("Schalen")
        btnSCLmit.Text = Spracheinstellungen.sprache("mit") & " " & Spracheinstellungen.sprache("Schalen")
        btnHSC.Text = Spracheinstellungen.sprache("herausnehmbar")
        grpBuegel.Text = Spracheinstellungen.sprache("Bügel")
        btnBUEohne.Text = Spracheinstellungen.sprache("ohne") & " " & Spracheinstellungen.sprache("Bügel")
        btnBUEmit.Text = Spracheinstellungen.sprache("mit") & " " & Spracheinstellungen.sprache("Bügel")
        btnIBU.Text = Spracheinstellungen.sprache("Innenbügel")
        grpStuetze.Text = Spracheinstellungen.sprache("Stütze")
        btnHST.Text = Spracheinstellungen.sprache("Halbstütze")
        btnSTU.Text = Spracheinstellungen.sprache("Stütze")

        grpTraeger.Text = Spracheinstellungen.sprache("Träger")
        btnTRV.Text = Spracheinstellungen.sprache("verstellbar")
        btnTAB.Text = Spracheinstellungen.sprache("abnehmbar")
        btnTAU.Text = Spracheinstellungen.sprache("aushakbar")
        btnTWA.Text = Spracheinstellungen.sprache("mitwachsend")

        grpHose.Text = Spracheinstellungen.sprache("Hose")
        btnHTP.Text = Spracheinstellungen.sprache("Hot pants")
        btnHUE.Text = Spracheinstellungen.sprache("Hüfthose")
        btnTSL.Text = Spracheinstellungen.sprache("Taillienslip")
        grpHoehe.Text = Spracheinstellungen.sprache("Höhe")
        btnHBUschmal.Text = Spracheinstellungen.sprache("schmal")
        btnHBUnormal.Text = Spracheinstellungen.sprache("normal")
        btnHBUbreit.Text = Spracheinstellungen.sprache("breit")
        grpRuecken.Text = Spracheinstellungen.sprache("Rücken")
        btnHRU.Text = Spracheinstellungen.sprache("hoher")
        btnTRU.Text = Spracheinstellungen.sprache("tiefer")
        btnKRU.Text = Spracheinstellungen.sprache("Kreuz")

        grpOptik.Text = Spracheinstellungen.sprache("Optik")

        btnOPT_Titel.Text = Spracheinstellungen.sprache("Titel")
        btnOPT_Uni.Text = Spracheinstellungen.sprache("Uni")
        btnOPT_Bunt.Text = Spracheinstellungen.sprache("Bunt")
        btnOPT_SW.Text = Spracheinstellungen.sprache("s/weiss")
        btnOPT_Streifen.Text = Spracheinstellungen.sprache("Streifen")
        btnOPT_Tupfen.Text = Spracheinstellungen.sprache("Tupfen")
        btnOPT_Karo.Text = Spracheinstellungen.sprache("Karo")
        btnOPT_Blumen.Text = Spracheinstellungen.sprache("Blumen")
        btnOPT_Allover.Text = Spracheinstellungen.sprache("Allover")
        btnOPT_Animal.Text = Spracheinstellungen.sprache("Animal")
        btnOPT_Maritim.Text = Spracheinstellungen.sprache("Maritim")
        btnOPT_Paisley.Text = Spracheinstellungen.sprache("Paisley")

        cbxKunde.Label = Spracheinstellungen.sprache("Name")

        ' Columns are addressed by their field names. Each name must exist in `dgBestand`'s column
        ' collection for its caption to be set.
        dgBestand.Columns("ABART").Caption = Spracheinstellungen.sprache("Artikel")
        dgBestand.Columns("ARBEZ").Caption = Spracheinstellungen.sprache("Bezeichnung")
        dgBestand.Columns("ARNAME").Caption = Spracheinstellungen.sprache("Name")
        dgBestand.Columns("PGBEZ").Caption = Spracheinstellungen.sprache("Produktgruppe")
        dgBestand.Columns("ARKATSEITE").Caption = Spracheinstellungen.sprache("Seite")
        dgBestand.Columns("FBBEZ").Caption = Spracheinstellungen.sprache("Farbe")
        dgBestand.Columns("ABGROESSE").Caption = Spracheinstellungen.sprache("Größe")
        dgBestand.Columns("ABCUP").Caption = Spracheinstellungen.sprache("Cup")
        dgBestand.Columns("ABTERMINMNG").Caption = Spracheinstellungen.sprache("Termin")
        dgBestand.Columns("ABTERMINDAT").Caption = Spracheinstellungen.sprache("Liefertermin")
        dgBestand.Columns("ABFREIEMNG").Caption = Spracheinstellungen.sprache("Sofort")

        ' This runs after every column caption above has been assigned, so it sees the translated
        ' headers.
        AISUtils.setGridFilterText(dgBestand)

    End Sub

    ''' <summary>
    ''' Copies the shared background colour, background image and grid visual style from `AISUtils`
    ''' onto both the control and `dgBestand`. Both images are stretched to fill. It is called once
    ''' from `init` and can be called again to pick up changed shared settings.
    ''' </summary>
    Public Sub ChangeColor()

        Backcolor = AISUtils._Backcolor
        BackgroundImage = AISUtils._BackgroundImage
        BackgroundImageLayout = ImageLayout.Stretch

        ' The grid gets the same back colour and image as the control itself, plus the shared
        ' visual style.
        dgBestand.VisualStyle = AISUtils._VisualStyleTDB
        dgBestand.BackColor = AISUtils._Backcolor
        dgBestand.BackgroundImage = AISUtils._BackgroundImage
        dgBestand.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

End Class
End Namespace
