Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ARTPOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTPOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfir = MyBase.Columns("fir")
            Me.columnsai = MyBase.Columns("sai")
            Me.columnkol = MyBase.Columns("kol")
            Me.columnpbr = MyBase.Columns("pbr")
            Me.columnart = MyBase.Columns("art")
            Me.columnvar = MyBase.Columns("var")
            Me.columnfarbe = MyBase.Columns("farbe")
            Me.columnfbbez = MyBase.Columns("fbbez")
            Me.columngrotab = MyBase.Columns("grotab")
            Me.columncup = MyBase.Columns("cup")
            Me.columngroesse01 = MyBase.Columns("groesse01")
            Me.columngroesse02 = MyBase.Columns("groesse02")
            Me.columngroesse03 = MyBase.Columns("groesse03")
            Me.columngroesse04 = MyBase.Columns("groesse04")
            Me.columngroesse05 = MyBase.Columns("groesse05")
            Me.columngroesse06 = MyBase.Columns("groesse06")
            Me.columngroesse07 = MyBase.Columns("groesse07")
            Me.columngroesse08 = MyBase.Columns("groesse08")
            Me.columngroesse09 = MyBase.Columns("groesse09")
            Me.columngroesse10 = MyBase.Columns("groesse10")
            Me.columngroesse11 = MyBase.Columns("groesse11")
            Me.columngroesse12 = MyBase.Columns("groesse12")
            Me.columngroesse13 = MyBase.Columns("groesse13")
            Me.columngroesse14 = MyBase.Columns("groesse14")
            Me.columngroesse15 = MyBase.Columns("groesse15")
            Me.columnmenge01 = MyBase.Columns("menge01")
            Me.columnmenge02 = MyBase.Columns("menge02")
            Me.columnmenge03 = MyBase.Columns("menge03")
            Me.columnmenge04 = MyBase.Columns("menge04")
            Me.columnmenge05 = MyBase.Columns("menge05")
            Me.columnmenge06 = MyBase.Columns("menge06")
            Me.columnmenge07 = MyBase.Columns("menge07")
            Me.columnmenge08 = MyBase.Columns("menge08")
            Me.columnmenge09 = MyBase.Columns("menge09")
            Me.columnmenge10 = MyBase.Columns("menge10")
            Me.columnmenge11 = MyBase.Columns("menge11")
            Me.columnmenge12 = MyBase.Columns("menge12")
            Me.columnmenge13 = MyBase.Columns("menge13")
            Me.columnmenge14 = MyBase.Columns("menge14")
            Me.columnmenge15 = MyBase.Columns("menge15")
            Me.columnlp01 = MyBase.Columns("lp01")
            Me.columnlp02 = MyBase.Columns("lp02")
            Me.columnlp03 = MyBase.Columns("lp03")
            Me.columnlp04 = MyBase.Columns("lp04")
            Me.columnlp05 = MyBase.Columns("lp05")
            Me.columnlp06 = MyBase.Columns("lp06")
            Me.columnlp07 = MyBase.Columns("lp07")
            Me.columnlp08 = MyBase.Columns("lp08")
            Me.columnlp09 = MyBase.Columns("lp09")
            Me.columnlp10 = MyBase.Columns("lp10")
            Me.columnlp11 = MyBase.Columns("lp11")
            Me.columnlp12 = MyBase.Columns("lp12")
            Me.columnlp13 = MyBase.Columns("lp13")
            Me.columnlp14 = MyBase.Columns("lp14")
            Me.columnlp15 = MyBase.Columns("lp15")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfir = New Global.System.Data.DataColumn("fir", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfir)
            Me.columnsai = New Global.System.Data.DataColumn("sai", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsai)
            Me.columnkol = New Global.System.Data.DataColumn("kol", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkol)
            Me.columnpbr = New Global.System.Data.DataColumn("pbr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpbr)
            Me.columnart = New Global.System.Data.DataColumn("art", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnart)
            Me.columnvar = New Global.System.Data.DataColumn("var", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvar)
            Me.columnfarbe = New Global.System.Data.DataColumn("farbe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarbe)
            Me.columnfbbez = New Global.System.Data.DataColumn("fbbez", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfbbez)
            Me.columngrotab = New Global.System.Data.DataColumn("grotab", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrotab)
            Me.columncup = New Global.System.Data.DataColumn("cup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncup)
            Me.columngroesse01 = New Global.System.Data.DataColumn("groesse01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse01)
            Me.columngroesse02 = New Global.System.Data.DataColumn("groesse02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse02)
            Me.columngroesse03 = New Global.System.Data.DataColumn("groesse03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse03)
            Me.columngroesse04 = New Global.System.Data.DataColumn("groesse04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse04)
            Me.columngroesse05 = New Global.System.Data.DataColumn("groesse05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse05)
            Me.columngroesse06 = New Global.System.Data.DataColumn("groesse06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse06)
            Me.columngroesse07 = New Global.System.Data.DataColumn("groesse07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse07)
            Me.columngroesse08 = New Global.System.Data.DataColumn("groesse08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse08)
            Me.columngroesse09 = New Global.System.Data.DataColumn("groesse09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse09)
            Me.columngroesse10 = New Global.System.Data.DataColumn("groesse10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse10)
            Me.columngroesse11 = New Global.System.Data.DataColumn("groesse11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse11)
            Me.columngroesse12 = New Global.System.Data.DataColumn("groesse12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse12)
            Me.columngroesse13 = New Global.System.Data.DataColumn("groesse13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse13)
            Me.columngroesse14 = New Global.System.Data.DataColumn("groesse14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse14)
            Me.columngroesse15 = New Global.System.Data.DataColumn("groesse15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse15)
            Me.columnmenge01 = New Global.System.Data.DataColumn("menge01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge01)
            Me.columnmenge02 = New Global.System.Data.DataColumn("menge02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge02)
            Me.columnmenge03 = New Global.System.Data.DataColumn("menge03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge03)
            Me.columnmenge04 = New Global.System.Data.DataColumn("menge04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge04)
            Me.columnmenge05 = New Global.System.Data.DataColumn("menge05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge05)
            Me.columnmenge06 = New Global.System.Data.DataColumn("menge06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge06)
            Me.columnmenge07 = New Global.System.Data.DataColumn("menge07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge07)
            Me.columnmenge08 = New Global.System.Data.DataColumn("menge08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge08)
            Me.columnmenge09 = New Global.System.Data.DataColumn("menge09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge09)
            Me.columnmenge10 = New Global.System.Data.DataColumn("menge10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge10)
            Me.columnmenge11 = New Global.System.Data.DataColumn("menge11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge11)
            Me.columnmenge12 = New Global.System.Data.DataColumn("menge12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge12)
            Me.columnmenge13 = New Global.System.Data.DataColumn("menge13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge13)
            Me.columnmenge14 = New Global.System.Data.DataColumn("menge14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge14)
            Me.columnmenge15 = New Global.System.Data.DataColumn("menge15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenge15)
            Me.columnlp01 = New Global.System.Data.DataColumn("lp01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp01)
            Me.columnlp02 = New Global.System.Data.DataColumn("lp02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp02)
            Me.columnlp03 = New Global.System.Data.DataColumn("lp03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp03)
            Me.columnlp04 = New Global.System.Data.DataColumn("lp04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp04)
            Me.columnlp05 = New Global.System.Data.DataColumn("lp05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp05)
            Me.columnlp06 = New Global.System.Data.DataColumn("lp06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp06)
            Me.columnlp07 = New Global.System.Data.DataColumn("lp07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp07)
            Me.columnlp08 = New Global.System.Data.DataColumn("lp08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp08)
            Me.columnlp09 = New Global.System.Data.DataColumn("lp09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp09)
            Me.columnlp10 = New Global.System.Data.DataColumn("lp10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp10)
            Me.columnlp11 = New Global.System.Data.DataColumn("lp11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp11)
            Me.columnlp12 = New Global.System.Data.DataColumn("lp12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp12)
            Me.columnlp13 = New Global.System.Data.DataColumn("lp13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp13)
            Me.columnlp14 = New Global.System.Data.DataColumn("lp14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp14)
            Me.columnlp15 = New Global.System.Data.DataColumn("lp15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp15)
            Me.columnfir.AllowDBNull = false
            Me.columnsai.AllowDBNull = false
            Me.columnkol.AllowDBNull = false
            Me.columnpbr.AllowDBNull = false
            Me.columnart.AllowDBNull = false
            Me.columnvar.AllowDBNull = false
            Me.columnfarbe.AllowDBNull = false
            Me.columnfbbez.AllowDBNull = false
            Me.columngrotab.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewARTPOSRow() As ARTPOSRow
            Return CType(Me.NewRow,ARTPOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARTPOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARTPOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARTPOSRowChangedEvent) Is Nothing) Then
                RaiseEvent ARTPOSRowChanged(Me, New ARTPOSRowChangeEvent(CType(e.Row,ARTPOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARTPOSRowChangingEvent) Is Nothing) Then
                RaiseEvent ARTPOSRowChanging(Me, New ARTPOSRowChangeEvent(CType(e.Row,ARTPOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARTPOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent ARTPOSRowDeleted(Me, New ARTPOSRowChangeEvent(CType(e.Row,ARTPOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARTPOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent ARTPOSRowDeleting(Me, New ARTPOSRowChangeEvent(CType(e.Row,ARTPOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveARTPOSRow(ByVal row As ARTPOSRow)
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
            attribute2.FixedValue = "ARTPOSDataTable"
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
    Partial Public Class WerbungDataTable
        Inherits Global.System.Data.TypedTableBase(Of WerbungRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Werbung"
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
        Public ReadOnly Property firColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SABEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSABEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpgr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property artColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARMACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARMAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAKURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAKUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbez
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property varColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property farbeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfarbe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grotabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrotab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property liefdatvonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnliefdatvon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property prsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmng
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WerbungRow
            Get
                Return CType(Me.Rows(index),WerbungRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WerbungRowChanging As WerbungRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
