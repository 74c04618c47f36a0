' Fills the customer section of the order control, either from the master data of one customer
' number or from the most recently captured customer data sheet. Both loaders read through the
' shared sqlcmd and reader fields and close the reader before the next query can run on them. Each
' one fills the same address, contact and web text fields, blanks them and shows a message when no
' row comes back, then calls K_Bezeichnung_showhide and picks the person image for both customer
' buttons. A click on the web link label opens the label's text through start_Process.
Namespace AIS
Partial Public Class ctlBestellung

    ''' <summary>
    ''' Looks up one customer by firm, customer number and P_PBR, then loads that customer's latest
    ''' note lines. Only the first row read is used. A red person image marks a dunning level or a
    ''' blocking advertising code.
    ''' </summary>
    Sub kdkdn_Verarbeitung(P_FIR As Int32, P_KDN As Int32, P_PBR As String)
        Dim KSUMOP As Decimal = 0
        Dim SALDO_Schluss As Decimal = 0
        Dim Kunde_vb_Dunning_Level As Boolean

        ' The left joins keep the customer row even when shipping address, B2B, accounting or
        ' association data are missing; their columns are then null.
        sqlcmd.CommandText = "
select KPKDN,KDNAM,KDNAM2,KDNAM3,KDSTR,KDLND,KDPLZ,KDORT,KPANSPR,KPTELVW,KPTELNR,KPFAXNR,KPWERBEKZ,KPVBN,KPVBNMGL,KPPRL,KPWAE,KPAKTDAT,KFOFFEN,KFWAE,KFMAHNST1,KFMAHNST2,KFMAHNST3,KFMAHNST4,KFLMAHNDAT,KDWWW,KDHVEMAIL,KDKP1EMAIL,KDKP2EMAIL,KDRCHEMAIL,VBNAM,KPSTORNOKZ,KBB2B,KBANZ,KBLASTDAT,KVNAM,KVNAM2,KVNAM3,KVSTR,KVLND,KVPLZ,KVORT 
from Kunden_PBR 
join Kunden on KPKDN=KDKDN 
left join KundenVersand on KVFIR=KPFIR and KVKDN=KDKDN and KVPBR=KPPBR
left join Kunden_B2B on KBFIR=KPFIR and KBKDN=KPKDN 
left join KundenFibu on KPFIR=KFFIR and KPKDN=KFKDN 
left join Verband on KPFIR=VBFIR and KPVBN=VBVBN 
where KPFIR=@FIR and KPPBR=@PBR and KPKDN=@KDN
"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = P_FIR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = P_KDN
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PBR", SqlDbType.Int)).Value = P_PBR
        ' The main customer query must be read and closed before the notes query further down
        ' reuses sqlcmd and reader.
        reader = sqlcmd.ExecuteReader

        If reader.Read Then

            Kunde_STORNO = Dbget("KPSTORNOKZ") = "J"

            K_B2B = Dbget("KBB2B")
            K_B2B_Anz = Dbget("KBANZ")
            K_B2B_LastDat = Dbget("KBLASTDAT")
            ' Lime means B2B with a positive KBANZ, orange means B2B with zero, and red means not
            ' B2B.
            If K_B2B Then
                If K_B2B_Anz > 0 Then
                    lblB2B.BackColor = Color.Lime
                Else
                    lblB2B.BackColor = Color.Orange
                End If
            Else
                lblB2B.BackColor = Color.Red
            End If
            lblB2B.Visible = True

            K_rchnam.Text = Dbget("KDNAM").TrimEnd
            K_rchnam2.Text = Dbget("KDNAM2").TrimEnd
            K_rchnam3.Text = Dbget("KDNAM3").TrimEnd
            K_rchstr.Text = Dbget("KDSTR").TrimEnd
            K_rchlnd.Text = Dbget("KDLND").TrimEnd
            K_rchplz.Text = Dbget("KDPLZ").TrimEnd
            K_rchort.Text = Dbget("KDORT").TrimEnd
            K_VSA_Nam.Text = Dbget("KVNAM").TrimEnd
            K_VSA_Nam2.Text = Dbget("KVNAM2").TrimEnd
            K_VSA_Nam3.Text = Dbget("KVNAM3").TrimEnd
            K_VSA_Str.Text = Dbget("KVSTR").TrimEnd
            K_VSA_Lnd.Text = Dbget("KVLND").TrimEnd
            K_VSA_Plz.Text = Dbget("KVPLZ").TrimEnd
            K_VSA_Ort.Text = Dbget("KVORT").TrimEnd
            ' The shipping address label only shows when KundenVersand gave a name, so an empty
            ' name hides the address block.
            lblVersandadresse.Visible = Not String.IsNullOrEmpty(K_VSA_Nam.Text)
            K_Ansprech.Text = Dbget("KPANSPR").TrimEnd
            K_Tel.Text = Dbget("KPTELVW").TrimEnd + " - " + Dbget("KPTELNR").TrimEnd
            ' With no association name, the raw number is shown. With a name, a number of 0 leaves
            ' the field empty. For example, VBNAM empty, KPVBN 123 and KPVBNMGL "45" gives "123 /
            ' 45".
            If Dbget("VBNAM").TrimEnd = "" Then
                K_VBN.Text = Dbget("KPVBN").ToString
            Else
                If Dbget("KPVBN") = 0 Then
                    K_VBN.Text = ""
                Else
                    K_VBN.Text = Dbget("VBNAM").TrimEnd
                End If
            End If
            If Dbget("KPVBNMGL").TrimEnd <> "" Then K_VBN.Text += " / " + Dbget("KPVBNMGL").TrimEnd
            K_www.Text = Dbget("KDWWW").TrimEnd

            K_www.Links.Clear()
            ' The link spans characters 0 to 75 of the label and carries the trimmed URL as its
            ' link data.
            K_www.Links.Add(0, 75, Dbget("KDWWW").TrimEnd)

            K_mail.Text = Dbget("KDHVEMAIL").TrimEnd
            K_mail2.Text = Dbget("KDKP1EMAIL").Trim
            K_KDRCHEMAIL.Text = Dbget("KDRCHEMAIL").Trim
            K_PRL = Dbget("KPPRL")
            K_WAE = Dbget("KPWAE").TrimEnd
            K_rchlnd.Text = Dbget("KDLND").TrimEnd
            ' The reference price list and country are reset on every load.
            K_REFPRL = 0
            K_REFLND = ""
            ' Offene Posten und MahnSperre
            If reader.IsDBNull(18) Then   ' KFOFFEN
                Kunde_vb_Dunning_Level = False
            Else
                ' Any one of the four dunning level counters being nonzero is enough to set the
                ' flag.
                If Dbget("KFMAHNST1") <> 0 Or Dbget("KFMAHNST2") <> 0 Or Dbget("KFMAHNST3") <> 0 Or Dbget("KFMAHNST4") <> 0 Then Kunde_vb_Dunning_Level = True Else Kunde_vb_Dunning_Level = False
            End If
            ' Even without dunning, one of these advertising codes in KPWERBEKZ also sets the
            ' flag. The trim makes padded codes match.
            If Not Kunde_vb_Dunning_Level AndAlso (
                    Dbget("KPWERBEKZ").TrimEnd = "ANWAL" Or
                    Dbget("KPWERBEKZ").TrimEnd = "AUFGA" Or
                    Dbget("KPWERBEKZ").TrimEnd = "INSOL" Or
                    Dbget("KPWERBEKZ").TrimEnd = "NBLVT" Or
                    Dbget("KPWERBEKZ").TrimEnd = "SPERR" Or
                    Dbget("KPWERBEKZ").TrimEnd = "UNEIN" Or
                    Dbget("KPWERBEKZ").TrimEnd = "VORKA") Then Kunde_vb_Dunning_Level = True

            ' Verbundverknüpfungen initialisieren
            K_K2USR = 0
            K_K2FIR = 0
            K_K2KDN = 0
            K_K2PBR = 0
            K_K2ERFDAT = CDate("#12:00:00 AM#")
            lblKDVerbund.Text = ""
        Else
            ' When no customer matches, every field is blanked so no data from an earlier customer
            ' stays on screen.
            Kunde_STORNO = False

            K_B2B = False
            K_B2B_Anz = 0
            K_B2B_LastDat = CDate("01.01.1999")
            K_rchnam.Text = ""
            K_rchnam2.Text = ""
            K_rchnam3.Text = ""
            K_rchstr.Text = ""
            K_rchlnd.Text = ""
            K_rchplz.Text = ""
            K_rchort.Text = ""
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
            Kunde_vb_Dunning_Level = False
            MessageBox.Show(sprache("MSG030: Kunde nicht gefunden!"), sprache("Fehler"))
        End If
        reader.Close()

        ' Runs only after the reader is closed and all fields are filled, so both calls see the
        ' new customer state.
        K_Bezeichnung_showhide()
        set_Titel()

        ' Kunde gefunden! Buttonfarbe setzen
        If Kunde_vb_Dunning_Level Then
            btnKunde.BackgroundImage = My.Resources.Person_rot
            btnKunde2.BackgroundImage = My.Resources.Person_rot
        Else
            btnKunde.BackgroundImage = My.Resources.Person
            btnKunde2.BackgroundImage = My.Resources.Person
        End If

        ' Fetches at most 10 AIS note lines, newest KTVRGDAT first and then in line order within
        ' one entry.
        sqlcmd.CommandText = "select TOP 10 KTTEXT from Kundentext where KTFIR=@FIR and KTKDN=@KDN and KTTXTART='AIS' order by KTVRGDAT desc, KTZEILE"
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = P_FIR
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = P_KDN
        reader = sqlcmd.ExecuteReader
        rtbHinweis.Text = ""
        IDX = 0
        Do While reader.Read
            ' A line break is added only between rows, so a single note has no trailing break.
            If rtbHinweis.Text <> "" Then rtbHinweis.Text &= vbCrLf
            rtbHinweis.Text += Dbget("KTTEXT")
            IDX += 1
        Loop
        reader.Close()
        grpHinweis.Visible = (rtbHinweis.TextLength > 0)
        ' The group grows 15 pixels per note line on top of 50. For example, 4 lines give a height
        ' of 110.
        If grpHinweis.Visible Then grpHinweis.Height = 50 + (IDX * 15)

    End Sub

    ''' <summary>
    ''' Loads the newest AISKunden row across all users and firms, ordered by K2ERFDAT. It remembers
    ''' the row's key fields in K_K2USR, K_K2FIR, K_K2KDN, K_K2PBR and K_K2ERFDAT as the link to
    ''' that data sheet. The dunning flag is False in both branches, so the buttons always get the
    ''' plain person image here.
    ''' </summary>
    Sub get_last_AISKUNDEN()
        Dim Kunde_vb_Dunning_Level As Boolean

        sqlcmd.CommandText = "select TOP 1 K2USR,K2FIR,K2PBR,K2ERFDAT,K2KDN,K2RCHNAM,K2RCHNAM2,K2RCHNAM3,K2RCHSTR,K2RCHLND,K2RCHPLZ,K2RCHORT,K2ANSPR,K2TELVW,K2TEL,K2FAX,K2VBN,K2VBNMGL,K2URL,K2EMAIL from AISKunden order by K2ERFDAT desc"
        ' No parameters are set for this query. Only the text above is sent.
        reader = sqlcmd.ExecuteReader
        If reader.Read Then
            K_KDN.Text = Dbget("K2KDN").ToString
            K_K2USR = Dbget("K2USR")
            K_K2FIR = Dbget("K2FIR")
            K_K2KDN = Dbget("K2KDN")
            K_K2PBR = Dbget("K2PBR")
            K_K2ERFDAT = Dbget("K2ERFDAT")
            K_rchnam.Text = Dbget("K2RCHNAM").TrimEnd
            K_rchnam2.Text = Dbget("K2RCHNAM2").TrimEnd
            K_rchnam3.Text = Dbget("K2RCHNAM3").TrimEnd
            K_rchstr.Text = Dbget("K2RCHSTR").TrimEnd
            K_rchlnd.Text = Dbget("K2RCHLND").TrimEnd
            K_rchplz.Text = Dbget("K2RCHPLZ").TrimEnd
            K_rchort.Text = Dbget("K2RCHORT").TrimEnd
            K_Ansprech.Text = Dbget("K2ANSPR").TrimEnd
            K_Tel.Text = Dbget("K2TELVW").TrimEnd + " - " + Dbget("K2TEL").TrimEnd
            ' An association number that is empty after trimming also suppresses the member
            ' number. Otherwise the text becomes "number / member" when a member number exists.
            If Dbget("K2VBN").Trim = "" Then
                K_VBN.Text = ""
            Else
                K_VBN.Text = Dbget("K2VBN").TrimEnd
                If Dbget("K2VBNMGL").Trim <> "" Then K_VBN.Text += " / " + Dbget("K2VBNMGL").TrimEnd
            End If
            K_www.Text = Dbget("K2URL").TrimEnd
            K_www.Links.Clear()
            K_www.Links.Add(0, 75, Dbget("K2URL").TrimEnd)
            K_mail.Text = Dbget("K2EMAIL").TrimEnd
            ' The data sheet has no second contact or invoice e-mail, so these fields are cleared
            ' instead of keeping the previous customer's values.
            K_mail2.Text = ""
            K_KDRCHEMAIL.Text = ""
            Kunde_vb_Dunning_Level = False
            ' The label shows the date of the linked data sheet, formatted as a short date.
            lblKDVerbund.Text = "(" & sprache("Bestellung ist verbunden mit Kundendatenblatt vom ") & K_K2ERFDAT.ToShortDateString & ")"
        Else
            ' When the table is empty, the fields are blanked, including price list, currency and
            ' references. The found branch above leaves those values unchanged.
            K_KDN.Text = ""
            K_rchnam.Text = ""
            K_rchnam2.Text = ""
            K_rchnam3.Text = ""
            K_rchstr.Text = ""
            K_rchlnd.Text = ""
            K_rchplz.Text = ""
            K_rchort.Text = ""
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
            Kunde_vb_Dunning_Level = False
            MessageBox.Show(sprache("MSG065: Kundendatenblatt nicht gefunden!"), sprache("Fehler"))
        End If
        reader.Close()

        K_Bezeichnung_showhide()

        ' Kunde gefunden! Buttonfarbe setzen
        If Kunde_vb_Dunning_Level Then
            btnKunde.BackgroundImage = My.Resources.Person_rot
            btnKunde2.BackgroundImage = My.Resources.Person_rot
        Else
            btnKunde.BackgroundImage = My.Resources.Person
            btnKunde2.BackgroundImage = My.Resources.Person
        End If

    End Sub
    ''' <summary>
    ''' Uses the label's visible text rather than the link data. Any exception from start_Process
    ''' ends in a critical, system-modal message box.
    ''' </summary>
    Sub K_www_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles K_www.LinkClicked
        Try
            start_Process(sender.text.ToString, Nothing)
        Catch ex As Exception
            MsgBox("Fehler aufgetreten beim Öffnen des Internet-Browsers!", MsgBoxStyle.Critical Or MsgBoxStyle.SystemModal, sprache("Fehler"))
        End Try
    End Sub

End Class
End Namespace
