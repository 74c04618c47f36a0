' Handles the look, wording and user actions of the customer master control. ChangeColor, finish
' and set_sprache first apply theme fields or translated captions to this control, then pass the
' call on to each embedded customer child control. The event handlers work on the current customer
' number KDN and its loaded row rowKunde. They refill data on tab changes, open the mail handler,
' edit the customer data sheet and copy its values back, and copy the address to the clipboard.
' The note button's look comes from get_NoteInfo, which reads the shared sqlcmd and reader.
Imports C1.Win.C1Command
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Copies the theme fields _Backcolor, _BackgroundImage and _VisualStyleTDB onto this control
    ''' and its grid and tab, then lets each listed child control restyle itself.
    ''' </summary>
    Public Sub ChangeColor()

        Me.BackColor = _Backcolor

        Me.BackgroundImage = _BackgroundImage
        Me.BackgroundImageLayout = ImageLayout.Stretch

        tabKD_Allgemein.VisualStyle = _VisualStyleTDB
        dgKundentext.VisualStyle = _VisualStyleTDB

        CtlKD_CRM1.ChangeColor()
        CtlKD_Auftrag1.ChangeColor()
        CtlKD_Rechnung1.ChangeColor()
        CtlKD_OffeneAufPos1.ChangeColor()
        CtlKD_AufPosDel1.ChangeColor()
        CtlKD_Werbung1.ChangeColor()
        CtlKD_Fibu1.ChangeColor()
        CtlKD_Retouren1.ChangeColor()
        CtlKD_Chart1.ChangeColor()

    End Sub

    ''' <summary>
    ''' Only forwards finish to the listed child controls and changes no state of this control.
    ''' </summary>
    Public Sub finish()

        CtlKD_CRM1.finish()
        CtlKD_PRL1.finish()
        CtlKD_Auftrag1.finish()
        CtlKD_Rechnung1.finish()
        CtlKD_OffeneAufPos1.finish()
        CtlKD_AufPosDel1.finish()
        CtlKD_Werbung1.finish()
        CtlKD_Fibu1.finish()
        CtlKD_Retouren1.finish()
        CtlKD_Chart1.Finish()
    End Sub

    ''' <summary>
    ''' Each caption is looked up through sprache with its German text as the key. Literals such as
    ''' "Basic", "AIS", "B2B" and "EDI" are set as they are and are not translated. The child
    ''' controls are translated last, after this control's own captions.
    ''' </summary>
    Public Sub set_sprache()
        Me.Text = sprache("Kundenstamm")

        tabAllgemein.Text = sprache("Allgemein")

        tabKD_MyInfo.Text = sprache("Eigene Notizen")
        tabWerbung.Text = sprache("Werbung")
        tabPRL.Text = sprache("Preisliste")
        tabAuftrag.Text = sprache("Aufträge")
        tabLieferung.Text = sprache("Lieferung")
        tabRechnung.Text = sprache("Rechnungen")
        tabOffeneAufPos.Text = sprache("Offene Aufträge")
        tabFibu.Text = sprache("Offene Posten")
        tabRetouren.Text = sprache("Retouren")
        tabCharts.Text = sprache("Charts")

        tabKD_Uebersicht.Text = sprache("Übersicht")
        tabKD_Bemerkung.Text = sprache("Bemerkung")
        tabKD_MyInfo.Text = sprache("Eigene Notizen")


        btnStorno.Text = sprache("Storno")
        btnKundendatenblatt.Text = sprache("Stammblatt")
        btnDrucken.Text = sprache("Drucken")

        lblRCHMail.Text = sprache("Rechnung")

        lciKFOFFEN.Text = sprache("Offene Posten")
        ' The level suffix is appended after translation, so all three labels share the single key
        ' "Mahnstufe". For example, the third label reads the translated word followed by " 3+".
        lciKFMAHNST1.Text = sprache("Mahnstufe") + " 1"
        lciKFMAHNST2.Text = sprache("Mahnstufe") + " 2"
        lciKFMAHNST3.Text = sprache("Mahnstufe") + " 3+"
        lciKFGUTHABEN.Text = sprache("Guthaben")
        lciKFLMAHNDAT.Text = sprache("letzte Mahnung")
        lciKPUID.Text = sprache("UST ID")

        grpAdresse.Text = sprache("Adresse")
        grpWKZ.Text = sprache("Werbekostenzuschuss")
        grpSOPO.Text = sprache("Sonderposten")
        grpMarken.Text = sprache("Marken")
        grpKundentexte.Text = sprache("Interne Bemerkungen")

        lciKPANSPR.Text = sprache("Ansprechpartner")
        lciTelefon.Text = sprache("Telefon")
        lciKundengruppe.Text = sprache("Kundengruppe")
        lciVerband.Text = sprache("Verband")
        lciSonderposten.Text = sprache("Sonderposten")
        lciRabatt.Text = sprache("Rabatt")
        lciZahlungsbedingung.Text = sprache("Zahlungsbedingung")
        lciValuta.Text = sprache("Valuta")

        radART_Alle.Text = sprache("Alle")
        radART_Bikini.Text = sprache("Bikini")
        radART_Badeanzug.Text = sprache("Badeanzug")
        radART_Tankini.Text = sprache("Tankini")
        radART_Strand.Text = sprache("Strand")
        radART_Herren.Text = sprache("Herren")
        radART_WEI.Text = "Basic"
        radART_NOS.Text = sprache("NOS")
        radART_CUYL.Text = sprache("CUYL")
        ' A doubled ampersand shows one literal "&" in a WinForms caption instead of marking a
        ' mnemonic key, and the key passed to sprache keeps that doubled form.
        radART_MuM.Text = sprache("M&&M")
        radART_AIS.Text = "AIS"
        radART_Flyer.Text = sprache("Flyer")
        radART_B2B.Text = "B2B"
        radART_EDI.Text = "EDI"
        radART_SOPO.Text = sprache("SoPo")

        ' When the showCurrency setting is on, the value option shows the current currency code
        ' held in _WAE; otherwise it always reads "Euro".
        If AnwendungsSettings().showCurrency = True Then
            radWRT.Text = _WAE
        Else
            radWRT.Text = "Euro"
        End If

        radMNG.Text = sprache("Stück")

        colRKRCHDAT.Caption = sprache("Datum")
        colPGBEZ.Caption = sprache("WKZ")
        colRPSAI.Caption = sprache("Saison")
        colRPWAE.Caption = sprache("Wert")
        colRKWAEKZ.Caption = sprache("Wae")

        colAKBESTDAT.Caption = sprache("Datum")
        colAPSAI.Caption = sprache("Saison")
        colAPWAE.Caption = sprache("Wert")
        colAKWAEKZ.Caption = sprache("Wae")

        ' The grid's columns are addressed by their field names, so these captions depend on
        ' KTVRGDAT and KTTEXT staying bound under those names.
        dgKundentext.Cols("KTVRGDAT").Caption = sprache("Datum")
        dgKundentext.Cols("KTTEXT").Caption = sprache("Text")

        menKopieren.Text = sprache("Kopieren in Zwischenablage")
        menExcel.Text = sprache("Kopieren in Excel")
        menLayoutRestore.Text = sprache("Wiederherstellen original Layout")

        CtlKD_CRM1.set_sprache()
        CtlKD_PRL1.set_sprache()
        CtlKD_Auftrag1.set_sprache()
        CtlKD_Lieferung1.set_sprache()
        CtlKD_Rechnung1.set_sprache()
        CtlKD_OffeneAufPos1.set_sprache()
        CtlKD_AufPosDel1.set_sprache()
        CtlKD_Werbung1.set_sprache()
        CtlKD_Retouren1.set_sprache()
        CtlKD_Chart1.set_sprache()
    End Sub

    ''' <summary>
    ''' Any page change on tabKD reloads the control through fill(KDN), whichever page was selected.
    ''' </summary>
    Public Sub tabKD_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabKD.SelectedIndexChanged
        fill(KDN)
    End Sub

    ''' <summary>
    ''' Only the own-notes page loads the CRM child, so its data is fetched when that page is opened
    ''' rather than with the rest of the customer.
    ''' </summary>
    Public Sub tabKD_Allgemein_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabKD_Allgemein.SelectedIndexChanged
        If tabKD_Allgemein.SelectedTab.Name = tabKD_MyInfo.Name Then
            CtlKD_CRM1.fill(KDN)

        End If
    End Sub

    ''' <summary>
    ''' Both e-mail boxes share this handler, and the address is read late-bound from the sender's
    ''' Text. Text that is empty or only spaces trims to "" and ends the handler without opening
    ''' anything.
    ''' </summary>
    Public Sub kdmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKDRCHEMAIL.Click, txtKDMAIL.Click

        If sender.text.ToString.TrimEnd = "" Then Exit Sub

        Try
            ' start_Process hands the mailto link to the default mail handler and shows any error
            ' itself.
            start_Process("mailto:" + sender.text.ToString, Nothing)
        Catch ex As Exception
            ' This catch only sees exceptions that escape start_Process itself.
            MsgBox("Fehler beim Öffnen des Standard-Mailprogrammes aufgetreten!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, sprache("Fehler"))
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the URL box does not open the address; it switches tabKD to the WWW page, which is
    ''' found by its page name.
    ''' </summary>
    Public Sub kdweb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKDURL.Click
        tabKD.SelectedTab = tabKD.TabPages(tabWWW.Name)
    End Sub

    ''' <summary>
    ''' Opens the customer data sheet in change mode for the current user, company and customer
    ''' number.
    ''' </summary>
    Public Sub btnKundendatenblatt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKundendatenblatt.Click

        Dim KDB As New frmKundendatenblatt()

        KDB.parmUSR = _AISUSR
        KDB.parmFIR = _FIR
        KDB.parmKDN = KDN
        KDB.parmPBR = 2

        KDB.VWModus = "CHG"

        ' Values are copied back only when the dialog returns OK, with trailing spaces removed.
        ' Country, postcode and town become one line joined by single spaces, for example "DE
        ' 12345 Town".
        If KDB.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtKDNAM.Text = KDB.txtRCHNAM.Text.TrimEnd
            txtKDNAM2.Text = KDB.txtRCHNAM2.Text.TrimEnd
            txtKDSTR.Text = KDB.txtRCHStrasse.Text.TrimEnd
            txtKDLndPlzOrt.Text = KDB.cbxRCHLand.Text.TrimEnd & " " & KDB.txtRCHPLZ.Text.TrimEnd & " " & KDB.txtRCHOrt.Text.TrimEnd
            txtKDMAIL.Text = KDB.txtEMAIL.Text.TrimEnd
            txtKDURL.Text = KDB.txtURL.Text.TrimEnd

            ' The old link area is replaced by a single link over the first 75 characters that
            ' points to the new URL.
            txtKDURL.Links.Clear()
            txtKDURL.Links.Add(0, 75, KDB.txtURL.Text.TrimEnd)

            ' Printing uses the dialog's own parameters, including its parmERFDAT, and runs only
            ' when the dialog's print box was checked.
            If KDB.cbxDrucken.CheckState = CheckState.Checked Then drucken_AISKunden(KDB.parmUSR, KDB.parmFIR, KDB.parmPBR, KDB.parmKDN, KDB.parmERFDAT, "Drucken", Nothing)

        End If

    End Sub

    Public Sub menKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menKopieren.Click
        Me.Cursor = Cursors.AppStarting
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub menExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menExcel.Click
        Me.Cursor = Cursors.AppStarting
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub menLayoutRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menLayoutRestore.Click
    End Sub

    ''' <summary>
    ''' Builds one line each for the customer number, the three name fields, the street, and
    ''' country, postcode and town. Every line ends with CRLF, so an empty name field still leaves a
    ''' blank line.
    ''' </summary>
    Public Sub menAdresseCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menAdresseCopy.Click
        Dim Adresse As String = rowKunde.KDKDN.ToString & vbCrLf

        Adresse &= rowKunde.KDNAM & vbCrLf
        Adresse &= rowKunde.KDNAM2 & vbCrLf
        Adresse &= rowKunde.KDNAM3 & vbCrLf
        Adresse &= rowKunde.KDSTR & vbCrLf
        Adresse &= rowKunde.KDLND & " " & rowKunde.KDPLZ & " " & rowKunde.KDORT & vbCrLf

        Clipboard.SetDataObject(Adresse)
    End Sub

    ''' <summary>
    ''' Stores the title first, so listeners to chg_Titel and later readers of Titel see the same
    ''' text.
    ''' </summary>
    Public Sub set_Titel(ByVal newTitel As String)
        Titel = newTitel
        RaiseEvent chg_Titel(Titel)
    End Sub

    ''' <summary>
    ''' The mail subject is built from the customer number, the name box and the
    ''' country/postcode/town box as they currently read.
    ''' </summary>
    Public Sub btnStorno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStorno.Click

        Try
            start_Process("mailto:" & "stammdaten@company.example?subject=Löschauftrag Kundenkonto " + KDN.ToString + " " + _
                                             txtKDNAM.Text + "," + txtKDLndPlzOrt.Text, Nothing)
        Catch ex As Exception
            MsgBox("Fehler beim Öffnen des Standard-Mailprogrammes aufgetreten!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, sprache("Fehler"))
        End Try

    End Sub

    ''' <summary>
    ''' Returns when KDN equals its type's default value. The tooltip is removed while the note
    ''' dialog is open and set again afterwards. SAI and ART are 0, so the note belongs to the
    ''' customer as a whole.
    ''' </summary>
    Public Sub btnKDNInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKDNInfo.Click
        If KDN = Nothing Then Exit Sub
        C1SuperTooltip3.SetToolTip(sender, Nothing)

        Dim formNote As New frmNote
        formNote.Location = Me.PointToScreen(btnKDNInfo.Location)
        formNote.lblTitel.Text = txtKDNAM.Text
        formNote.FIR = _FIR
        formNote.KDN = CInt(KDN)
        formNote.SAI = 0
        formNote.ART = 0

        formNote.ShowDialog()

        ' After the dialog closes, the note is read again so the button's image, text and tooltip
        ' match any change made in the dialog.
        Dim Note_Text As String = ""
        Dim Note_Tooltip As String = ""
        Dim Note_Image As Image = Nothing
        get_NoteInfo(_FIR, CInt(KDN), 0, 0, Note_Text, Note_Tooltip, Note_Image)

        sender.BackgroundImage = Note_Image
        sender.Text = Note_Text
        C1SuperTooltip3.SetToolTip(sender, Note_Tooltip)

    End Sub

    ''' <summary>
    ''' Reads AIINFO from the first AISINFO row matching company, customer, SAI and ART through the
    ''' shared sqlcmd. The parameters are cleared first, so none from an earlier command stay
    ''' attached.
    ''' </summary>
    Public Sub get_NoteInfo(ByVal FIR As Integer, _
                            ByVal KDN As Integer, _
                            ByVal SAI As Integer, _
                            ByVal ART As Integer, _
                            ByRef Note_Text As String, _
                            ByRef Note_Tooltip As String, _
                            ByRef Note_Image As Image)

        sqlcmd.CommandText = "select AIINFO from AISINFO where AIFIR=@FIR and AIKDN=@KDN and AISAI=@SAI and AIART=@ART "
        sqlcmd.Parameters.Clear()

        sqlcmd.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = FIR
        sqlcmd.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        sqlcmd.Parameters.Add(New SqlParameter("@SAI", SqlDbType.Int)).Value = SAI
        sqlcmd.Parameters.Add(New SqlParameter("@ART", SqlDbType.Int)).Value = ART

        Try
            Try
                reader = sqlcmd.ExecuteReader()
                If reader.Read Then
                    ' Line feeds become <br> so the tooltip shows the note's line breaks in its
                    ' markup.
                    Note_Tooltip = Dbget("AIINFO").replace(vbLf, "<br>")
                Else
                    Note_Tooltip = ""
                End If

            Catch ex As Exception
                ' After a query error only a message is shown, and Note_Tooltip keeps the value
                ' the caller passed in. btnKDNInfo_Click passes "", so an error there counts as no
                ' note.
                MsgBox(ex.Message)
            End Try
        Finally
            ' The reader is closed in Finally whether the read worked or failed. A query that failed
            ' before any reader was opened leaves it Nothing.
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' A non-empty note gives the text "Info" and the note image. No note gives an empty text
        ' and the new-note image, so the button offers to create one.
        If Note_Tooltip <> "" Then
            Note_Text = sprache("Info")
            Note_Image = My.Resources.note
        Else
            Note_Text = ""
            Note_Image = My.Resources.note_new
        End If

    End Sub

End Class
End Namespace
