Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AufPosDataTable
        Inherits Global.System.Data.TypedTableBase(Of AufPosRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AufPosRowDeleted As AufPosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAufPosRow(ByVal row As AufPosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAufPosRow( _
                    ByVal APAUFKEY As String,  _
                    ByVal APAUF As Integer,  _
                    ByVal APSAI As Integer,  _
                    ByVal APPBR As Integer,  _
                    ByVal APPOS As Decimal,  _
                    ByVal APPGR As Integer,  _
                    ByVal PGBEZ As String,  _
                    ByVal ARMAR As Integer,  _
                    ByVal APART As String,  _
                    ByVal ARBEZ As String,  _
                    ByVal APFARBE As Integer,  _
                    ByVal FBBEZ As String,  _
                    ByVal APSET As Integer,  _
                    ByVal ARKATSEITE As Integer,  _
                    ByVal AP2GROESSE As String,  _
                    ByVal AP2CUP As String,  _
                    ByVal APMNG As Integer,  _
                    ByVal APFAKTMNG As Integer,  _
                    ByVal APLPREUR As Decimal,  _
                    ByVal APEUR As Decimal,  _
                    ByVal APWAE As Decimal,  _
                    ByVal BILD_PFAD As String) As AufPosRow
            Dim rowAufPosRow As AufPosRow = CType(Me.NewRow,AufPosRow)
            Dim columnValuesArray() As Object = New Object() {APAUFKEY, APAUF, APSAI, APPBR, APPOS, APPGR, PGBEZ, ARMAR, APART, ARBEZ, APFARBE, FBBEZ, APSET, ARKATSEITE, AP2GROESSE, AP2CUP, APMNG, APFAKTMNG, APLPREUR, APEUR, APWAE, BILD_PFAD}
            rowAufPosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAufPosRow)
            Return rowAufPosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AufPosDataTable = CType(MyBase.Clone,AufPosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AufPosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAPAUFKEY = MyBase.Columns("APAUFKEY")
            Me.columnAPAUF = MyBase.Columns("APAUF")
            Me.columnAPSAI = MyBase.Columns("APSAI")
            Me.columnAPPBR = MyBase.Columns("APPBR")
            Me.columnAPPOS = MyBase.Columns("APPOS")
            Me.columnAPPGR = MyBase.Columns("APPGR")
            Me.columnPGBEZ = MyBase.Columns("PGBEZ")
            Me.columnARMAR = MyBase.Columns("ARMAR")
            Me.columnAPART = MyBase.Columns("APART")
            Me.columnARBEZ = MyBase.Columns("ARBEZ")
            Me.columnAPFARBE = MyBase.Columns("APFARBE")
            Me.columnFBBEZ = MyBase.Columns("FBBEZ")
            Me.columnAPSET = MyBase.Columns("APSET")
            Me.columnARKATSEITE = MyBase.Columns("ARKATSEITE")
            Me.columnAP2GROESSE = MyBase.Columns("AP2GROESSE")
            Me.columnAP2CUP = MyBase.Columns("AP2CUP")
            Me.columnAPMNG = MyBase.Columns("APMNG")
            Me.columnAPFAKTMNG = MyBase.Columns("APFAKTMNG")
            Me.columnAPLPREUR = MyBase.Columns("APLPREUR")
            Me.columnAPEUR = MyBase.Columns("APEUR")
            Me.columnAPWAE = MyBase.Columns("APWAE")
            Me.columnBILD_PFAD = MyBase.Columns("BILD_PFAD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAPAUFKEY = New Global.System.Data.DataColumn("APAUFKEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPAUFKEY)
            Me.columnAPAUF = New Global.System.Data.DataColumn("APAUF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPAUF)
            Me.columnAPSAI = New Global.System.Data.DataColumn("APSAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPSAI)
            Me.columnAPPBR = New Global.System.Data.DataColumn("APPBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPBR)
            Me.columnAPPOS = New Global.System.Data.DataColumn("APPOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPOS)
            Me.columnAPPGR = New Global.System.Data.DataColumn("APPGR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPGR)
            Me.columnPGBEZ = New Global.System.Data.DataColumn("PGBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPGBEZ)
            Me.columnARMAR = New Global.System.Data.DataColumn("ARMAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARMAR)
            Me.columnAPART = New Global.System.Data.DataColumn("APART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPART)
            Me.columnARBEZ = New Global.System.Data.DataColumn("ARBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARBEZ)
            Me.columnAPFARBE = New Global.System.Data.DataColumn("APFARBE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPFARBE)
            Me.columnFBBEZ = New Global.System.Data.DataColumn("FBBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFBBEZ)
            Me.columnAPSET = New Global.System.Data.DataColumn("APSET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPSET)
            Me.columnARKATSEITE = New Global.System.Data.DataColumn("ARKATSEITE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARKATSEITE)
            Me.columnAP2GROESSE = New Global.System.Data.DataColumn("AP2GROESSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2GROESSE)
            Me.columnAP2CUP = New Global.System.Data.DataColumn("AP2CUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2CUP)
            Me.columnAPMNG = New Global.System.Data.DataColumn("APMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPMNG)
            Me.columnAPFAKTMNG = New Global.System.Data.DataColumn("APFAKTMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPFAKTMNG)
            Me.columnAPLPREUR = New Global.System.Data.DataColumn("APLPREUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLPREUR)
            Me.columnAPEUR = New Global.System.Data.DataColumn("APEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPEUR)
            Me.columnAPWAE = New Global.System.Data.DataColumn("APWAE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPWAE)
            Me.columnBILD_PFAD = New Global.System.Data.DataColumn("BILD_PFAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILD_PFAD)
            Me.columnAPAUFKEY.Caption = "AKAUFKEY"
            Me.columnAPSET.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAufPosRow() As AufPosRow
            Return CType(Me.NewRow,AufPosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AufPosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AufPosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AufPosRowChangedEvent) Is Nothing) Then
                RaiseEvent AufPosRowChanged(Me, New AufPosRowChangeEvent(CType(e.Row,AufPosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AufPosRowChangingEvent) Is Nothing) Then
                RaiseEvent AufPosRowChanging(Me, New AufPosRowChangeEvent(CType(e.Row,AufPosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AufPosRowDeletedEvent) Is Nothing) Then
                RaiseEvent AufPosRowDeleted(Me, New AufPosRowChangeEvent(CType(e.Row,AufPosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AufPosRowDeletingEvent) Is Nothing) Then
                RaiseEvent AufPosRowDeleting(Me, New AufPosRowChangeEvent(CType(e.Row,AufPosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAufPosRow(ByVal row As AufPosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsKundenstamm = New dsKundenstamm()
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
            attribute2.FixedValue = "AufPosDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OffeneAufposDataTable
        Inherits Global.System.Data.TypedTableBase(Of OffeneAufposRow)
        
        Private columnAKBESTDAT As Global.System.Data.DataColumn
        
        Private columnAKFIR As Global.System.Data.DataColumn
        
        Private columnAP2PBR As Global.System.Data.DataColumn
        
        Private columnAP2SAI As Global.System.Data.DataColumn
        
        Private columnAP2AUF As Global.System.Data.DataColumn
        
        Private columnAP2POS As Global.System.Data.DataColumn
        
        Private columnAP2KDWDATV As Global.System.Data.DataColumn
        
        Private columnAP2KDWDATB As Global.System.Data.DataColumn
        
        Private columnMABEZ As Global.System.Data.DataColumn
        
        Private columnAP2PGR As Global.System.Data.DataColumn
        
        Private columnPGBEZ As Global.System.Data.DataColumn
        
        Private columnAP2ART As Global.System.Data.DataColumn
        
        Private columnAP2FARBE As Global.System.Data.DataColumn
        
        Private columnFBBEZ As Global.System.Data.DataColumn
        
        Private columnAP2GROESSE As Global.System.Data.DataColumn
        
        Private columnAP2CUP As Global.System.Data.DataColumn
        
        Private columnAP2AUFMNG As Global.System.Data.DataColumn
        
        Private columnAP2RCHMNG As Global.System.Data.DataColumn
        
        Private columnAP2OFFMNG As Global.System.Data.DataColumn
        
        Private columnAP2FAKTMNG As Global.System.Data.DataColumn
        
        Private columnAP2LPREUR As Global.System.Data.DataColumn
        
        Private columnAP2EUR As Global.System.Data.DataColumn
        
        Private columnAP2WAE As Global.System.Data.DataColumn
        
        Private columnAKWAEKZ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OffeneAufpos"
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
        Public ReadOnly Property AKBESTDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAKBESTDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AKFIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAKFIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2PBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2PBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2SAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2SAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2AUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2AUF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2POSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2POS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2KDWDATVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2KDWDATV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2KDWDATBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2KDWDATB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MABEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMABEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2PGRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2PGR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PGBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPGBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2ARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2ART
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2FARBEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2FARBE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FBBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFBBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2GROESSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2GROESSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2CUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2CUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2AUFMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2AUFMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2RCHMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2RCHMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2OFFMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2OFFMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2FAKTMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2FAKTMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2LPREURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2LPREUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2EURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2EUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AP2WAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAP2WAE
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OffeneAufposRow
            Get
                Return CType(Me.Rows(index),OffeneAufposRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OffeneAufposRowChanging As OffeneAufposRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
