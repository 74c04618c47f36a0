Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OffeneAufposDataTable
        Inherits Global.System.Data.TypedTableBase(Of OffeneAufposRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OffeneAufposRowChanged As OffeneAufposRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OffeneAufposRowDeleting As OffeneAufposRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OffeneAufposRowDeleted As OffeneAufposRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddOffeneAufposRow(ByVal row As OffeneAufposRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddOffeneAufposRow( _
                    ByVal AKBESTDAT As Date,  _
                    ByVal AKFIR As Integer,  _
                    ByVal AP2PBR As Integer,  _
                    ByVal AP2SAI As Integer,  _
                    ByVal AP2AUF As String,  _
                    ByVal AP2POS As Integer,  _
                    ByVal AP2KDWDATV As Date,  _
                    ByVal AP2KDWDATB As Date,  _
                    ByVal MABEZ As String,  _
                    ByVal AP2PGR As Integer,  _
                    ByVal PGBEZ As String,  _
                    ByVal AP2ART As String,  _
                    ByVal AP2FARBE As Integer,  _
                    ByVal FBBEZ As String,  _
                    ByVal AP2GROESSE As String,  _
                    ByVal AP2CUP As String,  _
                    ByVal AP2AUFMNG As Integer,  _
                    ByVal AP2RCHMNG As Integer,  _
                    ByVal AP2OFFMNG As Integer,  _
                    ByVal AP2FAKTMNG As Integer,  _
                    ByVal AP2LPREUR As Decimal,  _
                    ByVal AP2EUR As Decimal,  _
                    ByVal AP2WAE As Decimal,  _
                    ByVal AKWAEKZ As String) As OffeneAufposRow
            Dim rowOffeneAufposRow As OffeneAufposRow = CType(Me.NewRow,OffeneAufposRow)
            Dim columnValuesArray() As Object = New Object() {AKBESTDAT, AKFIR, AP2PBR, AP2SAI, AP2AUF, AP2POS, AP2KDWDATV, AP2KDWDATB, MABEZ, AP2PGR, PGBEZ, AP2ART, AP2FARBE, FBBEZ, AP2GROESSE, AP2CUP, AP2AUFMNG, AP2RCHMNG, AP2OFFMNG, AP2FAKTMNG, AP2LPREUR, AP2EUR, AP2WAE, AKWAEKZ}
            rowOffeneAufposRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOffeneAufposRow)
            Return rowOffeneAufposRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OffeneAufposDataTable = CType(MyBase.Clone,OffeneAufposDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OffeneAufposDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAKBESTDAT = MyBase.Columns("AKBESTDAT")
            Me.columnAKFIR = MyBase.Columns("AKFIR")
            Me.columnAP2PBR = MyBase.Columns("AP2PBR")
            Me.columnAP2SAI = MyBase.Columns("AP2SAI")
            Me.columnAP2AUF = MyBase.Columns("AP2AUF")
            Me.columnAP2POS = MyBase.Columns("AP2POS")
            Me.columnAP2KDWDATV = MyBase.Columns("AP2KDWDATV")
            Me.columnAP2KDWDATB = MyBase.Columns("AP2KDWDATB")
            Me.columnMABEZ = MyBase.Columns("MABEZ")
            Me.columnAP2PGR = MyBase.Columns("AP2PGR")
            Me.columnPGBEZ = MyBase.Columns("PGBEZ")
            Me.columnAP2ART = MyBase.Columns("AP2ART")
            Me.columnAP2FARBE = MyBase.Columns("AP2FARBE")
            Me.columnFBBEZ = MyBase.Columns("FBBEZ")
            Me.columnAP2GROESSE = MyBase.Columns("AP2GROESSE")
            Me.columnAP2CUP = MyBase.Columns("AP2CUP")
            Me.columnAP2AUFMNG = MyBase.Columns("AP2AUFMNG")
            Me.columnAP2RCHMNG = MyBase.Columns("AP2RCHMNG")
            Me.columnAP2OFFMNG = MyBase.Columns("AP2OFFMNG")
            Me.columnAP2FAKTMNG = MyBase.Columns("AP2FAKTMNG")
            Me.columnAP2LPREUR = MyBase.Columns("AP2LPREUR")
            Me.columnAP2EUR = MyBase.Columns("AP2EUR")
            Me.columnAP2WAE = MyBase.Columns("AP2WAE")
            Me.columnAKWAEKZ = MyBase.Columns("AKWAEKZ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAKBESTDAT = New Global.System.Data.DataColumn("AKBESTDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKBESTDAT)
            Me.columnAKFIR = New Global.System.Data.DataColumn("AKFIR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKFIR)
            Me.columnAP2PBR = New Global.System.Data.DataColumn("AP2PBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2PBR)
            Me.columnAP2SAI = New Global.System.Data.DataColumn("AP2SAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2SAI)
            Me.columnAP2AUF = New Global.System.Data.DataColumn("AP2AUF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2AUF)
            Me.columnAP2POS = New Global.System.Data.DataColumn("AP2POS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2POS)
            Me.columnAP2KDWDATV = New Global.System.Data.DataColumn("AP2KDWDATV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2KDWDATV)
            Me.columnAP2KDWDATB = New Global.System.Data.DataColumn("AP2KDWDATB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2KDWDATB)
            Me.columnMABEZ = New Global.System.Data.DataColumn("MABEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMABEZ)
            Me.columnAP2PGR = New Global.System.Data.DataColumn("AP2PGR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2PGR)
            Me.columnPGBEZ = New Global.System.Data.DataColumn("PGBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPGBEZ)
            Me.columnAP2ART = New Global.System.Data.DataColumn("AP2ART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2ART)
            Me.columnAP2FARBE = New Global.System.Data.DataColumn("AP2FARBE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2FARBE)
            Me.columnFBBEZ = New Global.System.Data.DataColumn("FBBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFBBEZ)
            Me.columnAP2GROESSE = New Global.System.Data.DataColumn("AP2GROESSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2GROESSE)
            Me.columnAP2CUP = New Global.System.Data.DataColumn("AP2CUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2CUP)
            Me.columnAP2AUFMNG = New Global.System.Data.DataColumn("AP2AUFMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2AUFMNG)
            Me.columnAP2RCHMNG = New Global.System.Data.DataColumn("AP2RCHMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2RCHMNG)
            Me.columnAP2OFFMNG = New Global.System.Data.DataColumn("AP2OFFMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2OFFMNG)
            Me.columnAP2FAKTMNG = New Global.System.Data.DataColumn("AP2FAKTMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2FAKTMNG)
            Me.columnAP2LPREUR = New Global.System.Data.DataColumn("AP2LPREUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2LPREUR)
            Me.columnAP2EUR = New Global.System.Data.DataColumn("AP2EUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2EUR)
            Me.columnAP2WAE = New Global.System.Data.DataColumn("AP2WAE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP2WAE)
            Me.columnAKWAEKZ = New Global.System.Data.DataColumn("AKWAEKZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKWAEKZ)
            Me.columnAP2AUF.AllowDBNull = false
            Me.columnAP2KDWDATV.Caption = "AP2KDWDATB"
            Me.columnPGBEZ.DefaultValue = CType(" ",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewOffeneAufposRow() As OffeneAufposRow
            Return CType(Me.NewRow,OffeneAufposRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OffeneAufposRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OffeneAufposRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OffeneAufposRowChangedEvent) Is Nothing) Then
                RaiseEvent OffeneAufposRowChanged(Me, New OffeneAufposRowChangeEvent(CType(e.Row,OffeneAufposRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OffeneAufposRowChangingEvent) Is Nothing) Then
                RaiseEvent OffeneAufposRowChanging(Me, New OffeneAufposRowChangeEvent(CType(e.Row,OffeneAufposRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OffeneAufposRowDeletedEvent) Is Nothing) Then
                RaiseEvent OffeneAufposRowDeleted(Me, New OffeneAufposRowChangeEvent(CType(e.Row,OffeneAufposRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OffeneAufposRowDeletingEvent) Is Nothing) Then
                RaiseEvent OffeneAufposRowDeleting(Me, New OffeneAufposRowChangeEvent(CType(e.Row,OffeneAufposRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveOffeneAufposRow(ByVal row As OffeneAufposRow)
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
            attribute2.FixedValue = "OffeneAufposDataTable"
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
    Partial Public Class RechkopfDataTable
        Inherits Global.System.Data.TypedTableBase(Of RechkopfRow)
        
        Private columnRKRCHKEY As Global.System.Data.DataColumn
        
        Private columnRKKDN As Global.System.Data.DataColumn
        
        Private columnRKRCHDAT As Global.System.Data.DataColumn
        
        Private columnRKPBR As Global.System.Data.DataColumn
        
        Private columnPBBEZ As Global.System.Data.DataColumn
        
        Private columnRKSAI As Global.System.Data.DataColumn
        
        Private columnRKRCH As Global.System.Data.DataColumn
        
        Private columnRKRCHART As Global.System.Data.DataColumn
        
        Private columnRKAUF As Global.System.Data.DataColumn
        
        Private columnRKKDAUFNR As Global.System.Data.DataColumn
        
        Private columnRKAEW As Global.System.Data.DataColumn
        
        Private columnAWBEZ As Global.System.Data.DataColumn
        
        Private columnRKMNG950 As Global.System.Data.DataColumn
        
        Private columnRKMNG As Global.System.Data.DataColumn
        
        Private columnRKEUR As Global.System.Data.DataColumn
        
        Private columnRKWAE As Global.System.Data.DataColumn
        
        Private columnRKWAEKZ As Global.System.Data.DataColumn
        
        Private columnRKMARKE As Global.System.Data.DataColumn
        
        Private columnRKART As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rechkopf"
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
        Public ReadOnly Property RKRCHKEYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKRCHKEY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKKDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKKDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKRCHDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKRCHDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKPBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKPBR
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
        Public ReadOnly Property RKSAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKSAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKRCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKRCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKRCHARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKRCHART
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKAUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKAUF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKKDAUFNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKKDAUFNR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKAEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKAEW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKMNG950Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKMNG950
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKWAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKWAE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKWAEKZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKWAEKZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RKMARKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKMARKE
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
