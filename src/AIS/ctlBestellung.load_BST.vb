' Loads one stored order from the SQL tables into this control's fields, data views, dataset
' tables and article tree. The header row from BSTKopf fills the form first; for existing
' customers the customer data is loaded and the order's own header values are then put back. Next,
' position rows build view rows, ARTPOS rows and tree nodes, a second pass writes their
' quantities, a third fills the advertising rows, and BSTText fills the free-text and address
' fields. One connection and one command are reused throughout, and each reader is closed before
' the next ExecuteReader, because a SqlConnection without MARS allows only one open reader.
Imports AIS.Const9
Imports AIS.AISUtils
Imports AIS.AISNewPrice2

Namespace AIS
Partial Public Class ctlBestellung
  Inherits UserControl

  ''' <summary>
  ''' Returns True once every step has run, and False when the header row or the final SAI row
  ''' cannot be read. No return type is declared, so the Boolean comes back as Object.
  ''' </summary>
  Function load_BST(ByVal P_USR As Integer, ByVal P_FIR As Integer, ByVal P_BST As Integer)

    Dim reader As SqlClient.SqlDataReader : Dim con As New SqlClient.SqlConnection : Dim cmd As New SqlClient.SqlCommand
    Dim i As Integer
    Dim row As DataRow
    Dim tmp_fltr As String
    Dim rowsARTPOS() As DataRow
    ' These temporaries carry header values across the kdkdn_Verarbeitung call so they can be
    ' restored after it.
    Dim tmp_K_NEuKunde, tmp_Rchlnd, tmp_K_PRL, tmp_K_Waehrung, tmp_Bstsort, tmp_Anzeigenmng, tmp_BstText As String
    Dim tmp_K2usr, tmp_K2fir, tmp_kdn, tmp_K2pbr As Integer
    Dim tmp_K2ERFDAT As Date

    ''***********************************************************************************
    ''Auslesen Kopfdaten
    con.ConnectionString = _connect : con.Open()
    ' Open sits outside the Try, so a failing Open throws without reaching the Finally block.
    Try
    cmd.Connection = con

    cmd.CommandText = "select BKUSR,BKFIR,BKBST,BKBSTART,BKPBR,BKVTR,BKVBN,BKKDN,BKLND,BKPRL,BKWAE,BKAEW,BKGESCHLKZ,BKKDWDATV,BKKDWDATB,BKKZNACHLIF,BKAUSLIFDAT,BKVALUTADAT,BKVALUTATAGE,BKKDAUFNR,BKKZNEUKDN,BKKZNEULIF,BKKZVORORDER,BKKZMANTFR,BKKZMANPRC,BKUSRNAM,BKERFDAT,BKKZSTATUS,BKK2USR,BKK2FIR,BKK2KDN,BKK2PBR,BKK2ERFDAT from BSTKopf where BKUSR=@USR and BKFIR=@FIR and BKBST=@BST"
    cmd.Parameters.Clear()
    cmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = P_USR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = P_FIR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = P_BST

    ' The query results go into reader2, not the local reader, and the dbget2 calls below are
    ' matched to it.
    reader2 = cmd.ExecuteReader()

    If reader2.Read Then
      cbxFIR = dbget2("BKFIR")
      cbxPBR.SelectedIndex = cbxPBR.FindString(dbget2("BKPBR"))
      K_VBN.Text = dbget2("BKVBN")
      K_KDN.Text = dbget2("BKKDN")
      K_rchlnd.Text = dbget2("BKLND")
      K_PRL = dbget2("BKPRL")
      K_WAE = dbget2("BKWAE")
      K_kdwdatvon.Value = CDate(dbget2("BKKDWDATV"))
      K_kdwdatbis.Value = CDate(dbget2("BKKDWDATB"))
      cbxNachlif.Checked = (dbget2("BKKZNACHLIF") = "J")

      ' Date.MinValue means no delivery date was stored; the control then shows the entry date and
      ' the checkbox stays unchecked.
      If dbget2("BKAUSLIFDAT") <> Date.MinValue Then
        K_auslifdat.Value = CDate(dbget2("BKAUSLIFDAT"))
        cbxAuslifdat.CheckState = CheckState.Checked
      Else
        K_auslifdat.Value = CDate(dbget2("BKERFDAT"))
        cbxAuslifdat.CheckState = CheckState.Unchecked
      End If

      K_gAuslieferung.Checked = (dbget2("BKKZVORORDER") = "J")
      ' The AEW code is matched as a three-digit, zero-padded string, so 5 looks for "005"; if no
      ' entry starts with it, the first entry is selected.
      If Not K_aew.FindString(String.Format("{0:000}", dbget2("BKAEW"))) < 0 Then
        K_aew.SelectedIndex = K_aew.FindString(String.Format("{0:000}", dbget2("BKAEW")))
      Else
        K_aew.SelectedIndex = 0
      End If

      K_kdaufnr.Text = dbget2("BKKDAUFNR").TrimEnd
      K_gAuslieferung.Checked = (dbget2("BKGESCHLKZ") = "J")

      ' This uses the same Date.MinValue rule as the delivery date, and the date picker is also
      ' disabled when no value date exists.
      If dbget2("BKVALUTADAT") <> Date.MinValue Then
        K_valdat.Value = CDate(dbget2("BKVALUTADAT"))
        cbxValdat.Checked = True
        K_valdat.Enabled = True
      Else
        K_valdat.Value = CDate(dbget2("BKERFDAT"))
        cbxValdat.Checked = False
        K_valdat.Enabled = False
      End If

      ' A stored value of 0 days counts as "no value days", so both the checkbox and the text box
      ' stay off.
      K_valtage.Text = dbget2("BKVALUTATAGE")
      cbxValtage.Checked = (K_valtage.Text <> "0")
      K_valtage.Enabled = (K_valtage.Text <> "0")

      cbxManTfr.Checked = (dbget2("BKKZMANTFR") = "J")
      cbxManPrc.Checked = (dbget2("BKKZMANPRC") = "J")
      K_NeukundeKZ = (dbget2("BKKZNEUKDN") = "J")
      cbxNeulif.Checked = (dbget2("BKKZNEULIF") = "J")

      K_K2USR = dbget2("BKK2USR")
      K_K2FIR = dbget2("BKK2FIR")
      K_K2KDN = dbget2("BKK2KDN")
      K_K2PBR = dbget2("BKK2PBR")
      K_K2ERFDAT = dbget2("BKK2ERFDAT")
      ' A nonzero K2 user means the order is linked to a customer data sheet, and the label shows
      ' that sheet's entry date.
      If K_K2USR <> 0 Then lblKDVerbund.Text = "(Die Bestellung ist verbunden mit Kundendatenblatt vom " & K_K2ERFDAT.ToShortDateString & ")"
    Else
      ' With no header row, nothing else is loaded and False is returned.
      reader2.Close()
      con.Close()
      Return False
    End If

    reader2.Close()

    '*****************************************************************************************
    ' set Textheader
    '*****************************************************************************************

    If Not K_NeukundeKZ Then
      ' Only orders for existing customers pass through here; for a new customer the header values
      ' are used as read.
      tmp_Rchlnd = K_rchlnd.Text : tmp_K_PRL = K_PRL : tmp_K_Waehrung = K_WAE
      tmp_K2usr = K_K2USR : tmp_K2fir = K_K2FIR : tmp_kdn = K_K2KDN : tmp_K2pbr = K_K2PBR : tmp_K2ERFDAT = K_K2ERFDAT : tmp_BstText = lblKDVerbund.Text

      ' The customer number must be numeric and PBR must have at least one character, or CInt or
      ' Substring throws. The values saved above are restored afterwards, so the order's stored
      ' country, price list, currency and link data win over whatever this call sets.
      kdkdn_Verarbeitung(cbxFIR, CInt(K_KDN.Text), cbxPBR.Text.Substring(0, 1))
      ' The caption gains the customer name and city, e.g. " vom Müller, Berlin", both trimmed.
      Text = Text & " vom " & K_rchnam.Text.Trim & ", " & K_rchort.Text.Trim

      K_rchlnd.Text = tmp_Rchlnd : K_PRL = tmp_K_PRL : K_WAE = tmp_K_Waehrung
      K_K2USR = tmp_K2usr : K_K2FIR = tmp_K2fir : K_K2KDN = tmp_kdn : K_K2PBR = tmp_K2pbr : K_K2ERFDAT = tmp_K2ERFDAT : lblKDVerbund.Text = tmp_BstText
    End If

    ' A True result is treated as "no valid price list". The country checked is the one from the
    ' header, because the KDN texts that may overwrite K_rchlnd are read later.
    If get_Preisliste(cbxFIR, CInt(K_KDN.Text), CInt(cbxPBR.Text.Substring(0, 1)), K_rchlnd.Text) Then
      MsgBox(String.Format(sprache("MSG011: Für den Kunden aus Land '{0}' existiert keine gültige Preisliste!"), K_rchlnd.Text), MsgBoxStyle.SystemModal, sprache("Fehler"))
    End If

    ''***********************************************************************************
    ''Auslesen Artikelpositionen
    cmd.CommandText = "select BPEAN,BPFIR,BPSAI,BPKOL,BPPBR,BPART,BPVAR,min(BPPOS) as BPPOS,BPPGR,ARNAME,ARKATSEITE,ARMATZUS,ARLIEFDATVON,ARLIEFDATBIS,BPSET,case when BTTEXT is Null then ' ' else BTTEXT end as BTTEXT,ARBEZ,ARQUAL1,ARQUAL2,ARQUAL3,ARSER,ARSCHNITT,ARSCHNITT2,ARMAR,ARRANGVAR1,ARPRDEND," & strSQL_ArtikelMerkmale & " from BSTPos left join ARTIKEL on BPSAI=ARSAI and BPFIR=ARFIR and BPPBR=ARPBR and BPKOL=ARKOL and BPART=ARART and BPVAR=ARVAR left join BSTText on BPUSR=BTUSR and BPFIR=BTFIR and BPBST=BTBST and BTKEY='ART' and BPSAI=BTSAI and BPKOL=BTKOL and BPART=BTART and BPVAR=BTVAR where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST and BPPGR<@PGR " &
      "group by BPEAN,BPFIR,BPSAI,BPKOL,BPPBR,BPART,BPVAR,BPPGR,ARNAME,ARKATSEITE,ARMATZUS,ARLIEFDATVON,ARLIEFDATBIS,BPSET,BTTEXT,ARBEZ,ARQUAL1,ARQUAL2,ARQUAL3,ARSER,ARSCHNITT,ARSCHNITT2,ARMAR,ARRANGVAR1,ARPRDEND," & strSQL_ArtikelMerkmale & " "
    ' The query just built groups by every selected column except BPPOS, so several BSTPos rows of
    ' one article collapse into one row with the lowest position. strSQL_ArtikelMerkmale is added
    ' to both the select and the group by lists. A missing BSTText row shows up as a single space.
    cmd.Parameters.Clear()
    cmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = P_USR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = P_FIR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = P_BST
    ' Only product groups below the advertising group are read here; advertising rows are read by
    ' the query further down that uses BPPGR = @PGR.
    cmd.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
    reader2 = cmd.ExecuteReader()
    ''***********************************************************************************
    tvwArtikel.BeginUpdate()
    ' The tree is rebuilt from scratch inside BeginUpdate/EndUpdate, so it is not redrawn once per
    ' node.
    tvwArtikel.Nodes.Clear()
    ' POS is reset, but the BSTPos counter is not, so position numbers continue from BSTPos's
    ' current value.
    POS = 0

    While reader2.Read()
      EAN = dbget2("BPEAN") : FIR = dbget2("BPFIR") : SAI = dbget2("BPSAI") : KOL = dbget2("BPKOL") : MAR = dbget2("ARMAR") : PBR = dbget2("BPPBR") : ART = dbget2("BPART") : VAR = dbget2("BPVAR")
      ' Product groups missing from dicPGR get an empty description.
      PGR = dbget2("BPPGR") : If dicPGR.ContainsKey(PGR) Then PGBEZ = dicPGR.Item(PGR) Else PGBEZ = ""
      SER = dbget2("ARSER") : SCHNITT = dbget2("ARSCHNITT").TrimEnd : SCHNITT2 = dbget2("ARSCHNITT2").TrimEnd : ArtName = dbget2("ARNAME").TrimEnd
      KatSeite = dbget2("ARKATSEITE") : Rang = dbget2("ARRANGVAR1") : FLY = dbget2("ARFLY") : FL2 = dbget2("ARFL2") : EZT = dbget2("AREZT") : CAB = dbget2("ARCAB") : CUL = dbget2("ARCUL")
      MAC = dbget2("ARMAC") : UNI = dbget2("ARUNI") : NOS = dbget2("ARNOS") : MAS = dbget2("ARMAS") : MAT = dbget2("ARMAT") : BEA = dbget2("ARBEA") : QUAL1 = dbget2("ARQUAL1").TrimEnd : QUAL2 = dbget2("ARQUAL2").TrimEnd : QUAL3 = dbget2("ARQUAL3").TrimEnd
      MatZus = dbget2("ARMATZUS").TrimEnd : LIEFDATVON = dbget2("ARLIEFDATVON") : LIEFDATBIS = dbget2("ARLIEFDATBIS") : ALO = dbget2("ARALO") : ANI = dbget2("ARANI") : BLU = dbget2("ARBLU") : BLW = dbget2("ARBLW")
      BUN = dbget2("ARBUN") : ETH = dbget2("ARETH") : FOT = dbget2("ARFOT") : GRA = dbget2("ARGRA") : KAR = dbget2("ARKAR") : MARI = dbget2("ARMARI") : PAI = dbget2("ARPAI") : PLA = dbget2("ARPLA")
      STK = dbget2("ARSTK") : STR = dbget2("ARSTR") : TUP = dbget2("ARTUP") : BAN = dbget2("ARBAN") : BLA = dbget2("ARBLA") : TRI = dbget2("ARTRI") : PUP = dbget2("ARPUP") : BUS = dbget2("ARBUS") : BUE = dbget2("ARBUE") : IBU = dbget2("ARIBU")
      HUE = dbget2("ARHUE") : TSL = dbget2("ARTSL") : VSH = dbget2("ARVSH") : TRV = dbget2("ARTRV") : TAU = dbget2("ARTAU") : TAB = dbget2("ARTAB") : TWA = dbget2("ARTWA") : SCL = dbget2("ARSCL") : HSC = dbget2("ARHSC") : HBU = dbget2("ARHBUKZ") : SPC = dbget2("ARSPC")
      SUC = dbget2("ARSUC") : STU = dbget2("ARSTU") : HST = dbget2("ARHST") : HRU = dbget2("ARHRU") : TRU = dbget2("ARTRU") : KRU = dbget2("ARKRU") : SRU = dbget2("ARSRU") : KMV = dbget2("ARKMV") : PRDEND = dbget2("ARPRDEND") : LIEFSET = dbget2("BPSET") : ARBEZ = dbget2("ARBEZ")

      BSTPos += 1 : POS = BSTPos

      ' Each position becomes one dvkopf_ean row. ArtBSTTXT starts empty and is filled later from
      ' BSTText rows with key ART.
      With dvkopf_ean.AddNew
        .Item("ean") = EAN : .Item("fir") = FIR : .Item("sai") = SAI : .Item("kol") = KOL : .Item("MAR") = MAR : .Item("pbr") = PBR : .Item("art") = ART : .Item("var") = VAR
        .Item("pos") = POS : .Item("pgr") = PGR : .Item("pgbez") = PGBEZ : .Item("ser") = SER
        .Item("FLY") = FLY : .Item("FL2") = FL2 : .Item("EZT") = EZT : .Item("CAB") = CAB : .Item("CUL") = CUL : .Item("MAC") = MAC : .Item("UNI") = UNI : .Item("NOS") = NOS : .Item("MAS") = MAS : .Item("MAT") = MAT : .Item("BEA") = BEA
        .Item("schnitt") = SCHNITT : .Item("schnitt2") = SCHNITT2
        .Item("name") = ArtName : .Item("katseite") = KatSeite : .Item("Rang") = Rang : .Item("Qual1") = QUAL1 : .Item("Qual2") = QUAL2 : .Item("Qual3") = QUAL3 : .Item("matzus") = MatZus
        .Item("liefdatvon") = LIEFDATVON : .Item("liefdatbis") = LIEFDATBIS : .Item("ALO") = ALO : .Item("ANI") = ANI : .Item("BLU") = BLU : .Item("BLW") = BLW : .Item("BUN") = BUN : .Item("ETH") = ETH : .Item("FOT") = FOT : .Item("GRA") = GRA
        .Item("KAR") = KAR : .Item("MARI") = MARI : .Item("PAI") = PAI : .Item("PLA") = PLA : .Item("STK") = STK : .Item("STR") = STR : .Item("TUP") = TUP : .Item("BAN") = BAN : .Item("BLA") = BLA : .Item("TRI") = TRI
        .Item("PUP") = PUP : .Item("BUS") = BUS : .Item("BUE") = BUE : .Item("IBU") = IBU : .Item("HUE") = HUE : .Item("TSL") = TSL : .Item("VSH") = VSH : .Item("TRV") = TRV : .Item("TAU") = TAU : .Item("TAB") = TAB
        .Item("TWA") = TWA : .Item("SCL") = SCL : .Item("HSC") = HSC : .Item("HBU") = HBU : .Item("SPC") = SPC : .Item("SUC") = SUC : .Item("STU") = STU : .Item("HST") = HST : .Item("HRU") = HRU : .Item("TRU") = TRU
        .Item("KRU") = KRU : .Item("SRU") = SRU : .Item("KMV") = KMV : .Item("PRDEND") = PRDEND
        .Item("liefset") = LIEFSET : .Item("ArtBSTTXT") = ""
        ' EndEdit commits the new row to the view before Add_ArtPOS and the tree helpers run.
        .EndEdit()
      End With
      Add_ArtPOS()
      ' The node text depends on the sort mode chosen in cbxBSTSort and on the group, catalogue
      ' page, delivery dates, set and series of this position.
      Dim treenodetext As String = get_TreeviewGruppentext(cbxBSTSort.Text, POS, PGBEZ.TrimEnd, KatSeite, LIEFDATVON, LIEFDATBIS, LIEFSET, SER)
      Add_Treeview(ART, treenodetext)
    End While
    reader2.Close()
    tvwArtikel.EndUpdate()
    ' The tree is expanded only after all nodes exist.
    tvwArtikel.ExpandAll()

    ''*****************************************************************************************
    ' Menge eintragen im Artikel/Einkaufspreis-Tab

    cmd.CommandText = "select BPFIR,BPSAI,BPKOL,BPPBR,BPART,BPVAR,BPFARBE,BPGROTAB,BPMNG01,BPMNG02,BPMNG03,BPMNG04,BPMNG05,BPMNG06,BPMNG07,BPMNG08,BPMNG09,BPMNG10,BPMNG11,BPMNG12,BPMNG13,BPMNG14,BPMNG15 from BSTPos where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST and BPPGR<@PGR order by BPFIR,BPSAI,BPKOL,BPPBR,BPART,BPVAR "   'that only main table-content inserted in SELECT command
    cmd.Parameters.Clear()
    cmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = P_USR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = P_FIR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = P_BST
    cmd.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
    reader2 = cmd.ExecuteReader()

    ' This commits the rows created during the position loop, so the quantities written below are
    ' the only pending changes in ARTPOS.
    dsBestellung.ARTPOS.AcceptChanges()
    With dsBestellung
      While reader2.Read
        ' The filter matches the full key, including colour and size table, with values inserted
        ' unquoted, e.g. "FIR=1 and SAI=20 and KOL=3 and PBR=1 and ART=4711 and VAR=0 and FARBE=2
        ' and GROTAB=5".
        tmp_fltr = _
          "FIR=" & CType(dbget2("BPFIR"), Object).ToString & " and " & _
          "SAI=" & CType(dbget2("BPSAI"), Object).ToString & " and " & _
          "KOL=" & CType(dbget2("BPKOL"), Object).ToString & " and " & _
          "PBR=" & CType(dbget2("BPPBR"), Object).ToString & " and " & _
          "ART=" & CType(dbget2("BPART"), Object).ToString & " and " & _
          "VAR=" & CType(dbget2("BPVAR"), Object).ToString & " and " & _
          "FARBE=" & CType(dbget2("BPFARBE"), Object).ToString & " and " & _
          "GROTAB=" & CType(dbget2("BPGROTAB"), Object).ToString
        rowsARTPOS = .ARTPOS.Select(tmp_fltr)
        ' Only the first matching ARTPOS row receives the 15 quantity columns; database rows with
        ' no match are ignored.
        If rowsARTPOS.Count > 0 Then
          row = rowsARTPOS(0)
          row.Item("menge01") = dbget2("BPMNG01")
          row.Item("menge02") = dbget2("BPMNG02")
          row.Item("menge03") = dbget2("BPMNG03")
          row.Item("menge04") = dbget2("BPMNG04")
          row.Item("menge05") = dbget2("BPMNG05")
          row.Item("menge06") = dbget2("BPMNG06")
          row.Item("menge07") = dbget2("BPMNG07")
          row.Item("menge08") = dbget2("BPMNG08")
          row.Item("menge09") = dbget2("BPMNG09")
          row.Item("menge10") = dbget2("BPMNG10")
          row.Item("menge11") = dbget2("BPMNG11")
          row.Item("menge12") = dbget2("BPMNG12")
          row.Item("menge13") = dbget2("BPMNG13")
          row.Item("menge14") = dbget2("BPMNG14")
          row.Item("menge15") = dbget2("BPMNG15")
        End If
      End While
    End With
    reader2.Close()

    ' Preise und Menge eintragen im Werbung-Tab
    cmd.CommandText = "select BPFIR,BPSAI,BPKOL,BPPBR,BPART,BPVAR,BPFARBE,BPGROTAB,BPWRT01,BPMNG01 from BSTPos where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST and BPPGR=@PGR "   'that only main table-content inserted in SELECT command
    ' The advertising positions supply one value (BPWRT01) and one quantity (BPMNG01) per row.
    cmd.Parameters.Clear()
    cmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = P_USR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = P_FIR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = P_BST
    cmd.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = _PGR_Werbung
    reader2 = cmd.ExecuteReader()

    While reader2.Read
      ' If advertising rows exist in the database but the Werbung table is empty, the advertising
      ' checkbox is set to checked (value 1) and no values are stored, since the loop below has no
      ' rows.
      If DsBestellung1.Werbung.Count = 0 Then K_Werbung.CheckState = 1
      For Each row In DsBestellung1.Werbung
        If row.RowState <> DataRowState.Deleted Then
          ' Deleted rows are skipped, because reading their items would throw.
          If row.Item("FIR") = dbget2("BPFIR") And _
             row.Item("SAI") = dbget2("BPSAI") And _
             row.Item("KOL") = dbget2("BPKOL") And _
             row.Item("PBR") = dbget2("BPPBR") And _
             row.Item("ART") = dbget2("BPART") And _
             row.Item("VAR") = dbget2("BPVAR") And _
             row.Item("grotab") = dbget2("BPGROTAB") Then
            ' A row with FARBE 0 matches any colour; otherwise the colour must be equal. Exit For
            ' stops at the first match, so each database row updates at most one Werbung row.
            If row.Item("FARBE") = 0 OrElse row.Item("FARBE") = dbget2("BPFARBE") Then
              row.Item("prs") = dbget2("BPWRT01")
              row.Item("mng") = dbget2("BPMNG01")
              Exit For
            End If
          End If
        End If
      Next
    End While
    reader2.Close()

    '*****************************************************************************************
    K_Ansprech.Text = "" : K_www.Text = "" : K_mail.Text = "" : K_mail2.Text = "" : K_KDRCHEMAIL.Text = "" : K_TXT1.Text = "" : K_TXT2.Text = "" : K_TXT3.Text = ""
    ' Contact, delivery-address, free-text and manual-price fields are cleared first, so fields
    ' without a BSTText entry stay empty instead of keeping earlier values.
    K_lifnam.Text = "" : K_lifnam2.Text = "" : K_lifstr.Text = "" : K_liflnd.Text = "" : K_lifplz.Text = "" : K_lifort.Text = ""
    txtManPrc.Text = ""
    '*****************************************************************************************
    ' set Textheader
    '*****************************************************************************************

    cmd.CommandText = "select BTKEY,BTPOS,BTTEXT,BTFIR,BTSAI,BTPBR,BTKOL,BTART from BSTText where BTUSR=@USR and BTFIR=@FIR and BTBST=@BST order by BTKEY,BTPOS"
    ' Texts are read sorted by key and position, which the BST branch relies on: each odd position
    ' sets a field and the following even position appends to it.
    cmd.Parameters.Clear()
    cmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = P_USR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = P_FIR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = P_BST

    reader2 = cmd.ExecuteReader()
    While reader2.Read
      Select Case dbget2("BTKEY")
        Case "BST"
          ' Positions 1+2, 3+4 and 5+6 each form one text, joined after TrimEnd with no separator,
          ' e.g. "Bitte  " and "schnell" give "Bitteschnell".
          If dbget2("BTPOS") = 1 Then
            K_TXT1.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 2 Then
            K_TXT1.Text += dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 3 Then
            K_TXT2.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 4 Then
            K_TXT2.Text += dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 5 Then
            K_TXT3.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 6 Then
            K_TXT3.Text += dbget2("BTTEXT").TrimEnd
          End If
        Case "KDN"
          ' These billing-address lines overwrite what kdkdn_Verarbeitung filled in, including the
          ' country used for the price-list check above.
          If dbget2("BTPOS") = 1 Then
            K_rchnam.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 2 Then
            K_rchstr.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 3 Then
            K_rchlnd.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 4 Then
            K_rchplz.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 5 Then
            K_rchort.Text = dbget2("BTTEXT").TrimEnd
          End If
        Case "LIF"
          ' Delivery-address lines are mapped by the same positions 1 to 5 as the billing address.
          If dbget2("BTPOS") = 1 Then
            K_lifnam.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 2 Then
            K_lifstr.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 3 Then
            K_liflnd.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 4 Then
            K_lifplz.Text = dbget2("BTTEXT").TrimEnd
          ElseIf dbget2("BTPOS") = 5 Then
            K_lifort.Text = dbget2("BTTEXT").TrimEnd
          End If
        Case "ART"
          ' Find searches dvkopf_art on its sort key and returns -1 when the article is absent, in
          ' which case the text is dropped.
          i = dvkopf_art.Find(dbget2("BTART"))
          If i >= 0 Then dvkopf_art(i).Item("ArtBSTTXT") = dbget2("BTTEXT").TrimEnd
        ' If several MAN rows exist, the last one read is kept.
        Case "MAN"
          txtManPrc.Text = dbget2("BTTEXT").TrimEnd
      End Select

    End While

    reader2.Close()
    ' An aggregate without GROUP BY returns one row even when the order has no positions; that row
    ' then holds NULL.
    cmd.CommandText = "select max(BPSAI) as BPSAI from BSTPos where BPUSR=@USR and BPFIR=@FIR and BPBST=@BST"
    cmd.Parameters.Clear()
    cmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Int)).Value = P_USR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = P_FIR
    cmd.Parameters.Add(New SqlClient.SqlParameter("@BST", SqlDbType.Int)).Value = P_BST

    reader2 = cmd.ExecuteReader()
    If reader2.Read Then
      ' FindString returns -1 when no entry starts with the value, which leaves the SAI combo box
      ' without a selection.
      cbxSAI.SelectedIndex = cbxSAI.FindString(dbget2("BPSAI").ToString)
    Else
      reader2.Close()
      con.Close()
      Return False
    End If

    reader2.Close()
    ' Haken_setzen and show_Artikel below run after the connection is closed. show_Artikel
    ' receives SAI, FIR, PBR, KOL, ART and VAR as last set by the position loop, which is the last
    ' article row read.
    con.Close()

    ' coloring tree-roots
    Haken_setzen()

    ' zeige alle SAI/KOL/PBR
    show_Artikel(SAI, FIR, PBR, KOL, ART, VAR)
    Return True
    Finally
      ' The Finally block runs on every exit after the Open, including the early False returns and
      ' exceptions. Closing a reader or connection that is already closed does no harm, so the
      ' repeated Close calls are harmless.
      If reader2 IsNot Nothing Then reader2.Close()
      con.Close()
    End Try
  End Function

End Class

End Namespace
