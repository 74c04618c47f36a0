Namespace AIS
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Kundenliste_SIKDataTable
        Inherits Global.System.Data.TypedTableBase(Of Kundenliste_SIKRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kundenliste_SIKRow
            Get
                Return CType(Me.Rows(index),Kundenliste_SIKRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kundenliste_SIKRowChanging As Kundenliste_SIKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kundenliste_SIKRowChanged As Kundenliste_SIKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kundenliste_SIKRowDeleting As Kundenliste_SIKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kundenliste_SIKRowDeleted As Kundenliste_SIKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKundenliste_SIKRow(ByVal row As Kundenliste_SIKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKundenliste_SIKRow( _
                    ByVal KDKDN As Integer,  _
                    ByVal KDNAM As String,  _
                    ByVal KDNAM2 As String,  _
                    ByVal KDNAM3 As String,  _
                    ByVal KDANSPR As String,  _
                    ByVal KDSTR As String,  _
                    ByVal KDLND As String,  _
                    ByVal KDSTATE As String,  _
                    ByVal KDPLZ As String,  _
                    ByVal KDORT As String,  _
                    ByVal KDPOSTFACH As String,  _
                    ByVal KDGEOLAT As Decimal,  _
                    ByVal KDGEOLNG As Decimal,  _
                    ByVal KCGEOLVL1 As String,  _
                    ByVal PBR_SM As Boolean,  _
                    ByVal PBR_SF As Boolean,  _
                    ByVal PBR_OL As Boolean,  _
                    ByVal PBR_OP As Boolean,  _
                    ByVal PBR_WB As Boolean,  _
                    ByVal KPTEL As String,  _
                    ByVal KPPRIO As String,  _
                    ByVal KPWERBEKZ As String,  _
                    ByVal AE_LJ As Decimal,  _
                    ByVal AE_VJ As Decimal,  _
                    ByVal AE_FS_LJ As Decimal,  _
                    ByVal AE_FS_VJ As Decimal,  _
                    ByVal AE_TR_LJ As Decimal,  _
                    ByVal AE_TR_VJ As Decimal,  _
                    ByVal KDUID As String,  _
                    ByVal KDALLGINFO As String,  _
                    ByVal KDFIBUINFO As String,  _
                    ByVal KDFIBUKENN As String,  _
                    ByVal KDWWW As String,  _
                    ByVal KDEMAIL As String,  _
                    ByVal KDAKTDAT As Date,  _
                    ByVal KFOFFEN As Decimal,  _
                    ByVal KFWAE As String,  _
                    ByVal KFMAHNST As Decimal,  _
                    ByVal KFLMAHNDAT As Date,  _
                    ByVal MARKERCOLOR As String) As Kundenliste_SIKRow
            Dim rowKundenliste_SIKRow As Kundenliste_SIKRow = CType(Me.NewRow,Kundenliste_SIKRow)
            Dim columnValuesArray() As Object = New Object() {KDKDN, KDNAM, KDNAM2, KDNAM3, KDANSPR, KDSTR, KDLND, KDSTATE, KDPLZ, KDORT, KDPOSTFACH, KDGEOLAT, KDGEOLNG, KCGEOLVL1, PBR_SM, PBR_SF, PBR_OL, PBR_OP, PBR_WB, KPTEL, KPPRIO, KPWERBEKZ, AE_LJ, AE_VJ, AE_FS_LJ, AE_FS_VJ, AE_TR_LJ, AE_TR_VJ, KDUID, KDALLGINFO, KDFIBUINFO, KDFIBUKENN, KDWWW, KDEMAIL, KDAKTDAT, KFOFFEN, KFWAE, KFMAHNST, KFLMAHNDAT, MARKERCOLOR}
            rowKundenliste_SIKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKundenliste_SIKRow)
            Return rowKundenliste_SIKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Kundenliste_SIKDataTable = CType(MyBase.Clone,Kundenliste_SIKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Kundenliste_SIKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKDKDN = MyBase.Columns("KDKDN")
            Me.columnKDNAM = MyBase.Columns("KDNAM")
            Me.columnKDNAM2 = MyBase.Columns("KDNAM2")
            Me.columnKDNAM3 = MyBase.Columns("KDNAM3")
            Me.columnKDANSPR = MyBase.Columns("KDANSPR")
            Me.columnKDSTR = MyBase.Columns("KDSTR")
            Me.columnKDLND = MyBase.Columns("KDLND")
            Me.columnKDSTATE = MyBase.Columns("KDSTATE")
            Me.columnKDPLZ = MyBase.Columns("KDPLZ")
            Me.columnKDORT = MyBase.Columns("KDORT")
            Me.columnKDPOSTFACH = MyBase.Columns("KDPOSTFACH")
            Me.columnKDGEOLAT = MyBase.Columns("KDGEOLAT")
            Me.columnKDGEOLNG = MyBase.Columns("KDGEOLNG")
            Me.columnKCGEOLVL1 = MyBase.Columns("KCGEOLVL1")
            Me.columnPBR_SM = MyBase.Columns("PBR_SM")
            Me.columnPBR_SF = MyBase.Columns("PBR_SF")
            Me.columnPBR_OL = MyBase.Columns("PBR_OL")
            Me.columnPBR_OP = MyBase.Columns("PBR_OP")
            Me.columnPBR_WB = MyBase.Columns("PBR_WB")
            Me.columnKPTEL = MyBase.Columns("KPTEL")
            Me.columnKPPRIO = MyBase.Columns("KPPRIO")
            Me.columnKPWERBEKZ = MyBase.Columns("KPWERBEKZ")
            Me.columnAE_LJ = MyBase.Columns("AE_LJ")
            Me.columnAE_VJ = MyBase.Columns("AE_VJ")
            Me.columnAE_FS_LJ = MyBase.Columns("AE_FS_LJ")
            Me.columnAE_FS_VJ = MyBase.Columns("AE_FS_VJ")
            Me.columnAE_TR_LJ = MyBase.Columns("AE_TR_LJ")
            Me.columnAE_TR_VJ = MyBase.Columns("AE_TR_VJ")
            Me.columnKDUID = MyBase.Columns("KDUID")
            Me.columnKDALLGINFO = MyBase.Columns("KDALLGINFO")
            Me.columnKDFIBUINFO = MyBase.Columns("KDFIBUINFO")
            Me.columnKDFIBUKENN = MyBase.Columns("KDFIBUKENN")
            Me.columnKDWWW = MyBase.Columns("KDWWW")
            Me.columnKDEMAIL = MyBase.Columns("KDEMAIL")
            Me.columnKDAKTDAT = MyBase.Columns("KDAKTDAT")
            Me.columnKFOFFEN = MyBase.Columns("KFOFFEN")
            Me.columnKFWAE = MyBase.Columns("KFWAE")
            Me.columnKFMAHNST = MyBase.Columns("KFMAHNST")
            Me.columnKFLMAHNDAT = MyBase.Columns("KFLMAHNDAT")
            Me.columnMARKERCOLOR = MyBase.Columns("MARKERCOLOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKDKDN = New Global.System.Data.DataColumn("KDKDN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDKDN)
            Me.columnKDNAM = New Global.System.Data.DataColumn("KDNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDNAM)
            Me.columnKDNAM2 = New Global.System.Data.DataColumn("KDNAM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDNAM2)
            Me.columnKDNAM3 = New Global.System.Data.DataColumn("KDNAM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDNAM3)
            Me.columnKDANSPR = New Global.System.Data.DataColumn("KDANSPR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDANSPR)
            Me.columnKDSTR = New Global.System.Data.DataColumn("KDSTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDSTR)
            Me.columnKDLND = New Global.System.Data.DataColumn("KDLND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDLND)
            Me.columnKDSTATE = New Global.System.Data.DataColumn("KDSTATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDSTATE)
            Me.columnKDPLZ = New Global.System.Data.DataColumn("KDPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPLZ)
            Me.columnKDORT = New Global.System.Data.DataColumn("KDORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDORT)
            Me.columnKDPOSTFACH = New Global.System.Data.DataColumn("KDPOSTFACH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPOSTFACH)
            Me.columnKDGEOLAT = New Global.System.Data.DataColumn("KDGEOLAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDGEOLAT)
            Me.columnKDGEOLNG = New Global.System.Data.DataColumn("KDGEOLNG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDGEOLNG)
            Me.columnKCGEOLVL1 = New Global.System.Data.DataColumn("KCGEOLVL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKCGEOLVL1)
            Me.columnPBR_SM = New Global.System.Data.DataColumn("PBR_SM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_SM)
            Me.columnPBR_SF = New Global.System.Data.DataColumn("PBR_SF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_SF)
            Me.columnPBR_OL = New Global.System.Data.DataColumn("PBR_OL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_OL)
            Me.columnPBR_OP = New Global.System.Data.DataColumn("PBR_OP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_OP)
            Me.columnPBR_WB = New Global.System.Data.DataColumn("PBR_WB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_WB)
            Me.columnKPTEL = New Global.System.Data.DataColumn("KPTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPTEL)
            Me.columnKPPRIO = New Global.System.Data.DataColumn("KPPRIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPPRIO)
            Me.columnKPWERBEKZ = New Global.System.Data.DataColumn("KPWERBEKZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPWERBEKZ)
            Me.columnAE_LJ = New Global.System.Data.DataColumn("AE_LJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAE_LJ)
            Me.columnAE_VJ = New Global.System.Data.DataColumn("AE_VJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAE_VJ)
            Me.columnAE_FS_LJ = New Global.System.Data.DataColumn("AE_FS_LJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAE_FS_LJ)
            Me.columnAE_FS_VJ = New Global.System.Data.DataColumn("AE_FS_VJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAE_FS_VJ)
            Me.columnAE_TR_LJ = New Global.System.Data.DataColumn("AE_TR_LJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAE_TR_LJ)
            Me.columnAE_TR_VJ = New Global.System.Data.DataColumn("AE_TR_VJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAE_TR_VJ)
            Me.columnKDUID = New Global.System.Data.DataColumn("KDUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDUID)
            Me.columnKDALLGINFO = New Global.System.Data.DataColumn("KDALLGINFO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDALLGINFO)
            Me.columnKDFIBUINFO = New Global.System.Data.DataColumn("KDFIBUINFO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDFIBUINFO)
            Me.columnKDFIBUKENN = New Global.System.Data.DataColumn("KDFIBUKENN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDFIBUKENN)
            Me.columnKDWWW = New Global.System.Data.DataColumn("KDWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDWWW)
            Me.columnKDEMAIL = New Global.System.Data.DataColumn("KDEMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDEMAIL)
            Me.columnKDAKTDAT = New Global.System.Data.DataColumn("KDAKTDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDAKTDAT)
            Me.columnKFOFFEN = New Global.System.Data.DataColumn("KFOFFEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFOFFEN)
            Me.columnKFWAE = New Global.System.Data.DataColumn("KFWAE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFWAE)
            Me.columnKFMAHNST = New Global.System.Data.DataColumn("KFMAHNST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFMAHNST)
            Me.columnKFLMAHNDAT = New Global.System.Data.DataColumn("KFLMAHNDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFLMAHNDAT)
            Me.columnMARKERCOLOR = New Global.System.Data.DataColumn("MARKERCOLOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARKERCOLOR)
            Me.columnKDKDN.AllowDBNull = false
            Me.columnKDNAM.AllowDBNull = false
            Me.columnKDNAM2.AllowDBNull = false
            Me.columnKDNAM3.AllowDBNull = false
            Me.columnKDALLGINFO.Caption = "KDALLGINGO"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKundenliste_SIKRow() As Kundenliste_SIKRow
            Return CType(Me.NewRow,Kundenliste_SIKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Kundenliste_SIKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Kundenliste_SIKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Kundenliste_SIKRowChangedEvent) Is Nothing) Then
                RaiseEvent Kundenliste_SIKRowChanged(Me, New Kundenliste_SIKRowChangeEvent(CType(e.Row,Kundenliste_SIKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Kundenliste_SIKRowChangingEvent) Is Nothing) Then
                RaiseEvent Kundenliste_SIKRowChanging(Me, New Kundenliste_SIKRowChangeEvent(CType(e.Row,Kundenliste_SIKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Kundenliste_SIKRowDeletedEvent) Is Nothing) Then
                RaiseEvent Kundenliste_SIKRowDeleted(Me, New Kundenliste_SIKRowChangeEvent(CType(e.Row,Kundenliste_SIKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Kundenliste_SIKRowDeletingEvent) Is Nothing) Then
                RaiseEvent Kundenliste_SIKRowDeleting(Me, New Kundenliste_SIKRowChangeEvent(CType(e.Row,Kundenliste_SIKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKundenliste_SIKRow(ByVal row As Kundenliste_SIKRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsKunden = New dsKunden()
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
            attribute2.FixedValue = "Kundenliste_SIKDataTable"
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KundenRow
        Inherits Global.System.Data.DataRow
        
        Private tableKunden As KundenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKunden = CType(Me.Table,KundenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDKDN() As Decimal
            Get
                Return CType(Me(Me.tableKunden.KDKDNColumn),Decimal)
            End Get
            Set
                Me(Me.tableKunden.KDKDNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
