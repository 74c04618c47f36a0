' Turns the pressed state of the ribbon's toggle buttons into SQL condition fragments for the
' article search, one fragment per button group. Each Click handler clears the shared lstValue
' list and adds one literal condition or value for each pressed button of its group. It then joins
' them into the shared strValue, stores the result in that group's Tag (or Nothing when no button
' in the group is pressed) and calls Fill_Artikel. Within a group the choices are alternatives,
' joined by or or listed in an in clause. The color, size and cup handlers check grpLIT.Tag at the
' moment they run to choose between ArtikelBestand columns and other columns, so their fragment
' depends on the availability group's state at that time.
Imports System.Data.SqlClient
Imports combit.ListLabel29
Imports combit.ListLabel29.DataProviders
Imports System.Drawing.Printing
Namespace AIS
Partial Public Class frmArtikelsuche
    Inherits System.Windows.Forms.Form

    ' #########################################################################################################################################################################################
    ' #########################################################################################################################################################################################
    ' #########################################################################################################################################################################################
    '
    '   G R U P P E N    B U T T O N S
    '
    ' #########################################################################################################################################################################################
    ' #########################################################################################################################################################################################
    ' #########################################################################################################################################################################################

    ' #########################################################################################################################################################################################
    ' GRUPPE BEARBEITUNG START                                                                                                                                                                        
    ' #########################################################################################################################################################################################
    Public Sub GrpAlle_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnALLE.Click
        ' Repaints the ribbon at once, so the toggled button is drawn in its new state before
        ' Fill_Artikel runs; every handler below starts the same way.
        Me.C1Ribbon1.Refresh()

        ' lstValue is shared by all group handlers, so it must be cleared first, or conditions
        ' left over from the previous group's click would leak into this fragment.
        Call lstValue.Clear()
        ' The handler reads the Pressed state of the buttons in its group and ignores sender, so
        ' the fragment always describes the group's whole current selection, whichever button was
        ' clicked.
        If btnALLE.Pressed = True Then
            Call lstValue.Add("ARFIR=1")
        End If

        ' With only this one button the joined result is simply "(ARFIR=1)"; when it is not
        ' pressed the list is empty and the Tag goes back to Nothing.
        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpAlle.Tag = strValue
        Else
            ' Nothing, not an empty string, marks a group with no active filter.
            grpAlle.Tag = Nothing
        End If

        ' Called after the Tag has been updated, so the fill runs with the group's new fragment
        ' already in place.
        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' One handler serves all five buttons of the group, and each pressed button adds its own ARMAR
    ''' value.
    ''' </summary>
    Public Sub GrpMAR_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMAR_OL.Click, btnMAR_OP.Click, btnMAR_SF.Click, _
                                                                                                        btnMAR_SM.Click, btnMAR_WB.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnMAR_SM.Pressed = True Then
            Call lstValue.Add("ARMAR=1")
        End If
        If btnMAR_SF.Pressed = True Then
            Call lstValue.Add("ARMAR=2")
        End If
        If btnMAR_OL.Pressed = True Then
            Call lstValue.Add("ARMAR=3")
        End If
        If btnMAR_OP.Pressed = True Then
            Call lstValue.Add("ARMAR=4")
        End If
        If btnMAR_WB.Pressed = True Then
            Call lstValue.Add("ARMAR=5")
        End If

        ' Pressing SM and OL, for example, gives "(ARMAR=1 or ARMAR=3)"; the outer parentheses
        ' keep the or-chain together if the fragment is later combined with other conditions.
        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpMAR.Tag = strValue
        Else
            grpMAR.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Most product groups are given as ARPGR number ranges, each wrapped in its own parentheses.
    ''' </summary>
    Public Sub GrpPGR_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnzug.Click, btnStrand.Click, btnBikini.Click, btnKinder.Click, btnTankini.Click, btnHerren.Click, btnEZT_Oberteil.Click, btnEZT_Hose.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnBikini.Pressed = True Then
            Call lstValue.Add("(ARPGR between 100 and 199)")
        End If
        If btnTankini.Pressed = True Then
            Call lstValue.Add("(ARPGR between 600 and 699)")
        End If
        If btnAnzug.Pressed = True Then
            Call lstValue.Add("(ARPGR between 200 and 299)")
        End If
        ' The two AREZT entries are not parenthesised, but SQL evaluates and before or, so each
        ' still acts as one alternative inside the or-join. Pressing both gives "(AREZT=1 and
        ' ARPGR<>710 or AREZT=1 and ARPGR=710)".
        If btnEZT_Oberteil.Pressed = True Then
            Call lstValue.Add("AREZT=1 and ARPGR<>710")
        End If
        If btnEZT_Hose.Pressed = True Then
            Call lstValue.Add("AREZT=1 and ARPGR=710")
        End If
        If btnStrand.Pressed = True Then
            Call lstValue.Add("(ARPGR between 300 and 399 )")
        End If
        If btnHerren.Pressed = True Then
            Call lstValue.Add("(ARPGR between 500 and 599)")
        End If
        If btnKinder.Pressed = True Then
            Call lstValue.Add("(ARPGR between 400 and 450)")
        End If

        ' Pressing Bikini and Anzug, for example, produces "((ARPGR between 100 and 199) or (ARPGR
        ' between 200 and 299))".
        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpPGR.Tag = strValue
        Else
            grpPGR.Tag = Nothing
        End If

        Call Fill_Artikel()

    End Sub

    ''' <summary>
    ''' Availability filter on ArtikelBestand columns; a non-empty grpLIT.Tag also switches the
    ''' color, size and cup handlers over to ArtikelBestand columns.
    ''' </summary>
    Public Sub GrpLIT_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLITsofort.Click, btnLIT7.Click, btnLIT14.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If Me.btnLITsofort.Pressed = True Then
            Call lstValue.Add("ArtikelBestand.ABFREIEMNG<>0")
        End If
        ' The 7- and 14-day entries already contain an or, which is held together by the outer
        ' parentheses added at the join. Pressing sofort and 7 together gives
        ' "(ArtikelBestand.ABFREIEMNG<>0 or (ArtikelBestand.ABFREIEMNG<>0) or
        ' (ArtikelBestand.ABTERMINDAT<=DATEADD(DAY,7,CURRENT_TIMESTAMP)))".
        If Me.btnLIT7.Pressed = True Then
            Call lstValue.Add("(ArtikelBestand.ABFREIEMNG<>0) or (ArtikelBestand.ABTERMINDAT<=DATEADD(DAY,7,CURRENT_TIMESTAMP))")
        End If
        If Me.btnLIT14.Pressed = True Then
            Call lstValue.Add("(ArtikelBestand.ABFREIEMNG<>0) or (ArtikelBestand.ABTERMINDAT<=DATEADD(DAY,14,CURRENT_TIMESTAMP))")
        End If

        ' Only the stored Tag value matters to the other handlers: they test it with
        ' String.IsNullOrEmpty, so Nothing here counts as "no availability filter".
        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpLIT.Tag = strValue
        Else
            grpLIT.Tag = Nothing
        End If
        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Unlike the groups above, this handler collects bare numeric color values for a single in
    ''' clause instead of separate conditions.
    ''' </summary>
    Public Sub GrpCOL_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btnColRed.Click, btnColYellow.Click, btnColGreen.Click, btnColTurquoise.Click,
                            btnColBlack.Click, btnColWhite.Click, btnColBlue.Click, btnColMulti.Click, btnColBrown.Click
        Me.C1Ribbon1.Refresh()

        lstValue.Clear()
        ' The value lists of different buttons overlap, for example both black and white add 901,
        ' so pressing several buttons can repeat a value in the in list; an SQL in clause matches
        ' the same rows with or without repeats.
        If btnColBlack.Pressed = True Then
            lstValue.AddRange(New String() {"5", "7", "92", "799", "901", "902", "904", "907", "910", "922", "923", "926", "941", "943", "946", "952", "958", "963", "967", "975", "991"})
        End If
        If btnColWhite.Pressed = True Then
            lstValue.AddRange(New String() {"1", "2", "4", "143", "2601", "701", "901", "902", "904"})
        End If
        If btnColBlue.Pressed = True Then
            lstValue.AddRange(New String() {"22", "26", "28", "2601", "2623", "2643", "30", "3023", "3043", "3046", "3050", "3052", "3058", "3067", "3074", "3075", "3099", "46", "5030", "726", "922", "926", "946"})
        End If
        If btnColYellow.Pressed = True Then
            lstValue.AddRange(New String() {"63", "67", "91", "963", "967", "3067", "5867"})
        End If
        If btnColBrown.Pressed = True Then
            lstValue.AddRange(New String() {"2", "4", "57", "58", "902", "904", "957", "958", "5867"})
        End If
        If btnColRed.Pressed = True Then
            lstValue.AddRange(New String() {"143", "2643", "3043", "3046", "3052", "3067", "41", "43", "46", "50", "5030", "52", "5205", "5867", "67", "6770", "95", "941", "943", "946", "952", "967"})
        End If
        If btnColGreen.Pressed = True Then
            lstValue.AddRange(New String() {"2370", "3074", "3075", "6770", "70", "71", "74", "7405", "75", "775", "970", "971", "974", "975"})
        End If
        If btnColTurquoise.Pressed = True Then
            lstValue.AddRange(New String() {"23", "2370", "2305", "2399", "2623", "3023", "6770", "70", "923"})
        End If
        If btnColMulti.Pressed = True Then
            lstValue.AddRange(New String() {"97", "99", "799", "910", "3099", "98", "999", "9999"})
        End If

        ' The values are joined with commas and no quotes, so the color columns are compared as
        ' numbers.
        If lstValue.Count > 0 Then
            ' The column is chosen by whether the availability group currently has a fragment. The
            ' choice is fixed when this handler runs, so a color fragment built earlier keeps its
            ' column until a color button is clicked again.
            If Not String.IsNullOrEmpty(grpLIT.Tag) Then
                strValue = "ArtikelBestand.ABFARBE in (" + String.Join(",", lstValue.ToArray) + ")"
            Else
                strValue = "AFFARBE in (" + String.Join(",", lstValue.ToArray) + ")"
            End If
            grpCOL.Tag = strValue
        Else
            grpCOL.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Sizes are collected as quoted string literals, because size codes mix numbers and letters.
    ''' </summary>
    Public Sub GrpSIZ_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnSizS.Click, btnSizM.Click, btnSizL.Click, btnSizXL.Click, btnSizXXL.Click, btnSiz3XL.Click,
                        btnSiz34.Click, btnSiz36.Click, btnSiz38.Click, btnSiz40.Click, btnSiz42.Click, btnSiz44.Click, btnSiz46.Click, btnSiz48.Click, btnSiz50.Click, btnSiz52.Click, btnSiz54.Click, btnSiz56.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        ' Some buttons cover several sizes: 34 also matches 32, 56 also matches 58 and 60, S also
        ' matches XXS and XS, and 3XL matches every larger letter size listed.
        If btnSiz34.Pressed = True Then : Call lstValue.AddRange(New String() {"'32'", "'34'"}) : End If
        If btnSiz36.Pressed = True Then : Call lstValue.Add("'36'") : End If
        If btnSiz38.Pressed = True Then : Call lstValue.Add("'38'") : End If
        If btnSiz40.Pressed = True Then : Call lstValue.Add("'40'") : End If
        If btnSiz42.Pressed = True Then : Call lstValue.Add("'42'") : End If
        If btnSiz44.Pressed = True Then : Call lstValue.Add("'44'") : End If
        If btnSiz46.Pressed = True Then : Call lstValue.Add("'46'") : End If
        If btnSiz48.Pressed = True Then : Call lstValue.Add("'48'") : End If
        If btnSiz50.Pressed = True Then : Call lstValue.Add("'50'") : End If
        If btnSiz52.Pressed = True Then : Call lstValue.Add("'52'") : End If
        If btnSiz54.Pressed = True Then : Call lstValue.Add("'54'") : End If
        If btnSiz56.Pressed = True Then : Call lstValue.AddRange(New String() {"'56'", "'58'", "'60'"}) : End If

        If btnSizS.Pressed = True Then : Call lstValue.AddRange(New String() {"'XXS'", "'XS'", "'S'"}) : End If
        If btnSizM.Pressed = True Then : Call lstValue.Add("'M'") : End If
        If btnSizL.Pressed = True Then : Call lstValue.Add("'L'") : End If
        If btnSizXL.Pressed = True Then : Call lstValue.Add("'XL'") : End If
        If btnSizXXL.Pressed = True Then : Call lstValue.Add("'XXL'") : End If
        If btnSiz3XL.Pressed = True Then : Call lstValue.AddRange(New String() {"'3XL'", "'XXXL'", "'4XL'", "'5XL'", "'6XL'", "'7XL'", "'8XL'"}) : End If

        ' The quoted values are first wrapped in one parenthesised list, and the same list is then
        ' reused for either the single stock column or the fifteen AGGROESSE columns.
        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(",", lstValue.ToArray) + ")"
            ' With M and L pressed and an availability filter set, the result is
            ' "ArtikelBestand.ABGROESSE in ('M','L')".
            If Not String.IsNullOrEmpty(grpLIT.Tag) Then
                strValue = "ArtikelBestand.ABGROESSE in " + strValue
            Else
                ' Without an availability filter, an article matches when any of its fifteen size
                ' columns holds a selected size. With M and L pressed the text becomes
                ' "(AGGROESSE01 in ('M','L') or AGGROESSE02 in ('M','L') or ... or AGGROESSE15 in
                ' ('M','L'))".
                strValue = "(AGGROESSE01 in " + strValue + _
                                " or AGGROESSE02 in " + strValue + _
                                " or AGGROESSE03 in " + strValue + _
                                " or AGGROESSE04 in " + strValue + _
                                " or AGGROESSE05 in " + strValue + _
                                " or AGGROESSE06 in " + strValue + _
                                " or AGGROESSE07 in " + strValue + _
                                " or AGGROESSE08 in " + strValue + _
                                " or AGGROESSE09 in " + strValue + _
                                " or AGGROESSE10 in " + strValue + _
                                " or AGGROESSE11 in " + strValue + _
                                " or AGGROESSE12 in " + strValue + _
                                " or AGGROESSE13 in " + strValue + _
                                " or AGGROESSE14 in " + strValue + _
                                " or AGGROESSE15 in " + strValue + ")"
            End If
            grpSIZ.Tag = strValue
        Else
            grpSIZ.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Cup letters are collected as quoted literals for an in clause, the same way as sizes.
    ''' </summary>
    Public Sub GrpCUP_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btnCupA.Click, btnCupB.Click, btnCupC.Click, btnCupD.Click, btnCupE.Click, btnCupF.Click, btnCupG.Click, btnCupH.Click, btnCupLeer.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnCupA.Pressed = True Then
            Call lstValue.Add("'A'")
        End If
        If btnCupB.Pressed = True Then
            Call lstValue.Add("'B'")
        End If
        If btnCupC.Pressed = True Then
            Call lstValue.Add("'C'")
        End If
        If btnCupD.Pressed = True Then
            Call lstValue.Add("'D'")
        End If
        If btnCupE.Pressed = True Then
            Call lstValue.Add("'E'")
        End If
        If btnCupF.Pressed = True Then
            Call lstValue.Add("'F'")
        End If
        If btnCupG.Pressed = True Then
            Call lstValue.Add("'G'")
        End If
        If btnCupH.Pressed = True Then
            Call lstValue.Add("'H'")
        End If
        ' The Leer button adds a literal holding one space, so it matches cup values stored as a
        ' single blank.
        If btnCupLeer.Pressed = True Then
            Call lstValue.Add("' '")
        End If

        If lstValue.Count > 0 Then
            ' As with color and size, the column depends on grpLIT.Tag when this runs. Pressing A
            ' and B without an availability filter gives "AGCUP in ('A','B')".
            If Not String.IsNullOrEmpty(grpLIT.Tag) Then
                strValue = "ArtikelBestand.ABCUP in (" + String.Join(",", lstValue.ToArray) + ")"
            Else
                strValue = "AGCUP in (" + String.Join(",", lstValue.ToArray) + ")"
            End If
            grpCUP.Tag = strValue
        Else
            grpCUP.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Each special button adds a flag test, and the results are joined by or, so an article needs
    ''' only one of the selected flags.
    ''' </summary>
    Public Sub GrpSpezial_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles btnNOS.Click, btnFLY.Click, btnBEA.Click, btnCorsage12.Click, btnVFU.Click, btnCUL.Click, btnMAS.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnNOS.Pressed = True Then
            Call lstValue.Add("ARNOS=1")
        End If

        If btnFLY.Pressed = True Then
            Call lstValue.Add("ARFLY=1")
        End If

        If btnBEA.Pressed = True Then
            Call lstValue.Add("ARBEA=1")
        End If

        If btnCorsage12.Pressed = True Then
            Call lstValue.Add("AR12C=1")
        End If
        ' This entry combines two tests with and; because and binds tighter than or, it stays one
        ' alternative in the joined fragment.
        If btnVFU.Pressed = True Then
            Call lstValue.Add("ARPGR=200 and ARVFU=0")
        End If
        If btnCUL.Pressed = True Then
            Call lstValue.Add("ARCUL=1")
        End If
        If btnMAS.Pressed = True Then
            Call lstValue.Add("ARMAS=1")
        End If

        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpSpezial.Tag = strValue
        Else
            grpSpezial.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Each look button maps to one flag column tested for 1.
    ''' </summary>
    Public Sub GrpOPT_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnOPT_Titel.Click, btnOPT_Uni.Click, btnOPT_Bunt.Click, btnOPT_SW.Click, btnOPT_Streifen.Click, btnOPT_Tupfen.Click, btnOPT_Karo.Click, btnOPT_Blumen.Click, _
                    btnOPT_Allover.Click, btnOPT_Animal.Click, btnOPT_Maritim.Click, btnOPT_Paisley.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnOPT_Titel.Pressed = True Then
            Call lstValue.Add("ARTIT=1")
        End If

        If btnOPT_Uni.Pressed = True Then
            Call lstValue.Add("ARUNI=1")
        End If

        If btnOPT_Bunt.Pressed = True Then
            Call lstValue.Add("ARBUN=1")
        End If

        If btnOPT_SW.Pressed = True Then
            Call lstValue.Add("ARBLW=1")
        End If

        If btnOPT_Streifen.Pressed = True Then
            Call lstValue.Add("ARSTR=1")
        End If

        If btnOPT_Tupfen.Pressed = True Then
            Call lstValue.Add("ARTUP=1")
        End If

        If btnOPT_Karo.Pressed = True Then
            Call lstValue.Add("ARKAR=1")
        End If

        If btnOPT_Blumen.Pressed = True Then
            Call lstValue.Add("ARBLU=1")
        End If

        If btnOPT_Allover.Pressed = True Then
            Call lstValue.Add("ARALO=1")
        End If

        If btnOPT_Animal.Pressed = True Then
            Call lstValue.Add("ARANI=1")
        End If

        If btnOPT_Maritim.Pressed = True Then
            Call lstValue.Add("ARMARI=1")
        End If

        If btnOPT_Paisley.Pressed = True Then
            Call lstValue.Add("ARPAI=1")
        End If

        ' Selecting Uni and Streifen, for example, gives "(ARUNI=1 or ARSTR=1)".
        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpOptik.Tag = strValue
        Else
            grpOptik.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' The quality names are collected as quoted literals and matched against three quality
    ''' columns.
    ''' </summary>
    Public Sub GrpQualitaet_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnQuaLycra.Click, btnQuaXtraLife.Click, btnQuaElastan.Click, btnQuaGreenbay.Click, btnQuaChlorresistent.Click, btnQuaBaumwolle.Click, btnQuaViskose.Click, btnQuaSensitive.Click, btnQuaRevolutional.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnQuaLycra.Pressed = True Then
            Call lstValue.Add("'Lycra'")
        End If
        If btnQuaXtraLife.Pressed = True Then
            Call lstValue.Add("'Lycra XtraLife'")
        End If
        If btnQuaElastan.Pressed = True Then
            Call lstValue.Add("'Elastan'")
        End If
        If btnQuaGreenbay.Pressed = True Then
            Call lstValue.Add("'Greenbay'")
        End If
        If btnQuaRevolutional.Pressed = True Then
            Call lstValue.Add("'Revolutional'")
        End If
        If btnQuaChlorresistent.Pressed = True Then
            Call lstValue.Add("'Chlorresistent'")
        End If
        If btnQuaSensitive.Pressed = True Then
            Call lstValue.Add("'Sensitive'")
        End If
        If btnQuaViskose.Pressed = True Then
            Call lstValue.Add("'Viskose'")
        End If
        If btnQuaBaumwolle.Pressed = True Then
            Call lstValue.Add("'Baumwolle'")
        End If

        If lstValue.Count > 0 Then
            ' The parenthesised value list is built once and then reused in each of the three in
            ' tests.
            strValue = "(" + String.Join(",", lstValue.ToArray) + ")"
            ' An article matches if any of its three quality columns holds a selected name.
            ' Pressing Lycra and Elastan gives "(ARQUAL1 in ('Lycra','Elastan') or ARQUAL2 in
            ' ('Lycra','Elastan') or ARQUAL3 in ('Lycra','Elastan'))".
            strValue = "(ARQUAL1 in " + strValue + " or ARQUAL2 in " + strValue + " or ARQUAL3 in " + strValue + ")"
            grpQualitaet.Tag = strValue
        Else
            grpQualitaet.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Cut options: each pressed button adds one flag test, and the tests are or-joined.
    ''' </summary>
    Public Sub GrpSchnitt_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnBAN.Click, btnBLA.Click, btnBUS.Click, btnSOE.Click, btnTRI.Click, btnWEN.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnBAN.Pressed = True Then
            Call lstValue.Add("ARBAN=1")
        End If

        If btnBLA.Pressed = True Then
            Call lstValue.Add("ARBLA=1")
        End If

        If btnBUS.Pressed = True Then
            Call lstValue.Add("ARBUS=1")
        End If

        If btnSOE.Pressed = True Then
            Call lstValue.Add("ARSOE=1")
        End If

        If btnTRI.Pressed = True Then
            Call lstValue.Add("ARTRI=1")
        End If

        If btnWEN.Pressed = True Then
            Call lstValue.Add("ARWEN=1")
        End If

        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpSchnitt.Tag = strValue
        Else
            grpSchnitt.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Shell options are or-joined flag tests, the same as the cut group.
    ''' </summary>
    Public Sub GrpSchale_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnSCLmit.Click, btnSCLohne.Click, btnHSC.Click, btnPUP.Click, btnSPC.Click, btnSUC.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnSCLmit.Pressed = True Then
            Call lstValue.Add("ARSCL=1")
        End If

        ' ARSCL=0 and ARSCL=1 come from separate buttons. Pressing both gives "(ARSCL=1 or
        ' ARSCL=0)", which matches either value of that column.
        If btnSCLohne.Pressed = True Then
            Call lstValue.Add("ARSCL=0")
        End If

        If btnHSC.Pressed = True Then
            Call lstValue.Add("ARHSC=1")
        End If

        If btnPUP.Pressed = True Then
            Call lstValue.Add("ARPUP=1")
        End If

        If btnSPC.Pressed = True Then
            Call lstValue.Add("ARSPC=1")
        End If

        If btnSUC.Pressed = True Then
            Call lstValue.Add("ARSUC=1")
        End If

        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpSchale.Tag = strValue
        Else
            grpSchale.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' ARBUE is tested for 0 and for 1 by two buttons, and ARIBU is a separate flag; all three are
    ''' or-joined.
    ''' </summary>
    Public Sub GrpBuegel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnBUEohne.Click, btnBUEmit.Click, btnIBU.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnBUEohne.Pressed = True Then
            Call lstValue.Add("ARBUE=0")
        End If
        If btnBUEmit.Pressed = True Then
            Call lstValue.Add("ARBUE=1")
        End If
        If btnIBU.Pressed = True Then
            Call lstValue.Add("ARIBU=1")
        End If

        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpBuegel.Tag = strValue
        Else
            grpBuegel.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Support options: each pressed button adds one flag test, and the tests are or-joined.
    ''' </summary>
    Public Sub GrpStütze_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnHST.Click, btnSTU.Click, btnSST.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnHST.Pressed = True Then
            Call lstValue.Add("ARHST=1")
        End If

        If btnSTU.Pressed = True Then
            Call lstValue.Add("ARSTU=1")
        End If

        If btnSST.Pressed = True Then
            Call lstValue.Add("ARSST=1")
        End If

        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpStuetze.Tag = strValue
        Else
            grpStuetze.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Strap options: each pressed button adds one flag test, and the tests are or-joined.
    ''' </summary>
    Public Sub GrpTraeger_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnTWA.Click, btnTRV.Click, btnTAB.Click, btnTAU.Click, btnKMV.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnTWA.Pressed = True Then
            Call lstValue.Add("ARTWA=1")
        End If

        If btnTRV.Pressed = True Then
            Call lstValue.Add("ARTRV=1")
        End If

        If btnTAB.Pressed = True Then
            Call lstValue.Add("ARTAB=1")
        End If

        If btnTAU.Pressed = True Then
            Call lstValue.Add("ARTAU=1")
        End If

        If btnKMV.Pressed = True Then
            Call lstValue.Add("ARKMV=1")
        End If

        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpTraeger.Tag = strValue
        Else
            grpTraeger.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Trouser options: flag tests joined by or, where one button covers two columns.
    ''' </summary>
    Public Sub GrpHosen_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnHTP.Click, btnHUE.Click, btnTSL.Click, btnVSH_VSA.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnHTP.Pressed = True Then
            Call lstValue.Add("ARHTP=1")
        End If

        If btnHUE.Pressed = True Then
            Call lstValue.Add("ARHUE=1")
        End If

        If btnTSL.Pressed = True Then
            Call lstValue.Add("ARTSL=1")
        End If

        ' This one button adds two conditions, so pressing it alone gives "(ARVSH=1 or ARVSA=1)".
        If btnVSH_VSA.Pressed = True Then
            Call lstValue.Add("ARVSH=1")
            Call lstValue.Add("ARVSA=1")
        End If

        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpHose.Tag = strValue
        Else
            grpHose.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Height options compare the single ARHBUKZ column with one quoted letter per button, instead
    ''' of using separate flag columns.
    ''' </summary>
    Public Sub GrpHoehe_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnHBUschmal.Click, btnHBUnormal.Click, btnHBUbreit.Click

        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnHBUschmal.Pressed = True Then
            Call lstValue.Add("ARHBUKZ='S'")
        End If

        If btnHBUnormal.Pressed = True Then
            Call lstValue.Add("ARHBUKZ='N'")
        End If

        If btnHBUbreit.Pressed = True Then
            Call lstValue.Add("ARHBUKZ='B'")
        End If

        ' Pressing schmal and breit gives "(ARHBUKZ='S' or ARHBUKZ='B')".
        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpHoehe.Tag = strValue
        Else
            grpHoehe.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ''' <summary>
    ''' Back options follow the same flag pattern as the groups above: each pressed button adds one
    ''' column test for 1.
    ''' </summary>
    Public Sub GrpRuecken_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnHRU.Click, btnTRU.Click, btnKRU.Click, btnSRU.Click
        Me.C1Ribbon1.Refresh()

        Call lstValue.Clear()
        If btnHRU.Pressed = True Then
            Call lstValue.Add("ARHRU=1")
        End If

        If btnTRU.Pressed = True Then
            Call lstValue.Add("ARTRU=1")
        End If

        If btnKRU.Pressed = True Then
            Call lstValue.Add("ARKRU=1")
        End If

        If btnSRU.Pressed = True Then
            Call lstValue.Add("ARSRU=1")
        End If

        ' As in every handler, the Tag is written before Fill_Artikel is called, and it is reset
        ' to Nothing when all four buttons are released.
        If lstValue.Count > 0 Then
            strValue = "(" + String.Join(" or ", lstValue.ToArray) + ")"
            grpRuecken.Tag = strValue
        Else
            grpRuecken.Tag = Nothing
        End If

        Call Fill_Artikel()
    End Sub

    ' #########################################################################################################################################################################################
    ' GRUPPE BEARBEITUNG ENDE                                                                                                                                                                         
    ' #########################################################################################################################################################################################

End Class

End Namespace
