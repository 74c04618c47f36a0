Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsAIS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ProvDruckenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProvDruckenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddProvDruckenRow(ByVal row As ProvDruckenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddProvDruckenRow( _
                    ByVal VPABRDAT As Date,  _
                    ByVal VPAKTDAT As Date,  _
                    ByVal VPFIR As Long,  _
                    ByVal VPVTR As Long,  _
                    ByVal VTNAM As String,  _
                    ByVal VTSTR As String,  _
                    ByVal VTLND As String,  _
                    ByVal VTPLZ As String,  _
                    ByVal VTORT As String,  _
                    ByVal VTUSTPRZ As Decimal,  _
                    ByVal VTUID As String,  _
                    ByVal VPKDN As Long,  _
                    ByVal KDNAM As String,  _
                    ByVal KDLND As String,  _
                    ByVal KDSTAAT As String,  _
                    ByVal KDPLZ As String,  _
                    ByVal KDORT As String,  _
                    ByVal VPBELDAT As Date,  _
                    ByVal VPBELNR As Long,  _
                    ByVal VPBELEUR As Decimal,  _
                    ByVal VPBELPRVPR As Decimal,  _
                    ByVal VPPRVEUR As Decimal,  _
                    ByVal VPPRVEURUST As Decimal,  _
                    ByVal VPPRVEURBRUTTO As Decimal,  _
                    ByVal VPBELWHR As Decimal,  _
                    ByVal VPPRVWHR As Decimal,  _
                    ByVal VPPRVWHRBZ As String,  _
                    ByVal KPAISUSR1 As Short,  _
                    ByVal USANREDE As String,  _
                    ByVal KPAISUSRPRZ As Decimal,  _
                    ByVal KPAISUSRPRVEUR As Decimal,  _
                    ByVal KPAISUSRPRVWHR As Decimal) As ProvDruckenRow
            Dim rowProvDruckenRow As ProvDruckenRow = CType(Me.NewRow,ProvDruckenRow)
            Dim columnValuesArray() As Object = New Object() {VPABRDAT, VPAKTDAT, VPFIR, VPVTR, VTNAM, VTSTR, VTLND, VTPLZ, VTORT, VTUSTPRZ, VTUID, VPKDN, KDNAM, KDLND, KDSTAAT, KDPLZ, KDORT, VPBELDAT, VPBELNR, VPBELEUR, VPBELPRVPR, VPPRVEUR, VPPRVEURUST, VPPRVEURBRUTTO, VPBELWHR, VPPRVWHR, VPPRVWHRBZ, KPAISUSR1, USANREDE, KPAISUSRPRZ, KPAISUSRPRVEUR, KPAISUSRPRVWHR}
            rowProvDruckenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProvDruckenRow)
            Return rowProvDruckenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProvDruckenDataTable = CType(MyBase.Clone,ProvDruckenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProvDruckenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVPABRDAT = MyBase.Columns("VPABRDAT")
            Me.columnVPAKTDAT = MyBase.Columns("VPAKTDAT")
            Me.columnVPFIR = MyBase.Columns("VPFIR")
            Me.columnVPVTR = MyBase.Columns("VPVTR")
            Me.columnVTNAM = MyBase.Columns("VTNAM")
            Me.columnVTSTR = MyBase.Columns("VTSTR")
            Me.columnVTLND = MyBase.Columns("VTLND")
            Me.columnVTPLZ = MyBase.Columns("VTPLZ")
            Me.columnVTORT = MyBase.Columns("VTORT")
            Me.columnVTUSTPRZ = MyBase.Columns("VTUSTPRZ")
            Me.columnVTUID = MyBase.Columns("VTUID")
            Me.columnVPKDN = MyBase.Columns("VPKDN")
            Me.columnKDNAM = MyBase.Columns("KDNAM")
            Me.columnKDLND = MyBase.Columns("KDLND")
            Me.columnKDSTAAT = MyBase.Columns("KDSTAAT")
            Me.columnKDPLZ = MyBase.Columns("KDPLZ")
            Me.columnKDORT = MyBase.Columns("KDORT")
            Me.columnVPBELDAT = MyBase.Columns("VPBELDAT")
            Me.columnVPBELNR = MyBase.Columns("VPBELNR")
            Me.columnVPBELEUR = MyBase.Columns("VPBELEUR")
            Me.columnVPBELPRVPR = MyBase.Columns("VPBELPRVPR")
            Me.columnVPPRVEUR = MyBase.Columns("VPPRVEUR")
            Me.columnVPPRVEURUST = MyBase.Columns("VPPRVEURUST")
            Me.columnVPPRVEURBRUTTO = MyBase.Columns("VPPRVEURBRUTTO")
            Me.columnVPBELWHR = MyBase.Columns("VPBELWHR")
            Me.columnVPPRVWHR = MyBase.Columns("VPPRVWHR")
            Me.columnVPPRVWHRBZ = MyBase.Columns("VPPRVWHRBZ")
            Me.columnKPAISUSR1 = MyBase.Columns("KPAISUSR1")
            Me.columnUSANREDE = MyBase.Columns("USANREDE")
            Me.columnKPAISUSRPRZ = MyBase.Columns("KPAISUSRPRZ")
            Me.columnKPAISUSRPRVEUR = MyBase.Columns("KPAISUSRPRVEUR")
            Me.columnKPAISUSRPRVWHR = MyBase.Columns("KPAISUSRPRVWHR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVPABRDAT = New Global.System.Data.DataColumn("VPABRDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPABRDAT)
            Me.columnVPAKTDAT = New Global.System.Data.DataColumn("VPAKTDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPAKTDAT)
            Me.columnVPFIR = New Global.System.Data.DataColumn("VPFIR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPFIR)
            Me.columnVPVTR = New Global.System.Data.DataColumn("VPVTR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPVTR)
            Me.columnVTNAM = New Global.System.Data.DataColumn("VTNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTNAM)
            Me.columnVTSTR = New Global.System.Data.DataColumn("VTSTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTSTR)
            Me.columnVTLND = New Global.System.Data.DataColumn("VTLND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTLND)
            Me.columnVTPLZ = New Global.System.Data.DataColumn("VTPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTPLZ)
            Me.columnVTORT = New Global.System.Data.DataColumn("VTORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTORT)
            Me.columnVTUSTPRZ = New Global.System.Data.DataColumn("VTUSTPRZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTUSTPRZ)
            Me.columnVTUID = New Global.System.Data.DataColumn("VTUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTUID)
            Me.columnVPKDN = New Global.System.Data.DataColumn("VPKDN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPKDN)
            Me.columnKDNAM = New Global.System.Data.DataColumn("KDNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDNAM)
            Me.columnKDLND = New Global.System.Data.DataColumn("KDLND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDLND)
            Me.columnKDSTAAT = New Global.System.Data.DataColumn("KDSTAAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDSTAAT)
            Me.columnKDPLZ = New Global.System.Data.DataColumn("KDPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPLZ)
            Me.columnKDORT = New Global.System.Data.DataColumn("KDORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDORT)
            Me.columnVPBELDAT = New Global.System.Data.DataColumn("VPBELDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPBELDAT)
            Me.columnVPBELNR = New Global.System.Data.DataColumn("VPBELNR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPBELNR)
            Me.columnVPBELEUR = New Global.System.Data.DataColumn("VPBELEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPBELEUR)
            Me.columnVPBELPRVPR = New Global.System.Data.DataColumn("VPBELPRVPR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPBELPRVPR)
            Me.columnVPPRVEUR = New Global.System.Data.DataColumn("VPPRVEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPPRVEUR)
            Me.columnVPPRVEURUST = New Global.System.Data.DataColumn("VPPRVEURUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPPRVEURUST)
            Me.columnVPPRVEURBRUTTO = New Global.System.Data.DataColumn("VPPRVEURBRUTTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPPRVEURBRUTTO)
            Me.columnVPBELWHR = New Global.System.Data.DataColumn("VPBELWHR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPBELWHR)
            Me.columnVPPRVWHR = New Global.System.Data.DataColumn("VPPRVWHR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPPRVWHR)
            Me.columnVPPRVWHRBZ = New Global.System.Data.DataColumn("VPPRVWHRBZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPPRVWHRBZ)
            Me.columnKPAISUSR1 = New Global.System.Data.DataColumn("KPAISUSR1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPAISUSR1)
            Me.columnUSANREDE = New Global.System.Data.DataColumn("USANREDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSANREDE)
            Me.columnKPAISUSRPRZ = New Global.System.Data.DataColumn("KPAISUSRPRZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPAISUSRPRZ)
            Me.columnKPAISUSRPRVEUR = New Global.System.Data.DataColumn("KPAISUSRPRVEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPAISUSRPRVEUR)
            Me.columnKPAISUSRPRVWHR = New Global.System.Data.DataColumn("KPAISUSRPRVWHR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPAISUSRPRVWHR)
            Me.columnVPFIR.AllowDBNull = false
            Me.columnVPVTR.AllowDBNull = false
            Me.columnVTNAM.AllowDBNull = false
            Me.columnVTSTR.AllowDBNull = false
            Me.columnVTLND.AllowDBNull = false
            Me.columnVTPLZ.AllowDBNull = false
            Me.columnVTORT.AllowDBNull = false
            Me.columnVTUID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewProvDruckenRow() As ProvDruckenRow
            Return CType(Me.NewRow,ProvDruckenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProvDruckenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProvDruckenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProvDruckenRowChanged(Me, New ProvDruckenRowChangeEvent(CType(e.Row,ProvDruckenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProvDruckenRowChanging(Me, New ProvDruckenRowChangeEvent(CType(e.Row,ProvDruckenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProvDruckenRowDeleted(Me, New ProvDruckenRowChangeEvent(CType(e.Row,ProvDruckenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProvDruckenRowDeleting(Me, New ProvDruckenRowChangeEvent(CType(e.Row,ProvDruckenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveProvDruckenRow(ByVal row As ProvDruckenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAIS = New dsAIS()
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
            attribute2.FixedValue = "ProvDruckenDataTable"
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
    Partial Public Class SerieDataTable
        Inherits Global.System.Data.TypedTableBase(Of SerieRow)
        
        Private columnARSAI As Global.System.Data.DataColumn
        
        Private columnARPBR As Global.System.Data.DataColumn
        
        Private columnARPGR As Global.System.Data.DataColumn
        
        Private columnARART As Global.System.Data.DataColumn
        
        Private columnARURL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Serie"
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
        Public ReadOnly Property ARSAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARSAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARPBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARPBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARPGRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARPGR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARART
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARURL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SerieRow
            Get
                Return CType(Me.Rows(index),SerieRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SerieRowChanging As SerieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SerieRowChanged As SerieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SerieRowDeleting As SerieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SerieRowDeleted As SerieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSerieRow(ByVal row As SerieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSerieRow(ByVal ARSAI As Short, ByVal ARPBR As Short, ByVal ARPGR As Integer, ByVal ARART As Integer, ByVal ARURL As String) As SerieRow
            Dim rowSerieRow As SerieRow = CType(Me.NewRow,SerieRow)
            Dim columnValuesArray() As Object = New Object() {ARSAI, ARPBR, ARPGR, ARART, ARURL}
            rowSerieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSerieRow)
            Return rowSerieRow
        End Function
        
    End Class
    
End Class
End Namespace
