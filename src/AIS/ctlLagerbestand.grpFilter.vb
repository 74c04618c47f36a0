' Turns the ribbon's filter controls into condition fragments in SQL syntax and reloads the stock
' list after every change. It also sets print variables and handles the grid's clipboard, Excel
' and layout menu commands. Each toggle-button handler rebuilds its group's whole condition from
' the current Pressed states, ORs the chosen alternatives inside parentheses, and stores the
' result on that group's Tag, or Nothing when no button is pressed; only then does it call
' fill_LagerListe. Most handlers build their text in the class-level fields strValue or lstValue,
' which every handler shares, so each one resets them before appending. Resets go through
' clear_RibbonGroup, which empties a group's controls and its Tag before a single reload.
Imports AIS.CustomExtensionMethods


Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Util
Imports C1.Win.C1Ribbon
Imports C1.Win.C1Command

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports C1.Win.C1SuperTooltip

Imports C1.C1Excel

Namespace AIS

    Partial Public Class ctlLagerbestand
        Inherits System.Windows.Forms.UserControl


#Region "Print List&Label"

        ''' <summary>
        ''' Fills five List &amp; Label variables whenever LL raises AutoDefineNewPage: the
        ''' translated list title, the company name from AISUtils._FIRNAM, and the drStand,
        ''' drBenutzer and drSaison fields. The three fields are not set in this code, so whatever
        ''' they hold when the event fires is what the report shows.
        ''' </summary>
        Sub LL_AutoDefineNewPage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LL.AutoDefineNewPage

            LL.Variables.Add("_Statistikname", Spracheinstellungen.sprache("Überhangliste"))
            LL.Variables.Add("_Firma", AISUtils._FIRNAM)
            LL.Variables.Add("_Stand", drStand)
            LL.Variables.Add("_Benutzer", drBenutzer)
            LL.Variables.Add("_Saison", drSaison)

        End Sub

#End Region

