Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KD_AufPosDelDataTable
        Inherits Global.System.Data.TypedTableBase(Of KD_AufPosDelRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KD_AufPosDelRowDeleted As KD_AufPosDelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKD_AufPosDelRow(ByVal row As KD_AufPosDelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKD_AufPosDelRow(ByVal ADAUFKEY As String, ByVal ADFIR As Byte, ByVal ADKDN As Integer, ByVal ADAUF As Integer, ByVal AKAEW As Integer, ByVal AWBEZ As String, ByVal AKERFDAT As Date, ByVal ADSAI As Byte, ByVal ADKOL As Byte, ByVal ADPBR As Byte, ByVal ADPOS As Integer, ByVal ADART As Integer, ByVal ADVAR As Byte, ByVal ADARTKEY As String, ByVal ARPGR As String, ByVal PGBEZ As String, ByVal ARMAR As Integer, ByVal MABEZ As String, ByVal ADFARBE As Short, ByVal FBBEZ As String, ByVal ADGROTAB As Byte, ByVal ADGROCUP As String, ByVal ADGROESSE As String, ByVal ADCUP As String, ByVal ADAUFMNG As Integer, ByVal ADDELMNG As Integer, ByVal ADDELEUR As Decimal, ByVal ADWAEKZ As String, ByVal ADDELDAT As Date, ByVal ADDELUSR As String) As KD_AufPosDelRow
            Dim rowKD_AufPosDelRow As KD_AufPosDelRow = CType(Me.NewRow,KD_AufPosDelRow)
            Dim columnValuesArray() As Object = New Object() {ADAUFKEY, ADFIR, ADKDN, ADAUF, AKAEW, AWBEZ, AKERFDAT, ADSAI, ADKOL, ADPBR, ADPOS, ADART, ADVAR, ADARTKEY, ARPGR, PGBEZ, ARMAR, MABEZ, ADFARBE, FBBEZ, ADGROTAB, ADGROCUP, ADGROESSE, ADCUP, ADAUFMNG, ADDELMNG, ADDELEUR, ADWAEKZ, ADDELDAT, ADDELUSR}
            rowKD_AufPosDelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKD_AufPosDelRow)
            Return rowKD_AufPosDelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KD_AufPosDelDataTable = CType(MyBase.Clone,KD_AufPosDelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KD_AufPosDelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnADAUFKEY = MyBase.Columns("ADAUFKEY")
            Me.columnADFIR = MyBase.Columns("ADFIR")
            Me.columnADKDN = MyBase.Columns("ADKDN")
            Me.columnADAUF = MyBase.Columns("ADAUF")
            Me.columnAKAEW = MyBase.Columns("AKAEW")
            Me.columnAWBEZ = MyBase.Columns("AWBEZ")
            Me.columnAKERFDAT = MyBase.Columns("AKERFDAT")
            Me.columnADSAI = MyBase.Columns("ADSAI")
            Me.columnADKOL = MyBase.Columns("ADKOL")
            Me.columnADPBR = MyBase.Columns("ADPBR")
            Me.columnADPOS = MyBase.Columns("ADPOS")
            Me.columnADART = MyBase.Columns("ADART")
            Me.columnADVAR = MyBase.Columns("ADVAR")
            Me.columnADARTKEY = MyBase.Columns("ADARTKEY")
            Me.columnARPGR = MyBase.Columns("ARPGR")
            Me.columnPGBEZ = MyBase.Columns("PGBEZ")
            Me.columnARMAR = MyBase.Columns("ARMAR")
            Me.columnMABEZ = MyBase.Columns("MABEZ")
            Me.columnADFARBE = MyBase.Columns("ADFARBE")
            Me.columnFBBEZ = MyBase.Columns("FBBEZ")
            Me.columnADGROTAB = MyBase.Columns("ADGROTAB")
            Me.columnADGROCUP = MyBase.Columns("ADGROCUP")
            Me.columnADGROESSE = MyBase.Columns("ADGROESSE")
            Me.columnADCUP = MyBase.Columns("ADCUP")
            Me.columnADAUFMNG = MyBase.Columns("ADAUFMNG")
            Me.columnADDELMNG = MyBase.Columns("ADDELMNG")
            Me.columnADDELEUR = MyBase.Columns("ADDELEUR")
            Me.columnADWAEKZ = MyBase.Columns("ADWAEKZ")
            Me.columnADDELDAT = MyBase.Columns("ADDELDAT")
            Me.columnADDELUSR = MyBase.Columns("ADDELUSR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnADAUFKEY = New Global.System.Data.DataColumn("ADAUFKEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADAUFKEY)
            Me.columnADFIR = New Global.System.Data.DataColumn("ADFIR", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADFIR)
            Me.columnADKDN = New Global.System.Data.DataColumn("ADKDN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADKDN)
            Me.columnADAUF = New Global.System.Data.DataColumn("ADAUF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADAUF)
            Me.columnAKAEW = New Global.System.Data.DataColumn("AKAEW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKAEW)
            Me.columnAWBEZ = New Global.System.Data.DataColumn("AWBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWBEZ)
            Me.columnAKERFDAT = New Global.System.Data.DataColumn("AKERFDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKERFDAT)
            Me.columnADSAI = New Global.System.Data.DataColumn("ADSAI", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADSAI)
            Me.columnADKOL = New Global.System.Data.DataColumn("ADKOL", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADKOL)
            Me.columnADPBR = New Global.System.Data.DataColumn("ADPBR", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADPBR)
            Me.columnADPOS = New Global.System.Data.DataColumn("ADPOS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADPOS)
            Me.columnADART = New Global.System.Data.DataColumn("ADART", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADART)
            Me.columnADVAR = New Global.System.Data.DataColumn("ADVAR", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADVAR)
            Me.columnADARTKEY = New Global.System.Data.DataColumn("ADARTKEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADARTKEY)
            Me.columnARPGR = New Global.System.Data.DataColumn("ARPGR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARPGR)
            Me.columnPGBEZ = New Global.System.Data.DataColumn("PGBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPGBEZ)
            Me.columnARMAR = New Global.System.Data.DataColumn("ARMAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARMAR)
            Me.columnMABEZ = New Global.System.Data.DataColumn("MABEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMABEZ)
            Me.columnADFARBE = New Global.System.Data.DataColumn("ADFARBE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADFARBE)
            Me.columnFBBEZ = New Global.System.Data.DataColumn("FBBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFBBEZ)
            Me.columnADGROTAB = New Global.System.Data.DataColumn("ADGROTAB", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADGROTAB)
            Me.columnADGROCUP = New Global.System.Data.DataColumn("ADGROCUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADGROCUP)
            Me.columnADGROESSE = New Global.System.Data.DataColumn("ADGROESSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADGROESSE)
            Me.columnADCUP = New Global.System.Data.DataColumn("ADCUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADCUP)
            Me.columnADAUFMNG = New Global.System.Data.DataColumn("ADAUFMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADAUFMNG)
            Me.columnADDELMNG = New Global.System.Data.DataColumn("ADDELMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDELMNG)
            Me.columnADDELEUR = New Global.System.Data.DataColumn("ADDELEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDELEUR)
            Me.columnADWAEKZ = New Global.System.Data.DataColumn("ADWAEKZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADWAEKZ)
            Me.columnADDELDAT = New Global.System.Data.DataColumn("ADDELDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDELDAT)
            Me.columnADDELUSR = New Global.System.Data.DataColumn("ADDELUSR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDELUSR)
            Me.columnADAUFKEY.MaxLength = 8
            Me.columnADARTKEY.MaxLength = 12
            Me.columnADGROCUP.MaxLength = 4
            Me.columnADGROESSE.MaxLength = 4
            Me.columnADCUP.MaxLength = 1
            Me.columnADDELUSR.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKD_AufPosDelRow() As KD_AufPosDelRow
            Return CType(Me.NewRow,KD_AufPosDelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KD_AufPosDelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KD_AufPosDelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KD_AufPosDelRowChangedEvent) Is Nothing) Then
                RaiseEvent KD_AufPosDelRowChanged(Me, New KD_AufPosDelRowChangeEvent(CType(e.Row,KD_AufPosDelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KD_AufPosDelRowChangingEvent) Is Nothing) Then
                RaiseEvent KD_AufPosDelRowChanging(Me, New KD_AufPosDelRowChangeEvent(CType(e.Row,KD_AufPosDelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KD_AufPosDelRowDeletedEvent) Is Nothing) Then
                RaiseEvent KD_AufPosDelRowDeleted(Me, New KD_AufPosDelRowChangeEvent(CType(e.Row,KD_AufPosDelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KD_AufPosDelRowDeletingEvent) Is Nothing) Then
                RaiseEvent KD_AufPosDelRowDeleting(Me, New KD_AufPosDelRowChangeEvent(CType(e.Row,KD_AufPosDelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKD_AufPosDelRow(ByVal row As KD_AufPosDelRow)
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
            attribute2.FixedValue = "KD_AufPosDelDataTable"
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
    Public Class KundentextRow
        Inherits Global.System.Data.DataRow
        
        Private tableKundentext As KundentextDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKundentext = CType(Me.Table,KundentextDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KTVRGDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKundentext.KTVRGDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KTVRGDAT in Tabelle Kundentext ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundentext.KTVRGDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KTTEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundentext.KTTEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KTTEXT in Tabelle Kundentext ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundentext.KTTEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKTVRGDATNull() As Boolean
            Return Me.IsNull(Me.tableKundentext.KTVRGDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKTVRGDATNull()
            Me(Me.tableKundentext.KTVRGDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKTTEXTNull() As Boolean
            Return Me.IsNull(Me.tableKundentext.KTTEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKTTEXTNull()
            Me(Me.tableKundentext.KTTEXTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RetourenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRetouren = CType(Me.Table,RetourenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTRETDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.RTRETDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTRETDAT in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.RTRETDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTRET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.RTRETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTRET in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.RTRETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTPOS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.RTPOSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTPOS in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.RTPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTSAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.RTSAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTSAI in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.RTSAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTPBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.RTPBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTPBR in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.RTPBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTMAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.RTMARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTMAR in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.RTMARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MABEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.MABEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MABEZ in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.MABEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTPGR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.RTPGRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTPGR in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.RTPGRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PGBEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRetouren.PGBEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PGBEZ in Tabelle Retouren ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetouren.PGBEZColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
