Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BSTVWDataTable
        Inherits Global.System.Data.TypedTableBase(Of BSTVWRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBSTVWRow() As BSTVWRow
            Return CType(Me.NewRow,BSTVWRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BSTVWRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BSTVWRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BSTVWRowChanged(Me, New BSTVWRowChangeEvent(CType(e.Row,BSTVWRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BSTVWRowChanging(Me, New BSTVWRowChangeEvent(CType(e.Row,BSTVWRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BSTVWRowDeleted(Me, New BSTVWRowChangeEvent(CType(e.Row,BSTVWRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BSTVWRowDeleting(Me, New BSTVWRowChangeEvent(CType(e.Row,BSTVWRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBSTVWRow(ByVal row As BSTVWRow)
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
            attribute2.FixedValue = "BSTVWDataTable"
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
    Partial Public Class KDNInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of KDNInfoRow)
        
        Private columnakfir As Global.System.Data.DataColumn
        
        Private columnapsai As Global.System.Data.DataColumn
        
        Private columnARMAR As Global.System.Data.DataColumn
        
        Private columnMABEZ As Global.System.Data.DataColumn
        
        Private columnMain_Start As Global.System.Data.DataColumn
        
        Private columnAKWAEKZ As Global.System.Data.DataColumn
        
        Private columnPRV_VO As Global.System.Data.DataColumn
        
        Private columnAPSUM_PRV_VO As Global.System.Data.DataColumn
        
        Private columnAPSUM_PRV_NO As Global.System.Data.DataColumn
        
        Private columnMAIN_VO As Global.System.Data.DataColumn
        
        Private columnAPSUM_MAIN_VO As Global.System.Data.DataColumn
        
        Private columnAPSUM_MAIN_NO As Global.System.Data.DataColumn
        
        Private columnAPSUM_SOPO As Global.System.Data.DataColumn
        
        Private columnAPSUM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KDNInfo"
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
        Public ReadOnly Property akfirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnakfir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property apsaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapsai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARMARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARMAR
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
        Public ReadOnly Property Main_StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_Start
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
        Public ReadOnly Property PRV_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRV_VO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APSUM_PRV_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPSUM_PRV_VO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APSUM_PRV_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPSUM_PRV_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAIN_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAIN_VO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APSUM_MAIN_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPSUM_MAIN_VO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APSUM_MAIN_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPSUM_MAIN_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APSUM_SOPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPSUM_SOPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APSUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPSUM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KDNInfoRow
            Get
                Return CType(Me.Rows(index),KDNInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KDNInfoRowChanging As KDNInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KDNInfoRowChanged As KDNInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KDNInfoRowDeleting As KDNInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KDNInfoRowDeleted As KDNInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKDNInfoRow(ByVal row As KDNInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKDNInfoRow( _
                    ByVal akfir As Short,  _
                    ByVal apsai As Short,  _
                    ByVal ARMAR As Short,  _
                    ByVal MABEZ As String,  _
                    ByVal Main_Start As Date,  _
                    ByVal AKWAEKZ As String,  _
                    ByVal PRV_VO As Date,  _
                    ByVal APSUM_PRV_VO As Decimal,  _
                    ByVal APSUM_PRV_NO As Decimal,  _
                    ByVal MAIN_VO As Date,  _
                    ByVal APSUM_MAIN_VO As Decimal,  _
                    ByVal APSUM_MAIN_NO As Decimal,  _
                    ByVal APSUM_SOPO As Decimal,  _
                    ByVal APSUM As Decimal) As KDNInfoRow
            Dim rowKDNInfoRow As KDNInfoRow = CType(Me.NewRow,KDNInfoRow)
            Dim columnValuesArray() As Object = New Object() {akfir, apsai, ARMAR, MABEZ, Main_Start, AKWAEKZ, PRV_VO, APSUM_PRV_VO, APSUM_PRV_NO, MAIN_VO, APSUM_MAIN_VO, APSUM_MAIN_NO, APSUM_SOPO, APSUM}
            rowKDNInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKDNInfoRow)
            Return rowKDNInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KDNInfoDataTable = CType(MyBase.Clone,KDNInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KDNInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnakfir = MyBase.Columns("AKFIR")
            Me.columnapsai = MyBase.Columns("APSAI")
            Me.columnARMAR = MyBase.Columns("ARMAR")
            Me.columnMABEZ = MyBase.Columns("MABEZ")
            Me.columnMain_Start = MyBase.Columns("MAIN_START")
            Me.columnAKWAEKZ = MyBase.Columns("AKWAEKZ")
            Me.columnPRV_VO = MyBase.Columns("PRV_VO")
            Me.columnAPSUM_PRV_VO = MyBase.Columns("APSUM_PRV_VO")
            Me.columnAPSUM_PRV_NO = MyBase.Columns("APSUM_PRV_NO")
            Me.columnMAIN_VO = MyBase.Columns("MAIN_VO")
            Me.columnAPSUM_MAIN_VO = MyBase.Columns("APSUM_MAIN_VO")
            Me.columnAPSUM_MAIN_NO = MyBase.Columns("APSUM_MAIN_NO")
            Me.columnAPSUM_SOPO = MyBase.Columns("APSUM_SOPO")
            Me.columnAPSUM = MyBase.Columns("APSUM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnakfir = New Global.System.Data.DataColumn("AKFIR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnakfir.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "akfir")
            Me.columnakfir.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "akfirColumn")
            Me.columnakfir.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnakfir")
            Me.columnakfir.ExtendedProperties.Add("Generator_UserColumnName", "AKFIR")
            MyBase.Columns.Add(Me.columnakfir)
            Me.columnapsai = New Global.System.Data.DataColumn("APSAI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnapsai.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "apsai")
            Me.columnapsai.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "apsaiColumn")
            Me.columnapsai.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnapsai")
            Me.columnapsai.ExtendedProperties.Add("Generator_UserColumnName", "APSAI")
            MyBase.Columns.Add(Me.columnapsai)
            Me.columnARMAR = New Global.System.Data.DataColumn("ARMAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARMAR)
            Me.columnMABEZ = New Global.System.Data.DataColumn("MABEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMABEZ)
            Me.columnMain_Start = New Global.System.Data.DataColumn("MAIN_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnMain_Start.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Main_Start")
            Me.columnMain_Start.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Main_StartColumn")
            Me.columnMain_Start.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnMain_Start")
            Me.columnMain_Start.ExtendedProperties.Add("Generator_UserColumnName", "MAIN_START")
            MyBase.Columns.Add(Me.columnMain_Start)
            Me.columnAKWAEKZ = New Global.System.Data.DataColumn("AKWAEKZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKWAEKZ)
            Me.columnPRV_VO = New Global.System.Data.DataColumn("PRV_VO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRV_VO)
            Me.columnAPSUM_PRV_VO = New Global.System.Data.DataColumn("APSUM_PRV_VO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPSUM_PRV_VO)
            Me.columnAPSUM_PRV_NO = New Global.System.Data.DataColumn("APSUM_PRV_NO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPSUM_PRV_NO)
            Me.columnMAIN_VO = New Global.System.Data.DataColumn("MAIN_VO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAIN_VO)
            Me.columnAPSUM_MAIN_VO = New Global.System.Data.DataColumn("APSUM_MAIN_VO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPSUM_MAIN_VO)
            Me.columnAPSUM_MAIN_NO = New Global.System.Data.DataColumn("APSUM_MAIN_NO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPSUM_MAIN_NO)
            Me.columnAPSUM_SOPO = New Global.System.Data.DataColumn("APSUM_SOPO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPSUM_SOPO)
            Me.columnAPSUM = New Global.System.Data.DataColumn("APSUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPSUM)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKDNInfoRow() As KDNInfoRow
            Return CType(Me.NewRow,KDNInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KDNInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KDNInfoRow)
        End Function
        
    End Class
    
End Class
End Namespace
