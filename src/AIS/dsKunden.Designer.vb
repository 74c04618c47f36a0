Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KundenDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KundenRowChangedEvent) Is Nothing) Then
                RaiseEvent KundenRowChanged(Me, New KundenRowChangeEvent(CType(e.Row,KundenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KundenRowChangingEvent) Is Nothing) Then
                RaiseEvent KundenRowChanging(Me, New KundenRowChangeEvent(CType(e.Row,KundenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KundenRowDeletedEvent) Is Nothing) Then
                RaiseEvent KundenRowDeleted(Me, New KundenRowChangeEvent(CType(e.Row,KundenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KundenRowDeletingEvent) Is Nothing) Then
                RaiseEvent KundenRowDeleting(Me, New KundenRowChangeEvent(CType(e.Row,KundenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKundenRow(ByVal row As KundenRow)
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
            attribute2.FixedValue = "KundenDataTable"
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
    Partial Public Class MahnkundenDataTable
        Inherits Global.System.Data.TypedTableBase(Of MahnkundenRow)
        
        Private columnKFFIR As Global.System.Data.DataColumn
        
        Private columnKDKDN As Global.System.Data.DataColumn
        
        Private columnKDNAM As Global.System.Data.DataColumn
        
        Private columnKDLND As Global.System.Data.DataColumn
        
        Private columnKDPLZ As Global.System.Data.DataColumn
        
        Private columnKDORT As Global.System.Data.DataColumn
        
        Private columnKFOFFEN As Global.System.Data.DataColumn
        
        Private columnKFWAE As Global.System.Data.DataColumn
        
        Private columnKFGUTHABEN As Global.System.Data.DataColumn
        
        Private columnKFMAHNST1 As Global.System.Data.DataColumn
        
        Private columnKFMAHNST2 As Global.System.Data.DataColumn
        
        Private columnKFMAHNST3 As Global.System.Data.DataColumn
        
        Private columnKFLMAHNDAT As Global.System.Data.DataColumn
        
        Private columnKFAKTDAT As Global.System.Data.DataColumn
        
        Private columnKPSPERRE As Global.System.Data.DataColumn
        
        Private columnAKZUTMNG As Global.System.Data.DataColumn
        
        Private columnKFSTATUS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Mahnkunden"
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
        Public ReadOnly Property KFFIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFFIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDKDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDKDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDNAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDNAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDLNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDLND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDPLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFOFFENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFOFFEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFWAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFWAE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFGUTHABENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFGUTHABEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFMAHNST1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFMAHNST1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFMAHNST2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFMAHNST2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFMAHNST3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFMAHNST3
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
        Public ReadOnly Property KFAKTDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFAKTDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPSPERREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPSPERRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AKZUTMNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAKZUTMNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KFSTATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFSTATUS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MahnkundenRow
            Get
                Return CType(Me.Rows(index),MahnkundenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MahnkundenRowChanging As MahnkundenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MahnkundenRowChanged As MahnkundenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MahnkundenRowDeleting As MahnkundenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MahnkundenRowDeleted As MahnkundenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddMahnkundenRow(ByVal row As MahnkundenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddMahnkundenRow( _
                    ByVal KFFIR As Integer,  _
                    ByVal KDKDN As Integer,  _
                    ByVal KDNAM As String,  _
                    ByVal KDLND As String,  _
                    ByVal KDPLZ As String,  _
                    ByVal KDORT As String,  _
                    ByVal KFOFFEN As Decimal,  _
                    ByVal KFWAE As String,  _
                    ByVal KFGUTHABEN As Decimal,  _
                    ByVal KFMAHNST1 As Decimal,  _
                    ByVal KFMAHNST2 As Decimal,  _
                    ByVal KFMAHNST3 As Decimal,  _
                    ByVal KFLMAHNDAT As Date,  _
                    ByVal KFAKTDAT As Date,  _
                    ByVal KPSPERRE As Integer,  _
                    ByVal AKZUTMNG As Integer,  _
                    ByVal KFSTATUS As String) As MahnkundenRow
            Dim rowMahnkundenRow As MahnkundenRow = CType(Me.NewRow,MahnkundenRow)
            Dim columnValuesArray() As Object = New Object() {KFFIR, KDKDN, KDNAM, KDLND, KDPLZ, KDORT, KFOFFEN, KFWAE, KFGUTHABEN, KFMAHNST1, KFMAHNST2, KFMAHNST3, KFLMAHNDAT, KFAKTDAT, KPSPERRE, AKZUTMNG, KFSTATUS}
            rowMahnkundenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMahnkundenRow)
            Return rowMahnkundenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MahnkundenDataTable = CType(MyBase.Clone,MahnkundenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MahnkundenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKFFIR = MyBase.Columns("KFFIR")
            Me.columnKDKDN = MyBase.Columns("KDKDN")
            Me.columnKDNAM = MyBase.Columns("KDNAM")
            Me.columnKDLND = MyBase.Columns("KDLND")
            Me.columnKDPLZ = MyBase.Columns("KDPLZ")
            Me.columnKDORT = MyBase.Columns("KDORT")
            Me.columnKFOFFEN = MyBase.Columns("KFOFFEN")
            Me.columnKFWAE = MyBase.Columns("KFWAE")
            Me.columnKFGUTHABEN = MyBase.Columns("KFGUTHABEN")
            Me.columnKFMAHNST1 = MyBase.Columns("KFMAHNST1")
            Me.columnKFMAHNST2 = MyBase.Columns("KFMAHNST2")
            Me.columnKFMAHNST3 = MyBase.Columns("KFMAHNST3")
            Me.columnKFLMAHNDAT = MyBase.Columns("KFLMAHNDAT")
            Me.columnKFAKTDAT = MyBase.Columns("KFAKTDAT")
            Me.columnKPSPERRE = MyBase.Columns("KPSPERRE")
            Me.columnAKZUTMNG = MyBase.Columns("AKZUTMNG")
            Me.columnKFSTATUS = MyBase.Columns("KFSTATUS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKFFIR = New Global.System.Data.DataColumn("KFFIR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFFIR)
            Me.columnKDKDN = New Global.System.Data.DataColumn("KDKDN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDKDN)
            Me.columnKDNAM = New Global.System.Data.DataColumn("KDNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDNAM)
            Me.columnKDLND = New Global.System.Data.DataColumn("KDLND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDLND)
            Me.columnKDPLZ = New Global.System.Data.DataColumn("KDPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPLZ)
            Me.columnKDORT = New Global.System.Data.DataColumn("KDORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDORT)
            Me.columnKFOFFEN = New Global.System.Data.DataColumn("KFOFFEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFOFFEN)
            Me.columnKFWAE = New Global.System.Data.DataColumn("KFWAE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFWAE)
            Me.columnKFGUTHABEN = New Global.System.Data.DataColumn("KFGUTHABEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFGUTHABEN)
            Me.columnKFMAHNST1 = New Global.System.Data.DataColumn("KFMAHNST1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFMAHNST1)
            Me.columnKFMAHNST2 = New Global.System.Data.DataColumn("KFMAHNST2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFMAHNST2)
            Me.columnKFMAHNST3 = New Global.System.Data.DataColumn("KFMAHNST3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFMAHNST3)
            Me.columnKFLMAHNDAT = New Global.System.Data.DataColumn("KFLMAHNDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFLMAHNDAT)
            Me.columnKFAKTDAT = New Global.System.Data.DataColumn("KFAKTDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFAKTDAT)
            Me.columnKPSPERRE = New Global.System.Data.DataColumn("KPSPERRE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPSPERRE)
            Me.columnAKZUTMNG = New Global.System.Data.DataColumn("AKZUTMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKZUTMNG)
            Me.columnKFSTATUS = New Global.System.Data.DataColumn("KFSTATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFSTATUS)
            Me.columnKDKDN.AllowDBNull = false
            Me.columnKDNAM.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewMahnkundenRow() As MahnkundenRow
            Return CType(Me.NewRow,MahnkundenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MahnkundenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MahnkundenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MahnkundenRowChangedEvent) Is Nothing) Then
                RaiseEvent MahnkundenRowChanged(Me, New MahnkundenRowChangeEvent(CType(e.Row,MahnkundenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MahnkundenRowChangingEvent) Is Nothing) Then
                RaiseEvent MahnkundenRowChanging(Me, New MahnkundenRowChangeEvent(CType(e.Row,MahnkundenRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
