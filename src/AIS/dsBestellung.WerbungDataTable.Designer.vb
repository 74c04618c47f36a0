Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WerbungDataTable
        Inherits Global.System.Data.TypedTableBase(Of WerbungRow)
        
        Private columnfir As Global.System.Data.DataColumn
        
        Private columnSAI As Global.System.Data.DataColumn
        
        Private columnSABEZ As Global.System.Data.DataColumn
        
        Private columnKOL As Global.System.Data.DataColumn
        
        Private columnpbr As Global.System.Data.DataColumn
        
        Private columnpgr As Global.System.Data.DataColumn
        
        Private columnart As Global.System.Data.DataColumn
        
        Private columnARMAC As Global.System.Data.DataColumn
        
        Private columnMAKUR As Global.System.Data.DataColumn
        
        Private columnbez As Global.System.Data.DataColumn
        
        Private columnARNAME As Global.System.Data.DataColumn
        
        Private columnvar As Global.System.Data.DataColumn
        
        Private columnfarbe As Global.System.Data.DataColumn
        
        Private columngrotab As Global.System.Data.DataColumn
        
        Private columnliefdatvon As Global.System.Data.DataColumn
        
        Private columnprs As Global.System.Data.DataColumn
        
        Private columnmng As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WerbungRowChanged As WerbungRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WerbungRowDeleting As WerbungRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WerbungRowDeleted As WerbungRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddWerbungRow(ByVal row As WerbungRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddWerbungRow(ByVal fir As Decimal, ByVal SAI As Long, ByVal SABEZ As String, ByVal KOL As String, ByVal pbr As Decimal, ByVal pgr As Long, ByVal art As Long, ByVal ARMAC As String, ByVal MAKUR As String, ByVal bez As String, ByVal ARNAME As String, ByVal var As Long, ByVal farbe As Long, ByVal grotab As Long, ByVal liefdatvon As Date, ByVal prs As Decimal, ByVal mng As Decimal) As WerbungRow
            Dim rowWerbungRow As WerbungRow = CType(Me.NewRow,WerbungRow)
            Dim columnValuesArray() As Object = New Object() {fir, SAI, SABEZ, KOL, pbr, pgr, art, ARMAC, MAKUR, bez, ARNAME, var, farbe, grotab, liefdatvon, prs, mng}
            rowWerbungRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWerbungRow)
            Return rowWerbungRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WerbungDataTable = CType(MyBase.Clone,WerbungDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WerbungDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfir = MyBase.Columns("FIR")
            Me.columnSAI = MyBase.Columns("SAI")
            Me.columnSABEZ = MyBase.Columns("SABEZ")
            Me.columnKOL = MyBase.Columns("KOL")
            Me.columnpbr = MyBase.Columns("PBR")
            Me.columnpgr = MyBase.Columns("PGR")
            Me.columnart = MyBase.Columns("ART")
            Me.columnARMAC = MyBase.Columns("ARMAC")
            Me.columnMAKUR = MyBase.Columns("MAKUR")
            Me.columnbez = MyBase.Columns("BEZ")
            Me.columnARNAME = MyBase.Columns("ARNAME")
            Me.columnvar = MyBase.Columns("VAR")
            Me.columnfarbe = MyBase.Columns("FARBE")
            Me.columngrotab = MyBase.Columns("GROTAB")
            Me.columnliefdatvon = MyBase.Columns("LIEFDATVON")
            Me.columnprs = MyBase.Columns("PRS")
            Me.columnmng = MyBase.Columns("MNG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfir = New Global.System.Data.DataColumn("FIR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.columnfir.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "fir")
            Me.columnfir.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "firColumn")
            Me.columnfir.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnfir")
            Me.columnfir.ExtendedProperties.Add("Generator_UserColumnName", "FIR")
            MyBase.Columns.Add(Me.columnfir)
            Me.columnSAI = New Global.System.Data.DataColumn("SAI", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAI)
            Me.columnSABEZ = New Global.System.Data.DataColumn("SABEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSABEZ)
            Me.columnKOL = New Global.System.Data.DataColumn("KOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOL)
            Me.columnpbr = New Global.System.Data.DataColumn("PBR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.columnpbr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "pbr")
            Me.columnpbr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "pbrColumn")
            Me.columnpbr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnpbr")
            Me.columnpbr.ExtendedProperties.Add("Generator_UserColumnName", "PBR")
            MyBase.Columns.Add(Me.columnpbr)
            Me.columnpgr = New Global.System.Data.DataColumn("PGR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnpgr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "pgr")
            Me.columnpgr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "pgrColumn")
            Me.columnpgr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnpgr")
            Me.columnpgr.ExtendedProperties.Add("Generator_UserColumnName", "PGR")
            MyBase.Columns.Add(Me.columnpgr)
            Me.columnart = New Global.System.Data.DataColumn("ART", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnart.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "art")
            Me.columnart.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "artColumn")
            Me.columnart.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnart")
            Me.columnart.ExtendedProperties.Add("Generator_UserColumnName", "ART")
            MyBase.Columns.Add(Me.columnart)
            Me.columnARMAC = New Global.System.Data.DataColumn("ARMAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARMAC)
            Me.columnMAKUR = New Global.System.Data.DataColumn("MAKUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAKUR)
            Me.columnbez = New Global.System.Data.DataColumn("BEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnbez.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "bez")
            Me.columnbez.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "bezColumn")
            Me.columnbez.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnbez")
            Me.columnbez.ExtendedProperties.Add("Generator_UserColumnName", "BEZ")
            MyBase.Columns.Add(Me.columnbez)
            Me.columnARNAME = New Global.System.Data.DataColumn("ARNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARNAME)
            Me.columnvar = New Global.System.Data.DataColumn("VAR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnvar.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "var")
            Me.columnvar.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "varColumn")
            Me.columnvar.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnvar")
            Me.columnvar.ExtendedProperties.Add("Generator_UserColumnName", "VAR")
            MyBase.Columns.Add(Me.columnvar)
            Me.columnfarbe = New Global.System.Data.DataColumn("FARBE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnfarbe.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "farbe")
            Me.columnfarbe.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "farbeColumn")
            Me.columnfarbe.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnfarbe")
            Me.columnfarbe.ExtendedProperties.Add("Generator_UserColumnName", "FARBE")
            MyBase.Columns.Add(Me.columnfarbe)
            Me.columngrotab = New Global.System.Data.DataColumn("GROTAB", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columngrotab.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "grotab")
            Me.columngrotab.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "grotabColumn")
            Me.columngrotab.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columngrotab")
            Me.columngrotab.ExtendedProperties.Add("Generator_UserColumnName", "GROTAB")
            MyBase.Columns.Add(Me.columngrotab)
            Me.columnliefdatvon = New Global.System.Data.DataColumn("LIEFDATVON", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnliefdatvon.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "liefdatvon")
            Me.columnliefdatvon.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "liefdatvonColumn")
            Me.columnliefdatvon.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnliefdatvon")
            Me.columnliefdatvon.ExtendedProperties.Add("Generator_UserColumnName", "LIEFDATVON")
            MyBase.Columns.Add(Me.columnliefdatvon)
            Me.columnprs = New Global.System.Data.DataColumn("PRS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.columnprs.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "prs")
            Me.columnprs.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "prsColumn")
            Me.columnprs.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnprs")
            Me.columnprs.ExtendedProperties.Add("Generator_UserColumnName", "PRS")
            MyBase.Columns.Add(Me.columnprs)
            Me.columnmng = New Global.System.Data.DataColumn("MNG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.columnmng.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "mng")
            Me.columnmng.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "mngColumn")
            Me.columnmng.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnmng")
            Me.columnmng.ExtendedProperties.Add("Generator_UserColumnName", "MNG")
            MyBase.Columns.Add(Me.columnmng)
            Me.columnfir.AllowDBNull = false
            Me.columnSAI.AllowDBNull = false
            Me.columnpbr.AllowDBNull = false
            Me.columnpgr.AllowDBNull = false
            Me.columnart.AllowDBNull = false
            Me.columnbez.AllowDBNull = false
            Me.columnvar.AllowDBNull = false
            Me.columnfarbe.AllowDBNull = false
            Me.columngrotab.AllowDBNull = false
            Me.columnliefdatvon.AllowDBNull = false
            Me.columnprs.AllowDBNull = false
            Me.columnmng.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewWerbungRow() As WerbungRow
            Return CType(Me.NewRow,WerbungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WerbungRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WerbungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WerbungRowChangedEvent) Is Nothing) Then
                RaiseEvent WerbungRowChanged(Me, New WerbungRowChangeEvent(CType(e.Row,WerbungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WerbungRowChangingEvent) Is Nothing) Then
                RaiseEvent WerbungRowChanging(Me, New WerbungRowChangeEvent(CType(e.Row,WerbungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WerbungRowDeletedEvent) Is Nothing) Then
                RaiseEvent WerbungRowDeleted(Me, New WerbungRowChangeEvent(CType(e.Row,WerbungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WerbungRowDeletingEvent) Is Nothing) Then
                RaiseEvent WerbungRowDeleting(Me, New WerbungRowChangeEvent(CType(e.Row,WerbungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveWerbungRow(ByVal row As WerbungRow)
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
            attribute2.FixedValue = "WerbungDataTable"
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
    Partial Public Class BSTkopfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BSTkopfRow)
        
        Private columnBKUSR As Global.System.Data.DataColumn
        
        Private columnBKFIR As Global.System.Data.DataColumn
        
        Private columnBKBST As Global.System.Data.DataColumn
        
        Private columnBKBSTART As Global.System.Data.DataColumn
        
        Private columnBKPBR As Global.System.Data.DataColumn
        
        Private columnBKVTR As Global.System.Data.DataColumn
        
        Private columnBKVBN As Global.System.Data.DataColumn
        
        Private columnBKKDN As Global.System.Data.DataColumn
        
        Private columnBKWAE As Global.System.Data.DataColumn
        
        Private columnBKAEW As Global.System.Data.DataColumn
        
        Private columnBKGESCHLKZ As Global.System.Data.DataColumn
        
        Private columnBKKDWDATV As Global.System.Data.DataColumn
        
        Private columnBKKDWDATB As Global.System.Data.DataColumn
        
        Private columnBKKZNACHLIF As Global.System.Data.DataColumn
        
        Private columnBKAUSLIFDAT As Global.System.Data.DataColumn
        
        Private columnBKVALUTADAT As Global.System.Data.DataColumn
        
        Private columnBKVALUTATAGE As Global.System.Data.DataColumn
        
        Private columnBKKDAUFNR As Global.System.Data.DataColumn
        
        Private columnBKKZNEUKDN As Global.System.Data.DataColumn
        
        Private columnBKKZNEULIF As Global.System.Data.DataColumn
        
        Private columnBKKZVORORDER As Global.System.Data.DataColumn
        
        Private columnBKKZMANTFR As Global.System.Data.DataColumn
        
        Private columnBKKZMANPRC As Global.System.Data.DataColumn
        
        Private columnBKERFDAT As Global.System.Data.DataColumn
        
        Private columnBKKZSTATUS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BSTkopf"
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
        Public ReadOnly Property BKFIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKFIR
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
        Public ReadOnly Property BKBSTARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKBSTART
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
        Public ReadOnly Property BKVTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKVTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKVBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKVBN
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
        
    End Class
    
End Class
End Namespace
