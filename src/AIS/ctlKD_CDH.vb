' Shows one customer record from a Visual FoxPro database reached through OLE DB, lets the user
' edit it, and writes changed fields back. init opens the shared connection and binds the single
' shared command to it, so it has to run before fill or a save. fill loads the customer row into
' the text boxes and then the contact lines into rtbAnsprechpartner, and the save handler builds
' an UPDATE only from boxes the user has modified. Every query reuses sqlcmdCDH and readerCDH and
' clears the parameter list first. Text passes through convertFromDOS when read and through
' convertToDOS when written.
Imports System.String
Imports System.Security
Imports System.Data.OleDb

Namespace AIS
''' <summary>
''' Holds one connection, one command and one reader that fill and the save handler share, so only
''' one query runs at a time on them.
''' </summary>
Public Class ctlKD_CDH
    ''' <summary>
    ''' Gets its connection string in init and stays open afterwards, so later calls to init leave
    ''' it untouched.
    ''' </summary>
    Public conCDH As New OleDbConnection
    Public sqlcmdCDH As New OleDbCommand
    ''' <summary>
    ''' Refers to whichever reader the last query opened, and each query closes it before the next
    ''' one starts.
    ''' </summary>
    Public readerCDH As OleDbDataReader

    ''' <summary>
    ''' Prepares the shared connection and command, and has to run before fill or the save handler
    ''' can execute anything.
    ''' </summary>
    Public Sub init()

        ' Setting ConnectionString on an open connection throws, so the string is only assigned
        ' while the connection is closed.
        If (conCDH.State = ConnectionState.Closed) Then
            Try
                conCDH.ConnectionString = _
                            "Provider=VFPOLEDB.1;Data Source=" & _PfadCDHWinner
                conCDH.Open()
            Catch ex As Exception
            End Try
            ' The command is bound even if Open failed, so that failure only appears later when a
            ' query is executed.
            sqlcmdCDH.Connection = conCDH
        End If

    End Sub
    ''' <summary>
    ''' Loads one customer either by its direct key KDN_CDH or, when that is empty, by KDN looked up
    ''' through table KV, then fills the contact list for the loaded key.
    ''' </summary>
    Public Sub fill(ByVal KDN As String, ByVal KDN_CDH As String)


        Try
        ' The column order here fixes the indexes read below, for example index 21 is ktk and
        ' index 22 is km.
        sqlcmdCDH.CommandText = "select kn,kn1,kn2,kn3,kst,kco,kpl,kor,ktf,ktf2,kmt,kta,kbx,ktt,ked,kld,kbd,kud,kb1,kb2,ktext,ktk,km,kv1,kv2,kv3,kka,kss,kkg,kmk,kmk2,kko,kbr,kge,kgm,ktd from Kunde where kn "
        ' OLE DB matches parameters by position rather than by name, so the list is rebuilt each
        ' time in the same order as the placeholders.
        sqlcmdCDH.Parameters.Clear()
        If KDN_CDH <> "" Then
            sqlcmdCDH.CommandText &= "=? "
            sqlcmdCDH.Parameters.AddWithValue("kn", KDN_CDH)
        Else
            ' Spaces are stripped only from the stored kvn1 value, so KDN must come without
            ' spaces: kvn1 "12 345" matches KDN "12345", and kn must then equal the first 8
            ' characters of kvn.
            sqlcmdCDH.CommandText &= "in (select substr(kvn,1,8) from KV where strtran(kvn1,' ','') =? )"
            sqlcmdCDH.Parameters.AddWithValue("kvn1", KDN)

        End If

        readerCDH = sqlcmdCDH.ExecuteReader


        ' Only the first returned row is shown, even if the KV lookup matches several customers.
        If readerCDH.Read = True Then
            Me.Text = "CDH Informationen zu Kd-Nr. " & readerCDH.GetString(0).TrimEnd()
            txtKDNR.Text = readerCDH.GetString(0).TrimEnd()
            ' The matchcode comes from index 22 (km), which is out of step with the order of the
            ' neighbouring reads.
            txtMatchcode.Text = convertFromDOS(readerCDH.GetString(22).TrimEnd)
            txtName1.Text = convertFromDOS(readerCDH.GetString(1).TrimEnd)
            txtName2.Text = convertFromDOS(readerCDH.GetString(2).TrimEnd)
            txtName3.Text = convertFromDOS(readerCDH.GetString(3).TrimEnd)
            txtStrasse.Text = convertFromDOS(readerCDH.GetString(4).TrimEnd)
            txtLand.Text = convertFromDOS(readerCDH.GetString(5).TrimEnd)
            txtPLZ.Text = convertFromDOS(readerCDH.GetString(6).TrimEnd)
            txtOrt.Text = convertFromDOS(readerCDH.GetString(7).TrimEnd)
            txtTel1.Text = readerCDH.GetString(8).TrimEnd
            txtTel2.Text = readerCDH.GetString(9).TrimEnd
            txtKW.Text = readerCDH.GetString(21).TrimEnd
            txtMobiltel.Text = readerCDH.GetString(10).TrimEnd
            txtFax.Text = readerCDH.GetString(11).TrimEnd
            txtwww.Text = convertFromDOS(readerCDH.GetString(12).TrimEnd)
            txtMail.Text = convertFromDOS(readerCDH.GetString(13).TrimEnd)
            ' A stored date whose year is 1899 is shown as an empty box, and any other year as a
            ' short date. The same rule applies to indexes 15, 16, 17 and 35.
            If Not Year(readerCDH.GetDateTime(14)) = "1899" Then txtEroeffnung.Text = readerCDH.GetDateTime(14).ToShortDateString Else txtEroeffnung.Text = ""
            If Not Year(readerCDH.GetDateTime(15)) = "1899" Then txtLetzteAenderung.Text = readerCDH.GetDateTime(15).ToShortDateString Else txtLetzteAenderung.Text = ""
            If Not Year(readerCDH.GetDateTime(16)) = "1899" Then txtLetzterBesuch.Text = readerCDH.GetDateTime(16).ToShortDateString Else txtLetzterBesuch.Text = ""
            If Not Year(readerCDH.GetDateTime(17)) = "1899" Then txtLetzterAuftrag.Text = readerCDH.GetDateTime(17).ToShortDateString Else txtLetzterAuftrag.Text = ""
            txtBem1.Text = convertFromDOS(readerCDH.GetString(18).TrimEnd)
            txtBem2.Text = convertFromDOS(readerCDH.GetString(19).TrimEnd)
            txtBemerkung.Text = convertFromDOS(readerCDH.GetString(20).TrimEnd)
            txtVT1.Text = convertFromDOS(readerCDH.GetString(23).TrimEnd)
            txtVT2.Text = convertFromDOS(readerCDH.GetString(24).TrimEnd)
            txtVT3.Text = convertFromDOS(readerCDH.GetString(25).TrimEnd)
            txtKDArt.Text = convertFromDOS(readerCDH.GetString(26).TrimEnd)
            txtKDStatus.Text = convertFromDOS(readerCDH.GetString(27).TrimEnd)
            txtKDGruppe.Text = convertFromDOS(readerCDH.GetString(28).TrimEnd)
            txtMulti1.Text = convertFromDOS(readerCDH.GetString(29).TrimEnd)
            txtMulti2.Text = convertFromDOS(readerCDH.GetString(30).TrimEnd)
            txtKooperation.Text = convertFromDOS(readerCDH.GetString(31).TrimEnd)
            txtBranche.Text = convertFromDOS(readerCDH.GetString(32).TrimEnd)
            txtGebiet.Text = convertFromDOS(readerCDH.GetString(33).TrimEnd)
            txtKGS.Text = convertFromDOS(readerCDH.GetString(34).TrimEnd)
            If Not Year(readerCDH.GetDateTime(35)) = "1899" Then txtLetztesTelefonat.Text = readerCDH.GetDateTime(35).ToShortDateString Else txtLetztesTelefonat.Text = ""

        Else
            ' When no row is found every box is emptied, including txtKDNR, which the contact
            ' query below uses as its key.
            txtKDNR.Text = ""
            txtMatchcode.Text = ""
            txtName1.Text = ""
            txtName2.Text = ""
            txtName3.Text = ""
            txtStrasse.Text = ""
            txtLand.Text = ""
            txtPLZ.Text = ""
            txtOrt.Text = ""
            txtTel1.Text = ""
            txtTel2.Text = ""
            txtKW.Text = ""
            txtMobiltel.Text = ""
            txtFax.Text = ""
            txtwww.Text = ""
            txtMail.Text = ""
            txtEroeffnung.Text = ""
            txtLetzteAenderung.Text = ""
            txtLetzterBesuch.Text = ""
            txtLetzterAuftrag.Text = ""
            txtBem1.Text = ""
            txtBem2.Text = ""
            txtBemerkung.Text = ""
            txtVT1.Text = ""
            txtVT2.Text = ""
            txtVT3.Text = ""
            txtKDArt.Text = ""
            txtKDStatus.Text = ""
            txtKDGruppe.Text = ""
            txtMulti1.Text = ""
            txtMulti2.Text = ""
            txtKooperation.Text = ""
            txtBranche.Text = ""
            txtGebiet.Text = ""
            txtKGS.Text = ""
            txtLetztesTelefonat.Text = ""


        End If
        readerCDH.Close()
        Catch ex As Exception
            ' The reader may already be closed or may come from an earlier query, and the error
            ' text is shown to the user.
            If readerCDH IsNot Nothing Then
                readerCDH.Close()
            End If
            MsgBox(ex.Message)
        End Try
        ' Cleared before the second query, so contacts from the previous customer do not remain
        ' even if this query fails.
        rtbAnsprechpartner.Clear()
        Try
            ' Each contact line is kna joined directly to kfu, sorted by kg3 descending and then
            ' by kna.
            sqlcmdCDH.CommandText = "select kna+kfu from kg where kgn=? order by kg3 desc,kna "
            sqlcmdCDH.Parameters.Clear()
            sqlcmdCDH.Parameters.AddWithValue("kgn", txtKDNR.Text)
            readerCDH = sqlcmdCDH.ExecuteReader
            Do While readerCDH.Read
                ' Each line ends with vbLf, so the text ends with a trailing line break.
                rtbAnsprechpartner.Text &= convertFromDOS(readerCDH.GetString(0).TrimEnd) & vbLf
            Loop
            readerCDH.Close()
        Catch ex As Exception
            ' Errors in the contact query are swallowed without any message.
            If readerCDH IsNot Nothing Then
                readerCDH.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Writes back only the boxes whose Modified flag is set. The key, the matchcode and the date
    ''' boxes are never part of the update.
    ''' </summary>
    Public Sub btnSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
        Dim KDUpdate As String = ""
        Dim KDWerte As New List(Of String)
        ' The same block repeats for each editable box: it adds a comma when something is already
        ' listed, then the column placeholder, then the trimmed value in the same position.
        If txtName1.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            ' Example: if only Name1 and PLZ are modified, KDUpdate becomes " kn1=?,  kpl=?" and
            ' KDWerte holds two values in that order.
            KDUpdate &= " kn1=?"
            KDWerte.Add(txtName1.Text.Trim)
        End If
        If txtName2.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kn2=?"
            KDWerte.Add(txtName2.Text.Trim)
        End If
        If txtName3.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kn3=?"
            KDWerte.Add(txtName3.Text.Trim)
        End If
        If txtStrasse.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kst=?"
            KDWerte.Add(txtStrasse.Text.Trim)
        End If
        If txtLand.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kco=?"
            KDWerte.Add(txtLand.Text.Trim)
        End If
        If txtPLZ.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kpl=?"
            KDWerte.Add(txtPLZ.Text.Trim)
        End If
        If txtOrt.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kor=?"
            KDWerte.Add(txtOrt.Text.Trim)
        End If
        If txtTel1.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " ktf=?"
            KDWerte.Add(txtTel1.Text.Trim)
        End If
        If txtTel2.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " ktf2=?"
            KDWerte.Add(txtTel2.Text.Trim)
        End If
        ' The KW box is stored in column ktk, which is index 21 in fill.
        If txtKW.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " ktk=?"
            KDWerte.Add(txtKW.Text.Trim)
        End If
        If txtMobiltel.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kmt=?"
            KDWerte.Add(txtMobiltel.Text.Trim)
        End If
        If txtFax.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kta=?"
            KDWerte.Add(txtFax.Text.Trim)
        End If
        If txtMail.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " ktt=?"
            KDWerte.Add(txtMail.Text.Trim)
        End If
        ' The www box maps to kbx and the mail box to ktt, matching indexes 12 and 13 in fill.
        If txtwww.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kbx=?"
            KDWerte.Add(txtwww.Text.Trim)
        End If
        If txtBem1.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kb1=?"
            KDWerte.Add(txtBem1.Text.Trim)
        End If
        If txtBem2.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kb2=?"
            KDWerte.Add(txtBem2.Text.Trim)
        End If
        If txtBemerkung.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " ktext=?"
            KDWerte.Add(txtBemerkung.Text.Trim)
        End If
        If txtVT1.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kv1=?"
            KDWerte.Add(txtVT1.Text.Trim)
        End If
        If txtVT2.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kv2=?"
            KDWerte.Add(txtVT2.Text.Trim)
        End If
        If txtVT3.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kv3=?"
            KDWerte.Add(txtVT3.Text.Trim)
        End If
        If txtKDArt.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kka=?"
            KDWerte.Add(txtKDArt.Text.Trim)
        End If
        If txtKDStatus.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kss=?"
            KDWerte.Add(txtKDStatus.Text.Trim)
        End If
        If txtKDGruppe.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kkg=?"
            KDWerte.Add(txtKDGruppe.Text.Trim)
        End If
        If txtMulti1.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kmk=?"
            KDWerte.Add(txtMulti1.Text.Trim)
        End If
        If txtMulti2.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kmk2=?"
            KDWerte.Add(txtMulti2.Text.Trim)
        End If
        If txtKooperation.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kko=?"
            KDWerte.Add(txtKooperation.Text.Trim)
        End If
        If txtBranche.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kbr=?"
            KDWerte.Add(txtBranche.Text.Trim)
        End If
        If txtGebiet.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kge=?"
            KDWerte.Add(txtGebiet.Text.Trim)
        End If
        If txtKGS.Modified Then
            If KDUpdate <> "" Then
                KDUpdate &= ", "
            End If
            KDUpdate &= " kgm=?"
            KDWerte.Add(txtKGS.Text.Trim)
        End If

        ' If no box was modified, no statement is sent and no message appears.
        If KDUpdate <> "" Then
            sqlcmdCDH.CommandText = "update Kunde set " & KDUpdate & " where kn=?"
            sqlcmdCDH.Parameters.Clear()
            ' Values are added in the order their placeholders were appended, which positional OLE
            ' DB binding requires. Each value passes through convertToDOS.
            For Each KDWert As String In KDWerte
                sqlcmdCDH.Parameters.AddWithValue("p", convertToDOS(KDWert))
            Next
            ' The key parameter comes last to match the trailing "where kn=?" and is passed
            ' without conversion.
            sqlcmdCDH.Parameters.AddWithValue("kn", txtKDNR.Text)
            ' Anything other than exactly one affected row, whether zero or several, is reported
            ' as a save error.
            If sqlcmdCDH.ExecuteNonQuery <> 1 Then
                MsgBox("Fehler beim Speichern aufgetreten - bitte Adressinformationen überprüfen")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Opens frmKundenCDHListe as a modal dialog, so this handler does not return until that form
    ''' is closed.
    ''' </summary>
    Public Sub btnListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListe.Click
        Dim frmCDHKundenListe As New frmKundenCDHListe()
        frmCDHKundenListe.ShowDialog()
    End Sub
End Class
End Namespace
