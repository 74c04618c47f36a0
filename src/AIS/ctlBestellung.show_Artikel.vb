' Fills the order control's article panel for one article, which it looks up by ART in dvkopf_art.
' Each property of the found row becomes a link label whose Tag holds a filter condition over
' AR-prefixed columns, ending in a space, and only the flags that are set are shown. Visible links
' are laid out left to right, with a running cursor in intX and intY that restarts at a few fixed
' anchor labels. After the flags are placed, the size grid is loaded, and the size and cup links
' are switched on from its contents. The method then sets the picture, refreshes the 360 and
' series views when they exist, may load stock, and sets the note button. Painting stays suspended
' from the first layout step until the end.
Imports System.IO
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient
Imports C1.C1Excel

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Every call rewrites the text, Tag and visibility of each link it touches. The parameters are
    ''' passed on to the grid, stock and picture lookups and are built into the size and cup
    ''' subqueries.
    ''' </summary>
    Public Sub show_Artikel(ByVal SAI As Integer, ByVal FIR As Integer, ByVal PBR As Integer, ByVal KOL As Integer, ByVal ART As Integer, ByVal VAR As Integer)
        
        'Prüfen ob der Artikel gefunden wurde
        Dim c As Integer = dvkopf_art.Find(ART)
        ' A negative index means no row has this ART. The panel is hidden and the method returns
        ' before painting is suspended, so SetRedraw has no state to restore.
        If c < 0 Then hide_Artikel() : Exit Sub

        'Show Aktionen
        SetRedraw(Me, False)
        P_ART.Text = CType(dvkopf_art(c)("ART"), String)
        P_ART.Visible = True

        ' The ampersand is doubled so the label shows it as a literal character and does not treat
        ' it as a mnemonic prefix.
        lnkName.Text = dvkopf_art(c)("name").ToString.Replace("&", "&&")
        ' The Tag compares against the trimmed name. An empty name hides the link and clears its
        ' Tag.
        If dvkopf_art(c)("name") <> "" Then lnkName.Tag = "ARNAME='" & dvkopf_art(c)("name").Trim & "' " : lnkName.Visible = True Else lnkName.Tag = "" : lnkName.Visible = False

        ' The group key is the first character of PGR followed by "00", so a PGR of "215" looks up
        ' key "200". The Tag matches every ARPGR whose first digit is the same, here '2'.
        lnkHGR.Text = sprache(CStr(getDIC(dicPGR, dvkopf_art(c)("PGR").ToString.Substring(0, 1) & "00", False))) : lnkHGR.Tag = "substring(str(ARPGR,3 ,0), 1, 1)='" & dvkopf_art(c)("PGR").ToString.Substring(0, 1) & "' " : lnkHGR.Visible = True
        ' The header row is chained: each label starts 1 pixel past the right edge of the one
        ' before it, so a longer name pushes the group labels to the right.
        lnkHGR.Location = New Point(lnkName.Location.X + lnkName.Size.Width + 1, lnkHGR.Location.Y)

        ' The main group's text is removed from the translated PGBEZ, so the sub-group link does
        ' not repeat what lnkHGR already shows.
        lnkPGR.Text = sprache(CStr(dvkopf_art(c)("PGBEZ").TrimEnd)).Replace(lnkHGR.Text, "").Trim.ToString.Replace("&", "&&") : lnkPGR.Tag = "ARPGR=" & dvkopf_art(c)("PGR").ToString.TrimEnd & " " : lnkPGR.Visible = True
        lnkPGR.Location = New Point(lnkHGR.Location.X + lnkHGR.Size.Width + 1, lnkPGR.Location.Y)

        lnkEZT.Tag = "AREZT=1 " : lnkEZT.Visible = dvkopf_art(c)("EZT")
        If lnkEZT.Visible = True Then lnkEZT.Location = New Point(lnkPGR.Location.X + lnkPGR.Size.Width + 1, lnkEZT.Location.Y)
        P_PRDEND.Text = "(" & sprache("Produktionsende") & ")" : P_PRDEND.Visible = dvkopf_art(c)("PRDEND")
        If lnkEZT.Visible = True Then P_PRDEND.Location = New Point(lnkEZT.Location.X + lnkEZT.Size.Width + 1, P_PRDEND.Location.Y) Else P_PRDEND.Location = New Point(lnkPGR.Location.X + lnkPGR.Size.Width + 1, P_PRDEND.Location.Y)

        ' lnkMAS anchors the first flag row, and its own position seeds the cursor. Each visible
        ' flag after it is placed at intX and then moves the cursor by its width plus a 2-pixel
        ' gap. Hidden flags take up no space.
        intX = lnkMAS.Location.X : intY = lnkMAS.Location.Y
        lnkMAS.Tag = "ARMAS=1 " : lnkMAS.Visible = dvkopf_art(c)("MAS")
        If lnkMAS.Visible = True Then lnkMAS.Location = New Point(intX, intY) : intX += lnkMAS.Size.Width + 2

        Try
            ' Any failure in the lookup or the conversion is caught, and the link is then hidden
            ' with an empty Tag instead of stopping the whole display.
            lnkSER.Text = sprache_SER(CStr(getDIC(dicSER, dvkopf_art(c)("ser"), False)))
            lnkSER.Tag = "ARSER=" & dvkopf_art(c)("ser").ToString & " " : lnkSER.Visible = True
        Catch
            lnkSER.Text = "" : lnkSER.Tag = "" : lnkSER.Visible = False
        End Try
        If lnkSER.Visible = True Then lnkSER.Location = New Point(intX, intY) : intX += lnkSER.Size.Width + 2

        lnkALO.Tag = "ARALO=1 " : lnkALO.Visible = dvkopf_art(c)("ALO")
        If lnkALO.Visible = True Then lnkALO.Location = New Point(intX, intY) : intX += lnkALO.Size.Width + 2

        lnkANI.Tag = "ARANI=1 " : lnkANI.Visible = dvkopf_art(c)("ANI")
        If lnkANI.Visible = True Then lnkANI.Location = New Point(intX, intY) : intX += lnkANI.Size.Width + 2

        lnkBLU.Tag = "ARBLU=1 " : lnkBLU.Visible = dvkopf_art(c)("BLU")
        If lnkBLU.Visible = True Then lnkBLU.Location = New Point(intX, intY) : intX += lnkBLU.Size.Width + 2

        lnkBLW.Tag = "ARBLW=1 " : lnkBLW.Visible = dvkopf_art(c)("BLW")
        If lnkBLW.Visible = True Then lnkBLW.Location = New Point(intX, intY) : intX += lnkBLW.Size.Width + 2

        lnkBUN.Tag = "ARBUN=1 " : lnkBUN.Visible = dvkopf_art(c)("BUN")
        If lnkBUN.Visible = True Then lnkBUN.Location = New Point(intX, intY) : intX += lnkBUN.Size.Width + 2

        lnkETH.Tag = "ARETH=1 " : lnkETH.Visible = dvkopf_art(c)("ETH")
        If lnkETH.Visible = True Then lnkETH.Location = New Point(intX, intY) : intX += lnkETH.Size.Width + 2

        lnkFOT.Tag = "ARFOT=1 " : lnkFOT.Visible = dvkopf_art(c)("FOT")
        If lnkFOT.Visible = True Then lnkFOT.Location = New Point(intX, intY) : intX += lnkFOT.Size.Width + 2

        lnkGRA.Tag = "ARGRA=1 " : lnkGRA.Visible = dvkopf_art(c)("GRA")
        If lnkGRA.Visible = True Then lnkGRA.Location = New Point(intX, intY) : intX += lnkGRA.Size.Width + 2

        lnkKAR.Tag = "ARKAR=1 " : lnkKAR.Visible = dvkopf_art(c)("KAR")
        If lnkKAR.Visible = True Then lnkKAR.Location = New Point(intX, intY) : intX += lnkKAR.Size.Width + 2

        lnkMARI.Tag = "ARMARI=1 " : lnkMARI.Visible = dvkopf_art(c)("MARI")
        If lnkMARI.Visible = True Then lnkMARI.Location = New Point(intX, intY) : intX += lnkMARI.Size.Width + 2

        lnkPAI.Tag = "ARPAI=1 " : lnkPAI.Visible = dvkopf_art(c)("PAI")
        If lnkPAI.Visible = True Then lnkPAI.Location = New Point(intX, intY) : intX += lnkPAI.Size.Width + 2

        lnkPLA.Tag = "ARPLA=1 " : lnkPLA.Visible = dvkopf_art(c)("PLA")
        If lnkPLA.Visible = True Then lnkPLA.Location = New Point(intX, intY) : intX += lnkPLA.Size.Width + 2

        lnkSTK.Tag = "ARSTK=1 " : lnkSTK.Visible = dvkopf_art(c)("STK")
        If lnkSTK.Visible = True Then lnkSTK.Location = New Point(intX, intY) : intX += lnkSTK.Size.Width + 2

        lnkSTR.Tag = "ARSTR=1 " : lnkSTR.Visible = dvkopf_art(c)("STR")
        If lnkSTR.Visible = True Then lnkSTR.Location = New Point(intX, intY) : intX += lnkSTR.Size.Width + 2

        lnkTUP.Tag = "ARTUP=1 " : lnkTUP.Visible = dvkopf_art(c)("TUP")
        If lnkTUP.Visible = True Then lnkTUP.Location = New Point(intX, intY) : intX += lnkTUP.Size.Width + 2

        lnkMAR.Visible = True
        Try
            ' Unlike lnkSER, lnkMAR stays visible when the lookup fails; only its text and Tag are
            ' cleared.
            lnkMAR.Text = CType(getDIC(dicMAR, dvkopf_art(c)("mar"), True), String)
            lnkMAR.Tag = "ARMAR=" & dvkopf_art(c)("mar").ToString & " "
        Catch
            lnkMAR.Text = "" : lnkMAR.Tag = ""
        End Try
        If lnkMAR.Visible = True Then lnkMAR.Location = New Point(intX, intY) : intX += lnkMAR.Size.Width + 2

        lnkFLY.Text = ""
        ' With FLY only, the link reads "Flyer 1" with Tag ARFLY=1. With FL2 only, it reads "Flyer
        ' 2" with Tag ARFL2=1. With both set, it reads "Flyer 1+2" and the Tag matches either
        ' column.
        If dvkopf_art(c)("FLY") Then lnkFLY.Text = "Flyer 1" : lnkFLY.Tag = "ARFLY=1 "
        If dvkopf_art(c)("FL2") Then
            If lnkFLY.Text.Length > 0 Then lnkFLY.Text &= "+2" : lnkFLY.Tag = "(ARFLY=1 or ARFL2=1) " Else lnkFLY.Text = "Flyer 2" : lnkFLY.Tag = "ARFL2=1 "
        End If
        lnkFLY.Visible = (dvkopf_art(c)("FLY") = True OrElse dvkopf_art(c)("FL2") = True)

        If lnkFLY.Visible = True Then lnkFLY.Location = New Point(intX, intY) : intX += lnkFLY.Size.Width + 2

        lnkBEA.Tag = "ARBEA=1 " : lnkBEA.Visible = dvkopf_art(c)("BEA")
        If lnkBEA.Visible = True Then lnkBEA.Location = New Point(intX, intY) : intX += lnkBEA.Size.Width + 2

        ' A value shorter than 7 characters hides the link. Longer values match on characters 0-2
        ' and 4-6, with a one-character wildcard between them and any tail after, so "1234567"
        ' becomes "123_567%".
        If dvkopf_art(c)("schnitt").ToString.Length < 7 Then
            lnkSCH.Visible = False : lnkSCH.Tag = ""
        Else
            lnkSCH.Visible = True : lnkSCH.Tag = "ARSCHNITT like '" & dvkopf_art(c)("schnitt").ToString.Substring(0, 3) & "_" & dvkopf_art(c)("schnitt").ToString.Substring(4, 3) & "%' "
            ' Product groups starting with "2" or "3" get the plain translated label. All others
            ' add the translated "OT" suffix.
            If dvkopf_art(c)("pgr").ToString.StartsWith("2") OrElse dvkopf_art(c)("pgr").ToString.StartsWith("3") Then lnkSCH.Text = sprache("Schnitt") Else lnkSCH.Text = sprache("Schnitt") & "-" & sprache("OT")
            lnkSCH.Location = New Point(intX, intY) : intX += lnkSCH.Size.Width + 2
        End If

        If dvkopf_art(c)("schnitt2").ToString.Length < 7 Then
            lnkSCH2.Visible = False : lnkSCH2.Tag = ""
        Else
            ' Same pattern as lnkSCH, applied to the second column. The label always carries the
            ' translated "HO" suffix.
            lnkSCH2.Visible = True : lnkSCH2.Tag = "ARSCHNITT2 like '" & dvkopf_art(c)("schnitt2").ToString.Substring(0, 3) & "_" & dvkopf_art(c)("schnitt2").ToString.Substring(4, 3) & "%' "
            lnkSCH2.Text = sprache("Schnitt") & "-" & sprache("HO")
            lnkSCH2.Location = New Point(intX, intY) : intX += lnkSCH2.Size.Width + 2
        End If

        lnkKatSeite.Text = sprache("Katalogseite") & " " & dvkopf_art(c)("KatSeite").ToString
        lnkKatSeite.Tag = "ARKATSEITE=" & dvkopf_art(c)("KatSeite").ToString & " "
        ' lnkKatSeite anchors the second row. It is always visible and stays where it is, so the
        ' cursor starts at its right edge plus 2.
        lnkKatSeite.Visible = True : intX = lnkKatSeite.Location.X : intY = lnkKatSeite.Location.Y
        If lnkKatSeite.Visible = True Then intX += lnkKatSeite.Size.Width + 2

        lnkRang.Text = sprache("Verkaufsrang") & " "
        If dvkopf_art(c)("Rang") >= 1 AndAlso dvkopf_art(c)("Rang") <= 25 Then
            lnkRang.Text &= dvkopf_art(c)("Rang").ToString : lnkRang.Visible = True
        Else
            lnkRang.Text &= "> 25" : lnkRang.Visible = False
        End If
        lnkRang.Tag = "ARRANGVAR1 between 1 and 10 "
        If lnkRang.Visible = True Then lnkRang.Location = New Point(intX, intY) : intX += lnkRang.Size.Width + 2

        lnkBigSize.Text = sprache("Größe") & " 48+"
        ' The Tag selects articles with a variant-1 size row for this SAI, FIR and PBR where any
        ' of the fifteen size columns lies between '48' and '64'.
        lnkBigSize.Tag = "ARART in (select distinct AGART from ARTIKELGROESSE where AGSAI=" & SAI.ToString &
        " and AGFIR=" & FIR.ToString &
        " and AGPBR=" & PBR.ToString & " and AGVAR=1 and (AGGROESSE01 between '48' and '64' or AGGROESSE02 between '48' and '64' or AGGROESSE03 between '48' and '64'" &
                " or AGGROESSE04 between '48' and '64' or AGGROESSE05 between '48' and '64' or AGGROESSE06 between '48' and '64' or AGGROESSE07 between '48' and '64'" &
                " or AGGROESSE08 between '48' and '64' or AGGROESSE09 between '48' and '64' or AGGROESSE10 between '48' and '64' or AGGROESSE11 between '48' and '64'" &
                " or AGGROESSE12 between '48' and '64' or AGGROESSE13 between '48' and '64' or AGGROESSE14 between '48' and '64' or AGGROESSE15 between '48' and '64')) "

        ' Starts hidden; the scan of the size grid after load_ArtGrid may switch it on.
        lnkBigSize.Visible = False

        lnkCupA.Text = "A-" & sprache("Cup")
        lnkCupA.Tag = "ARART in (select distinct AGART from ARTIKELGROESSE where AGSAI=" & SAI.ToString & " and AGFIR=" & FIR.ToString & " and AGPBR=" & PBR.ToString & " and AGVAR=1 and AGCUP='A') "
        ' Starts hidden; the cup scan over grid column 3 may switch it on when a row holds "A".
        lnkCupA.Visible = False

        lnkCupGH.Text = "G/H-" & sprache("Cup")
        lnkCupGH.Tag = "ARART in (select distinct AGART from ARTIKELGROESSE where AGSAI=" & SAI.ToString & " and AGFIR=" & FIR.ToString & " and AGPBR=" & PBR.ToString & " and AGVAR=1 and (AGCUP='G' or AGCUP='H')) "
        ' Starts hidden; the cup scan switches it on when a row holds "G" or "H".
        lnkCupGH.Visible = False

        lnkUNI.Tag = "ARUNI=1 " : lnkUNI.Visible = dvkopf_art(c)("UNI")
        ' The cursor restarts after lnkCupGH's fixed right edge whether or not the cup links end
        ' up visible. intY still holds the row taken from lnkKatSeite.
        intX = lnkCupGH.Location.X + lnkCupGH.Size.Width + 2
        If lnkUNI.Visible = True Then lnkUNI.Location = New Point(intX, intY) : intX += lnkUNI.Size.Width + 2

        lnkNOS.Tag = "ARNOS=1 " : lnkNOS.Visible = dvkopf_art(c)("NOS")
        If lnkNOS.Visible = True Then lnkNOS.Location = New Point(intX, intY) : intX += lnkNOS.Size.Width + 2

        lnkCAB.Tag = "ARCAB=1 " : lnkCAB.Visible = dvkopf_art(c)("CAB")
        If lnkCAB.Visible = True Then lnkCAB.Location = New Point(intX, intY) : intX += lnkCAB.Size.Width + 2

        lnkCUL.Tag = "ARCUL=1 " : lnkCUL.Visible = dvkopf_art(c)("CUL")
        If lnkCUL.Visible = True Then lnkCUL.Location = New Point(intX, intY) : intX += lnkCUL.Size.Width + 2

        ' Both delivery dates are shown as dd.MM.yyyy. The Tag matches only the start date,
        ' comparing its day, month and year separately.
        lnkLiefertermin.Text = sprache("Liefertermin") & " " & String.Format("{0:dd.MM.yyyy} - {1:dd.MM.yyyy}", dvkopf_art(c)("liefdatvon"), dvkopf_art(c)("liefdatbis"))
        lnkLiefertermin.Tag = "day(ARLIEFDATVON)=" & dvkopf_art(c)("liefdatvon").day.ToString & " and month(ARLIEFDATVON) = " & dvkopf_art(c)("liefdatvon").month.ToString & " and year(ARLIEFDATVON)=" & dvkopf_art(c)("liefdatvon").year.ToString & " "

        ' lnkLiefertermin anchors the third row, and the quality and material links follow it.
        lnkLiefertermin.Visible = True : intX = lnkLiefertermin.Location.X : intY = lnkLiefertermin.Location.Y
        If lnkLiefertermin.Visible = True Then intX += lnkLiefertermin.Size.Width + 2

        lnkQual1.Text = dvkopf_art(c)("Qual1")
        If dvkopf_art(c)("Qual1") <> "" Then
            ' The Tag finds the value in any of the three quality columns, so an article matches
            ' whichever slot holds it.
            lnkQual1.Tag = "(ARQUAL1='" & dvkopf_art(c)("QUAL1") & "' or ARQUAL2='" & dvkopf_art(c)("QUAL1") & "' or ARQUAL3='" & dvkopf_art(c)("QUAL1") & "') " : lnkQual1.Visible = True
            ' When _SPR is "DE" the tooltip comes from the German dictionary; every other language
            ' uses the English one.
            If _SPR = "DE" Then C1SuperTooltip2.SetToolTip(lnkQual1, CType(getDIC(dicQualTooltipp, lnkQual1.Text, True), String)) Else C1SuperTooltip2.SetToolTip(lnkQual1, CType(getDIC(dicQualTooltipp_EN, lnkQual1.Text, True), String))
        Else
            lnkQual1.Tag = "" : lnkQual1.Visible = False
        End If
        If lnkQual1.Visible = True Then lnkQual1.Location = New Point(intX, intY) : intX += lnkQual1.Size.Width + 2

        lnkQual2.Text = dvkopf_art(c)("Qual2")
        If dvkopf_art(c)("Qual2") <> "" Then
            ' Same three-column match as lnkQual1, using the second quality value.
            lnkQual2.Tag = "(ARQUAL1='" & dvkopf_art(c)("QUAL2") & "' or ARQUAL2='" & dvkopf_art(c)("QUAL2") & "' or ARQUAL3='" & dvkopf_art(c)("QUAL2") & "') " : lnkQual2.Visible = True
            If _SPR = "DE" Then C1SuperTooltip2.SetToolTip(lnkQual2, CType(getDIC(dicQualTooltipp, lnkQual2.Text, True), String)) Else C1SuperTooltip2.SetToolTip(lnkQual2, CType(getDIC(dicQualTooltipp_EN, lnkQual2.Text, True), String))
        Else
            lnkQual2.Tag = "" : lnkQual2.Visible = False
        End If
        If lnkQual2.Visible = True Then lnkQual2.Location = New Point(intX, intY) : intX += lnkQual2.Size.Width + 2

        lnkQual3.Text = dvkopf_art(c)("Qual3")
        If dvkopf_art(c)("Qual3") <> "" Then
            ' Same three-column match, using the third quality value.
            lnkQual3.Tag = "(ARQUAL1='" & dvkopf_art(c)("QUAL3") & "' or ARQUAL2='" & dvkopf_art(c)("QUAL3") & "' or ARQUAL3='" & dvkopf_art(c)("QUAL3") & "') " : lnkQual3.Visible = True
            If _SPR = "DE" Then C1SuperTooltip2.SetToolTip(lnkQual3, CType(getDIC(dicQualTooltipp, lnkQual3.Text, True), String)) Else C1SuperTooltip2.SetToolTip(lnkQual3, CType(getDIC(dicQualTooltipp_EN, lnkQual3.Text, True), String))
        Else
            lnkQual3.Tag = "" : lnkQual3.Visible = False
        End If
        If lnkQual3.Visible = True Then lnkQual3.Location = New Point(intX, intY) : intX += lnkQual3.Size.Width + 2

        ' Only the displayed text has "Oberstoff" translated. The Tag on the next line compares
        ' the untranslated stored value.
        lnkMatZus.Visible = True : lnkMatZus.Text = dvkopf_art(c)("Matzus").replace("Oberstoff", sprache("Oberstoff"))
        lnkMatZus.Tag = "ARMATZUS='" & dvkopf_art(c)("Matzus") & "' " : lnkMatZus.Visible = True
        If lnkMatZus.Visible = True Then lnkMatZus.Location = New Point(intX, intY) : intX += lnkMatZus.Size.Width + 2

        ' lnkBAN anchors the fourth row. When it is hidden, the next flag starts at lnkBAN's own X
        ' position.
        lnkBAN.Tag = "ARBAN=1 " : lnkBAN.Visible = dvkopf_art(c)("BAN") : intX = lnkBAN.Location.X : intY = lnkBAN.Location.Y
        If lnkBAN.Visible = True Then intX += lnkBAN.Size.Width + 2

        lnkTRI.Tag = "ARTRI=1 " : lnkTRI.Visible = dvkopf_art(c)("TRI")
        If lnkTRI.Visible = True Then lnkTRI.Location = New Point(intX, intY) : intX += lnkTRI.Size.Width + 2

        lnkPUP.Tag = "ARPUP=1 " : lnkPUP.Visible = dvkopf_art(c)("PUP")
        If lnkPUP.Visible = True Then lnkPUP.Location = New Point(intX, intY) : intX += lnkPUP.Size.Width + 2

        lnkBUS.Tag = "ARBUS=1 " : lnkBUS.Visible = dvkopf_art(c)("BUS")
        If lnkBUS.Visible = True Then lnkBUS.Location = New Point(intX, intY) : intX += lnkBUS.Size.Width + 2

        lnkBLA.Tag = "ARBLA=1 " : lnkBLA.Visible = dvkopf_art(c)("BLA")
        If lnkBLA.Visible = True Then lnkBLA.Location = New Point(intX, intY) : intX += lnkBLA.Size.Width + 2

        lnkSCL.Tag = "ARSCL=1 " : lnkSCL.Visible = dvkopf_art(c)("SCL")
        If lnkSCL.Visible = True Then lnkSCL.Location = New Point(intX, intY) : intX += lnkSCL.Size.Width + 2

        lnkHSC.Tag = "ARHSC=1 " : lnkHSC.Visible = dvkopf_art(c)("HSC")
        If lnkHSC.Visible = True Then lnkHSC.Location = New Point(intX, intY) : intX += lnkHSC.Size.Width + 2

        lnkBUE.Tag = "ARBUE=1 " : lnkBUE.Visible = dvkopf_art(c)("BUE")
        If lnkBUE.Visible = True Then lnkBUE.Location = New Point(intX, intY) : intX += lnkBUE.Size.Width + 2

        lnkIBU.Tag = "ARIBU=1 " : lnkIBU.Visible = dvkopf_art(c)("IBU")
        If lnkIBU.Visible = True Then lnkIBU.Location = New Point(intX, intY) : intX += lnkIBU.Size.Width + 2

        ' lnkHUE anchors the fifth row in the same way as lnkBAN.
        lnkHUE.Tag = "ARHUE=1 " : lnkHUE.Visible = dvkopf_art(c)("HUE") : intX = lnkHUE.Location.X : intY = lnkHUE.Location.Y
        If lnkHUE.Visible = True Then intX += lnkHUE.Size.Width + 2

        lnkTSL.Tag = "ARTSL=1 " : lnkTSL.Visible = dvkopf_art(c)("TSL")
        If lnkTSL.Visible = True Then lnkTSL.Location = New Point(intX, intY) : intX += lnkTSL.Size.Width + 2

        lnkVSH.Tag = "ARVSH=1 " : lnkVSH.Visible = dvkopf_art(c)("VSH")
        If lnkVSH.Visible = True Then lnkVSH.Location = New Point(intX, intY) : intX += lnkVSH.Size.Width + 2

        lnkHBU.Text = sprache("Hosenbund") & " "
        ' Only the codes N, B and S show the link, as normal, wide or narrow. Any other code hides
        ' it, but the Tag is still built from the raw code.
        If dvkopf_art(c)("hbu") = "N" Then
            lnkHBU.Text &= sprache("normal") : lnkHBU.Visible = True
        ElseIf dvkopf_art(c)("hbu") = "B" Then
            lnkHBU.Text &= sprache("breit") : lnkHBU.Visible = True
        ElseIf dvkopf_art(c)("hbu") = "S" Then
            lnkHBU.Text &= sprache("schmal") : lnkHBU.Visible = True
        Else
            lnkHBU.Visible = False
        End If
        lnkHBU.Tag = "ARHBUKZ='" & dvkopf_art(c)("hbu") & "' "
        If lnkHBU.Visible = True Then lnkHBU.Location = New Point(intX, intY) : intX += lnkHBU.Size.Width + 2

        lnkTRV.Tag = "ARTRV=1 " : lnkTRV.Visible = dvkopf_art(c)("TRV")
        If lnkTRV.Visible = True Then lnkTRV.Location = New Point(intX, intY) : intX += lnkTRV.Size.Width + 2

        lnkTAU.Tag = "ARTAU=1 " : lnkTAU.Visible = dvkopf_art(c)("TAU")
        If lnkTAU.Visible = True Then lnkTAU.Location = New Point(intX, intY) : intX += lnkTAU.Size.Width + 2

        lnkTAB.Tag = "ARTAB=1 " : lnkTAB.Visible = dvkopf_art(c)("TAB")
        If lnkTAB.Visible = True Then lnkTAB.Location = New Point(intX, intY) : intX += lnkTAB.Size.Width + 2

        lnkTWA.Tag = "ARTWA=1 " : lnkTWA.Visible = dvkopf_art(c)("TWA")
        If lnkTWA.Visible = True Then lnkTWA.Location = New Point(intX, intY) : intX += lnkTWA.Size.Width + 2

        ' lnkSPC anchors the sixth and last flag row.
        lnkSPC.Tag = "ARSPC=1 " : lnkSPC.Visible = dvkopf_art(c)("SPC") : intX = lnkSPC.Location.X : intY = lnkSPC.Location.Y
        If lnkSPC.Visible = True Then intX += lnkSPC.Size.Width + 2

        lnkSUC.Tag = "ARSUC=1 " : lnkSUC.Visible = dvkopf_art(c)("SUC")
        If lnkSUC.Visible = True Then lnkSUC.Location = New Point(intX, intY) : intX += lnkSUC.Size.Width + 2

        lnkSTU.Tag = "ARSTU=1 " : lnkSTU.Visible = dvkopf_art(c)("STU")
        If lnkSTU.Visible = True Then lnkSTU.Location = New Point(intX, intY) : intX += lnkSTU.Size.Width + 2

        lnkHST.Tag = "ARHST=1 " : lnkHST.Visible = dvkopf_art(c)("HST")
        If lnkHST.Visible = True Then lnkHST.Location = New Point(intX, intY) : intX += lnkHST.Size.Width + 2

        lnkHRU.Tag = "ARHRU=1 " : lnkHRU.Visible = dvkopf_art(c)("HRU")
        If lnkHRU.Visible = True Then lnkHRU.Location = New Point(intX, intY) : intX += lnkHRU.Size.Width + 2

        lnkTRU.Tag = "ARTRU=1 " : lnkTRU.Visible = dvkopf_art(c)("TRU")
        If lnkTRU.Visible = True Then lnkTRU.Location = New Point(intX, intY) : intX += lnkTRU.Size.Width + 2

        lnkKRU.Tag = "ARKRU=1 " : lnkKRU.Visible = dvkopf_art(c)("KRU")
        If lnkKRU.Visible = True Then lnkKRU.Location = New Point(intX, intY) : intX += lnkKRU.Size.Width + 2

        lnkSRU.Tag = "ARSRU=1 " : lnkSRU.Visible = dvkopf_art(c)("SRU")
        If lnkSRU.Visible = True Then lnkSRU.Location = New Point(intX, intY) : intX += lnkSRU.Size.Width + 2

        lnkKMV.Tag = "ARKMV=1 " : lnkKMV.Visible = dvkopf_art(c)("KMV")
        If lnkKMV.Visible = True Then lnkKMV.Location = New Point(intX, intY) : intX += lnkKMV.Size.Width + 2

        lblSET.Visible = True
        ' The "#" format yields the number without a fixed width, so liefset 2 selects "Set 2".
        cbxSET.SelectedItem = String.Format("Set {0:#}", dvkopf_art(c)("liefset"))
        cbxSET.Visible = True

        ' P_Artbez is cleared here while the rest of the article text is set from the row.
        P_ArtBSTTxt.Text = CType(dvkopf_art(c)("ArtBSTtxt"), String) : P_ArtBSTTxt.Visible = True
        P_Artbez.Text = "" : P_Artbez.Visible = True

        fgAuf.Visible = True
        pbxBild.Visible = True
        btnARTInfo.Visible = True : btnPOSLoeschen.Visible = True
        btn360.Visible = True : btnSerie.Visible = True
        btnBSTInfo.Visible = True : btnKunde2.Visible = True
        btnLBUpdate.Visible = True
        btnLBSofort.Visible = True : btnLBTermin.Visible = True

        'Übergrößen auslesen 
        If PicResize Then pbxBild.Size = PicSize : pbxBild.Location = PicLocation : pbxBild.SizeMode = PictureBoxSizeMode.CenterImage : PicResize = False

        ' This must run before the scans below. They read the header and column 3 of fgAuf, which
        ' this call fills for the chosen article.
        load_ArtGrid(SAI, FIR, PBR, KOL, ART, VAR)

        'Übergrößen Button
        For z1 As Integer = 4 To 18
            ' Header cells in columns 4 through 18 (fifteen columns) are checked against the same
            ' bounds as lnkBigSize's Tag. The first cell in range shows the link and stops the
            ' scan.
            If fgAuf(1, z1) >= "48" And fgAuf(1, z1) <= "64" Then lnkBigSize.Visible = True : Exit For
        Next

        ' Every data row is checked. A cup link that is switched on stays on, and Nothing cells
        ' are skipped before the comparison.
        For z1 As Integer = 1 To fgAuf.Rows.Count - 1
            If fgAuf(z1, 3) Is Nothing = False Then
                If fgAuf(z1, 3) = "A" Then lnkCupA.Visible = True
                If fgAuf(z1, 3) = "G" OrElse fgAuf(z1, 3) = "H" Then lnkCupGH.Visible = True
            End If
        Next

        ' The picture path is built as folder, SAI, PBR, then ART plus the file type. For SAI 5,
        ' PBR 12 and ART 34567 that gives _PfadBilder & "5\12\34567" & _BildTyp.
        Dim myBild As String = _PfadBilder & SAI.ToString & "\" & PBR.ToString & "\" & ART.ToString & _BildTyp
        ' A missing file shows the NoFoto resource, so the picture box never keeps the previous
        ' article's image.
        If File.Exists(myBild) Then pbxBild.Image = Image.FromFile(nativ(myBild)) Else pbxBild.Image = My.Resources.NoFoto

        ' Called only after every link's text, visibility and position have been set, and while
        ' painting is still suspended.
        AnzeigeElementeOptimieren()

        ' The 360 and series views are updated only when they exist; each gets the same SAI, PBR
        ' and ART.
        If Not Ext360 Is Nothing Then Ext360.showArtikel(SAI, PBR, ART)
        If Not ExtSERIE Is Nothing Then ExtSERIE.showArtikel(SAI, PBR, ART, "")

        ' Stock is loaded only when the switch is on. Any error during loading is swallowed, and
        ' LAGBEST_AKTDAT is reset to Nothing.
        If Schalter_LB_Sofort Then
            Try
                load_Lagerbestand(SAI, FIR, PBR, KOL, ART, VAR)
            Catch
                LAGBEST_AKTDAT = Nothing
            End Try
        End If

        Dim myInfoTxt As String = "", myInfoAktion As String = ""
        Dim myInfoImg As Image = Nothing
        ' Uses the field _FIR, not the FIR parameter. The three locals go in empty, and afterwards
        ' their values set the button image, its text and its tooltip.
        get_NoteInfo(_FIR, 0, SAI, ART, myInfoTxt, myInfoAktion, myInfoImg)
        btnARTInfo.BackgroundImage = myInfoImg
        btnARTInfo.Text = myInfoTxt
        C1SuperTooltip3.SetToolTip(btnARTInfo, myInfoAktion)

        ' Painting is turned back on and the control is refreshed so that all repositioned links
        ' are drawn together.
        SetRedraw(Me, True) : Me.Refresh()
    End Sub

End Class
End Namespace