#Region "Menu-Bar"

        ''' <summary>
        ''' Copies dgBestand to the clipboard through AISUtils.CopyTGridToClipboard, but only when
        ''' the grid has focus. With focus elsewhere the click only switches the cursor to
        ''' AppStarting and back to Default.
        ''' </summary>
        Public Sub menKopieren_Click(sender As System.Object, e As System.EventArgs) Handles menKopieren.Click

            Me.Cursor = Cursors.AppStarting
            If dgBestand.Focused Then AISUtils.CopyTGridToClipboard(Me.dgBestand)
            Me.Cursor = Cursors.Default

        End Sub

        ''' <summary>
        ''' Uses the same focus guard as menKopieren_Click and exports the grid to Excel, passing
        ''' the translated "Lagerbestand" text as the second argument.
        ''' </summary>
        Public Sub menExcel_Click(sender As System.Object, e As System.EventArgs) Handles menExcel.Click

            Me.Cursor = Cursors.AppStarting
            If dgBestand.Focused Then AISUtils.CopyTGridToExcel(Me.dgBestand, Spracheinstellungen.sprache("Lagerbestand"))
            Me.Cursor = Cursors.Default

        End Sub

        ''' <summary>
        ''' Restores the grid's stored original layout through AISUtils.setOrigLayoutToGrid, and
        ''' only when dgBestand has focus. It neither changes the cursor nor reloads data.
        ''' </summary>
        Public Sub menLayoutReset_Click(sender As System.Object, e As System.EventArgs) Handles menLayoutReset.Click

            If dgBestand.Focused Then AISUtils.setOrigLayoutToGrid(Me.dgBestand)

        End Sub

#End Region

#Region "ribbon searching (Text,Combo,Group)"

#Region "TextBox"

        ''' <summary>
        ''' Shared by txtART and txtSeite, which act as mutually exclusive number filters: a value
        ''' entered in one empties the other before the reload. sender is typed Object, so
        ''' ValueIsNull, value and name are resolved late-bound at run time, and a sender without
        ''' those members fails there.
        ''' </summary>
        Public Sub txt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtART.ValueChanged, txtSeite.ValueChanged

            ' A null or zero entry is normalised to null, and the method returns without calling
            ' fill_LagerListe. So clearing or zeroing a box leaves the list as it is until another
            ' filter change reloads it. Example: typing 0 into txtART marks it null and nothing is
            ' reloaded.
            If CBool(sender.ValueIsNull) OrElse sender.value = 0 Then
                sender.ValueIsNull = True
                Return
            End If

            ' Example: entering 1234 into txtART sets txtSeite to 0 and marks it null. If that
            ' assignment raises txtSeite's ValueChanged, this same handler sees zero, marks it
            ' null and returns at the check above, so only one reload follows.
            If sender.name = txtART.Name Then
                txtSeite.Value = 0
                txtSeite.ValueIsNull = True
            ElseIf sender.name = txtSeite.Name Then
                txtART.Value = 0
                txtART.ValueIsNull = True
            End If

            ' Reached only for a nonzero, non-null value, after the other box has been emptied.
            fill_LagerListe()

        End Sub

#End Region


#Region "Combo Box"

        ''' <summary>
        ''' Stores the chosen name as an equality condition on ARNAME in cbxNAM.Tag, or Nothing when
        ''' the text is empty, then reloads.
        ''' </summary>
        Public Sub cbxNAM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxNAM.SelectedIndexChanged

            If String.IsNullOrEmpty(cbxNAM.Text) Then
                cbxNAM.Tag = Nothing
            Else
                ' Single quotes are doubled so that the name stays one string literal. For
                ' example, the text A'B becomes ARNAME='A''B' followed by a space.
                cbxNAM.Tag = "ARNAME='" & cbxNAM.Text.Replace("'", "''") & "' "
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Button"

        ''' <summary>
        ''' Clears every group on every ribbon tab, including its text, combo and numeric boxes, and
        ''' reloads only once, after all groups are cleared, so the reload sees no leftover group
        ''' Tag.
        ''' </summary>
        Public Sub btnFilterReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterReset.Click

            For Each tab As RibbonTab In Me.C1Ribbon1.Tabs
                For Each group As RibbonGroup In tab.Groups

                    Call clear_RibbonGroup(group)
                Next
            Next

            fill_LagerListe()

        End Sub

        ''' <summary>
        ''' Wired to the dialog-launcher buttons of twenty groups, where it acts as a per-group
        ''' reset: it clears only the group that raised the event, then reloads.
        ''' </summary>
        Public Sub grp_DialogLauncherClick(sender As Object, e As EventArgs) Handles grpSCL.DialogLauncherClick, grpSchnitt.DialogLauncherClick, grpStuetze.DialogLauncherClick,
                                                                                    grpSpezial.DialogLauncherClick, grpQualitaet.DialogLauncherClick, grpPGR.DialogLauncherClick,
                                                                                    grpPBR.DialogLauncherClick, grpOptik.DialogLauncherClick, grpLIT.DialogLauncherClick,
                                                                                    grpKunde.DialogLauncherClick, grpHose.DialogLauncherClick, grpHoehe.DialogLauncherClick,
                                                                                    grpDirekt.DialogLauncherClick, grpCUP.DialogLauncherClick, grpCOL.DialogLauncherClick,
                                                                                    grpBuegel.DialogLauncherClick, grpTraeger.DialogLauncherClick, grpRuecken.DialogLauncherClick,
                                                                                    grpSAI.DialogLauncherClick, grpSIZ.DialogLauncherClick

            ' sender is passed unconverted to a RibbonGroup parameter, which relies on implicit
            ' narrowing conversion. The conversion succeeds only when the event's sender is a
            ' RibbonGroup.
            Call clear_RibbonGroup(sender)

            fill_LagerListe()

        End Sub

        ''' <summary>
        ''' Returns each recognised item of the group to its empty state and drops the group's
        ''' filter fragment. Toggle buttons are unpressed, text and combo boxes are emptied, and
        ''' numeric boxes are set to null; other item types are left unchanged. It does not reload,
        ''' so callers call fill_LagerListe afterwards.
        ''' </summary>
        Public Sub clear_RibbonGroup(ByVal group As RibbonGroup)

            For Each Item As RibbonItem In group.Items

                If TypeOf Item Is RibbonToggleButton Then

                    CType(Item, RibbonToggleButton).Pressed = False

                ElseIf TypeOf Item Is RibbonTextBox Then

                    CType(Item, RibbonTextBox).Text = ""

                ElseIf TypeOf Item Is RibbonNumericBox Then

                    CType(Item, RibbonNumericBox).ValueIsNull = True

                ElseIf TypeOf Item Is RibbonComboBox Then

                    CType(Item, RibbonComboBox).Text = ""
                    ' Combo boxes can carry a fragment in their own Tag, as cbxNAM does, so the
                    ' Tag is cleared together with the text.
                    CType(Item, RibbonComboBox).Tag = Nothing
                End If
            Next

            ' Setting the group Tag directly removes the group's fragment whether or not
            ' unpressing the buttons above raises their Click handlers.
            group.Tag = Nothing

        End Sub

