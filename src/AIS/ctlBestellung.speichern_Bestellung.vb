Imports System.Data.SqlClient

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

#Region "Speichern und Abbrechen"
    ''' <summary>
    ''' The steps run in a fixed order: check, save, refresh the host's list, print, close. A failed
    ''' check or a failed save returns early, so the control stays open with everything the user
    ''' entered.
    ''' </summary>
    Public Sub btnSpeichern_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSpeichern.Click
        ' In display mode the button reads "Zurück".
        If VWModus = "DSP" Then Closing() : Exit Sub

        ' pruefen_Bestellung returns "" when the order can be saved. Any other text is shown to
        ' the user and stops saving before the database is touched.
        Dim Fehler As String = pruefen_Bestellung()
        If Fehler <> "" Then
            MsgBox(Fehler, MsgBoxStyle.Information + MsgBoxStyle.SystemModal, sprache("Fehler"))
            Exit Sub
        End If
        Dim BST As Integer
        Try
            ' speichern_Bestellung rolls back its transaction and rethrows on any error, so
            ' reaching this Catch means no rows were written.
            BST = speichern_Bestellung()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, sprache("Fehler"))
            Exit Sub
        End Try
        ' This is raised only after a successful commit. CtlNr tells the host which order control
        ' has changed its data.
        RaiseEvent aktualisieren_Bestellungen(CtlNr)
        Try
            ' A printing error is only reported. The order is already committed, so the control
            ' still closes afterwards.
            drucken_Bestellung(_AISUSR, cbxFIR, BST, "Drucken")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.SystemModal, sprache("Fehler"))
        End Try
        Closing()
    End Sub

    Public Sub btnAbbrechen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAbbrechen.Click
        ' DefaultButton2 makes "No" the default answer, so pressing Enter does not discard the
        ' entries.
        If MsgBox(sprache("Soll die Erfassung der Bestellung abgebrochen werden?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.SystemModal, sprache("Abbrechen")) = MsgBoxResult.Yes Then
            Closing()
        End If
    End Sub

    ''' <summary>Closes the order: its windows and then its tab (end_ctlBST).</summary>
    Public Sub Closing()
        ' The order's extra windows are closed before the tab goes away. Each one is closed only
        ' if it was opened.
        If Ext360 IsNot Nothing Then Ext360.Close()
        If ExtSERIE IsNot Nothing Then ExtSERIE.Close()
        ' The focus moves to the host's tab control first: Mono fails to move it on while the
        ' host removes the tab that holds it.
        Dim Wirt As Control = If(Parent Is Nothing, Nothing, Parent.Parent)
        ' Focus is moved only when the grandparent exists and can take it. A control without a
        ' parent skips this step.
        If Wirt IsNot Nothing AndAlso Wirt.CanSelect Then Wirt.Select()
        ' This is raised last, after the windows are closed and the focus has moved, so the host
        ' can remove the tab safely.
        RaiseEvent end_ctlBST(CtlNr)
    End Sub

    ''' <summary>
    ''' The message that stops saving, "" when the order can be saved: a customer (number or data
    ''' sheet), a valid price list, and at least one ordered piece.
    ''' </summary>
    Public Function pruefen_Bestellung() As String
        ' The cell being edited is committed and save_ArtGrid is called before any check, so the
        ' checks and kalk_Bestellung see what was typed last.
        fgAuf.FinishEditing()
        save_ArtGrid()
        ' A customer counts as present when K_KDN holds a non-zero number (Val of "" is 0) or when
        ' K_K2ERFDAT has a year above 1. An unset DateTime has year 1.
        If Val(K_KDN.Text) = 0 AndAlso K_K2ERFDAT.Year <= 1 Then Return sprache("MSG030: Kunde nicht gefunden!")
        ' The season text needs at least 2 characters and the PBR text at least 1.
        If cbxSAI.Text.Length < 2 OrElse cbxPBR.Text.Length < 1 Then Return sprache("MSG051: Für die ausgewählte Saison existieren keine Daten")
        ' A True result from get_Preisliste is treated as "no price list found", and the message
        ' names the country in K_rchlnd.
        If get_Preisliste(cbxFIR, CInt(Val(K_KDN.Text)), CInt(Val(cbxPBR.Text)), K_rchlnd.Text) Then
            Return String.Format(sprache("MSG010: Für den Kunden aus Land '{0}' konnte keine Preisliste ermittelt werden!"), K_rchlnd.Text)
        End If
        Dim Wert As Decimal, Menge As Decimal, WerbeMenge As Decimal
        ' Only Menge and WerbeMenge are tested below. Wert is not used by this check.
        kalk_Bestellung(Wert, Menge, WerbeMenge)
        ' The order is refused only when both totals are zero. For example, 0 ordered pieces plus
        ' 3 advertising items passes.
        If Menge + WerbeMenge = 0 Then Return sprache("Menge") & " = 0"
        Return ""
    End Function

    ''' <summary>
    ''' Writes the order to BSTKopf, BSTPos and BSTText (a changed order replaces its rows; a new or
    ''' copied one gets the next number of the user) and returns its number.
    ''' </summary>
    Public Function speichern_Bestellung() As Integer
        ' In change mode the rows are rewritten under the user they were loaded with (parmUSR).
        ' New and copied orders go under the logged-in user _AISUSR.
        Dim USR As Integer = If(VWModus = "CHG", parmUSR, _AISUSR)
        Dim BST As Integer
        Using con As New SqlConnection(_connect)
            con.Open()
            ' Every delete and insert below runs through this one cmd and transaction. The Catch
            ' therefore undoes all of them together.
            Dim trn As SqlTransaction = con.BeginTransaction
            Dim cmd As New SqlCommand("", con, trn)
            Try
                If VWModus = "CHG" Then
                    BST = parmBST
                    ' The texts and positions are deleted before the head, all matching the same
                    ' user, firm and number. The order is then reinserted under that same number.
                    For Each Tabelle As String In {"BSTTEXT where BTUSR=@USR and BTFIR=@FIR and BTBST=@BST", "BSTPOS where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST", "BSTKOPF where BKUSR=@USR and BKFIR=@FIR and BKBST=@BST"}
                        cmd.CommandText = "delete from " & Tabelle
                        cmd.Parameters.Clear()
                        Param(cmd, "@USR", SqlDbType.Int, USR) : Param(cmd, "@FIR", SqlDbType.Int, cbxFIR) : Param(cmd, "@BST", SqlDbType.Int, BST)
                        cmd.ExecuteNonQuery()
                    Next
                Else
                    cmd.CommandText = "select max(BKBST) from BSTKOPF where BKUSR=@USR and BKFIR=@FIR"
                    cmd.Parameters.Clear()
                    Param(cmd, "@USR", SqlDbType.Int, USR) : Param(cmd, "@FIR", SqlDbType.Int, cbxFIR)
                    Dim v As Object = cmd.ExecuteScalar
                    ' The new number is the highest existing number for this user and firm plus 1.
                    ' With no rows, MAX returns NULL, which gives 0 + 1 = 1. With a maximum of 41,
                    ' the new number is 42.
                    BST = If(v Is Nothing OrElse IsDBNull(v), 0, CInt(v)) + 1
                End If

                Dim KDN As Integer = CInt(Val(K_KDN.Text))
                Dim PBRnr As Integer = CInt(Val(cbxPBR.Text))
                Dim SAInr As Integer = CInt(Val(cbxSAI.Text))
                cmd.CommandText = "select KPVBN from KUNDEN_PBR where KPFIR=@FIR and KPKDN=@KDN and KPPBR=@PBR"
                cmd.Parameters.Clear()
                Param(cmd, "@FIR", SqlDbType.Int, cbxFIR) : Param(cmd, "@KDN", SqlDbType.Int, KDN) : Param(cmd, "@PBR", SqlDbType.Int, PBRnr)
                Dim VBN As Object = cmd.ExecuteScalar
                ' When no KUNDEN_PBR row exists, or KPVBN is NULL, 0 is written as BKVBN. An order
                ' with customer number 0 has no matching customer row.
                If VBN Is Nothing OrElse IsDBNull(VBN) Then VBN = 0

                ' BKBSTART is always written as 1 and BKKZSTATUS as 'E'. All the other columns
                ' come from the parameters set below.
                cmd.CommandText = "insert into BSTKOPF (BKUSR,BKFIR,BKBST,BKBSTART,BKPBR,BKVTR,BKVBN,BKKDN,BKLND,BKPRL,BKWAE,BKAEW,BKGESCHLKZ,BKKDWDATV,BKKDWDATB,BKKZNACHLIF,BKAUSLIFDAT,BKVALUTADAT,BKVALUTATAGE,BKKDAUFNR,BKKZNEUKDN,BKKZNEULIF,BKKZVORORDER,BKKZMANTFR,BKKZMANPRC,BKUSRNAM,BKERFDAT,BKKZSTATUS,BKK2USR,BKK2FIR,BKK2KDN,BKK2PBR,BKK2ERFDAT) " &
                                  "values (@USR,@FIR,@BST,1,@PBR,@VTR,@VBN,@KDN,@LND,@PRL,@WAE,@AEW,@GESCHLKZ,@KDWDATV,@KDWDATB,@NACHLIF,@AUSLIFDAT,@VALUTADAT,@VALUTATAGE,@KDAUFNR,@NEUKDN,@NEULIF,@VORORDER,@MANTFR,@MANPRC,@USRNAM,@ERFDAT,'E',@K2USR,@K2FIR,@K2KDN,@K2PBR,@K2ERFDAT)"
                cmd.Parameters.Clear()
                Param(cmd, "@USR", SqlDbType.Int, USR) : Param(cmd, "@FIR", SqlDbType.Int, cbxFIR) : Param(cmd, "@BST", SqlDbType.Int, BST)
                Param(cmd, "@PBR", SqlDbType.Int, PBRnr) : Param(cmd, "@VTR", SqlDbType.Int, _VTR) : Param(cmd, "@VBN", SqlDbType.Decimal, CDec(VBN))
                Param(cmd, "@KDN", SqlDbType.Int, KDN) : Param(cmd, "@LND", SqlDbType.VarChar, K_rchlnd.Text.Trim) : Param(cmd, "@PRL", SqlDbType.Int, K_PRL)
                Param(cmd, "@WAE", SqlDbType.VarChar, If(K_WAE, "").Trim) : Param(cmd, "@AEW", SqlDbType.Int, CInt(Val(K_aew.Text)))
                Param(cmd, "@GESCHLKZ", SqlDbType.VarChar, JN(K_gAuslieferung.Checked))
                Param(cmd, "@KDWDATV", SqlDbType.DateTime, K_kdwdatvon.Value.Date) : Param(cmd, "@KDWDATB", SqlDbType.DateTime, K_kdwdatbis.Value.Date)
                Param(cmd, "@NACHLIF", SqlDbType.VarChar, JN(cbxNachlif.Checked))
                ' An unchecked optional date is stored as NULL. Valuta days are stored as 0 when
                ' unchecked.
                Param(cmd, "@AUSLIFDAT", SqlDbType.DateTime, If(cbxAuslifdat.Checked, CObj(K_auslifdat.Value.Date), DBNull.Value))
                Param(cmd, "@VALUTADAT", SqlDbType.DateTime, If(cbxValdat.Checked, CObj(K_valdat.Value.Date), DBNull.Value))
                Param(cmd, "@VALUTATAGE", SqlDbType.Decimal, If(cbxValtage.Checked, CDec(Val(K_valtage.Text)), 0D))
                Param(cmd, "@KDAUFNR", SqlDbType.VarChar, K_kdaufnr.Text.Trim)
                ' BKKZNEUKDN is J when the new-customer flag is set or when there is no customer
                ' number.
                Param(cmd, "@NEUKDN", SqlDbType.VarChar, JN(K_NeukundeKZ OrElse KDN = 0)) : Param(cmd, "@NEULIF", SqlDbType.VarChar, JN(cbxNeulif.Checked))
                ' BKKZVORORDER is J only when the start of the delivery window lies after today.
                Param(cmd, "@VORORDER", SqlDbType.VarChar, JN(K_kdwdatvon.Value.Date > Today))
                Param(cmd, "@MANTFR", SqlDbType.VarChar, JN(cbxManTfr.Checked)) : Param(cmd, "@MANPRC", SqlDbType.VarChar, JN(cbxManPrc.Checked))
                Param(cmd, "@USRNAM", SqlDbType.VarChar, _Benutzername) : Param(cmd, "@ERFDAT", SqlDbType.DateTime, Now)
                Param(cmd, "@K2USR", SqlDbType.Int, K_K2USR) : Param(cmd, "@K2FIR", SqlDbType.Int, K_K2FIR) : Param(cmd, "@K2KDN", SqlDbType.Int, K_K2KDN) : Param(cmd, "@K2PBR", SqlDbType.Int, K_K2PBR)
                ' The K2 capture date is stored only when its year is above 1. Otherwise it is
                ' NULL.
                Param(cmd, "@K2ERFDAT", SqlDbType.DateTime, If(K_K2ERFDAT.Year > 1, CObj(K_K2ERFDAT), DBNull.Value))
                cmd.ExecuteNonQuery()

                ' One position per colour and cup row with a quantity, in the order of the articles.
                Dim BPPOS As Integer = 0
                ' The view is sorted by pos, and CurrentRows leaves out deleted article rows.
                ' Position numbers therefore follow the article order shown in the grid.
                For Each k As DataRowView In New DataView(dsBestellung.ARTKOPF, "", "pos", DataViewRowState.CurrentRows)
                    ' Within an article, rows are taken by colour and then by size table, which
                    ' fixes their position numbers.
                    For Each p As DataRow In dsBestellung.ARTPOS.Select("art=" & k("art").ToString, "farbe, grotab")
                        Dim Summe As Decimal = 0, SummeWert As Decimal = 0
                        For i As Integer = 1 To 15
                            Summe += CDec(p("menge" & i.ToString("00")))
                            ' Summe adds up menge01 to menge15. SummeWert adds each quantity times
                            ' its price, with a NULL price counting as 0. For example, 2 at 10
                            ' plus 3 at 12 gives Summe 5 and SummeWert 56.
                            SummeWert += CDec(p("menge" & i.ToString("00"))) * If(IsDBNull(p("lp" & i.ToString("00"))), 0D, CDec(p("lp" & i.ToString("00"))))
                        Next
                        ' A row with no pieces gets no position and does not use up a number.
                        ' BPPOS stays without gaps: 1, 2, 3 and so on.
                        If Summe = 0 Then Continue For
                        BPPOS += 1
                        Dim Mengen(14) As Object, Preise(14) As Object
                        For i As Integer = 0 To 14
                            Mengen(i) = CInt(p("menge" & (i + 1).ToString("00")))
                            Preise(i) = If(IsDBNull(p("lp" & (i + 1).ToString("00"))), 0D, CDec(p("lp" & (i + 1).ToString("00"))))
                        Next
                        ' The EAN and product group come from the article head, and the other
                        ' fields from the colour row. liefset goes through Val, so an empty value
                        ' becomes 0.
                        insert_BSTPos(cmd, USR, BST, BPPOS, CDec(k("ean")), CInt(p("sai")), CInt(p("kol")), CInt(p("pbr")), CInt(k("pgr")), CInt(p("art")), CInt(p("var")),
                                      CInt(p("farbe")), CInt(p("grotab")), CInt(Val(k("liefset").ToString)), Summe, SummeWert, Mengen, Preise)
                    Next
                Next
                ' Advertising material: quantity and price in the first size slot.
                For Each w As DataRow In DsBestellung1.Werbung.Select("MNG > 0")
                    ' Advertising positions continue the numbering after the last article
                    ' position.
                    BPPOS += 1
                    Dim Mengen(14) As Object, Preise(14) As Object
                    For i As Integer = 0 To 14
                        Mengen(i) = 0 : Preise(i) = 0D
                    Next
                    Mengen(0) = CInt(w("MNG")) : Preise(0) = CDec(w("PRS"))
                    ' Advertising rows carry EAN 0, set 0 and the product group _PGR_Werbung. The
                    ' value is MNG × PRS, so 4 at 2.50 gives 10.
                    insert_BSTPos(cmd, USR, BST, BPPOS, 0, CInt(w("SAI")), CInt(Val(w("KOL").ToString)), CInt(w("PBR")), _PGR_Werbung, CInt(w("ART")), CInt(w("VAR")),
                                  CInt(w("FARBE")), CInt(w("GROTAB")), 0, CDec(w("MNG")), CDec(w("MNG")) * CDec(w("PRS")), Mengen, Preise)
                Next

                ' Texts as load_BST reads them: BST 1-6 (two lines per order text), KDN 1-5, LIF 1-5, ART per article, MAN.
                Dim Texte As New List(Of Tuple(Of String, Integer, String))
                ' z is the index of the text box, and box z writes BST positions 2z-1 and 2z.
                Dim z As Integer = 0
                For Each t As TextBox In {K_TXT1, K_TXT2, K_TXT3}
                    z += 1
                    Dim s As String = t.Text.TrimEnd
                    ' A box that is empty after TrimEnd writes nothing. The first 80 characters go
                    ' to the odd position.
                    If s.Length > 0 Then Texte.Add(Tuple.Create("BST", z * 2 - 1, Strings.Left(s, 80)))
                    ' Characters 81 to 160 go to the even position, and anything beyond 160 is not
                    ' stored. For example, 100 characters in K_TXT2 give BST 3 (characters 1–80)
                    ' and BST 4 (characters 81–100).
                    If s.Length > 80 Then Texte.Add(Tuple.Create("BST", z * 2, Mid(s, 81, 80)))
                Next
                z = 0
                ' All five KDN lines are written, even when a field is empty, at positions 1 to 5
                ' in the order of this array.
                For Each s As String In {K_rchnam.Text, K_rchstr.Text, K_rchlnd.Text, K_rchplz.Text, K_rchort.Text}
                    z += 1
                    Texte.Add(Tuple.Create("KDN", z, Strings.Left(s.Trim, 80)))
                Next
                ' LIF lines are written only when cbxNeulif is checked.
                If cbxNeulif.Checked Then
                    z = 0
                    For Each s As String In {K_lifnam.Text, K_lifstr.Text, K_liflnd.Text, K_lifplz.Text, K_lifort.Text}
                        z += 1
                        Texte.Add(Tuple.Create("LIF", z, Strings.Left(s.Trim, 80)))
                    Next
                End If
                ' The MAN line is written only when the box is checked and its text is not blank.
                If cbxManPrc.Checked AndAlso txtManPrc.Text.Trim <> "" Then Texte.Add(Tuple.Create("MAN", 1, Strings.Left(txtManPrc.Text.Trim, 80)))
                For Each t In Texte
                    ' These texts carry the order's season and PBR, with KOL, ART and VAR set to
                    ' 0.
                    insert_BSTText(cmd, USR, BST, t.Item1, t.Item2, SAInr, PBRnr, 0, 0, 0, t.Item3)
                Next
                For Each k As DataRowView In New DataView(dsBestellung.ARTKOPF, "", "pos", DataViewRowState.CurrentRows)
                    ' Each article with a non-blank ArtBSTTXT gets one ART text at position 1,
                    ' keyed by that article's own sai, pbr, kol, art and var.
                    If k("ArtBSTTXT").ToString.Trim <> "" Then
                        insert_BSTText(cmd, USR, BST, "ART", 1, CInt(k("sai")), CInt(k("pbr")), CInt(k("kol")), CInt(k("art")), CInt(k("var")), Strings.Left(k("ArtBSTTXT").ToString.Trim, 80))
                    End If
                Next
                ' The commit comes only after every row has been written. AnwendungsSettings is
                ' updated after it, so a failed save leaves the setting unchanged.
                trn.Commit()
                ' The last customer for "letzter Kunde": the customer number, -1 for a new customer's data sheet.
                AnwendungsSettings.KDN = If(KDN = 0, -1, KDN)
            Catch
                ' After the rollback the exception is rethrown for the caller to show. The line
                ' that updates parmUSR and parmBST is then never reached.
                trn.Rollback()
                Throw
            End Try
        End Using
        ' These now hold the user and number that were actually written, so they match the saved
        ' rows.
        parmUSR = USR : parmBST = BST
        Return BST
    End Function

    Private Sub insert_BSTPos(ByVal cmd As SqlCommand, ByVal USR As Integer, ByVal BST As Integer, ByVal BPPOS As Integer, ByVal BPEAN As Decimal, ByVal BPSAI As Integer,
                              ByVal BPKOL As Integer, ByVal BPPBR As Integer, ByVal BPPGR As Integer, ByVal BPART As Integer, ByVal BPVAR As Integer, ByVal BPFARBE As Integer,
                              ByVal BPGROTAB As Integer, ByVal BPSET As Integer, ByVal BPMNG As Decimal, ByVal BPWRT As Decimal, ByVal Mengen() As Object, ByVal Preise() As Object)
        ' The loop below appends 15 pairs of columns, BPMNG01/BPWRT01 through BPMNG15/BPWRT15, for
        ' 46 columns in all. Werte mirrors them, so the names must stay aligned.
        Dim Spalten As String = "BPUSR,BPFIR,BPBST,BPPOS,BPEAN,BPSAI,BPKOL,BPPBR,BPPGR,BPART,BPVAR,BPFARBE,BPGROTAB,BPSET,BPMNG,BPWRT"
        Dim Werte As String = "@USR,@FIR,@BST,@POS,@EAN,@SAI,@KOL,@PBR,@PGR,@ART,@VAR,@FARBE,@GROTAB,@SET,@MNG,@WRT"
        For i As Integer = 1 To 15
            Spalten &= ",BPMNG" & i.ToString("00") & ",BPWRT" & i.ToString("00")
            Werte &= ",@MNG" & i.ToString("00") & ",@WRT" & i.ToString("00")
        Next
        cmd.CommandText = "insert into BSTPOS (" & Spalten & ") values (" & Werte & ")"
        ' One cmd is reused for every statement, so the parameters from the previous insert are
        ' cleared first.
        cmd.Parameters.Clear()
        Param(cmd, "@USR", SqlDbType.Int, USR) : Param(cmd, "@FIR", SqlDbType.Int, cbxFIR) : Param(cmd, "@BST", SqlDbType.Decimal, CDec(BST))
        Param(cmd, "@POS", SqlDbType.Int, BPPOS) : Param(cmd, "@EAN", SqlDbType.BigInt, CLng(BPEAN)) : Param(cmd, "@SAI", SqlDbType.Int, BPSAI)
        Param(cmd, "@KOL", SqlDbType.Int, BPKOL) : Param(cmd, "@PBR", SqlDbType.Int, BPPBR) : Param(cmd, "@PGR", SqlDbType.Int, BPPGR)
        Param(cmd, "@ART", SqlDbType.Int, BPART) : Param(cmd, "@VAR", SqlDbType.Int, BPVAR) : Param(cmd, "@FARBE", SqlDbType.Int, BPFARBE)
        Param(cmd, "@GROTAB", SqlDbType.Int, BPGROTAB) : Param(cmd, "@SET", SqlDbType.Int, BPSET)
        Param(cmd, "@MNG", SqlDbType.Decimal, BPMNG) : Param(cmd, "@WRT", SqlDbType.Decimal, BPWRT)
        For i As Integer = 1 To 15
            Param(cmd, "@MNG" & i.ToString("00"), SqlDbType.Int, Mengen(i - 1))
            ' Each BPWRTnn receives the slot's unit price from Preise, while BPWRT receives the
            ' position total.
            Param(cmd, "@WRT" & i.ToString("00"), SqlDbType.Decimal, Preise(i - 1))
        Next
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub insert_BSTText(ByVal cmd As SqlCommand, ByVal USR As Integer, ByVal BST As Integer, ByVal KEY As String, ByVal BTPOS As Integer, ByVal BTSAI As Integer,
                               ByVal BTPBR As Integer, ByVal BTKOL As Integer, ByVal BTART As Integer, ByVal BTVAR As Integer, ByVal BTTEXT As String)
        cmd.CommandText = "insert into BSTTEXT (BTUSR,BTFIR,BTBST,BTKEY,BTPOS,BTSAI,BTPBR,BTKOL,BTART,BTVAR,BTTEXT) values (@USR,@FIR,@BST,@KEY,@POS,@SAI,@PBR,@KOL,@ART,@VAR,@TEXT)"
        cmd.Parameters.Clear()
        Param(cmd, "@USR", SqlDbType.Int, USR) : Param(cmd, "@FIR", SqlDbType.Int, cbxFIR) : Param(cmd, "@BST", SqlDbType.Int, BST)
        Param(cmd, "@KEY", SqlDbType.VarChar, KEY) : Param(cmd, "@POS", SqlDbType.Int, BTPOS) : Param(cmd, "@SAI", SqlDbType.Int, BTSAI)
        Param(cmd, "@PBR", SqlDbType.Int, BTPBR) : Param(cmd, "@KOL", SqlDbType.Int, BTKOL) : Param(cmd, "@ART", SqlDbType.Int, BTART)
        Param(cmd, "@VAR", SqlDbType.Int, BTVAR) : Param(cmd, "@TEXT", SqlDbType.VarChar, BTTEXT)
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub Param(ByVal cmd As SqlCommand, ByVal Name As String, ByVal Typ As SqlDbType, ByVal Wert As Object)
        ' The parameter is added with an explicit SQL type. DBNull.Value as Wert stores NULL.
        cmd.Parameters.Add(Name, Typ).Value = Wert
    End Sub

    Private Function JN(ByVal Schalter As Boolean) As String
        ' Check boxes and flags are stored as "J" for True and "N" for False.
        Return If(Schalter, "J", "N")
    End Function
#End Region

End Class
End Namespace
