' Builds the size columns and product-group rows of a statistics grid, and drives the order
' header: it locks or unlocks fields, composes the title, and reacts to season, product-area and
' delivery-date choices. A season change refills product areas, applies any sale discount, reloads
' delivery dates and rebuilds the title. A product-area change may enable that area for the
' customer and then reloads the customer list. All database work shares the sqlcmd and reader
' fields, so each step resets CommandText and Parameters before executing and closes the reader
' afterwards.
Imports System.Data.SqlClient
Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    '''' Einfügen einer Spalte in das gegebene Raster. Stehen intern als String "xxS"  -> "Z2xxS"
    '''' <remarks>testbar mit Aufruf in FG_Statistik()</remarks>

#Region "GUI Behandlung"
    ''' <summary>
    ''' Turns a size into a sortable caption by adding a rank prefix, then searches the columns from
    ''' index 2 on, leaving columns 0 and 1 alone. If no column has that caption, it inserts one of
    ''' width 38 so that captions stay in ascending string order, and returns the column index.
    ''' Example: with Z3S at 2 and Z5L at 3, "M" becomes Z4M, the loop stops at 3 because Z5L &gt;
    ''' Z4M, and the new column goes in at 3.
    ''' </summary>
    Public Function add_fgStatistik_col(Groesse As String, ByRef fg As C1.Win.C1FlexGrid.C1FlexGrid)
        Dim ColVorhanden = False

        ' Only the trimmed value is matched, but the prefix goes onto the untrimmed string.
        ' Matching is case-sensitive, so "m" falls to Case Else.
        Select Case Groesse.Trim
            Case "ORIG"
                Groesse = "Z9" & Groesse      'nach Größen
            Case "STA"
                Groesse = "Z9" & Groesse

            Case "XXS"
                Groesse = "Z1" & Groesse

            Case "XS"
                Groesse = "Z2" & Groesse
            Case "S"
                Groesse = "Z3" & Groesse

            Case "M"
                Groesse = "Z4" & Groesse

            Case "L"
                Groesse = "Z5" & Groesse

            Case "XL"
                Groesse = "Z6" & Groesse

            ' Sizes with XL after the first character, such as XXL or 3XL, get Z7 (3XL -> Z73XL).
            ' A number from 1 to 18 gets Z8 (5 -> Z85). Other numbers such as 36 stay unprefixed
            ' and so sort before every Z caption.
            Case Else           'in kleinen Schritten (z.B. Hosen) sortieren und dann nach Größen 
                If Groesse.Length >= 2 Then
                    If Groesse.IndexOf("XL") > 0 Then
                        Groesse = "Z7" & Groesse
                    End If
                End If

                If IsNumeric(Groesse) Then
                    If CDbl(Groesse) >= 1 And CDbl(Groesse) <= 18 Then
                        Groesse = "Z8" & Groesse
                    End If
                End If
        End Select


        Dim M As Integer

        ' If the loop finds neither a match nor a larger caption, VB leaves M at Cols.Count, so
        ' the new column is appended at the end.
        For M = 2 To fg.Cols.Count - 1   ' ist schon vorhanden  
            If fg.Cols.Count = 2 Then
                M = fg.Cols.Count - 1
                Exit For
            End If

            If fg.Cols.Item(M).Caption = Groesse Then
                ColVorhanden = True
                Exit For
            End If

            If (fg.Cols.Item(M).Caption > Groesse) Then
                Exit For
            End If
        Next

        If Not (ColVorhanden) Then     'anlegen, falls die Größe noch nicht existiert 
            fg.Cols.Insert(M)
            fg.Cols.Item(M).Caption = Groesse
            fg.Cols.Item(M).Width = 38

        End If
        add_fgStatistik_col = M
    End Function

    '''' Einfügen einer Zeile in das gegebene Raster
    '''' <remarks>testbar mit Aufruf in FG_Statistik()</remarks>
    Public Function add_fgStatistik_row(PGR As String, CUP As String, ByRef fg As C1.Win.C1FlexGrid.C1FlexGrid)
        ' Looks from row 1 on for the row whose column 0 equals PGR and column 1 equals CUP, or
        ' appends one. Either way the row is flagged as a node and its index is returned.
        Dim RowVorhanden = False
        Dim i As Integer

        For i = 1 To fg.Rows.Count - 1
            If fg.Rows.Count = 1 Then  'damit die erste Zeile nicht durch die abschließende Summenzeile zugedeckt wird.
                i = fg.Rows.Count - 1
                Exit For
            End If

            If fg.Item(i, 0) = PGR And fg.Item(i, 1) = CUP Then  'Row ist schon vorhanden  
                RowVorhanden = True
                Exit For
            End If
        Next

        ' When nothing matched, the loop leaves i at Rows.Count, which is the index AddItem gives
        ' the new row. CUP therefore lands on that row, and the reassignment afterwards yields the
        ' same index.
        If Not (RowVorhanden) Then     'anlegen
            fg.AddItem(PGR)
            fg.Item(i, 1) = CUP
            i = fg.Rows.Count - 1          'letzte (Summenzeile)
        End If

        fg.Rows(i).IsNode = True
        add_fgStatistik_row = i
    End Function


    ''' <summary>
    ''' Unlocks (True) or locks (False) all editable order fields together.
    ''' </summary>
    Public Sub enable_Fields(Schalter As Boolean)
        'alle Felder ausser der Suche freigeben/sperren

        btnKundeNEU.Visible = Schalter
        btnLetzteKDN.Visible = Schalter
        btnKundendatenblatt.Visible = Schalter
        cbxSAI.Enabled = Schalter
        cbxPBR.Enabled = Schalter
        lblLiefertermin.Visible = Schalter
        cbxLiefertermin.Visible = Schalter
        K_kdwdatvon.Enabled = Schalter
        K_kdwdatbis.Enabled = Schalter
        cbxNachlif.Enabled = Schalter
        K_auslifdat.Enabled = Schalter
        cbxAuslifdat.Enabled = Schalter
        ' This runs after K_auslifdat is set from Schalter, so an unticked cbxAuslifdat keeps the
        ' date locked even when the fields are unlocked.
        If cbxAuslifdat.CheckState = CheckState.Unchecked Then
            K_auslifdat.Enabled = False
        End If

        cbxSET.Enabled = Schalter
        P_ArtBSTTxt.ReadOnly = Not Schalter

        btnPOSLoeschen.Enabled = Schalter

        fgAuf.Enabled = Schalter
        fgAuf.AllowEditing = Schalter

        txtScan.Enabled = Schalter
        txtScan.Visible = Schalter
        txtScan.ReadOnly = Not Schalter

        btnFlyer.Visible = Schalter
        btnArtikelsuche.Visible = Schalter

        K_aew.Enabled = Schalter
        K_kdaufnr.ReadOnly = Not Schalter
        K_TXT1.ReadOnly = Not Schalter
        K_TXT2.ReadOnly = Not Schalter
        K_TXT3.ReadOnly = Not Schalter
        K_gAuslieferung.Enabled = Schalter

        K_valdat.Enabled = Schalter
        cbxValdat.Enabled = Schalter
        K_valtage.Enabled = Schalter
        cbxValtage.Enabled = Schalter
        cbxManTfr.Enabled = Schalter
        cbxManPrc.Enabled = Schalter
        txtManPrc.ReadOnly = Not Schalter

        cbxNeulif.Enabled = Schalter
        K_lifnam.ReadOnly = Not Schalter
        K_lifnam2.ReadOnly = Not Schalter
        K_lifstr.ReadOnly = Not Schalter
        K_liflnd.ReadOnly = Not Schalter
        K_lifplz.ReadOnly = Not Schalter
        K_lifort.ReadOnly = Not Schalter

        dgWerbung.Enabled = Schalter

        ' Locking always leaves K_Zusatz ticked; unlocking never unticks it.
        If Schalter = False Then
            K_Zusatz.CheckState = CheckState.Checked
        End If


    End Sub

    ''' <summary>
    ''' Assembles "name - city, Saison XX d.M. (Flyer) - mode Bestellung # number" from whichever
    ''' parts are present. The result is stored in Titel and raised with CtlNr through chg_Titel.
    ''' Modes other than DSP, CHG and CPY add no mode part.
    ''' </summary>
    Public Sub set_Titel()
        Dim Titeltext As String = ""
        Titeltext = ""

        If Not K_rchnam.Text = "" Then
            Titeltext &= K_rchnam.Text.Trim & " - " & K_rchort.Text.Trim
        End If

        If Not String.IsNullOrEmpty(cbxSAI.Text) Then
            ' Only the first two characters of the season text are shown, so a shorter season text
            ' makes Substring throw.
            Titeltext = Titeltext & ", " & sprache("Saison") & " " & cbxSAI.Text.Substring(0, 2)
        End If

        Try
            Dim LiefDtm As Date = K_kdwdatvon.Value
            ' The d.M. format drops leading zeros, e.g. day 5 of month 3 gives "5.3.". If the date
            ' cannot be read, the message box appears and the date is left out.
            Titeltext &= " " & LiefDtm.ToString("d.M.")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.SystemModal)
        End Try

        If K_aew.Text.Contains("Flyer") Then
            Titeltext += " (Flyer) "
        End If


        Select Case VWModus
            Case "DSP"
                Titeltext &= " - " & sprache("Anzeigen") & " " & sprache("Bestellung") & " # " & parmBST.ToString
            Case "CHG"
                Titeltext &= " - " & sprache("Ändern") & " " & sprache("Bestellung") & " # " & parmBST.ToString
            Case "CPY"
                Titeltext &= " - " & sprache("Kopieren") & " " & sprache("Bestellung") & " # " & parmBST.ToString
        End Select

        Me.Titel = Titeltext

        RaiseEvent chg_Titel(Me.Titel, Me.CtlNr)


    End Sub

    Public Sub cbxPBR_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxPBR.SelectedIndexChanged
        cbxLiefertermin.Text = sprache("bitte auswählen") & "..."
        set_Titel()

        ' Val reads only a leading number, so a customer field without one counts as no customer
        ' and skips the enabling check.
        If Val(K_KDN.Text) <> 0 Then  'Kunde ist ausgewählt 
            'Kunden_PBR-Neuanlage nur aus der Auftragserfassung heraus wenn die gefundene Sparte nicht zum Kunden gehört! 
            Dim KDN_PBR_Neuanlage As Boolean = False

            ' Looks for an active link (KPSTORNOKZ not J) between customer and product area in the
            ' company. If there is none, the user is asked whether to enable the area.
            sqlcmd.CommandText = "select KPKDN,KPPBR from KUNDEN_PBR where KPFIR=@FIR and KPPBR=@PBR and KPKDN=@KDN and KPSTORNOKZ<>'J' "
            sqlcmd.Parameters.Clear()
            sqlcmd.Parameters.Add("@FIR", SqlDbType.TinyInt).Value = cbxFIR
            sqlcmd.Parameters.Add("@PBR", SqlDbType.TinyInt).Value = Val(cbxPBR.Text)
            sqlcmd.Parameters.Add("@KDN", SqlDbType.Int).Value = Val(K_KDN.Text)
            Try
                reader = sqlcmd.ExecuteReader
                If Not reader.Read Then
                    If MsgBox("Der Produktbereich ist für diesen Kunden noch nicht freigeschaltet." & vbNewLine & "Soll die Freischaltung jetzt erfolgen?", MsgBoxStyle.YesNo Or MsgBoxStyle.SystemModal) = MsgBoxResult.Yes Then
                        KDN_PBR_Neuanlage = True
                    End If
                End If
            Catch
            Finally
                ' A failing query leaves KDN_PBR_Neuanlage False. The reader is closed in either
                ' case so sqlcmd can be reused below.
                reader.Close()
            End Try

            If KDN_PBR_Neuanlage Then
                ' Item1 is used as the new price list and Item2 as the first sales rep for this
                ' customer and area.
                Dim PRL = get_PRL_VTR(Val(K_KDN.Text), Val(cbxPBR.Text)).Item1
                Dim VTR = get_PRL_VTR(Val(K_KDN.Text), Val(cbxPBR.Text)).Item2
                Try
                    ' Copies one active entry of the same customer from another product area,
                    ' replacing area, price list and first rep and setting the second rep to 0. If
                    ' the customer has no such entry, no row is inserted.
                    sqlcmd.CommandText = "
insert into Kunden_PBR(KPFIR,KPKDN,KPPBR,KPANSPR,KPTELVW,KPTELNR,KPFAXNR,KPGEBIET,KPVTR1,KPVTR2,KPAISUSR1,KPAISUSR2,KPVBN,KPVBNMGL,KPKDNGRP,KPSPERRE,KPPRIO,KPSPRACHE,KPSOPO,KPZBD,KPVALUTA,KPRABATT,KPPRL,KPWAE,KPILN,KPSORTGRP,KPAUSWERTKZ,KPWERBEKZ,KPINTERNETKZ,KPSTORNOKZ,KPAKTDAT) 
select TOP 1 KPFIR,KPKDN,@PBR as KPPBR,KPANSPR,KPTELVW,KPTELNR,KPFAXNR,KPGEBIET,@VTR, 0 as KPVTR2,KPAISUSR1,KPAISUSR2,KPVBN,KPVBNMGL,KPKDNGRP,KPSPERRE,KPPRIO,KPSPRACHE,KPSOPO,KPZBD,KPVALUTA,KPRABATT,@PRL as KPPRL,KPWAE,KPILN,KPSORTGRP,KPAUSWERTKZ,KPWERBEKZ,KPINTERNETKZ,KPSTORNOKZ,KPAKTDAT 
from Kunden_PBR 
where KPFIR=@FIR and KPPBR<>@PBR and KPKDN=@KDN and KPSTORNOKZ<>'J' 
"
                    sqlcmd.Parameters.Clear()
                    sqlcmd.Parameters.Add("@PRL", SqlDbType.TinyInt).Value = PRL
                    sqlcmd.Parameters.Add("@VTR", SqlDbType.TinyInt).Value = VTR
                    sqlcmd.Parameters.Add("@FIR", SqlDbType.TinyInt).Value = cbxFIR
                    sqlcmd.Parameters.Add("@PBR", SqlDbType.TinyInt).Value = Val(cbxPBR.Text)
                    sqlcmd.Parameters.Add("@KDN", SqlDbType.Int).Value = Val(K_KDN.Text)

                    sqlcmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.SystemModal, sprache("Fehler"))
                    ' After an insert error the handler leaves before the customer list is
                    ' reloaded.
                    Exit Sub
                End Try
                MsgBox("Der neue Produktbereich ist jetzt für die Auftragserfassung aktiv!", MsgBoxStyle.SystemModal Or MsgBoxStyle.Information)
            End If
        End If


        ' Lists each customer with an active entry for this company and product area once, ordered
        ' by city and then name, for the customer combo.
        sqlcmd.CommandText = "select distinct KDKDN,rtrim(KDNAM) as KDNAM,rtrim(KDORT) as KDORT from KUNDEN join KUNDEN_PBR on KDKDN=KPKDN where KPFIR=@FIR and KPPBR=@PBR and KPSTORNOKZ<>'J' order by KDORT,KDNAM "
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add("@FIR", SqlDbType.TinyInt).Value = cbxFIR
        sqlcmd.Parameters.Add("@PBR", SqlDbType.TinyInt).Value = Val(cbxPBR.Text)

        ' Clearing first keeps Fill from adding rows to the previous area's customer list.
        Me.dsBestellung.Kunden_Combo.Clear()
        datenadapter.Fill(Me.dsBestellung.Kunden_Combo)

        ' HoldFields keeps the combo's column layout while the new DataView replaces the data
        ' source.
        cbxKDNR.HoldFields()
        Kunden_ComboView = New DataView(Me.dsBestellung.Kunden_Combo)
        cbxKDNR.DataSource = Kunden_ComboView

    End Sub

    Public Sub cbxSAI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxSAI.SelectedIndexChanged
        ' The order matters. Product areas are refilled for the new season, the season's sale
        ' discount is applied, delivery dates are reloaded, and the title is rebuilt last so it
        ' shows the new season.
        cbxPBR_fill(Val(cbxSAI.Text), cbxPBR, False)
        SAAKTRAB = Convert.ToInt32(getSaleRabatt(Val(cbxSAI.Text), _AISGruppe))
        setSaleEnvironment(SAAKTRAB)
        cbxLiefertermin_DropDown(cbxLiefertermin, Nothing)
        set_Titel()
    End Sub

    ''' <summary>
    ''' A positive discount shows the sale label, selects the K_aew entry starting with 001 if one
    ''' exists, ticks manual price and tags both texts. Zero or less removes the tags and unticks
    ''' manual price.
    ''' </summary>
    Public Sub setSaleEnvironment(SAAKTRAB As Integer)
        If SAAKTRAB > 0 Then
            lblSale.Text = SAAKTRAB.ToString("-###") & "% SALE"
            lblSale.Visible = True

            If Not K_aew.FindString("001") = -1 Then K_aew.SelectedIndex = K_aew.FindString("001")
            cbxManPrc.CheckState = CheckState.Checked
            ' Existing -50% and -70% tags are stripped before the current one is appended, so
            ' repeated calls at those rates do not stack. The tag follows the trimmed text
            ' directly, e.g. 50 turns "Text" into "Text-50% SALE".
            K_TXT1.Text = K_TXT1.Text.Replace("-50% SALE", "").Replace("-70% SALE", "")
            K_TXT1.Text = K_TXT1.Text.Trim + SAAKTRAB.ToString("-###") & "% SALE"

            txtManPrc.Text = txtManPrc.Text.Replace("-50% SALE", "").Replace("-70% SALE", "")
            txtManPrc.Text = txtManPrc.Text.Trim + SAAKTRAB.ToString("-###") & "% SALE"
        Else
            lblSale.Text = ""
            lblSale.Visible = False
            ' The manual-price box is only unticked when a tag is present, so an order without
            ' sale text keeps its manual-price choice.
            If K_TXT1.Text.Contains("% SALE") OrElse txtManPrc.Text.Contains("% SALE") Then
                K_TXT1.Text = K_TXT1.Text.Replace("-50% SALE", "").Replace("-70% SALE", "")
                cbxManPrc.CheckState = CheckState.Unchecked
                txtManPrc.Text = txtManPrc.Text.Replace("-50% SALE", "").Replace("-70% SALE", "")

            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds one entry per product-area name and distinct delivery start date, as "name  LT: date".
    ''' It covers articles of the company, season and area whose product group is below
    ''' _PGR_Werbung. The season handler also calls it directly.
    ''' </summary>
    Public Sub cbxLiefertermin_DropDown(sender As Object, e As EventArgs) Handles cbxLiefertermin.DropDown
        cbxLiefertermin.Items.Clear()
        sqlcmd.CommandText = "
select distinct pbbez, arliefdatvon 
from Artikel
join Produktbereich on ARPBR=PBPBR 
where ARFIR=@FIR and ARSAI=@SAI and ARPBR=@PBR and ARPGR<@PGR and ARLIEFDATVON is not NULL 
order by 1, 2
"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add("@FIR", SqlDbType.Int).Value = cbxFIR

        ' The season comes from the first two characters and the area from the first character of
        ' the combo texts. SqlClient converts these strings for the int parameters.
        sqlcmd.Parameters.Add("@SAI", SqlDbType.Int).Value = cbxSAI.Text.Substring(0, 2)

        sqlcmd.Parameters.Add("@PBR", SqlDbType.Int).Value = cbxPBR.Text.Substring(0, 1)

        sqlcmd.Parameters.Add("@PGR", SqlDbType.Int).Value = _PGR_Werbung

        Try
            reader = sqlcmd.ExecuteReader
            While reader.Read
                cbxLiefertermin.Items.Add(reader.GetString(0).TrimEnd & "  LT: " & reader.GetDateTime(1).ToShortDateString)
            End While
        Catch ex As Exception
            MsgBox(String.Format("Bei der Ermittlung des ersten Liefertermins für Marke {0} /Saison {1} ist ein Fehler aufgetreten!", cbxPBR.Text.TrimEnd, cbxSAI.Text.Substring(0, 2)), MsgBoxStyle.SystemModal Or MsgBoxStyle.Information, sprache("Fehler"))

        End Try
        ' The reader is closed after reading or after the error message, which frees sqlcmd for
        ' the next query.
        reader.Close()
    End Sub

    Public Sub cbxLiefertermin_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbxLiefertermin.SelectedValueChanged

        ' Adding 2 skips the colon and the space, so Pointer marks the start of the date text.
        Dim Pointer = cbxLiefertermin.SelectedItem.ToString.LastIndexOf(": ") + 2


        Dim Datum As String = cbxLiefertermin.SelectedItem.Substring(Pointer, cbxLiefertermin.SelectedItem.length - Pointer)
        ' The chosen date becomes the window start, raised to today if it lies in the past. The
        ' end is one month later minus one day, e.g. a start on the 15th ends on the 14th of the
        ' next month.
        K_kdwdatvon.Value = CDate(Datum)
        If K_kdwdatvon.Value < Today Then K_kdwdatvon.Value = Today
        K_kdwdatbis.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, K_kdwdatvon.Value))

    End Sub


#End Region

End Class
End Namespace
