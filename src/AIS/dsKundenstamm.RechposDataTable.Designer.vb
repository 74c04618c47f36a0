Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RechposDataTable
        Inherits Global.System.Data.TypedTableBase(Of RechposRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RPWAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPWAE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RechposRow
            Get
                Return CType(Me.Rows(index),RechposRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RechposRowChanging As RechposRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RechposRowChanged As RechposRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RechposRowDeleting As RechposRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RechposRowDeleted As RechposRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRechposRow(ByVal row As RechposRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRechposRow(ByVal RPRCHKEY As String, ByVal RPSAI As Integer, ByVal RPPBR As Integer, ByVal RPPOS As Integer, ByVal RPPGR As Integer, ByVal PGBEZ As String, ByVal ARMAR As Integer, ByVal RPART As String, ByVal ARBEZ As String, ByVal RPFARBE As Integer, ByVal FBBEZ As String, ByVal RPAUF As Integer, ByVal AKKDAUFNR As String, ByVal RPAUFPOS As Integer, ByVal RP2GROESSE As String, ByVal RP2CUP As String, ByVal RPMNG As Integer, ByVal RPEUR As Decimal, ByVal RPWAE As Decimal) As RechposRow
            Dim rowRechposRow As RechposRow = CType(Me.NewRow,RechposRow)
            Dim columnValuesArray() As Object = New Object() {RPRCHKEY, RPSAI, RPPBR, RPPOS, RPPGR, PGBEZ, ARMAR, RPART, ARBEZ, RPFARBE, FBBEZ, RPAUF, AKKDAUFNR, RPAUFPOS, RP2GROESSE, RP2CUP, RPMNG, RPEUR, RPWAE}
            rowRechposRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRechposRow)
            Return rowRechposRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RechposDataTable = CType(MyBase.Clone,RechposDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RechposDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRPRCHKEY = MyBase.Columns("RPRCHKEY")
            Me.columnRPSAI = MyBase.Columns("RPSAI")
            Me.columnRPPBR = MyBase.Columns("RPPBR")
            Me.columnRPPOS = MyBase.Columns("RPPOS")
            Me.columnRPPGR = MyBase.Columns("RPPGR")
            Me.columnPGBEZ = MyBase.Columns("PGBEZ")
            Me.columnARMAR = MyBase.Columns("ARMAR")
            Me.columnRPART = MyBase.Columns("RPART")
            Me.columnARBEZ = MyBase.Columns("ARBEZ")
            Me.columnRPFARBE = MyBase.Columns("RPFARBE")
            Me.columnFBBEZ = MyBase.Columns("FBBEZ")
            Me.columnRPAUF = MyBase.Columns("RPAUF")
            Me.columnAKKDAUFNR = MyBase.Columns("AKKDAUFNR")
            Me.columnRPAUFPOS = MyBase.Columns("RPAUFPOS")
            Me.columnRP2GROESSE = MyBase.Columns("RP2GROESSE")
            Me.columnRP2CUP = MyBase.Columns("RP2CUP")
            Me.columnRPMNG = MyBase.Columns("RPMNG")
            Me.columnRPEUR = MyBase.Columns("RPEUR")
            Me.columnRPWAE = MyBase.Columns("RPWAE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRPRCHKEY = New Global.System.Data.DataColumn("RPRCHKEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPRCHKEY)
            Me.columnRPSAI = New Global.System.Data.DataColumn("RPSAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPSAI)
            Me.columnRPPBR = New Global.System.Data.DataColumn("RPPBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPPBR)
            Me.columnRPPOS = New Global.System.Data.DataColumn("RPPOS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPPOS)
            Me.columnRPPGR = New Global.System.Data.DataColumn("RPPGR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPPGR)
            Me.columnPGBEZ = New Global.System.Data.DataColumn("PGBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPGBEZ)
            Me.columnARMAR = New Global.System.Data.DataColumn("ARMAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARMAR)
            Me.columnRPART = New Global.System.Data.DataColumn("RPART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPART)
            Me.columnARBEZ = New Global.System.Data.DataColumn("ARBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARBEZ)
            Me.columnRPFARBE = New Global.System.Data.DataColumn("RPFARBE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPFARBE)
            Me.columnFBBEZ = New Global.System.Data.DataColumn("FBBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFBBEZ)
            Me.columnRPAUF = New Global.System.Data.DataColumn("RPAUF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPAUF)
            Me.columnAKKDAUFNR = New Global.System.Data.DataColumn("AKKDAUFNR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKKDAUFNR)
            Me.columnRPAUFPOS = New Global.System.Data.DataColumn("RPAUFPOS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPAUFPOS)
            Me.columnRP2GROESSE = New Global.System.Data.DataColumn("RP2GROESSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRP2GROESSE)
            Me.columnRP2CUP = New Global.System.Data.DataColumn("RP2CUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRP2CUP)
            Me.columnRPMNG = New Global.System.Data.DataColumn("RPMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPMNG)
            Me.columnRPEUR = New Global.System.Data.DataColumn("RPEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPEUR)
            Me.columnRPWAE = New Global.System.Data.DataColumn("RPWAE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPWAE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRechposRow() As RechposRow
            Return CType(Me.NewRow,RechposRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RechposRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RechposRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RechposRowChangedEvent) Is Nothing) Then
                RaiseEvent RechposRowChanged(Me, New RechposRowChangeEvent(CType(e.Row,RechposRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RechposRowChangingEvent) Is Nothing) Then
                RaiseEvent RechposRowChanging(Me, New RechposRowChangeEvent(CType(e.Row,RechposRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RechposRowDeletedEvent) Is Nothing) Then
                RaiseEvent RechposRowDeleted(Me, New RechposRowChangeEvent(CType(e.Row,RechposRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RechposRowDeletingEvent) Is Nothing) Then
                RaiseEvent RechposRowDeleting(Me, New RechposRowChangeEvent(CType(e.Row,RechposRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRechposRow(ByVal row As RechposRow)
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
            attribute2.FixedValue = "RechposDataTable"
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
    Partial Public Class CDHKundeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CDHKundeRow)
        
        Private columnkn As Global.System.Data.DataColumn
        
        Private columnkm As Global.System.Data.DataColumn
        
        Private columnkn1 As Global.System.Data.DataColumn
        
        Private columnkn2 As Global.System.Data.DataColumn
        
        Private columnkn3 As Global.System.Data.DataColumn
        
        Private columnkst As Global.System.Data.DataColumn
        
        Private columnkpf As Global.System.Data.DataColumn
        
        Private columnkplp As Global.System.Data.DataColumn
        
        Private columnkpl As Global.System.Data.DataColumn
        
        Private columnkip As Global.System.Data.DataColumn
        
        Private columnkor As Global.System.Data.DataColumn
        
        Private columnkco As Global.System.Data.DataColumn
        
        Private columnktf As Global.System.Data.DataColumn
        
        Private columnktf2 As Global.System.Data.DataColumn
        
        Private columnkta As Global.System.Data.DataColumn
        
        Private columnktk As Global.System.Data.DataColumn
        
        Private columnkmt As Global.System.Data.DataColumn
        
        Private columnkbx As Global.System.Data.DataColumn
        
        Private columnktx As Global.System.Data.DataColumn
        
        Private columnktt As Global.System.Data.DataColumn
        
        Private columnkag As Global.System.Data.DataColumn
        
        Private columnkmk As Global.System.Data.DataColumn
        
        Private columnkmk2 As Global.System.Data.DataColumn
        
        Private columnkv1 As Global.System.Data.DataColumn
        
        Private columnkv2 As Global.System.Data.DataColumn
        
        Private columnkv3 As Global.System.Data.DataColumn
        
        Private columnkb1 As Global.System.Data.DataColumn
        
        Private columnkb2 As Global.System.Data.DataColumn
        
        Private columnkld As Global.System.Data.DataColumn
        
        Private columnkin As Global.System.Data.DataColumn
        
        Private columnked As Global.System.Data.DataColumn
        
        Private columnkad As Global.System.Data.DataColumn
        
        Private columnkud As Global.System.Data.DataColumn
        
        Private columnkkd As Global.System.Data.DataColumn
        
        Private columnktd As Global.System.Data.DataColumn
        
        Private columnkbd As Global.System.Data.DataColumn
        
        Private columnknd As Global.System.Data.DataColumn
        
        Private columnkbt As Global.System.Data.DataColumn
        
        Private columnkbi As Global.System.Data.DataColumn
        
        Private columnkbs As Global.System.Data.DataColumn
        
        Private columnkto As Global.System.Data.DataColumn
        
        Private columnkgm As Global.System.Data.DataColumn
        
        Private columnkka As Global.System.Data.DataColumn
        
        Private columnkss As Global.System.Data.DataColumn
        
        Private columnkkg As Global.System.Data.DataColumn
        
        Private columnkko As Global.System.Data.DataColumn
        
        Private columnkbr As Global.System.Data.DataColumn
        
        Private columnkge As Global.System.Data.DataColumn
        
        Private columnksk As Global.System.Data.DataColumn
        
        Private columnkwn As Global.System.Data.DataColumn
        
        Private columnkla As Global.System.Data.DataColumn
        
        Private columnkln As Global.System.Data.DataColumn
        
        Private columnkpg As Global.System.Data.DataColumn
        
        Private columnkra As Global.System.Data.DataColumn
        
        Private columnkra2 As Global.System.Data.DataColumn
        
        Private columnkzk As Global.System.Data.DataColumn
        
        Private columnkvp As Global.System.Data.DataColumn
        
        Private columnkvk As Global.System.Data.DataColumn
        
        Private columnkva As Global.System.Data.DataColumn
        
        Private columnkus As Global.System.Data.DataColumn
        
        Private columnkkl As Global.System.Data.DataColumn
        
        Private columnkzm As Global.System.Data.DataColumn
        
        Private columnkbp As Global.System.Data.DataColumn
        
        Private columnkbu As Global.System.Data.DataColumn
        
        Private columnkm1 As Global.System.Data.DataColumn
        
        Private columnkm2 As Global.System.Data.DataColumn
        
        Private columnkm3 As Global.System.Data.DataColumn
        
        Private columnkdn As Global.System.Data.DataColumn
        
        Private columnkfs As Global.System.Data.DataColumn
        
        Private columnklz As Global.System.Data.DataColumn
        
        Private columnklzd As Global.System.Data.DataColumn
        
        Private columnkms As Global.System.Data.DataColumn
        
        Private columnkui As Global.System.Data.DataColumn
        
        Private columnkkrd As Global.System.Data.DataColumn
        
        Private columnkkr As Global.System.Data.DataColumn
        
        Private columnksa As Global.System.Data.DataColumn
        
        Private columnkwa As Global.System.Data.DataColumn
        
        Private columnkrk As Global.System.Data.DataColumn
        
        Private columnkkukt As Global.System.Data.DataColumn
        
        Private columnkkukz As Global.System.Data.DataColumn
        
        Private columnktext As Global.System.Data.DataColumn
        
        Private columnkpor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CDHKunde"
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
        Public ReadOnly Property knColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kplpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkplp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkpl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property korColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkor
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
