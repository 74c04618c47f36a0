' Shows one customer's data sheet in a mode picked by the caller through VWModus, and reads, saves
' or deletes its rows. The caller sets the public fields before the form loads. The Load handler
' sets the mode caption and field editability, then fills the form with load_Kunde. Suffix-2 modes
' read a stored row from AISKunden by the full key user, firm, customer, price range and
' timestamp. Plain "CHG" reads from the Kunden_PBR and Kunden tables. The save button checks the
' billing address and calls save_Kunde, which inserts a new timestamped AISKunden row; "DEL2" goes
' to del_Kunde straight after loading.
Namespace AIS
Public Class frmKundendatenblatt
    ''' <summary>
    ''' Key of the record to show, set by the caller before the form opens; save_Kunde overwrites
    ''' parmERFDAT with the new row's timestamp.
    ''' </summary>
    Public parmUSR, parmFIR, parmPBR, parmKDN As Integer
    Public parmERFDAT As Date
    ''' <summary>
    ''' Its first three characters choose the mode (NEW, DEL, DSP, CHG, CPY); a trailing "2" means
    ''' the record comes from AISKunden by full key, so the value needs at least three characters.
    ''' </summary>
    Public VWModus As String
    ''' <summary>
    ''' When PL_WAE is set, PL_LND, PL_PRL and PL_WAE replace the price list text that load_Kunde
    ''' built.
    ''' </summary>
    Public PL_WAE, PL_LND, PL_REFLND As String
    Public PL_PRL, PL_REFPRL As Integer

    ''' <summary>
    ''' Order matters: combo lists are filled before load_Kunde, so its FindString calls can match
    ''' entries, and the label visibility checks run after loading, so they see the loaded values.
    ''' </summary>
    Sub frmKundendatenblatt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Form Kundendatenblatt laden
        Select Case VWModus.Substring(0, 3)
            Case "NEW"
                txtVWModus.Text = sprache("Neuanlage")
                enable_Fields(True)
            Case "DEL"
                txtVWModus.Text = sprache("Löschen")
                btnAbbrechen.Visible = False
                btnSpeichern.Visible = False
                enable_Fields(False)
            Case "DSP"
                txtVWModus.Text = sprache("Anzeige")
                btnAbbrechen.Visible = False
                enable_Fields(False)
            Case "CHG"
                txtVWModus.Text = sprache("Änderung")
                enable_Fields(True)
            Case "CPY"
                txtVWModus.Text = sprache("Kopieren")
                enable_Fields(True)
            Case Else
                txtVWModus.Text = sprache("Undefiniert")
                enable_Fields(True)
        End Select

        'Laden der Logos als Bilder
        Dim PFAD As String
        ' The logo is chosen per firm number; for example parmFIR 5 gives "Logo-5.gif" in the
        ' application folder. Without the file the picture box is only disabled.
        PFAD = My.Application.Info.DirectoryPath & "\Logo-" & parmFIR.ToString & ".gif"
        If IO.File.Exists(PFAD) Then
            pbxLogo.Image = Image.FromFile(nativ(PFAD))
            pbxLogo.SizeMode = PictureBoxSizeMode.Zoom
        Else
            pbxLogo.Enabled = False
        End If

        set_sprache()

        cbx_fill(cbxKundengruppe, "", "")
        cbx_fill(cbxRCHLand, "", "")
        cbx_fill(cbxLIFLand, "", "")
        ' The exact-match tests here need the full string, unlike the prefix tests above; a failed
        ' load shows an error and closes the form.
        If VWModus = "DEL2" Or VWModus = "DSP2" Or VWModus = "CHG2" Or VWModus = "CPY2" Then
            ' Aufruf aus Adressverwaltung heraus
            'Werte 1 und 2 : Kundenadresse zuerst laden
            If load_Kunde(parmUSR, parmFIR, parmKDN, parmPBR, parmERFDAT) = False Then
                MsgBox("Das Kundendatenblatt von Kunden-Nr. " & parmKDN.ToString & " konnte nicht geöffnet werden", MsgBoxStyle.OkOnly, sprache("Fehler"))
                Me.Close()
            End If
        ElseIf VWModus = "CHG" Then
            ' Aufruf von Kundensuche
            'Laden der Daten aus der Datenbank bei preisbereich (verkauf/einkauf)
            If parmFIR <> 0 And parmKDN <> 0 And parmPBR <> 0 Then
                ' A user of 0 and the date 0001-01-01 make load_Kunde take its search branch,
                ' which ignores the price range and reads ranges 1 and 2 only.
                Call load_Kunde(0, parmFIR, parmKDN, parmPBR, "0001-01-01")
            End If
        ElseIf VWModus = "NEW" Then
            cbxKDINFO.CheckState = CheckState.Unchecked
        End If
        ' Runs after loading, so a caller-supplied price list wins over the one read from the
        ' database.
        If PL_WAE IsNot Nothing Then
            txtPreisliste.Text = PL_LND & " " & PL_PRL.ToString & " / " & PL_WAE.TrimEnd
        End If


        ' The labels are shown only when load_Kunde wrote a discount or value-date text, which it
        ' does only for nonzero amounts.
        If txtRabatt.Text <> "" Then
            lblRabatt.Visible = True
        Else
            lblRabatt.Visible = False
        End If
        If txtValuta.Text <> "" Then
            lblValuta.Visible = True
        Else
            lblValuta.Visible = False
        End If


        ' "DEL2" never leaves the form open: the record is shown, the user confirms, and the form
        ' closes whether or not the row was deleted.
        If VWModus = "DEL2" Then
            If MsgBox("Soll das Kundendatenblatt tatsächlich gelöscht werden?", MsgBoxStyle.YesNo, "Kundendatenblatt löschen") = MsgBoxResult.Yes Then Call del_Kunde(parmUSR, parmFIR, parmKDN, parmPBR, parmERFDAT)
            Me.Close()
        End If

        Me.BackColor = _Backcolor
        Me.Icon = My.Resources.AIS
    End Sub

    ''' <summary>
    ''' Every caption goes through sprache, so labels follow the current language; called from Load
    ''' after the mode is known, because the save button caption depends on it.
    ''' </summary>
    Sub set_sprache()

        'Sprachvariablen zu diesem Formular laden

        Me.Text = sprache("Kundendatenblatt")
        lblKDN.Text = sprache("KundenNr")
        lblAnsprechpartner.Text = sprache("Ansprechpartner")
        lblVWTelefon.Text = sprache("Vorwahl") & " / " & sprache("Telefon")
        lblRechnungsanschrift.Text = sprache("Rechnungsanschrift")
        lblLieferanschrift.Text = sprache("Lieferanschrift")
        lblRCHName.Text = sprache("Name") & " / " & sprache("Firmenbezeichnung")
        lblRCHStrasse.Text = sprache("Strasse")
        lblRCHPLZ_ORT.Text = sprache("Land") & " " & sprache("Plz") & " " & sprache("Ort")
        lblPFPLZ.Text = sprache("Postfach PLZ / Adresse")
        lblKundengruppe.Text = sprache("Kundengruppe")
        lblVBN.Text = sprache("Verband")
        lblMGL.Text = sprache("Mitglied")
        lblPreisliste.Text = sprache("Preisliste")
        lblRabatt.Text = sprache("Rabatt")
        lblValuta.Text = sprache("Valuta")
        lblUID.Text = sprache("Ust-Ident-Nr.")
        lblBemerkung.Text = sprache("Bemerkung")
        ' The translated message keeps its "MSG004: " key prefix, which is removed before showing
        ' it as a checkbox caption.
        cbxKDINFO.Text = sprache("MSG004: Bemerkung permanent speichern als Kundeninfo?").Replace("MSG004: ", "")
        cbxDrucken.Text = sprache("inkl. drucken")

        'Menü und andere Button
        btnAbbrechen.Text = sprache("Abbrechen")
        ' In display mode the save button only closes the form (see btnSpeichern_Click), so it is
        ' labelled as a back button.
        If (VWModus.Substring(0, 3)) = "DSP" Then
            btnSpeichern.Text = sprache("Zurück")
        Else
            btnSpeichern.Text = sprache("Speichern") 'btnSpeichern
        End If

    End Sub

    ''' <summary>
    ''' Returns True after filling the form from the first row, False when the query yields none.
    ''' Both queries return the same 49 columns in the same order, so the reading code below serves
    ''' both.
    ''' </summary>
    Function load_Kunde(P_USR As Integer, P_FIR As Integer, P_KDN As Integer, P_PBR As String, P_ERFDAT As Date)

        ' A nonzero user and a date other than 0001-01-01 mark a stored record; any other input
        ' takes the search branch.
        If P_USR <> 0 And P_ERFDAT <> "0001-01-01" Then 'Aufruf aus Adressverwaltung heraus
            sqlcmd.CommandText =
            "
select K2FIR,K2KDN,K2PBR,K2RCHNAM,K2RCHNAM2,K2RCHNAM3,K2RCHSTR,K2RCHLND,K2RCHPLZ,K2RCHORT,K2PFPLZ,K2PF,K2ANSPR,K2TELVW,K2TEL,K2FAX,KPWERBEKZ, 
K2VBN,K2VBNMGL,KPPRL,KPWAE,K2PRIO,K2KDNGRP,K2UID,K2ILN,KPSTORNOKZ,KPZBD,KPVALUTA,KPRABATT,K2ERFDAT,K2EMAIL,K2URL, 
K2PBRRANGE,K2LIFNAM,K2LIFNAM2,K2LIFNAM3,K2LIFSTR,K2LIFLND,K2LIFPLZ,K2LIFORT,K2ANREDE,K2BONITAET,K2BEMTXT1,K2BEMTXT2,K2BEMTXT3,K2BEMTXT4,K2BEMTXT5,K2KDINFO,VBNAM 
from AISKunden 
left join Kunden_PBR on KPPBR=K2PBR and KPKDN=K2KDN 
left join Verband on K2FIR=VBFIR and K2PBR=VBPBR and KPVBN=VBVBN 
where K2USR=@USR and K2FIR=@FIR and K2KDN=@KDN and K2PBR=@PBR and K2ERFDAT=@ERFDAT
"
            sqlcmd.Parameters.Clear()
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Decimal)).Value = P_USR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Decimal)).Value = P_FIR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Decimal)).Value = P_KDN
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PBR", SqlDbType.Decimal)).Value = P_PBR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ERFDAT", SqlDbType.SmallDateTime)).Value = P_ERFDAT

        Else 'Aufruf der Kundensuche
            ' Columns 32 to 47 are constant placeholders (blank delivery address, bonity 0,
            ' remarks blank, info flag 'N') so ordinals match the AISKunden query. Sorting KPPBR
            ' descending makes a range-2 row come before a range-1 row, and only the first row is
            ' read.
            sqlcmd.CommandText =
            "
select KPFIR,KPKDN,KPPBR,KDNAM,KDNAM2,KDNAM3,KDSTR,KDLND,KDPLZ,KDORT,KDPOSTFPLZ,KDPOSTF,KPANSPR,KPTELVW,KPTELNR,KPFAXNR,KPWERBEKZ, 
KPVBN,KPVBNMGL,KPPRL,KPWAE,KPPRIO,KPKDNGRP,KPUID,KPILN,KPSTORNOKZ,KPZBD,KPVALUTA,KPRABATT,KPAKTDAT,KDHVEMAIL,KDWWW, 
' ',' ',' ',' ',' ',' ',' ',' ',' ',0,' ',' ',' ',' ',' ','N',VBNAM 
from Kunden_PBR 
join Kunden on KPKDN=KDKDN 
left join Verband on KPFIR=VBFIR and KPPBR=VBPBR and KPVBN=VBVBN 
where KPFIR=@FIR and KPKDN=@KDN and KPPBR in (1, 2)
order by KPPBR desc
"
            sqlcmd.Parameters.Clear()
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Decimal)).Value = P_FIR
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Decimal)).Value = P_KDN

        End If

        ' The shared sqlcmd is reused by later calls, so the reader is closed on both return paths
        ' before the command runs again.
        Dim sqlreader = sqlcmd.ExecuteReader()

        ' Fields are cleared first, so a missing row or a failing read leaves blanks rather than
        ' values from an earlier load.
        txtKDN.Text = ""
        txtRCHNAM.Text = ""
        txtRCHNAM2.Text = ""
        txtRCHNAM3.Text = ""
        txtRCHStrasse.Text = ""
        cbxRCHLand.Text = ""
        txtRCHPLZ.Text = ""
        txtRCHOrt.Text = ""
        txtLIFNAM.Text = ""
        txtLIFNAM2.Text = ""
        txtLIFNAM3.Text = ""
        txtLIFStrasse.Text = ""
        cbxLIFLand.Text = ""
        txtLIFPLZ.Text = ""
        txtLIFOrt.Text = ""
        txtPFPLZ.Text = ""
        txtPF.Text = ""
        txtAnspr.Text = ""
        txtTelVW.Text = ""
        txtTel.Text = ""
        txtFax.Text = ""
        txtVBN.Text = ""
        txtVBNMGL.Text = ""
        lblValuta.Visible = False
        txtValuta.Text = ""
        txtUID.Text = ""
        txtEMAIL.Text = ""
        txtURL.Text = ""

        With sqlreader
            ' With On Error Resume Next a failing read, such as GetString on a NULL column, skips
            ' only that statement and the remaining fields are still filled.
            On Error Resume Next
            If .Read Then
                txtKDN.Text = .GetValue(1).ToString
                txtRCHNAM.Text = .GetString(3).TrimEnd
                txtRCHNAM2.Text = .GetString(4).TrimEnd
                txtRCHNAM3.Text = .GetString(5).TrimEnd
                txtRCHStrasse.Text = .GetString(6).TrimEnd
                cbxRCHLand.Text = .GetString(7).TrimEnd
                txtRCHPLZ.Text = .GetString(8).TrimEnd
                txtRCHOrt.Text = .GetString(9).TrimEnd
                txtPFPLZ.Text = .GetString(10).TrimEnd
                txtPF.Text = .GetString(11).TrimEnd
                txtAnspr.Text = .GetString(12).TrimEnd
                txtTelVW.Text = .GetString(13).TrimEnd
                txtTel.Text = .GetString(14).TrimEnd
                txtFax.Text = .GetString(15).TrimEnd
                ' Column 48 is the association name from the left join. When no association
                ' matches, the number itself is shown; a number of 0 shows nothing, otherwise the
                ' name.
                If sqlreader.IsDBNull(48) Then
                    txtVBN.Text = .GetDecimal(17).ToString
                Else
                    If .GetDecimal(17) = 0 Then
                        txtVBN.Text = ""
                    Else
                        txtVBN.Text = .GetString(48).TrimEnd
                    End If
                End If
                txtVBNMGL.Text = .GetString(18).TrimEnd
                ' The price list text is built from column 7 (billing country), the list number in
                ' column 19 and the currency in column 20.
                txtPreisliste.Text = .GetString(7).TrimEnd & " " & .GetDecimal(19).ToString & " / " & .GetString(20).TrimEnd
                ' FindString matches by prefix; when the stored group code finds no entry, the
                ' entry starting with "Y" is selected instead.
                Dim FI As Integer = cbxKundengruppe.FindString(sqlreader.GetString(22))
                If Not FI = -1 Then
                    cbxKundengruppe.SelectedIndex = cbxKundengruppe.FindString(sqlreader.GetString(22))
                Else
                    cbxKundengruppe.SelectedIndex = cbxKundengruppe.FindString("Y")
                End If

                txtUID.Text = .GetString(23).TrimEnd

                ' Zero value days or discount write nothing, so the labels in Load stay hidden for
                ' them.
                If .GetDecimal(27) <> 0 Then txtValuta.Text = .GetDecimal(27).ToString & " Tage"
                If .GetDecimal(28) <> 0 Then txtRabatt.Text = .GetDecimal(28).ToString & " %"
                If Not .IsDBNull(30) Then txtEMAIL.Text = .GetString(30).TrimEnd
                If Not .IsDBNull(31) Then txtURL.Text = .GetString(31).TrimEnd
                txtLIFNAM.Text = .GetString(33).TrimEnd
                txtLIFNAM2.Text = .GetString(34).TrimEnd
                txtLIFNAM3.Text = .GetString(35).TrimEnd
                txtLIFStrasse.Text = .GetString(36).TrimEnd
                cbxLIFLand.Text = .GetString(37).TrimEnd
                txtLIFPLZ.Text = .GetString(38).TrimEnd
                txtLIFOrt.Text = .GetString(39).TrimEnd
                ' A salutation not found gives -1, which leaves the combo with no selection.
                cbxAnrede.SelectedIndex = cbxAnrede.FindString(.GetString(40))
                txtBEMTXT1.Text = .GetString(42).TrimEnd
                txtBEMTXT2.Text = .GetString(43).TrimEnd
                txtBEMTXT3.Text = .GetString(44).TrimEnd
                txtBEMTXT4.Text = .GetString(45).TrimEnd
                txtBEMTXT5.Text = .GetString(46).TrimEnd
                ' The info flag is stored as "J" or "N"; any other value leaves the box unchecked.
                If sqlreader.GetString(47) = "J" Then
                    cbxKDINFO.CheckState = CheckState.Checked
                Else
                    cbxKDINFO.CheckState = CheckState.Unchecked
                End If
            Else
                sqlreader.Close()
                Return False
            End If
        End With
        sqlreader.Close()

        Return True

    End Function

    ''' <summary>
    ''' Always inserts a new row. In "CHG2" the old row under the passed key is deleted first, so a
    ''' change replaces the record with one bearing a new timestamp.
    ''' </summary>
    Sub save_Kunde(P_USR As Integer, P_FIR As Integer, P_KDN As Integer, P_PBR As String, P_ERFDAT As Date)

        If VWModus = "CHG2" Then del_Kunde(P_USR, P_FIR, P_KDN, P_PBR, P_ERFDAT)

        ' The timestamp is cut to the whole minute because SmallDateTime stores minutes. For
        ' example 14:37:52.400 becomes 14:37:00.000, while the server would round the unchanged
        ' value up to 14:38, and the stored value would then differ from parmERFDAT.
        parmERFDAT = Now
        parmERFDAT = parmERFDAT.AddSeconds(parmERFDAT.Second * -1)
        parmERFDAT = parmERFDAT.AddMilliseconds(parmERFDAT.Millisecond * -1)

        sqlcmd.CommandText =
        "
insert into AISKunden(K2USR,K2FIR,K2KDN,K2PBR,K2ERFDAT,K2PBRRANGE,K2RCHNAM,K2RCHNAM2,K2RCHNAM3,K2RCHSTR,K2RCHLND,K2RCHPLZ,K2RCHORT,K2PFPLZ,K2PF,K2LIFNAM,K2LIFNAM2,K2LIFNAM3,K2LIFSTR,K2LIFLND,K2LIFPLZ,K2LIFORT,K2ANREDE,K2ANSPR,K2TELVW,K2TEL,K2FAX,K2VBN,K2VBNMGL,K2KDNGRP,K2PRIO,K2BONITAET,K2UID,K2ILN,K2EMAIL,K2URL,K2BEMTXT1,K2BEMTXT2,K2BEMTXT3,K2BEMTXT4,K2BEMTXT5,K2KDINFO,K2BKEINZUG,K2BLZ,K2KTO,K2SWIFT,K2IBAN,K2KZSTATUS) 
values (@USR,@FIR,@KDN,@PBR,@ERFDAT,@PBRRANGE,@RCHNAM,@RCHNAM2,@RCHNAM3,@RCHSTR,@RCHLND,@RCHPLZ,@RCHORT,@PFPLZ,@PF,@LIFNAM,@LIFNAM2,@LIFNAM3,@LIFSTR,@LIFLND,@LIFPLZ,@LIFORT,@ANREDE,@ANSPR,@TELVW,@TEL,@FAX,@VBN,@VBNMGL,@KDNGRP,0,0,@UID,@ILN,@EMAIL,@URL,@BEMTXT1,@BEMTXT2,@BEMTXT3,@BEMTXT4,@BEMTXT5,@KDINFO,@BKEINZUG,@BLZ,@KTO,@SWIFT,@IBAN,@KZSTATUS)
"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Decimal)).Value = P_USR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Decimal)).Value = P_FIR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Decimal)).Value = P_KDN
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PBR", SqlDbType.Decimal)).Value = P_PBR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ERFDAT", SqlDbType.SmallDateTime)).Value = parmERFDAT
        ' Fixed to "1, 2", the same price ranges that the search query reads.
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PBRRANGE", SqlDbType.Char)).Value = "1, 2"
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHNAM", SqlDbType.VarChar)).Value = txtRCHNAM.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHNAM2", SqlDbType.VarChar)).Value = txtRCHNAM2.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHNAM3", SqlDbType.VarChar)).Value = txtRCHNAM3.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHSTR", SqlDbType.VarChar)).Value = txtRCHStrasse.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHLND", SqlDbType.VarChar)).Value = cbxRCHLand.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHPLZ", SqlDbType.VarChar)).Value = txtRCHPLZ.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHORT", SqlDbType.VarChar)).Value = txtRCHOrt.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PFPLZ", SqlDbType.VarChar)).Value = txtPFPLZ.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PF", SqlDbType.VarChar)).Value = txtPF.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFNAM", SqlDbType.VarChar)).Value = txtLIFNAM.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFNAM2", SqlDbType.VarChar)).Value = txtLIFNAM2.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFNAM3", SqlDbType.VarChar)).Value = txtLIFNAM3.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFSTR", SqlDbType.VarChar)).Value = txtLIFStrasse.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFLND", SqlDbType.VarChar)).Value = cbxLIFLand.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFPLZ", SqlDbType.VarChar)).Value = txtLIFPLZ.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFORT", SqlDbType.VarChar)).Value = txtLIFOrt.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ANREDE", SqlDbType.VarChar)).Value = cbxAnrede.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ANSPR", SqlDbType.VarChar)).Value = txtAnspr.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@TELVW", SqlDbType.VarChar)).Value = txtTelVW.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@TEL", SqlDbType.VarChar)).Value = txtTel.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FAX", SqlDbType.VarChar)).Value = txtFax.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@VBN", SqlDbType.VarChar)).Value = txtVBN.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@VBNMGL", SqlDbType.VarChar)).Value = txtVBNMGL.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDNGRP", SqlDbType.Char))
        ' The group code is the first character of the combo text, for example "B" from "Bxyz";
        ' empty text or a leading "." stores "Y", the same default that load_Kunde falls back to.
        If cbxKundengruppe.Text.Length > 0 AndAlso Not cbxKundengruppe.Text.Substring(0, 1) = "." Then
            sqlcmd.Parameters("@KDNGRP").Value = cbxKundengruppe.Text.Substring(0, 1)
        Else
            sqlcmd.Parameters("@KDNGRP").Value = "Y"
        End If

        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@UID", SqlDbType.VarChar)).Value = txtUID.Text.TrimEnd
        ' ILN, priority and bonity are not edited on this form and are written as a blank or 0;
        ' the bank and status columns below are filled the same way.
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ILN", SqlDbType.VarChar)).Value = " "

        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@EMAIL", SqlDbType.VarChar)).Value = txtEMAIL.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@URL", SqlDbType.VarChar)).Value = txtURL.Text.TrimEnd

        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT1", SqlDbType.VarChar)).Value = txtBEMTXT1.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT2", SqlDbType.VarChar)).Value = txtBEMTXT2.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT3", SqlDbType.VarChar)).Value = txtBEMTXT3.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT4", SqlDbType.VarChar)).Value = txtBEMTXT4.Text.TrimEnd
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT5", SqlDbType.VarChar)).Value = txtBEMTXT5.Text.TrimEnd

        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDINFO", SqlDbType.Char))
        If cbxKDINFO.CheckState = CheckState.Checked Then
            sqlcmd.Parameters("@KDINFO").Value = "J"
        Else
            sqlcmd.Parameters("@KDINFO").Value = "N"
        End If

        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BKEINZUG", SqlDbType.Char)).Value = " "
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BLZ", SqlDbType.VarChar)).Value = " "
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KTO", SqlDbType.VarChar)).Value = " "
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@SWIFT", SqlDbType.VarChar)).Value = " "
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@IBAN", SqlDbType.VarChar)).Value = " "
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KZSTATUS", SqlDbType.Char)).Value = " "

        ' The form closes only after the insert has run.
        sqlcmd.ExecuteNonQuery()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Deletes exactly one stored version, because the key includes the timestamp; then closes the
    ''' form.
    ''' </summary>
    Sub del_Kunde(P_USR As Integer, P_FIR As Integer, P_KDN As Integer, P_PBR As String, P_ERFDAT As Date)

        sqlcmd.CommandText =
        "
delete AISKunden 
where K2USR=@USR and K2FIR=@FIR and K2PBR=@PBR and K2KDN=@KDN and K2ERFDAT=@ERFDAT
"
        sqlcmd.Parameters.Clear()
        ' This overload takes a size and a source column; the values are assigned separately
        ' below, after all parameters exist.
        sqlcmd.Parameters.Add("@USR", SqlDbType.Decimal, 3, "K2USR")
        sqlcmd.Parameters.Add("@FIR", SqlDbType.Decimal, 3, "K2FIR")
        sqlcmd.Parameters.Add("@KDN", SqlDbType.Decimal, 7, "K2KDN")
        sqlcmd.Parameters.Add("@PBR", SqlDbType.Decimal, 3, "K2PBR")
        sqlcmd.Parameters.Add("@ERFDAT", SqlDbType.SmallDateTime, 4, "K2ERFDAT")
        sqlcmd.Parameters("@USR").Value = P_USR
        sqlcmd.Parameters("@FIR").Value = P_FIR
        sqlcmd.Parameters("@KDN").Value = P_KDN
        sqlcmd.Parameters("@PBR").Value = P_PBR
        sqlcmd.Parameters("@ERFDAT").Value = P_ERFDAT

        sqlcmd.ExecuteNonQuery()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns Cancel to the caller without writing anything.
    ''' </summary>
    Sub btnAbbrechen_Click(sender As Object, e As EventArgs) Handles btnAbbrechen.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only modes starting with NEW or CHG require a complete billing address: name, street,
    ''' country, postcode and town must each be non-blank after trimming.
    ''' </summary>
    Sub btnSpeichern_Click(sender As Object, e As EventArgs) Handles btnSpeichern.Click

        If VWModus.Substring(0, 3) = "NEW" Or VWModus.Substring(0, 3) = "CHG" Then
            If txtRCHNAM.Text.Trim.Length = 0 Or txtRCHStrasse.Text.Trim.Length = 0 Or cbxRCHLand.Text.Trim.Length = 0 Or txtRCHPLZ.Text.Trim.Length = 0 Or txtRCHOrt.Text.Trim.Length = 0 Then
                txtRCHNAM.Focus()
                MsgBox("Die Rechnungsadresse muß vollständig ausgefüllt sein!", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If

        ' DialogResult is set to OK before saving, since save_Kunde closes the form itself.
        Me.DialogResult = DialogResult.OK
        If (VWModus.Substring(0, 3)) = "DSP" Then
            Me.Close()
        Else
            save_Kunde(parmUSR, parmFIR, parmKDN, parmPBR, parmERFDAT)
        End If

    End Sub

    ''' <summary>
    ''' True makes the fields editable, False read-only. Text boxes use ReadOnly, while combos and
    ''' the checkbox, which have no ReadOnly, use Enabled. Controls not listed keep their designer
    ''' state.
    ''' </summary>
    Sub enable_Fields(Schalter As Boolean)

        txtAnspr.ReadOnly = Not Schalter
        txtBEMTXT1.ReadOnly = Not Schalter
        txtBEMTXT2.ReadOnly = Not Schalter
        txtBEMTXT3.ReadOnly = Not Schalter
        txtBEMTXT4.ReadOnly = Not Schalter
        txtBEMTXT5.ReadOnly = Not Schalter
        txtEMAIL.ReadOnly = Not Schalter
        txtFax.ReadOnly = Not Schalter
        txtKDN.ReadOnly = Not Schalter
        cbxLIFLand.Enabled = Schalter
        txtLIFNAM.ReadOnly = Not Schalter
        txtLIFNAM2.ReadOnly = Not Schalter
        txtLIFNAM3.ReadOnly = Not Schalter
        txtLIFOrt.ReadOnly = Not Schalter
        txtLIFPLZ.ReadOnly = Not Schalter
        txtLIFStrasse.ReadOnly = Not Schalter
        txtPF.ReadOnly = Not Schalter
        txtPFPLZ.ReadOnly = Not Schalter
        cbxRCHLand.Enabled = Schalter
        txtRCHNAM.ReadOnly = Not Schalter
        txtRCHNAM2.ReadOnly = Not Schalter
        txtRCHNAM3.ReadOnly = Not Schalter
        txtRCHOrt.ReadOnly = Not Schalter
        txtRCHPLZ.ReadOnly = Not Schalter
        txtRCHStrasse.ReadOnly = Not Schalter
        txtTel.ReadOnly = Not Schalter
        txtTelVW.ReadOnly = Not Schalter
        txtUID.ReadOnly = Not Schalter
        txtURL.ReadOnly = Not Schalter
        txtVBN.ReadOnly = Not Schalter
        txtVBNMGL.ReadOnly = Not Schalter
        cbxAnrede.Enabled = Schalter
        cbxKDINFO.Enabled = Schalter
        cbxKundengruppe.Enabled = Schalter

    End Sub

End Class
End Namespace