#Region "SaisonMarke"

        ''' <summary>
        ''' Each pressed button adds one flag condition, and the conditions are ORed. Example:
        ''' btnSaiNOS and btnSaiMain pressed give "(ARNOS=1 or ARMAC=1)". Pressing both
        ''' btnSaiPreview and btnSaiMain gives ARMAC=0 or ARMAC=1, which admits both ARMAC values.
        ''' </summary>
        Public Sub grpSAI_Button_Click(sender As Object, e As EventArgs) Handles btnSaiNOS.Click,
                                                                            btnSaiPreview.Click,
                                                                            btnSaiMain.Click

            ' Uses a local list and String.Join, so unlike most handlers here it needs no trailing
            ' separator removal and leaves the shared strValue untouched.
            Dim listValue As New List(Of String)()

            If btnSaiNOS.Pressed Then listValue.Add("ARNOS=1")
            If btnSaiPreview.Pressed Then listValue.Add("ARMAC=0")
            If btnSaiMain.Pressed Then listValue.Add("ARMAC=1")

            ' An empty list stores Nothing rather than an empty "()" pair.
            If listValue.Count > 0 Then
                grpSAI.Tag = "(" & String.Join(" or ", listValue) & ")"
            Else
                grpSAI.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

        ''' <summary>
        ''' Each pressed button maps to one ARMAR value from 1 to 5, joined with " or ". The order
        ''' in the string follows the If order, not the click order. Example: btnSM and btnWB
        ''' pressed give "(ARMAR=1 or ARMAR=5)".
        ''' </summary>
        Public Sub grpMarke_Button_Click(sender As Object, e As EventArgs) Handles btnWB.Click,
                                                                                  btnSF.Click,
                                                                                  btnSM.Click,
                                                                                  btnOP.Click,
                                                                                  btnOL.Click

            Dim listValue As New List(Of String)()

            If btnSM.Pressed Then listValue.Add("ARMAR=1")
            If btnSF.Pressed Then listValue.Add("ARMAR=2")
            If btnOL.Pressed Then listValue.Add("ARMAR=3")
            If btnOP.Pressed Then listValue.Add("ARMAR=4")
            If btnWB.Pressed Then listValue.Add("ARMAR=5")

            If listValue.Count > 0 Then
                ' The fragment is stored on grpPBR.Tag, so the grpPBR launcher or the full reset
                ' is what clears it.
                grpPBR.Tag = "(" & String.Join(" or ", listValue) & ")"
            Else
                grpPBR.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Product Group"

        ''' <summary>
        ''' Filters on ranges of ARPGR, one hundred-wide range per pressed button, ORed together.
        ''' </summary>
        Public Sub grpPGR_Button_Click(sender As Object, e As EventArgs) Handles btnBikini.Click,
                                                                              btnTankini.Click,
                                                                              btnHerren.Click,
                                                                              btnBadeanzug.Click,
                                                                              btnStrand.Click,
                                                                              btnMixMatch.Click

            ' strValue is a class field shared with the other handlers; without this reset, text
            ' left by an earlier handler would end up in this group's condition.
            strValue = ""

            If btnBikini.Pressed Then
                ' Each range ends directly in " or", and the last one is removed after wrapping.
                ' Example: Bikini and Herren give "(ARPGR between 100 and 199 ) or(ARPGR between
                ' 500 and 599 ) or". After wrapping and trimming this becomes "((ARPGR between 100
                ' and 199 ) or(ARPGR between 500 and 599 ) )".
                strValue &= "(ARPGR between 100 and 199 ) or"
            End If
            If btnBadeanzug.Pressed Then
                strValue &= "(ARPGR between 200 and 299 ) or"
            End If
            If btnStrand.Pressed Then
                strValue &= "(ARPGR between 300 and 399 ) or"
            End If
            If btnHerren.Pressed Then
                strValue &= "(ARPGR between 500 and 599 ) or"
            End If
            If btnTankini.Pressed Then
                strValue &= "(ARPGR between 600 and 699 ) or"
            End If
            If btnMixMatch.Pressed Then
                strValue &= "(ARPGR between 700 and 799 ) or"
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                ' Replace matches "or)" only where the wrapping parenthesis directly follows the
                ' last "or". The inner joints read ") or(" and are left alone.
                strValue = strValue.Replace("or)", ")")
                grpPGR.Tag = strValue
            Else
                grpPGR.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Lager-Liefertermin"

        ''' <summary>
        ''' Here the buttons do not add up: each pressed button overwrites strValue, so the last
        ''' pressed one in the order sofort, 7, 14 wins. Example: btnLIT7 and btnLIT14 both pressed
        ''' give "((ABFREIEMNG&lt;&gt;0) or (ABTERMINDAT&lt;=DATEADD(DAY,14,CURRENT_TIMESTAMP)))".
        ''' </summary>
        Public Sub grpLIT_Button_Click(sender As Object, e As EventArgs) Handles btnLITsofort.Click,
                                                                              btnLIT7.Click,
                                                                              btnLIT14.Click

            strValue = ""

            If btnLITsofort.Pressed Then
                strValue = "(ABFREIEMNG<>0)"
            End If
            If btnLIT7.Pressed Then
                ' DATEADD with CURRENT_TIMESTAMP is T-SQL, so the cutoff is the database's current
                ' time plus 7 days. Rows with a nonzero ABFREIEMNG pass regardless of their date.
                strValue = "(ABFREIEMNG<>0) or (ABTERMINDAT<=DATEADD(DAY,7,CURRENT_TIMESTAMP))"
            End If
            If btnLIT14.Pressed Then
                strValue = "(ABFREIEMNG<>0) or (ABTERMINDAT<=DATEADD(DAY,14,CURRENT_TIMESTAMP))"
            End If

            If strValue.Length > 0 Then
                ' There is no trailing operator to strip, so only the outer parentheses are added.
                strValue = "(" & strValue & ")"
                grpLIT.Tag = strValue
            Else
                grpLIT.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Farbe"

        ''' <summary>
        ''' Each pressed button appends a fixed comma-separated list of ABFARBE values, and the
        ''' combined list becomes one IN clause. The lists overlap, so a value can appear more than
        ''' once, which an IN list treats like a single entry.
        ''' </summary>
        Public Sub grpCOL_Button_Click(sender As Object, e As EventArgs) Handles btnColBlack.Click,
                                                                                 btnColBlue.Click,
                                                                                 btnColMulti.Click,
                                                                                 btnColYellow.Click,
                                                                                 btnColGreen.Click,
                                                                                 btnColWhite.Click,
                                                                                 btnColBrown.Click,
                                                                                 btnColTurquoise.Click,
                                                                                 btnColRed.Click

            strValue = ""

            If btnColBlack.Pressed Then
                ' Every list except btnColMulti's ends in a comma, and the closing ",)" is
                ' replaced after wrapping.
                strValue &= "5,7,92,799,901,902,904,907,910,922,923,926,941,943,946,952,958,963,967,975,991,"
            End If

            If btnColWhite.Pressed Then
                strValue &= "1,2,4,143,2601,701,901,902,904,"
            End If

            If btnColBlue.Pressed Then
                strValue &= "22,26,2601,2623,2643,30,3023,3043,3046,3050,3052,3058,3067,3074,3075,3099,46,5030,726,922,926,946,"
            End If

            If btnColYellow.Pressed Then
                strValue &= "63,67,91,963,967,3067,5867,"
            End If

            If btnColBrown.Pressed Then
                strValue &= "2,4,58,902,904,958,5867,"
            End If

            If btnColRed.Pressed Then
                strValue &= "143,2643,3043,3046,3052,3067,41,43,46,50,5030,52,5205,5867,67,6770,95,143,941,943,946,952,967,"
            End If

            If btnColGreen.Pressed Then
                strValue &= "2370,3074,3075,6770,70,71,74,7405,75,775,970,971,974,975,"
            End If

            If btnColTurquoise.Pressed Then
                strValue &= "23,2305,2370,2399,2623,3023,6770,70,923,"
            End If

            ' The btnColMulti list has no trailing comma, so when it is appended last, Replace
            ' finds no ",)" and the string is already closed correctly. Example: btnColYellow and
            ' btnColMulti alone give "ABFARBE in
            ' (63,67,91,963,967,3067,5867,97,99,799,910,3099,98,999,9999)".
            If btnColMulti.Pressed Then
                strValue &= "97,99,799,910,3099,98,999,9999"
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                ' The values are unquoted numbers; Replace turns a closing "...,5867,)" into
                ' "...,5867)".
                strValue = "ABFARBE in " & strValue.Replace(",)", ")")
                grpCOL.Tag = strValue
            Else
                grpCOL.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Size"

        ''' <summary>
        ''' Filters ABGROESSE against quoted text values, so numeric and letter sizes share one
        ''' list. Some buttons cover a span: btnSiz34 also adds '32', btnSiz56 adds '58' and '60',
        ''' btnSizS adds 'XXS' and 'XS', and btnSiz3XL adds '3XL' through '8XL' plus 'XXXL'.
        ''' </summary>
        Public Sub grpSIZ_Button_Click(sender As Object, e As EventArgs) Handles btnSiz34.Click,
                                                                               btnSiz36.Click,
                                                                               btnSiz38.Click,
                                                                               btnSiz40.Click,
                                                                               btnSiz42.Click,
                                                                               btnSiz44.Click,
                                                                               btnSiz46.Click,
                                                                               btnSiz48.Click,
                                                                               btnSiz50.Click,
                                                                               btnSiz52.Click,
                                                                               btnSiz54.Click,
                                                                               btnSiz56.Click,
                                                                               btnSizS.Click,
                                                                               btnSizM.Click,
                                                                               btnSizL.Click,
                                                                               btnSizXL.Click,
                                                                               btnSizXXL.Click,
                                                                               btnSiz3XL.Click,
                                                                               btnSiz4.Click,
                                                                               btnSiz5.Click,
                                                                               btnSiz6.Click,
                                                                               btnSiz7.Click,
                                                                               btnSiz8.Click,
                                                                               btnSiz9.Click,
                                                                               btnSiz10.Click,
                                                                               btnSiz11.Click,
                                                                               btnSiz12.Click

            ' Shared strValue again; it is reset because earlier handlers leave their text in it.
            strValue = ""

            If btnSiz34.Pressed Then
                strValue &= "'32','34',"
            End If
            If btnSiz36.Pressed Then
                strValue &= "'36',"
            End If
            If btnSiz38.Pressed Then
                strValue &= "'38',"
            End If
            If btnSiz40.Pressed Then
                strValue &= "'40',"
            End If
            If btnSiz42.Pressed Then
                strValue &= "'42',"
            End If
            If btnSiz44.Pressed Then
                strValue &= "'44',"
            End If
            If btnSiz46.Pressed Then
                strValue &= "'46',"
            End If
            If btnSiz48.Pressed Then
                strValue &= "'48',"
            End If
            If btnSiz50.Pressed Then
                strValue &= "'50',"
            End If
            If btnSiz52.Pressed Then
                strValue &= "'52',"
            End If
            If btnSiz54.Pressed Then
                strValue &= "'54',"
            End If
            If btnSiz56.Pressed Then
                strValue &= "'56','58','60',"
            End If
            If btnSizS.Pressed Then
                strValue &= "'XXS','XS','S',"
            End If
            If btnSizM.Pressed Then
                strValue &= "'M',"
            End If
            If btnSizL.Pressed Then
                strValue &= "'L',"
            End If
            If btnSizXL.Pressed Then
                strValue &= "'XL',"
            End If
            If btnSizXXL.Pressed Then
                strValue &= "'XXL',"
            End If
            If btnSiz3XL.Pressed Then
                strValue &= "'3XL','XXXL','4XL','5XL','6XL','7XL','8XL',"
            End If
            If btnSiz4.Pressed Then
                strValue &= "'4',"
            End If
            If btnSiz5.Pressed Then
                strValue &= "'5',"
            End If
            If btnSiz6.Pressed Then
                strValue &= "'6',"
            End If
            If btnSiz7.Pressed Then
                strValue &= "'7',"
            End If
            If btnSiz8.Pressed Then
                strValue &= "'8',"
            End If
            If btnSiz9.Pressed Then
                strValue &= "'9',"
            End If
            If btnSiz10.Pressed Then
                strValue &= "'10',"
            End If
            If btnSiz11.Pressed Then
                strValue &= "'11',"
            End If
            If btnSiz12.Pressed Then
                strValue &= "'12',"
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                ' Example: btnSiz36 and btnSizM pressed build "'36','M',", which becomes
                ' "ABGROESSE in ('36','M')".
                strValue = "ABGROESSE in " & strValue.Replace(",)", ")")
                grpSIZ.Tag = strValue
            Else
                grpSIZ.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Cup"

        ''' <summary>
        ''' Filters ABCUP with one quoted letter per pressed button, combined into a single IN list.
        ''' </summary>
        Public Sub grpCUP_Button_Click(sender As Object, e As EventArgs) Handles btnCupA.Click,
                                                                                btnCupB.Click,
                                                                                btnCupC.Click,
                                                                                btnCupD.Click,
                                                                                btnCupE.Click,
                                                                                btnCupF.Click,
                                                                                btnCupG.Click,
                                                                                btnCupH.Click,
                                                                                btnCupLeer.Click

            strValue = ""

            If btnCupA.Pressed Then
                strValue &= "'A',"
            End If
            If btnCupB.Pressed Then
                strValue &= "'B',"
            End If
            If btnCupC.Pressed Then
                strValue &= "'C',"
            End If
            If btnCupD.Pressed Then
                strValue &= "'D',"
            End If
            If btnCupE.Pressed Then
                strValue &= "'E',"
            End If
            If btnCupF.Pressed Then
                strValue &= "'F',"
            End If
            If btnCupG.Pressed Then
                strValue &= "'G',"
            End If
            If btnCupH.Pressed Then
                strValue &= "'H',"
            End If
            If btnCupLeer.Pressed Then
                ' btnCupLeer adds a literal holding a single space, which matches rows whose ABCUP
                ' equals that space.
                strValue &= "' ',"
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                ' Example: btnCupA and btnCupLeer pressed give "ABCUP in ('A',' ')".
                strValue = "ABCUP in " & strValue.Replace(",)", ")")
                grpCUP.Tag = strValue
            Else
                grpCUP.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Spezial"

        ''' <summary>
        ''' Each pressed button adds a flag test ending in " or ", and the trailing "or " before the
        ''' closing parenthesis is removed afterwards.
        ''' </summary>
        Public Sub grpSpezial_Button_Click(sender As Object, e As EventArgs) Handles btnWEI.Click,
                                                                                     btnBEA.Click,
                                                                                     btnCorsage12.Click,
                                                                                     btnNOS.Click,
                                                                                     btnFLY.Click,
                                                                                     btnUNI.Click,
                                                                                     btnCAB.Click,
                                                                                     btnCUL.Click,
                                                                                     btnMAS.Click

            strValue = ""

            If btnWEI.Pressed Then
                strValue &= "ARWEI=1 or "
            End If
            If btnNOS.Pressed Then
                strValue &= "ARNOS=1 or "
            End If
            If btnCAB.Pressed Then
                strValue &= "ARCAB=1 or "
            End If
            If btnBEA.Pressed Then
                strValue &= "ARBEA=1 or "
            End If
            If btnCorsage12.Pressed Then
                strValue &= "AR12C=1 or "
            End If
            If btnFLY.Pressed Then
                ' btnFLY tests two flags in its own parentheses, so either flag qualifies. Its
                ' inner ")" follows "=1", so the later "or )" replacement leaves it alone.
                strValue &= "(ARFLY=1 or ARFL2=1) or "
            End If
            If btnUNI.Pressed Then
                strValue &= "ARUNI=1 or "
            End If
            If btnCUL.Pressed Then
                strValue &= "ARCUL=1 or "
            End If
            If btnMAS.Pressed Then
                strValue &= "ARMAS=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                ' Example: btnWEI and btnMAS give "(ARWEI=1 or ARMAS=1 or )", which becomes
                ' "(ARWEI=1 or ARMAS=1 )".
                strValue = strValue.Replace("or )", ")")
                grpSpezial.Tag = strValue
            Else
                grpSpezial.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Qualität"

        ''' <summary>
        ''' Builds the quoted names in the shared lstValue field and tests ARQUAL1, ARQUAL2 and
        ''' ARQUAL3 against the same list. An article qualifies when any of the three fields holds a
        ''' chosen name.
        ''' </summary>
        Public Sub grpQualitaet_Button_Click(sender As Object, e As EventArgs) Handles btnQuaLycra.Click,
                                                                                       btnQuaBaumwolle.Click,
                                                                                       btnQuaViskose.Click,
                                                                                       btnQuaElastan.Click,
                                                                                       btnQuaXtraLife.Click,
                                                                                       btnQuaSensitive.Click,
                                                                                       btnQuaChlorresistent.Click,
                                                                                       btnQuaGreenbay.Click,
                                                                                       btnQuaRevolutional.Click

            ' lstValue is a class field, so it must be emptied first or names from the previous
            ' click would remain.
            lstValue.Clear()

            If btnQuaLycra.Pressed Then
                lstValue.Add("'Lycra'")
            End If
            If btnQuaXtraLife.Pressed Then
                lstValue.Add("'Lycra XtraLife'")
            End If
            If btnQuaElastan.Pressed Then
                lstValue.Add("'Elastan'")
            End If
            If btnQuaGreenbay.Pressed Then
                lstValue.Add("'Greenbay'")
            End If
            If btnQuaRevolutional.Pressed Then
                lstValue.Add("'Revolutional'")
            End If
            If btnQuaChlorresistent.Pressed Then
                lstValue.Add("'Chlorresistent'")
            End If
            If btnQuaSensitive.Pressed Then
                lstValue.Add("'Sensitive'")
            End If
            If btnQuaViskose.Pressed Then
                lstValue.Add("'Viskose'")
            End If
            If btnQuaBaumwolle.Pressed Then
                lstValue.Add("'Baumwolle'")
            End If

            If lstValue.Count > 0 Then
                ' Example: Lycra and Elastan pressed give "(ARQUAL1 in ('Lycra','Elastan') or
                ' ARQUAL2 in ('Lycra','Elastan') or ARQUAL3 in ('Lycra','Elastan'))". String.Join
                ' leaves no trailing comma to clean up.
                strValue = "(" & String.Join(",", lstValue.ToArray) & ")"
                strValue = "(ARQUAL1 in " & strValue & " or ARQUAL2 in " & strValue & " or ARQUAL3 in " & strValue & ")"
                grpQualitaet.Tag = strValue
            Else
                grpQualitaet.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Schnitt"

        ''' <summary>
        ''' Follows the same append-then-trim pattern as the special group, with one flag per
        ''' button, ORed into grpSchnitt.Tag.
        ''' </summary>
        Public Sub grpSchnitt_Button_Click(sender As Object, e As EventArgs) Handles btnBAN.Click,
                                                                                     btnPUP.Click,
                                                                                     btnWEN.Click,
                                                                                     btnSOE.Click,
                                                                                     btnTRI.Click,
                                                                                     btnBLA.Click

            strValue = ""

            If btnBAN.Pressed Then
                strValue &= "ARBAN=1 or "
            End If
            If btnBLA.Pressed Then
                strValue &= "ARBLA=1 or "
            End If
            If btnSOE.Pressed Then
                strValue &= "ARSOE=1 or "
            End If
            If btnPUP.Pressed Then
                strValue &= "ARPUP=1 or "
            End If
            If btnTRI.Pressed Then
                strValue &= "ARTRI=1 or "
            End If
            If btnWEN.Pressed Then
                strValue &= "ARWEN=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                ' Example: btnBAN and btnWEN give "(ARBAN=1 or ARWEN=1 )".
                strValue = strValue.Replace("or )", ")")
                grpSchnitt.Tag = strValue
            Else
                grpSchnitt.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Schale"

        ''' <summary>
        ''' btnSCLohne and btnSCLmit test ARSCL for 0 and 1, so pressing both matches either value;
        ''' btnHSC adds a separate ARHSC flag. The result goes to grpSCL.Tag.
        ''' </summary>
        Public Sub grpSchale_Button_Click(sender As Object, e As EventArgs) Handles btnSCLohne.Click,
                                                                                    btnSCLmit.Click,
                                                                                    btnHSC.Click


            strValue = ""

            If btnSCLohne.Pressed Then
                strValue &= "ARSCL=0 or "
            End If
            If btnSCLmit.Pressed Then
                strValue &= "ARSCL=1 or "
            End If
            If btnHSC.Pressed Then
                strValue &= "ARHSC=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                strValue = strValue.Replace("or )", ")")
                grpSCL.Tag = strValue
            Else
                grpSCL.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Bügel"

        ''' <summary>
        ''' Mirrors grpSchale_Button_Click: ARBUE=0 and ARBUE=1 come from the two buttons, plus a
        ''' separate ARIBU flag, all stored on grpBuegel.Tag.
        ''' </summary>
        Public Sub grpBuegel_Button_Click(sender As Object, e As EventArgs) Handles btnBUEohne.Click,
                                                                                    btnBUEmit.Click,
                                                                                    btnIBU.Click

            strValue = ""

            If btnBUEohne.Pressed Then
                strValue &= "ARBUE=0 or "
            End If
            If btnBUEmit.Pressed Then
                strValue &= "ARBUE=1 or "
            End If
            If btnIBU.Pressed Then
                strValue &= "ARIBU=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                strValue = strValue.Replace("or )", ")")
                grpBuegel.Tag = strValue
            Else
                grpBuegel.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Stütze"

        ''' <summary>
        ''' The two flags ARHST and ARSTU are ORed and stored on grpStuetze.Tag, which that group's
        ''' launcher clears.
        ''' </summary>
        Public Sub grpStütze_Button_Click(sender As Object, e As EventArgs) Handles btnHST.Click,
                                                                                    btnSTU.Click

            strValue = ""

            If btnHST.Pressed Then
                strValue &= "ARHST=1 or "
            End If
            If btnSTU.Pressed Then
                strValue &= "ARSTU=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                strValue = strValue.Replace("or )", ")")
                grpStuetze.Tag = strValue
            Else
                grpStuetze.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Träger"

        ''' <summary>
        ''' The four flags are ORed in the order ARTWA, ARTRV, ARTAB, ARTAU, whatever the click
        ''' order. Example: btnTAU alone gives "(ARTAU=1 )".
        ''' </summary>
        Public Sub grpTraeger_Button_Click(sender As Object, e As EventArgs) Handles btnTRV.Click,
                                                                                     btnTAB.Click,
                                                                                     btnTAU.Click,
                                                                                     btnTWA.Click

            strValue = ""

            If btnTWA.Pressed Then
                strValue &= "ARTWA=1 or "
            End If
            If btnTRV.Pressed Then
                strValue &= "ARTRV=1 or "
            End If
            If btnTAB.Pressed Then
                strValue &= "ARTAB=1 or "
            End If
            If btnTAU.Pressed Then
                strValue &= "ARTAU=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                strValue = strValue.Replace("or )", ")")
                grpTraeger.Tag = strValue
            Else
                grpTraeger.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Hosen"

        ''' <summary>
        ''' The three flags ARHTP, ARHUE and ARTSL are ORed and stored on grpHose.Tag.
        ''' </summary>
        Public Sub grpHosen_Button_Click(sender As Object, e As EventArgs) Handles btnHTP.Click,
                                                                                   btnHUE.Click,
                                                                                   btnTSL.Click

            strValue = ""

            If btnHTP.Pressed Then
                strValue &= "ARHTP=1 or "
            End If
            If btnHUE.Pressed Then
                strValue &= "ARHUE=1 or "
            End If
            If btnTSL.Pressed Then
                strValue &= "ARTSL=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                strValue = strValue.Replace("or )", ")")
                grpHose.Tag = strValue
            Else
                grpHose.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Höhe"

        ''' <summary>
        ''' Tests the one-letter code ARHBUKZ against 'S', 'N' or 'B' rather than flag columns, so
        ''' several pressed buttons give an OR of equalities. Example: btnHBUschmal and btnHBUbreit
        ''' give "(ARHBUKZ='S' or ARHBUKZ='B' )".
        ''' </summary>
        Public Sub grpHoehe_Button_Click(sender As Object, e As EventArgs) Handles btnHBUschmal.Click,
                                                                                   btnHBUnormal.Click,
                                                                                   btnHBUbreit.Click

            strValue = ""

            If btnHBUschmal.Pressed Then
                strValue &= "ARHBUKZ='S' or "
            End If
            If btnHBUnormal.Pressed Then
                strValue &= "ARHBUKZ='N' or "
            End If
            If btnHBUbreit.Pressed Then
                strValue &= "ARHBUKZ='B' or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                strValue = strValue.Replace("or )", ")")
                grpHoehe.Tag = strValue
            Else
                grpHoehe.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Rücken"

        ''' <summary>
        ''' The three flags ARHRU, ARTRU and ARKRU are ORed into grpRuecken.Tag.
        ''' </summary>
        Public Sub grpRuecken_Button_Click(sender As Object, e As EventArgs) Handles btnHRU.Click,
                                                                                     btnTRU.Click,
                                                                                     btnKRU.Click

            strValue = ""

            If btnHRU.Pressed Then
                strValue &= "ARHRU=1 or "
            End If
            If btnTRU.Pressed Then
                strValue &= "ARTRU=1 or "
            End If
            If btnKRU.Pressed Then
                strValue &= "ARKRU=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                strValue = strValue.Replace("or )", ")")
                grpRuecken.Tag = strValue
            Else
                grpRuecken.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub

#End Region

#Region "Optik"

        ''' <summary>
        ''' Most buttons test a flag column, but btnOPT_Titel instead matches articles whose ARSER
        ''' appears among the SESER values of Serie rows whose SEBEZ starts with "Titel". btnOPT_Uni
        ''' tests the same ARUNI flag as btnUNI in the special group, so both groups can constrain
        ''' it.
        ''' </summary>
        Public Sub grpOPT_Button_Click(sender As Object, e As EventArgs) Handles btnOPT_Titel.Click,
                                                                                 btnOPT_Karo.Click,
                                                                                 btnOPT_Animal.Click,
                                                                                 btnOPT_Streifen.Click,
                                                                                 btnOPT_Allover.Click,
                                                                                 btnOPT_Uni.Click,
                                                                                 btnOPT_Bunt.Click,
                                                                                 btnOPT_Maritim.Click,
                                                                                 btnOPT_Paisley.Click,
                                                                                 btnOPT_Tupfen.Click,
                                                                                 btnOPT_Blumen.Click,
                                                                                 btnOPT_SW.Click

            strValue = ""

            If btnOPT_Titel.Pressed Then
                ' Example: Titel alone gives "(ARSER in (select SESER from Serie where SEBEZ like
                ' 'Titel%') )". The subquery's own closing parenthesis is followed by " or ", so
                ' the trim never touches it.
                strValue &= "ARSER in (select SESER from Serie where SEBEZ like 'Titel%') or "
            End If

            If btnOPT_Uni.Pressed Then
                strValue &= "ARUNI=1 or "
            End If
            If btnOPT_Bunt.Pressed Then
                strValue &= "ARBUN=1 or "
            End If
            If btnOPT_SW.Pressed Then
                strValue &= "ARBLW=1 or "
            End If
            If btnOPT_Streifen.Pressed Then
                strValue &= "ARSTR=1 or "
            End If
            If btnOPT_Tupfen.Pressed Then
                strValue &= "ARTUP=1 or "
            End If
            If btnOPT_Karo.Pressed Then
                strValue &= "ARKAR=1 or "
            End If
            If btnOPT_Blumen.Pressed Then
                strValue &= "ARBLU=1 or "
            End If
            If btnOPT_Allover.Pressed Then
                strValue &= "ARALO=1 or "
            End If
            If btnOPT_Animal.Pressed Then
                strValue &= "ARANI=1 or "
            End If
            If btnOPT_Maritim.Pressed Then
                strValue &= "ARMARI=1 or "
            End If
            If btnOPT_Paisley.Pressed Then
                strValue &= "ARPAI=1 or "
            End If

            If strValue.Length > 0 Then
                strValue = "(" & strValue & ")"
                ' Every entry ends in "or ", so "or )" occurs only once, at the very end.
                strValue = strValue.Replace("or )", ")")
                grpOptik.Tag = strValue
            Else
                grpOptik.Tag = Nothing
            End If

            fill_LagerListe()

        End Sub


#End Region

#End Region

#End Region


    End Class

End Namespace
