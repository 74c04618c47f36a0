Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BSTVWDataTable
        Inherits Global.System.Data.TypedTableBase(Of BSTVWRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BSTVW"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKUSRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKUSR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property USNAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSNAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKFIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKFIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKPBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKPBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BPSAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBPSAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINFO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKBSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKBST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKVERSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKVERSION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKERFDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKERFDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKZSTATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKZSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDNAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDNAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDLNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDLND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDSTAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDSTAAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDPLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKWRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKWRT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKWAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKWAE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKAEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKAEW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKGESCHLKZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKGESCHLKZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKDWDATVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKDWDATV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKDWDATBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKDWDATB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKZNACHLIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKZNACHLIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKAUSLIFDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKAUSLIFDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKVALUTADATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKVALUTADAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKVALUTATAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKVALUTATAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKDAUFNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKDAUFNR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKZNEUKDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKZNEUKDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKZNEULIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKZNEULIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKTFRDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKTFRDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKZTFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKZTFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NEUNAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEUNAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NEUORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEUORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BSTVWRow
            Get
                Return CType(Me.Rows(index),BSTVWRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBSTVWRow(ByVal row As BSTVWRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBSTVWRow(ByVal BKUSR As Integer, ByVal USNAM As String, ByVal BKFIR As Integer, ByVal BKPBR As Integer, ByVal PBBEZ As String, ByVal BPSAI As Integer, ByVal INFO As Boolean, ByVal BKBST As Integer, ByVal BKVERSION As Integer, ByVal BKERFDAT As Date, ByVal BKKZSTATUS As String, ByVal BKKDN As String, ByVal KDNAM As String, ByVal KDLND As String, ByVal KDSTAAT As String, ByVal KDPLZ As String, ByVal KDORT As String, ByVal BKMNG As Integer, ByVal BKWRT As Decimal, ByVal BKWAE As String, ByVal BKAEW As Integer, ByVal BKGESCHLKZ As String, ByVal BKKDWDATV As Date, ByVal BKKDWDATB As Date, ByVal BKKZNACHLIF As String, ByVal BKAUSLIFDAT As Date, ByVal BKVALUTADAT As Date, ByVal BKVALUTATAGE As Decimal, ByVal BKKDAUFNR As String, ByVal BKKZNEUKDN As String, ByVal BKKZNEULIF As String, ByVal BKTFRDAT As Date, ByVal BKKZTFR As Decimal, ByVal NEUNAM As String, ByVal NEUORT As String) As BSTVWRow
            Dim rowBSTVWRow As BSTVWRow = CType(Me.NewRow,BSTVWRow)
            Dim columnValuesArray() As Object = New Object() {BKUSR, USNAM, BKFIR, BKPBR, PBBEZ, BPSAI, INFO, BKBST, BKVERSION, BKERFDAT, BKKZSTATUS, BKKDN, KDNAM, KDLND, KDSTAAT, KDPLZ, KDORT, BKMNG, BKWRT, BKWAE, BKAEW, BKGESCHLKZ, BKKDWDATV, BKKDWDATB, BKKZNACHLIF, BKAUSLIFDAT, BKVALUTADAT, BKVALUTATAGE, BKKDAUFNR, BKKZNEUKDN, BKKZNEULIF, BKTFRDAT, BKKZTFR, NEUNAM, NEUORT}
            rowBSTVWRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBSTVWRow)
            Return rowBSTVWRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BSTVWDataTable = CType(MyBase.Clone,BSTVWDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BSTVWDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBKUSR = MyBase.Columns("BKUSR")
            Me.columnUSNAM = MyBase.Columns("USNAM")
            Me.columnBKFIR = MyBase.Columns("BKFIR")
            Me.columnBKPBR = MyBase.Columns("BKPBR")
            Me.columnPBBEZ = MyBase.Columns("PBBEZ")
            Me.columnBPSAI = MyBase.Columns("BPSAI")
            Me.columnINFO = MyBase.Columns("INFO")
            Me.columnBKBST = MyBase.Columns("BKBST")
            Me.columnBKVERSION = MyBase.Columns("BKVERSION")
            Me.columnBKERFDAT = MyBase.Columns("BKERFDAT")
            Me.columnBKKZSTATUS = MyBase.Columns("BKKZSTATUS")
            Me.columnBKKDN = MyBase.Columns("BKKDN")
            Me.columnKDNAM = MyBase.Columns("KDNAM")
            Me.columnKDLND = MyBase.Columns("KDLND")
            Me.columnKDSTAAT = MyBase.Columns("KDSTAAT")
            Me.columnKDPLZ = MyBase.Columns("KDPLZ")
            Me.columnKDORT = MyBase.Columns("KDORT")
            Me.columnBKMNG = MyBase.Columns("BKMNG")
            Me.columnBKWRT = MyBase.Columns("BKWRT")
            Me.columnBKWAE = MyBase.Columns("BKWAE")
            Me.columnBKAEW = MyBase.Columns("BKAEW")
            Me.columnBKGESCHLKZ = MyBase.Columns("BKGESCHLKZ")
            Me.columnBKKDWDATV = MyBase.Columns("BKKDWDATV")
            Me.columnBKKDWDATB = MyBase.Columns("BKKDWDATB")
            Me.columnBKKZNACHLIF = MyBase.Columns("BKKZNACHLIF")
            Me.columnBKAUSLIFDAT = MyBase.Columns("BKAUSLIFDAT")
            Me.columnBKVALUTADAT = MyBase.Columns("BKVALUTADAT")
            Me.columnBKVALUTATAGE = MyBase.Columns("BKVALUTATAGE")
            Me.columnBKKDAUFNR = MyBase.Columns("BKKDAUFNR")
            Me.columnBKKZNEUKDN = MyBase.Columns("BKKZNEUKDN")
            Me.columnBKKZNEULIF = MyBase.Columns("BKKZNEULIF")
            Me.columnBKTFRDAT = MyBase.Columns("BKTFRDAT")
            Me.columnBKKZTFR = MyBase.Columns("BKKZTFR")
            Me.columnNEUNAM = MyBase.Columns("NEUNAM")
            Me.columnNEUORT = MyBase.Columns("NEUORT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBKUSR = New Global.System.Data.DataColumn("BKUSR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKUSR)
            Me.columnUSNAM = New Global.System.Data.DataColumn("USNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSNAM)
            Me.columnBKFIR = New Global.System.Data.DataColumn("BKFIR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKFIR)
            Me.columnBKPBR = New Global.System.Data.DataColumn("BKPBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKPBR)
            Me.columnPBBEZ = New Global.System.Data.DataColumn("PBBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBBEZ)
            Me.columnBPSAI = New Global.System.Data.DataColumn("BPSAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBPSAI)
            Me.columnINFO = New Global.System.Data.DataColumn("INFO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINFO)
            Me.columnBKBST = New Global.System.Data.DataColumn("BKBST", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKBST)
            Me.columnBKVERSION = New Global.System.Data.DataColumn("BKVERSION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKVERSION)
            Me.columnBKERFDAT = New Global.System.Data.DataColumn("BKERFDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKERFDAT)
            Me.columnBKKZSTATUS = New Global.System.Data.DataColumn("BKKZSTATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZSTATUS)
            Me.columnBKKDN = New Global.System.Data.DataColumn("BKKDN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKDN)
            Me.columnKDNAM = New Global.System.Data.DataColumn("KDNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDNAM)
            Me.columnKDLND = New Global.System.Data.DataColumn("KDLND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDLND)
            Me.columnKDSTAAT = New Global.System.Data.DataColumn("KDSTAAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDSTAAT)
            Me.columnKDPLZ = New Global.System.Data.DataColumn("KDPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPLZ)
            Me.columnKDORT = New Global.System.Data.DataColumn("KDORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDORT)
            Me.columnBKMNG = New Global.System.Data.DataColumn("BKMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKMNG)
            Me.columnBKWRT = New Global.System.Data.DataColumn("BKWRT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKWRT)
            Me.columnBKWAE = New Global.System.Data.DataColumn("BKWAE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKWAE)
            Me.columnBKAEW = New Global.System.Data.DataColumn("BKAEW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKAEW)
            Me.columnBKGESCHLKZ = New Global.System.Data.DataColumn("BKGESCHLKZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKGESCHLKZ)
            Me.columnBKKDWDATV = New Global.System.Data.DataColumn("BKKDWDATV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKDWDATV)
            Me.columnBKKDWDATB = New Global.System.Data.DataColumn("BKKDWDATB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKDWDATB)
            Me.columnBKKZNACHLIF = New Global.System.Data.DataColumn("BKKZNACHLIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZNACHLIF)
            Me.columnBKAUSLIFDAT = New Global.System.Data.DataColumn("BKAUSLIFDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKAUSLIFDAT)
            Me.columnBKVALUTADAT = New Global.System.Data.DataColumn("BKVALUTADAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKVALUTADAT)
            Me.columnBKVALUTATAGE = New Global.System.Data.DataColumn("BKVALUTATAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKVALUTATAGE)
            Me.columnBKKDAUFNR = New Global.System.Data.DataColumn("BKKDAUFNR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKDAUFNR)
            Me.columnBKKZNEUKDN = New Global.System.Data.DataColumn("BKKZNEUKDN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZNEUKDN)
            Me.columnBKKZNEULIF = New Global.System.Data.DataColumn("BKKZNEULIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZNEULIF)
            Me.columnBKTFRDAT = New Global.System.Data.DataColumn("BKTFRDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKTFRDAT)
            Me.columnBKKZTFR = New Global.System.Data.DataColumn("BKKZTFR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZTFR)
            Me.columnNEUNAM = New Global.System.Data.DataColumn("NEUNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEUNAM)
            Me.columnNEUORT = New Global.System.Data.DataColumn("NEUORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEUORT)
            Me.columnINFO.DefaultValue = false
        End Sub
        
    End Class
    
End Class
End Namespace
