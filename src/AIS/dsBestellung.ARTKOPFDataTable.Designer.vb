Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTKOPFDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTKOPFRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddARTKOPFRow(ByVal ean As Long, ByVal fir As Short, ByVal sai As Short, ByVal kol As Short, ByVal MAR As Boolean, ByVal pbr As Short, ByVal art As Integer, ByVal var As Short, ByVal pos As Integer, ByVal pgr As Short, _
                    ByVal pgbez As String, ByVal name As String, ByVal katseite As Integer, ByVal Rang As Integer, ByVal FLY As Boolean, ByVal FL2 As Boolean, ByVal EZT As Boolean, ByVal CAB As Boolean, ByVal CUL As Boolean, ByVal MAC As Boolean, _
                    ByVal UNI As Boolean, ByVal NOS As Boolean, ByVal MAS As Boolean, ByVal MAT As Boolean, ByVal ser As Integer, ByVal schnitt As String, ByVal schnitt2 As String, ByVal matzus As String, ByVal Qual1 As String, ByVal Qual2 As String, _
                    ByVal Qual3 As String, ByVal liefdatvon As Date, ByVal liefdatbis As Date, ByVal ALO As Boolean, ByVal ANI As Boolean, ByVal BLU As Boolean, ByVal BLW As Boolean, ByVal BUN As Boolean, ByVal ETH As Boolean, _
                    ByVal FOT As Boolean, ByVal GRA As Boolean, ByVal KAR As Boolean, ByVal MARI As Boolean, ByVal PAI As Boolean, ByVal PLA As Boolean, ByVal STK As Boolean, ByVal STR As Boolean, _
                    ByVal TUP As Boolean, ByVal BEA As Boolean, ByVal BAN As Boolean, ByVal BLA As Boolean, ByVal TRI As Boolean, ByVal PUP As Boolean, ByVal BUS As Boolean, ByVal BUE As Boolean, _
                    ByVal IBU As Boolean, ByVal HUE As Boolean, ByVal hbu As String, ByVal TSL As Boolean, ByVal VSH As Boolean, ByVal TRV As Boolean, ByVal TAU As Boolean, ByVal TAB As Boolean, _
                    ByVal TWA As Boolean, ByVal SCL As Boolean, ByVal HSC As Boolean, ByVal SPC As Boolean, ByVal SUC As Boolean, ByVal STU As Boolean, ByVal HST As Boolean, ByVal HRU As Boolean, _
                    ByVal TRU As Boolean, ByVal KRU As Boolean, ByVal SRU As Boolean, ByVal KMV As Boolean, ByVal PRDEND As Boolean, ByVal liefset As Long, ByVal ArtBSTTXT As String) As ARTKOPFRow
            Dim rowARTKOPFRow As ARTKOPFRow = CType(Me.NewRow,ARTKOPFRow)
            Dim columnValuesArray() As Object = New Object() {ean, fir, sai, kol, MAR, pbr, art, var, pos, pgr, pgbez, name, katseite, Rang, FLY, FL2, EZT, CAB, CUL, MAC, UNI, NOS, MAS, MAT, ser, schnitt, schnitt2, matzus, Qual1, Qual2, Qual3, liefdatvon, liefdatbis, ALO, ANI, BLU, BLW, BUN, ETH, FOT, GRA, KAR, MARI, PAI, PLA, STK, STR, TUP, BEA, BAN, BLA, TRI, PUP, BUS, BUE, IBU, HUE, hbu, TSL, VSH, TRV, TAU, TAB, TWA, SCL, HSC, SPC, SUC, STU, HST, HRU, TRU, KRU, SRU, KMV, PRDEND, liefset, ArtBSTTXT}
            rowARTKOPFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARTKOPFRow)
            Return rowARTKOPFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARTKOPFDataTable = CType(MyBase.Clone,ARTKOPFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARTKOPFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnean = MyBase.Columns("ean")
            Me.columnfir = MyBase.Columns("fir")
            Me.columnsai = MyBase.Columns("sai")
            Me.columnkol = MyBase.Columns("kol")
            Me.columnMAR = MyBase.Columns("MAR")
            Me.columnpbr = MyBase.Columns("pbr")
            Me.columnart = MyBase.Columns("art")
            Me.columnvar = MyBase.Columns("var")
            Me.columnpos = MyBase.Columns("pos")
            Me.columnpgr = MyBase.Columns("pgr")
            Me.columnpgbez = MyBase.Columns("pgbez")
            Me.columnname = MyBase.Columns("name")
            Me.columnkatseite = MyBase.Columns("katseite")
            Me.columnRang = MyBase.Columns("Rang")
            Me.columnFLY = MyBase.Columns("FLY")
            Me.columnFL2 = MyBase.Columns("FL2")
            Me.columnEZT = MyBase.Columns("EZT")
            Me.columnCAB = MyBase.Columns("CAB")
            Me.columnCUL = MyBase.Columns("CUL")
            Me.columnMAC = MyBase.Columns("MAC")
            Me.columnUNI = MyBase.Columns("UNI")
            Me.columnNOS = MyBase.Columns("NOS")
            Me.columnMAS = MyBase.Columns("MAS")
            Me.columnMAT = MyBase.Columns("MAT")
            Me.columnser = MyBase.Columns("ser")
            Me.columnschnitt = MyBase.Columns("schnitt")
            Me.columnschnitt2 = MyBase.Columns("schnitt2")
            Me.columnmatzus = MyBase.Columns("matzus")
            Me.columnQual1 = MyBase.Columns("Qual1")
            Me.columnQual2 = MyBase.Columns("Qual2")
            Me.columnQual3 = MyBase.Columns("Qual3")
            Me.columnliefdatvon = MyBase.Columns("liefdatvon")
            Me.columnliefdatbis = MyBase.Columns("liefdatbis")
            Me.columnALO = MyBase.Columns("ALO")
            Me.columnANI = MyBase.Columns("ANI")
            Me.columnBLU = MyBase.Columns("BLU")
            Me.columnBLW = MyBase.Columns("BLW")
            Me.columnBUN = MyBase.Columns("BUN")
            Me.columnETH = MyBase.Columns("ETH")
            Me.columnFOT = MyBase.Columns("FOT")
            Me.columnGRA = MyBase.Columns("GRA")
            Me.columnKAR = MyBase.Columns("KAR")
            Me.columnMARI = MyBase.Columns("MARI")
            Me.columnPAI = MyBase.Columns("PAI")
            Me.columnPLA = MyBase.Columns("PLA")
            Me.columnSTK = MyBase.Columns("STK")
            Me.columnSTR = MyBase.Columns("STR")
            Me.columnTUP = MyBase.Columns("TUP")
            Me.columnBEA = MyBase.Columns("BEA")
            Me.columnBAN = MyBase.Columns("BAN")
            Me.columnBLA = MyBase.Columns("BLA")
            Me.columnTRI = MyBase.Columns("TRI")
            Me.columnPUP = MyBase.Columns("PUP")
            Me.columnBUS = MyBase.Columns("BUS")
            Me.columnBUE = MyBase.Columns("BUE")
            Me.columnIBU = MyBase.Columns("IBU")
            Me.columnHUE = MyBase.Columns("HUE")
            Me.columnhbu = MyBase.Columns("HBU")
            Me.columnTSL = MyBase.Columns("TSL")
            Me.columnVSH = MyBase.Columns("VSH")
            Me.columnTRV = MyBase.Columns("TRV")
            Me.columnTAU = MyBase.Columns("TAU")
            Me.columnTAB = MyBase.Columns("TAB")
            Me.columnTWA = MyBase.Columns("TWA")
            Me.columnSCL = MyBase.Columns("SCL")
            Me.columnHSC = MyBase.Columns("HSC")
            Me.columnSPC = MyBase.Columns("SPC")
            Me.columnSUC = MyBase.Columns("SUC")
            Me.columnSTU = MyBase.Columns("STU")
            Me.columnHST = MyBase.Columns("HST")
            Me.columnHRU = MyBase.Columns("HRU")
            Me.columnTRU = MyBase.Columns("TRU")
            Me.columnKRU = MyBase.Columns("KRU")
            Me.columnSRU = MyBase.Columns("SRU")
            Me.columnKMV = MyBase.Columns("KMV")
            Me.columnPRDEND = MyBase.Columns("PRDEND")
            Me.columnliefset = MyBase.Columns("liefset")
            Me.columnArtBSTTXT = MyBase.Columns("ArtBSTTXT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnean = New Global.System.Data.DataColumn("ean", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean)
            Me.columnfir = New Global.System.Data.DataColumn("fir", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfir)
            Me.columnsai = New Global.System.Data.DataColumn("sai", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsai)
            Me.columnkol = New Global.System.Data.DataColumn("kol", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkol)
            Me.columnMAR = New Global.System.Data.DataColumn("MAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAR)
            Me.columnpbr = New Global.System.Data.DataColumn("pbr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpbr)
            Me.columnart = New Global.System.Data.DataColumn("art", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnart)
            Me.columnvar = New Global.System.Data.DataColumn("var", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvar)
            Me.columnpos = New Global.System.Data.DataColumn("pos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpos)
            Me.columnpgr = New Global.System.Data.DataColumn("pgr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpgr)
            Me.columnpgbez = New Global.System.Data.DataColumn("pgbez", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpgbez)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnkatseite = New Global.System.Data.DataColumn("katseite", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkatseite)
            Me.columnRang = New Global.System.Data.DataColumn("Rang", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRang)
            Me.columnFLY = New Global.System.Data.DataColumn("FLY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLY)
            Me.columnFL2 = New Global.System.Data.DataColumn("FL2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL2)
            Me.columnEZT = New Global.System.Data.DataColumn("EZT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEZT)
            Me.columnCAB = New Global.System.Data.DataColumn("CAB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAB)
            Me.columnCUL = New Global.System.Data.DataColumn("CUL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUL)
            Me.columnMAC = New Global.System.Data.DataColumn("MAC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAC)
            Me.columnUNI = New Global.System.Data.DataColumn("UNI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNI)
            Me.columnNOS = New Global.System.Data.DataColumn("NOS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOS)
            Me.columnMAS = New Global.System.Data.DataColumn("MAS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAS)
            Me.columnMAT = New Global.System.Data.DataColumn("MAT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAT)
            Me.columnser = New Global.System.Data.DataColumn("ser", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnser)
            Me.columnschnitt = New Global.System.Data.DataColumn("schnitt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschnitt)
            Me.columnschnitt2 = New Global.System.Data.DataColumn("schnitt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschnitt2)
            Me.columnmatzus = New Global.System.Data.DataColumn("matzus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmatzus)
            Me.columnQual1 = New Global.System.Data.DataColumn("Qual1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQual1)
            Me.columnQual2 = New Global.System.Data.DataColumn("Qual2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQual2)
            Me.columnQual3 = New Global.System.Data.DataColumn("Qual3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQual3)
            Me.columnliefdatvon = New Global.System.Data.DataColumn("liefdatvon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnliefdatvon)
            Me.columnliefdatbis = New Global.System.Data.DataColumn("liefdatbis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnliefdatbis)
            Me.columnALO = New Global.System.Data.DataColumn("ALO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALO)
            Me.columnANI = New Global.System.Data.DataColumn("ANI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANI)
            Me.columnBLU = New Global.System.Data.DataColumn("BLU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLU)
            Me.columnBLW = New Global.System.Data.DataColumn("BLW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLW)
            Me.columnBUN = New Global.System.Data.DataColumn("BUN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUN)
            Me.columnETH = New Global.System.Data.DataColumn("ETH", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETH)
            Me.columnFOT = New Global.System.Data.DataColumn("FOT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOT)
            Me.columnGRA = New Global.System.Data.DataColumn("GRA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRA)
            Me.columnKAR = New Global.System.Data.DataColumn("KAR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAR)
            Me.columnMARI = New Global.System.Data.DataColumn("MARI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARI)
            Me.columnPAI = New Global.System.Data.DataColumn("PAI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAI)
            Me.columnPLA = New Global.System.Data.DataColumn("PLA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLA)
            Me.columnSTK = New Global.System.Data.DataColumn("STK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTK)
            Me.columnSTR = New Global.System.Data.DataColumn("STR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTR)
            Me.columnTUP = New Global.System.Data.DataColumn("TUP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUP)
            Me.columnBEA = New Global.System.Data.DataColumn("BEA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEA)
            Me.columnBAN = New Global.System.Data.DataColumn("BAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAN)
            Me.columnBLA = New Global.System.Data.DataColumn("BLA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLA)
            Me.columnTRI = New Global.System.Data.DataColumn("TRI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRI)
            Me.columnPUP = New Global.System.Data.DataColumn("PUP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUP)
            Me.columnBUS = New Global.System.Data.DataColumn("BUS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUS)
            Me.columnBUE = New Global.System.Data.DataColumn("BUE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUE)
            Me.columnIBU = New Global.System.Data.DataColumn("IBU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBU)
            Me.columnHUE = New Global.System.Data.DataColumn("HUE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHUE)
            Me.columnhbu = New Global.System.Data.DataColumn("HBU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnhbu.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "hbu")
            Me.columnhbu.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "hbuColumn")
            Me.columnhbu.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnhbu")
            Me.columnhbu.ExtendedProperties.Add("Generator_UserColumnName", "HBU")
            MyBase.Columns.Add(Me.columnhbu)
            Me.columnTSL = New Global.System.Data.DataColumn("TSL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSL)
            Me.columnVSH = New Global.System.Data.DataColumn("VSH", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVSH)
            Me.columnTRV = New Global.System.Data.DataColumn("TRV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRV)
            Me.columnTAU = New Global.System.Data.DataColumn("TAU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAU)
            Me.columnTAB = New Global.System.Data.DataColumn("TAB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAB)
            Me.columnTWA = New Global.System.Data.DataColumn("TWA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTWA)
            Me.columnSCL = New Global.System.Data.DataColumn("SCL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCL)
            Me.columnHSC = New Global.System.Data.DataColumn("HSC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSC)
            Me.columnSPC = New Global.System.Data.DataColumn("SPC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPC)
            Me.columnSUC = New Global.System.Data.DataColumn("SUC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUC)
            Me.columnSTU = New Global.System.Data.DataColumn("STU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTU)
            Me.columnHST = New Global.System.Data.DataColumn("HST", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHST)
            Me.columnHRU = New Global.System.Data.DataColumn("HRU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRU)
            Me.columnTRU = New Global.System.Data.DataColumn("TRU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRU)
            Me.columnKRU = New Global.System.Data.DataColumn("KRU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKRU)
            Me.columnSRU = New Global.System.Data.DataColumn("SRU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRU)
            Me.columnKMV = New Global.System.Data.DataColumn("KMV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKMV)
            Me.columnPRDEND = New Global.System.Data.DataColumn("PRDEND", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRDEND)
            Me.columnliefset = New Global.System.Data.DataColumn("liefset", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnliefset)
            Me.columnArtBSTTXT = New Global.System.Data.DataColumn("ArtBSTTXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtBSTTXT)
            Me.columnean.AllowDBNull = false
            Me.columnfir.AllowDBNull = false
            Me.columnsai.AllowDBNull = false
            Me.columnkol.AllowDBNull = false
            Me.columnMAR.DefaultValue = CType(0,Integer)
            Me.columnpbr.AllowDBNull = false
            Me.columnart.AllowDBNull = false
            Me.columnvar.AllowDBNull = false
            Me.columnpos.AllowDBNull = false
            Me.columnpgr.AllowDBNull = false
            Me.columnpgbez.AllowDBNull = false
            Me.columnFLY.DefaultValue = false
            Me.columnFL2.DefaultValue = false
            Me.columnEZT.DefaultValue = false
            Me.columnCAB.DefaultValue = false
            Me.columnCUL.DefaultValue = false
            Me.columnMAC.DefaultValue = false
            Me.columnUNI.DefaultValue = false
            Me.columnNOS.DefaultValue = false
            Me.columnMAS.DefaultValue = false
            Me.columnMAT.DefaultValue = false
            Me.columnmatzus.AllowDBNull = false
            Me.columnliefdatvon.AllowDBNull = false
            Me.columnALO.DefaultValue = false
            Me.columnANI.DefaultValue = false
            Me.columnBLU.DefaultValue = false
            Me.columnBLW.DefaultValue = false
            Me.columnBUN.DefaultValue = false
            Me.columnETH.DefaultValue = false
            Me.columnFOT.DefaultValue = false
            Me.columnGRA.DefaultValue = false
            Me.columnKAR.DefaultValue = false
            Me.columnMARI.DefaultValue = false
            Me.columnPAI.DefaultValue = false
            Me.columnPLA.DefaultValue = false
            Me.columnSTK.DefaultValue = false
            Me.columnSTR.DefaultValue = false
            Me.columnTUP.DefaultValue = false
            Me.columnBEA.DefaultValue = false
            Me.columnBAN.DefaultValue = false
            Me.columnBLA.DefaultValue = false
            Me.columnTRI.DefaultValue = false
            Me.columnPUP.DefaultValue = false
            Me.columnBUS.DefaultValue = false
            Me.columnBUE.DefaultValue = false
            Me.columnIBU.DefaultValue = false
            Me.columnHUE.DefaultValue = false
            Me.columnhbu.DefaultValue = "K"
            Me.columnTSL.DefaultValue = false
            Me.columnVSH.DefaultValue = false
            Me.columnTRV.DefaultValue = false
            Me.columnTAU.DefaultValue = false
            Me.columnTAB.DefaultValue = false
            Me.columnTWA.DefaultValue = false
            Me.columnSCL.DefaultValue = false
            Me.columnHSC.DefaultValue = false
            Me.columnSPC.DefaultValue = false
            Me.columnSUC.DefaultValue = false
            Me.columnSTU.DefaultValue = false
            Me.columnHST.DefaultValue = false
            Me.columnHRU.DefaultValue = false
            Me.columnTRU.DefaultValue = false
            Me.columnKRU.DefaultValue = false
            Me.columnSRU.DefaultValue = false
            Me.columnKMV.DefaultValue = false
            Me.columnPRDEND.DefaultValue = false
            Me.columnliefset.AllowDBNull = false
            Me.columnArtBSTTXT.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewARTKOPFRow() As ARTKOPFRow
            Return CType(Me.NewRow,ARTKOPFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARTKOPFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARTKOPFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARTKOPFRowChangedEvent) Is Nothing) Then
                RaiseEvent ARTKOPFRowChanged(Me, New ARTKOPFRowChangeEvent(CType(e.Row,ARTKOPFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARTKOPFRowChangingEvent) Is Nothing) Then
                RaiseEvent ARTKOPFRowChanging(Me, New ARTKOPFRowChangeEvent(CType(e.Row,ARTKOPFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARTKOPFRowDeletedEvent) Is Nothing) Then
                RaiseEvent ARTKOPFRowDeleted(Me, New ARTKOPFRowChangeEvent(CType(e.Row,ARTKOPFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARTKOPFRowDeletingEvent) Is Nothing) Then
                RaiseEvent ARTKOPFRowDeleting(Me, New ARTKOPFRowChangeEvent(CType(e.Row,ARTKOPFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveARTKOPFRow(ByVal row As ARTKOPFRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsBestellung = New dsBestellung()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ARTKOPFDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
