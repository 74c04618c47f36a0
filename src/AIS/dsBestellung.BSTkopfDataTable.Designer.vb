Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BSTkopfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BSTkopfRow)
        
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
        Public ReadOnly Property BKKZVORORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKZVORORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKZMANTFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKZMANTFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BKKZMANPRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKKZMANPRC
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BSTkopfRow
            Get
                Return CType(Me.Rows(index),BSTkopfRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BSTkopfRowChanging As BSTkopfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BSTkopfRowChanged As BSTkopfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BSTkopfRowDeleting As BSTkopfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BSTkopfRowDeleted As BSTkopfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBSTkopfRow(ByVal row As BSTkopfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBSTkopfRow( _
                    ByVal BKUSR As Decimal,  _
                    ByVal BKFIR As Decimal,  _
                    ByVal BKBST As Decimal,  _
                    ByVal BKBSTART As Decimal,  _
                    ByVal BKPBR As Decimal,  _
                    ByVal BKVTR As Decimal,  _
                    ByVal BKVBN As Decimal,  _
                    ByVal BKKDN As Decimal,  _
                    ByVal BKWAE As String,  _
                    ByVal BKAEW As Decimal,  _
                    ByVal BKGESCHLKZ As String,  _
                    ByVal BKKDWDATV As Date,  _
                    ByVal BKKDWDATB As Date,  _
                    ByVal BKKZNACHLIF As String,  _
                    ByVal BKAUSLIFDAT As Date,  _
                    ByVal BKVALUTADAT As Date,  _
                    ByVal BKVALUTATAGE As Decimal,  _
                    ByVal BKKDAUFNR As String,  _
                    ByVal BKKZNEUKDN As String,  _
                    ByVal BKKZNEULIF As String,  _
                    ByVal BKKZVORORDER As String,  _
                    ByVal BKKZMANTFR As String,  _
                    ByVal BKKZMANPRC As String,  _
                    ByVal BKERFDAT As Date,  _
                    ByVal BKKZSTATUS As String) As BSTkopfRow
            Dim rowBSTkopfRow As BSTkopfRow = CType(Me.NewRow,BSTkopfRow)
            Dim columnValuesArray() As Object = New Object() {BKUSR, BKFIR, BKBST, BKBSTART, BKPBR, BKVTR, BKVBN, BKKDN, BKWAE, BKAEW, BKGESCHLKZ, BKKDWDATV, BKKDWDATB, BKKZNACHLIF, BKAUSLIFDAT, BKVALUTADAT, BKVALUTATAGE, BKKDAUFNR, BKKZNEUKDN, BKKZNEULIF, BKKZVORORDER, BKKZMANTFR, BKKZMANPRC, BKERFDAT, BKKZSTATUS}
            rowBSTkopfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBSTkopfRow)
            Return rowBSTkopfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BSTkopfDataTable = CType(MyBase.Clone,BSTkopfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BSTkopfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBKUSR = MyBase.Columns("BKUSR")
            Me.columnBKFIR = MyBase.Columns("BKFIR")
            Me.columnBKBST = MyBase.Columns("BKBST")
            Me.columnBKBSTART = MyBase.Columns("BKBSTART")
            Me.columnBKPBR = MyBase.Columns("BKPBR")
            Me.columnBKVTR = MyBase.Columns("BKVTR")
            Me.columnBKVBN = MyBase.Columns("BKVBN")
            Me.columnBKKDN = MyBase.Columns("BKKDN")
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
            Me.columnBKKZVORORDER = MyBase.Columns("BKKZVORORDER")
            Me.columnBKKZMANTFR = MyBase.Columns("BKKZMANTFR")
            Me.columnBKKZMANPRC = MyBase.Columns("BKKZMANPRC")
            Me.columnBKERFDAT = MyBase.Columns("BKERFDAT")
            Me.columnBKKZSTATUS = MyBase.Columns("BKKZSTATUS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBKUSR = New Global.System.Data.DataColumn("BKUSR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKUSR)
            Me.columnBKFIR = New Global.System.Data.DataColumn("BKFIR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKFIR)
            Me.columnBKBST = New Global.System.Data.DataColumn("BKBST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKBST)
            Me.columnBKBSTART = New Global.System.Data.DataColumn("BKBSTART", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKBSTART)
            Me.columnBKPBR = New Global.System.Data.DataColumn("BKPBR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKPBR)
            Me.columnBKVTR = New Global.System.Data.DataColumn("BKVTR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKVTR)
            Me.columnBKVBN = New Global.System.Data.DataColumn("BKVBN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKVBN)
            Me.columnBKKDN = New Global.System.Data.DataColumn("BKKDN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKDN)
            Me.columnBKWAE = New Global.System.Data.DataColumn("BKWAE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKWAE)
            Me.columnBKAEW = New Global.System.Data.DataColumn("BKAEW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnBKKZVORORDER = New Global.System.Data.DataColumn("BKKZVORORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZVORORDER)
            Me.columnBKKZMANTFR = New Global.System.Data.DataColumn("BKKZMANTFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZMANTFR)
            Me.columnBKKZMANPRC = New Global.System.Data.DataColumn("BKKZMANPRC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZMANPRC)
            Me.columnBKERFDAT = New Global.System.Data.DataColumn("BKERFDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKERFDAT)
            Me.columnBKKZSTATUS = New Global.System.Data.DataColumn("BKKZSTATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKKZSTATUS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBSTkopfRow() As BSTkopfRow
            Return CType(Me.NewRow,BSTkopfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BSTkopfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BSTkopfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BSTkopfRowChangedEvent) Is Nothing) Then
                RaiseEvent BSTkopfRowChanged(Me, New BSTkopfRowChangeEvent(CType(e.Row,BSTkopfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BSTkopfRowChangingEvent) Is Nothing) Then
                RaiseEvent BSTkopfRowChanging(Me, New BSTkopfRowChangeEvent(CType(e.Row,BSTkopfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BSTkopfRowDeletedEvent) Is Nothing) Then
                RaiseEvent BSTkopfRowDeleted(Me, New BSTkopfRowChangeEvent(CType(e.Row,BSTkopfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BSTkopfRowDeletingEvent) Is Nothing) Then
                RaiseEvent BSTkopfRowDeleting(Me, New BSTkopfRowChangeEvent(CType(e.Row,BSTkopfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBSTkopfRow(ByVal row As BSTkopfRow)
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
            attribute2.FixedValue = "BSTkopfDataTable"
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
    Partial Public Class BSTVWDataTable
        Inherits Global.System.Data.TypedTableBase(Of BSTVWRow)
        
        Private columnBKUSR As Global.System.Data.DataColumn
        
        Private columnUSNAM As Global.System.Data.DataColumn
        
        Private columnBKFIR As Global.System.Data.DataColumn
        
        Private columnBKPBR As Global.System.Data.DataColumn
        
        Private columnPBBEZ As Global.System.Data.DataColumn
        
        Private columnBPSAI As Global.System.Data.DataColumn
        
        Private columnINFO As Global.System.Data.DataColumn
        
        Private columnBKBST As Global.System.Data.DataColumn
        
        Private columnBKVERSION As Global.System.Data.DataColumn
        
        Private columnBKERFDAT As Global.System.Data.DataColumn
        
        Private columnBKKZSTATUS As Global.System.Data.DataColumn
        
        Private columnBKKDN As Global.System.Data.DataColumn
        
        Private columnKDNAM As Global.System.Data.DataColumn
        
        Private columnKDLND As Global.System.Data.DataColumn
        
        Private columnKDSTAAT As Global.System.Data.DataColumn
        
        Private columnKDPLZ As Global.System.Data.DataColumn
        
        Private columnKDORT As Global.System.Data.DataColumn
        
        Private columnBKMNG As Global.System.Data.DataColumn
        
        Private columnBKWRT As Global.System.Data.DataColumn
        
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
        
        Private columnBKTFRDAT As Global.System.Data.DataColumn
        
        Private columnBKKZTFR As Global.System.Data.DataColumn
        
        Private columnNEUNAM As Global.System.Data.DataColumn
        
        Private columnNEUORT As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BSTVWRowChanging As BSTVWRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BSTVWRowChanged As BSTVWRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BSTVWRowDeleting As BSTVWRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BSTVWRowDeleted As BSTVWRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
