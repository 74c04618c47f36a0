' Fills an empty order with every article marked for one of two flyers. It reads those articles
' for the selected firm, season and brand, adds each one to dvkopf_ean and passes it to Add_ArtPOS
' as the next numbered position. Once any article position exists, it stops with a message.
' add_TOP and add_NOS call the shared link-click handler with a SQL filter fragment in the link's
' Tag. changeFlyer2Top switches the flyer button to top-ten mode after positions exist.
Imports System.Data.SqlClient
Imports AIS.Spracheinstellungen
Imports AIS.AISUtils

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Public Sub add_Flyer(ByVal FlyerNr As Integer)
        ' The flyer fill is only allowed on an order without positions, because the numbering
        ' below starts again at 1.
        If dsBestellung.ARTPOS.Count > 0 Then
            MsgBox(sprache("MSG015: Flyer-Funktion nur möglich solange noch keine Artikel in der Bestellung erfasst wurden!"), MsgBoxStyle.SystemModal, sprache("Fehler"))

        Else
            ' BSTPos is shared with the rest of the control, so resetting it here makes the flyer
            ' rows 1, 2, 3 and so on.
            BSTPos = 0
            Dim myConnection As New SqlConnection
            myConnection.ConnectionString = _connect
            Try
            myConnection.Open()
            Dim mySqlCommand As New SqlCommand
            mySqlCommand.Connection = myConnection
            ' ARFLY, AREZT and the flag columns read below are not in this fixed list, so the
            ' reader can only return them through the strSQL_ArtikelMerkmale fragment.
            mySqlCommand.CommandText = "select distinct ARSAI,ARFIR,ARPBR,ARKOL,ARMAR,ARART,ARVAR,ARPGR,PGBEZ,ARNAME,ARKATSEITE,ARMATZUS,ARLIEFDATVON,ARLIEFDATBIS,ARBEZ,ARQUAL1,ARQUAL2,ARQUAL3,ARSER,ARSCHNITT,ARSCHNITT2,ARRANGVAR1,ARPRDEND," & strSQL_ArtikelMerkmale & " from Artikel left join Produktgruppe on ARPGR=PGPGR "
            With mySqlCommand
                .CommandText &= "where ARFIR=@FIR and ARSAI=@SAI and ARPBR=@PBR and ARVAR=1 and ARSPERRKZ='N' "
                ' FlyerNr 1 selects first-flyer articles, and any other value, including 0,
                ' selects the ARFL2 set.
                If FlyerNr = 1 Then
                    .CommandText &= "and ARFLY=1"
                Else
                    .CommandText &= "and ARFL2=1"
                End If
                .Parameters.Clear()
                .Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = cbxFIR
                ' The season is the first two characters of the combo text and the brand is the
                ' first character; text shorter than that makes Substring throw before the query
                ' runs.
                .Parameters.Add(New SqlParameter("@SAI", SqlDbType.Int)).Value = cbxSAI.Text.Substring(0, 2)
                .Parameters.Add(New SqlParameter("@PBR", SqlDbType.Int)).Value = cbxPBR.Text.Substring(0, 1)
            End With
            ' reader2 is a control-level field, and the reads below go through dbget2 against it.
            reader2 = mySqlCommand.ExecuteReader
            Try
            ' Each returned article becomes one order position, so a flyer with three matching
            ' articles produces positions 1, 2 and 3.
            While reader2.Read
                SAI = dbget2("ARSAI")
                FIR = dbget2("ARFIR")
                PBR = dbget2("ARPBR")
                KOL = dbget2("ARKOL")
                MAR = dbget2("ARMAR")
                ART = dbget2("ARART")
                VAR = dbget2("ARVAR")
                ' Flyer rows carry no EAN, so 0 is stored instead of a scanned code.
                EAN = 0
                PGR = dbget2("ARPGR")
                PGBEZ = dbget2("PGBEZ").TrimEnd
                ArtName = dbget2("ARNAME").TrimEnd
                KatSeite = dbget2("ARKATSEITE")
                Rang = dbget2("ARRANGVAR1")
                FLY = dbget2("ARFLY")
                FL2 = dbget2("ARFL2")
                EZT = dbget2("AREZT")
                CAB = dbget2("ARCAB")
                CUL = dbget2("ARCUL")
                MAC = dbget2("ARMAC")
                UNI = dbget2("ARUNI")
                NOS = dbget2("ARNOS")
                MAS = dbget2("ARMAS")
                MAT = dbget2("ARMAT")
                BEA = dbget2("ARBEA")
                SER = dbget2("ARSER")
                SCHNITT = dbget2("ARSCHNITT").TrimEnd
                SCHNITT2 = dbget2("ARSCHNITT2").TrimEnd
                QUAL1 = dbget2("ARQUAL1").TrimEnd
                QUAL2 = dbget2("ARQUAL2").TrimEnd
                QUAL3 = dbget2("ARQUAL3").TrimEnd
                MatZus = dbget2("ARMATZUS").TrimEnd
                LIEFDATVON = dbget2("ARLIEFDATVON")
                LIEFDATBIS = dbget2("ARLIEFDATBIS")
                ARBEZ = dbget2("ARBEZ").TrimEnd

                ' The feature columns are turned into Booleans before they are stored; ARHBUKZ at
                ' HBU is stored as read, without conversion.
                ALO = CBool(dbget2("ARALO"))
                ANI = CBool(dbget2("ARANI"))
                BLU = CBool(dbget2("ARBLU"))
                BLW = CBool(dbget2("ARBLW"))
                BUN = CBool(dbget2("ARBUN"))
                ETH = CBool(dbget2("ARETH"))
                FOT = CBool(dbget2("ARFOT"))
                GRA = CBool(dbget2("ARGRA"))
                KAR = CBool(dbget2("ARKAR"))
                MARI = CBool(dbget2("ARMARI"))
                PAI = CBool(dbget2("ARPAI"))
                PLA = CBool(dbget2("ARPLA"))
                STK = CBool(dbget2("ARSTK"))
                STR = CBool(dbget2("ARSTR"))
                TUP = CBool(dbget2("ARTUP"))


                BAN = CBool(dbget2("ARBAN"))
                BLA = CBool(dbget2("ARBLA"))
                TRI = CBool(dbget2("ARTRI"))
                PUP = CBool(dbget2("ARPUP"))
                BUS = CBool(dbget2("ARBUS"))
                BUE = CBool(dbget2("ARBUE"))
                IBU = CBool(dbget2("ARIBU"))
                HUE = CBool(dbget2("ARHUE"))
                TSL = CBool(dbget2("ARTSL"))
                VSH = CBool(dbget2("ARVSH"))
                TRV = CBool(dbget2("ARTRV"))
                TAU = CBool(dbget2("ARTAU"))
                TAB = CBool(dbget2("ARTAB"))
                TWA = CBool(dbget2("ARTWA"))
                SCL = CBool(dbget2("ARSCL"))
                HSC = CBool(dbget2("ARHSC"))
                HBU = dbget2("ARHBUKZ")
                SPC = CBool(dbget2("ARSPC"))
                SUC = CBool(dbget2("ARSUC"))
                STU = CBool(dbget2("ARSTU"))
                HST = CBool(dbget2("ARHST"))
                HRU = CBool(dbget2("ARHRU"))
                TRU = CBool(dbget2("ARTRU"))
                KRU = CBool(dbget2("ARKRU"))
                SRU = CBool(dbget2("ARSRU"))
                KMV = CBool(dbget2("ARKMV"))
                PRDEND = CBool(dbget2("ARPRDEND"))
                ' Flyer positions are never delivery-set positions.
                LIEFSET = 0
                BSTPos += 1
                ' POS takes the running counter, so the row's position matches the order in which
                ' the reader returned it.
                POS = BSTPos
                Dim newRow As DataRowView = dvkopf_ean.AddNew
                newRow("ean") = EAN
                newRow("fir") = FIR
                newRow("sai") = SAI
                newRow("kol") = KOL
                newRow("MAR") = MAR
                newRow("pbr") = PBR
                newRow("art") = ART
                newRow("var") = VAR
                newRow("pos") = POS
                newRow("pgr") = PGR
                newRow("pgbez") = PGBEZ
                newRow("ser") = SER
                newRow("schnitt") = SCHNITT
                newRow("schnitt2") = SCHNITT2
                newRow("name") = ArtName
                newRow("katseite") = KatSeite
                newRow("Rang") = Rang
                newRow("FLY") = FLY
                newRow("FL2") = FL2
                newRow("EZT") = EZT
                newRow("CAB") = CAB
                newRow("CUL") = CUL
                newRow("MAC") = MAC
                newRow("UNI") = UNI
                newRow("NOS") = NOS
                newRow("MAS") = MAS
                newRow("MAT") = MAT
                newRow("BEA") = BEA
                newRow("Qual1") = QUAL1
                newRow("Qual2") = QUAL2
                newRow("Qual3") = QUAL3
                newRow("matzus") = MatZus
                newRow("liefdatvon") = LIEFDATVON
                newRow("liefdatbis") = LIEFDATBIS

                newRow("ALO") = ALO
                newRow("ANI") = ANI
                newRow("BLU") = BLU
                newRow("BLW") = BLW
                newRow("BUN") = BUN
                newRow("ETH") = ETH
                newRow("FOT") = FOT
                newRow("GRA") = GRA
                newRow("KAR") = KAR
                newRow("MARI") = MARI
                newRow("PAI") = PAI
                newRow("PLA") = PLA
                newRow("STK") = STK
                newRow("STR") = STR

                newRow("TUP") = TUP
                newRow("BAN") = BAN
                newRow("BLA") = BLA
                newRow("TRI") = TRI
                newRow("PUP") = PUP
                newRow("BUS") = BUS
                newRow("BUE") = BUE
                newRow("IBU") = IBU
                newRow("HUE") = HUE
                newRow("TSL") = TSL
                newRow("VSH") = VSH
                newRow("TRV") = TRV
                newRow("TAU") = TAU
                newRow("TAB") = TAB
                newRow("TWA") = TWA
                newRow("SCL") = SCL
                newRow("HSC") = HSC
                newRow("hbu") = HBU
                newRow("SPC") = SPC
                newRow("SUC") = SUC
                newRow("STU") = STU
                newRow("HST") = HST
                newRow("HRU") = HRU
                newRow("TRU") = TRU
                newRow("KRU") = KRU
                newRow("SRU") = SRU
                newRow("KMV") = KMV
                newRow("PRDEND") = PRDEND
                newRow("liefset") = LIEFSET
                newRow("ArtBSTTXT") = ""
                ' EndEdit commits the new row to dvkopf_ean before Add_ArtPOS is called for it.
                newRow.EndEdit()
                Me.Add_ArtPOS()
                ' The tab index is set again for every row, and the last assignment leaves the
                ' control on tab 2.
                K_aew.SelectedIndex = 2
            End While
            Finally
                ' The reader is closed in its own Finally so the connection can be closed
                ' afterwards even if a row conversion throws.
                reader2.Close()
            End Try
            Finally
                myConnection.Close()
                myConnection.Dispose()
            End Try
            ' The article shown is the one from the last row read. If the query returned nothing,
            ' the key variables keep whatever values they held before this call.
            show_Artikel(SAI, FIR, PBR, KOL, ART, VAR)
        End If
    End Sub
    Public Sub add_TOP()
        Dim lnkLink_Top As New LinkLabel
        ' The Tag carries a WHERE fragment that lnkLink_LinkClicked applies, here articles ranked
        ' 1 to 10; the event arguments are passed as Nothing.
        lnkLink_Top.Tag = "ARRANGVAR1 between 1 And 10 "
        lnkLink_LinkClicked(lnkLink_Top, Nothing)
    End Sub
    Public Sub add_NOS()
        Dim lnkLink_NOS As New LinkLabel
        ' The same handler is reused with a filter on the ARNOS flag.
        lnkLink_NOS.Tag = "ARNOS=1 "
        lnkLink_LinkClicked(lnkLink_NOS, Nothing)
    End Sub
    Public Sub changeFlyer2Top()
        ' The caption changes only from "F", and only once the order has positions; in every other
        ' state the call does nothing.
        If btnFlyer.Text = "F" And dsBestellung.ARTPOS.Count > 0 Then
            btnFlyer.Text = "T"
            ' The tooltip is put together from the translated "Top", a literal 10 and the
            ' translated "Artikel".
            C1SuperTooltip1.SetToolTip(btnFlyer, sprache("Top") & " 10 " & sprache("Artikel"))
        End If
    End Sub
End Class
End Namespace
