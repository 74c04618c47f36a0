Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KundenlisteDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundenlisteRow)
        
        Private columnKDKDN As Global.System.Data.DataColumn
        
        Private columnKDNAM As Global.System.Data.DataColumn
        
        Private columnKDSTR As Global.System.Data.DataColumn
        
        Private columnKDLND As Global.System.Data.DataColumn
        
        Private columnKDSTATE As Global.System.Data.DataColumn
        
        Private columnKDPLZ As Global.System.Data.DataColumn
        
        Private columnKDORT As Global.System.Data.DataColumn
        
        Private columnAKWAEKZ As Global.System.Data.DataColumn
        
        Private columnSAI_1 As Global.System.Data.DataColumn
        
        Private columnSAI_2 As Global.System.Data.DataColumn
        
        Private columnSAI_3 As Global.System.Data.DataColumn
        
        Private columnSAI_4 As Global.System.Data.DataColumn
        
        Private columnSAI_5 As Global.System.Data.DataColumn
        
        Private columnPBR_1 As Global.System.Data.DataColumn
        
        Private columnPBR_2 As Global.System.Data.DataColumn
        
        Private columnPBR_3 As Global.System.Data.DataColumn
        
        Private columnPBR_4 As Global.System.Data.DataColumn
        
        Private columnPBR_5 As Global.System.Data.DataColumn
        
        Private columnNOS_ANT As Global.System.Data.DataColumn
        
        Private columnCUL_ANT As Global.System.Data.DataColumn
        
        Private columnLJOFFENMNG As Global.System.Data.DataColumn
        
        Private columnLJOFFENEUR As Global.System.Data.DataColumn
        
        Private columnVJOFFENMNG As Global.System.Data.DataColumn
        
        Private columnVJOFFENEUR As Global.System.Data.DataColumn
        
        Private columnKBANZ As Global.System.Data.DataColumn
        
        Private columnKBLASTDAT As Global.System.Data.DataColumn
        
        Private columnKDFIBUINFO As Global.System.Data.DataColumn
        
        Private columnKDFIBUKENN As Global.System.Data.DataColumn
        
        Private columnKPANSPR As Global.System.Data.DataColumn
        
        Private columnKPTEL As Global.System.Data.DataColumn
        
        Private columnKDWWW As Global.System.Data.DataColumn
        
        Private columnKDEMAIL As Global.System.Data.DataColumn
        
        Private columnKDRCHEMAIL As Global.System.Data.DataColumn
        
        Private columnKDAKTDAT As Global.System.Data.DataColumn
        
        Private columnKFOFFEN As Global.System.Data.DataColumn
        
        Private columnKFWAE As Global.System.Data.DataColumn
        
        Private columnKFMAHNST As Global.System.Data.DataColumn
        
        Private columnKFLMAHNDAT As Global.System.Data.DataColumn
        
        Private columnMARKERCOLOR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kundenliste"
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
        Public ReadOnly Property KDKDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDKDN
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
        Public ReadOnly Property KDSTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDSTR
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
        Public ReadOnly Property KDSTATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDSTATE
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
        Public ReadOnly Property AKWAEKZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAKWAEKZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SAI_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAI_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SAI_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAI_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SAI_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAI_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SAI_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAI_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SAI_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAI_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBR_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBR_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBR_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBR_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBR_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NOS_ANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOS_ANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUL_ANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUL_ANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LJOFFENMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLJOFFENMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LJOFFENEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLJOFFENEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VJOFFENMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVJOFFENMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VJOFFENEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVJOFFENEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KBANZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKBANZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KBLASTDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKBLASTDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDFIBUINFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDFIBUINFO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDFIBUKENNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDFIBUKENN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPANSPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPANSPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDWWW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDEMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDRCHEMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDRCHEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDAKTDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDAKTDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFOFFENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFOFFEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFWAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFWAE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFMAHNSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFMAHNST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFLMAHNDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFLMAHNDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MARKERCOLORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARKERCOLOR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KundenlisteRow
            Get
                Return CType(Me.Rows(index),KundenlisteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundenlisteRowChanging As KundenlisteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundenlisteRowChanged As KundenlisteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundenlisteRowDeleting As KundenlisteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundenlisteRowDeleted As KundenlisteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKundenlisteRow(ByVal row As KundenlisteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKundenlisteRow( _
                    ByVal KDKDN As Integer,  _
                    ByVal KDNAM As String,  _
                    ByVal KDSTR As String,  _
                    ByVal KDLND As String,  _
                    ByVal KDSTATE As String,  _
                    ByVal KDPLZ As String,  _
                    ByVal KDORT As String,  _
                    ByVal AKWAEKZ As String,  _
                    ByVal SAI_1 As Decimal,  _
                    ByVal SAI_2 As Decimal,  _
                    ByVal SAI_3 As Decimal,  _
                    ByVal SAI_4 As Decimal,  _
                    ByVal SAI_5 As Decimal,  _
                    ByVal PBR_1 As Boolean,  _
                    ByVal PBR_2 As Boolean,  _
                    ByVal PBR_3 As Boolean,  _
                    ByVal PBR_4 As Boolean,  _
                    ByVal PBR_5 As Boolean,  _
                    ByVal NOS_ANT As Decimal,  _
                    ByVal CUL_ANT As Decimal,  _
                    ByVal LJOFFENMNG As Integer,  _
                    ByVal LJOFFENEUR As Decimal,  _
                    ByVal VJOFFENMNG As Integer,  _
                    ByVal VJOFFENEUR As Decimal,  _
                    ByVal KBANZ As Integer,  _
                    ByVal KBLASTDAT As Date,  _
                    ByVal KDFIBUINFO As String,  _
                    ByVal KDFIBUKENN As String,  _
                    ByVal KPANSPR As String,  _
                    ByVal KPTEL As String,  _
                    ByVal KDWWW As String,  _
                    ByVal KDEMAIL As String,  _
                    ByVal KDRCHEMAIL As String,  _
                    ByVal KDAKTDAT As Date,  _
                    ByVal KFOFFEN As Decimal,  _
                    ByVal KFWAE As String,  _
                    ByVal KFMAHNST As Decimal,  _
                    ByVal KFLMAHNDAT As Date,  _
                    ByVal MARKERCOLOR As String) As KundenlisteRow
            Dim rowKundenlisteRow As KundenlisteRow = CType(Me.NewRow,KundenlisteRow)
            Dim columnValuesArray() As Object = New Object() {KDKDN, KDNAM, KDSTR, KDLND, KDSTATE, KDPLZ, KDORT, AKWAEKZ, SAI_1, SAI_2, SAI_3, SAI_4, SAI_5, PBR_1, PBR_2, PBR_3, PBR_4, PBR_5, NOS_ANT, CUL_ANT, LJOFFENMNG, LJOFFENEUR, VJOFFENMNG, VJOFFENEUR, KBANZ, KBLASTDAT, KDFIBUINFO, KDFIBUKENN, KPANSPR, KPTEL, KDWWW, KDEMAIL, KDRCHEMAIL, KDAKTDAT, KFOFFEN, KFWAE, KFMAHNST, KFLMAHNDAT, MARKERCOLOR}
            rowKundenlisteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKundenlisteRow)
            Return rowKundenlisteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KundenlisteDataTable = CType(MyBase.Clone,KundenlisteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KundenlisteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKDKDN = MyBase.Columns("KDKDN")
            Me.columnKDNAM = MyBase.Columns("KDNAM")
            Me.columnKDSTR = MyBase.Columns("KDSTR")
            Me.columnKDLND = MyBase.Columns("KDLND")
            Me.columnKDSTATE = MyBase.Columns("KDSTATE")
            Me.columnKDPLZ = MyBase.Columns("KDPLZ")
            Me.columnKDORT = MyBase.Columns("KDORT")
            Me.columnAKWAEKZ = MyBase.Columns("AKWAEKZ")
            Me.columnSAI_1 = MyBase.Columns("SAI_1")
            Me.columnSAI_2 = MyBase.Columns("SAI_2")
            Me.columnSAI_3 = MyBase.Columns("SAI_3")
            Me.columnSAI_4 = MyBase.Columns("SAI_4")
            Me.columnSAI_5 = MyBase.Columns("SAI_5")
            Me.columnPBR_1 = MyBase.Columns("PBR_1")
            Me.columnPBR_2 = MyBase.Columns("PBR_2")
            Me.columnPBR_3 = MyBase.Columns("PBR_3")
            Me.columnPBR_4 = MyBase.Columns("PBR_4")
            Me.columnPBR_5 = MyBase.Columns("PBR_5")
            Me.columnNOS_ANT = MyBase.Columns("NOS_ANT")
            Me.columnCUL_ANT = MyBase.Columns("CUL_ANT")
            Me.columnLJOFFENMNG = MyBase.Columns("LJOFFENMNG")
            Me.columnLJOFFENEUR = MyBase.Columns("LJOFFENEUR")
            Me.columnVJOFFENMNG = MyBase.Columns("VJOFFENMNG")
            Me.columnVJOFFENEUR = MyBase.Columns("VJOFFENEUR")
            Me.columnKBANZ = MyBase.Columns("KBANZ")
            Me.columnKBLASTDAT = MyBase.Columns("KBLASTDAT")
            Me.columnKDFIBUINFO = MyBase.Columns("KDFIBUINFO")
            Me.columnKDFIBUKENN = MyBase.Columns("KDFIBUKENN")
            Me.columnKPANSPR = MyBase.Columns("KPANSPR")
            Me.columnKPTEL = MyBase.Columns("KPTEL")
            Me.columnKDWWW = MyBase.Columns("KDWWW")
            Me.columnKDEMAIL = MyBase.Columns("KDEMAIL")
            Me.columnKDRCHEMAIL = MyBase.Columns("KDRCHEMAIL")
            Me.columnKDAKTDAT = MyBase.Columns("KDAKTDAT")
            Me.columnKFOFFEN = MyBase.Columns("KFOFFEN")
            Me.columnKFWAE = MyBase.Columns("KFWAE")
            Me.columnKFMAHNST = MyBase.Columns("KFMAHNST")
            Me.columnKFLMAHNDAT = MyBase.Columns("KFLMAHNDAT")
            Me.columnMARKERCOLOR = MyBase.Columns("MARKERCOLOR")
        End Sub
        
    End Class
    
End Class
End Namespace
