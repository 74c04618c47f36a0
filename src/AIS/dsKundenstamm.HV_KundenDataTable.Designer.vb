Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Kunden_FibuDataTable
        Inherits Global.System.Data.TypedTableBase(Of Kunden_FibuRow)
        
        Private columnOPFIR As Global.System.Data.DataColumn
        
        Private columnOPPKNR As Global.System.Data.DataColumn
        
        Private columnOPYRCH As Global.System.Data.DataColumn
        
        Private columnOPBUKR As Global.System.Data.DataColumn
        
        Private columnOPBLNR As Global.System.Data.DataColumn
        
        Private columnOPBETR As Global.System.Data.DataColumn
        
        Private columnOPMWS1 As Global.System.Data.DataColumn
        
        Private columnOPWAER As Global.System.Data.DataColumn
        
        Private columnOPWESL As Global.System.Data.DataColumn
        
        Private columnOPKURS As Global.System.Data.DataColumn
        
        Private columnOPVRTR As Global.System.Data.DataColumn
        
        Private columnOPYBCH As Global.System.Data.DataColumn
        
        Private columnOPYFLG As Global.System.Data.DataColumn
        
        Private columnOPYVLT As Global.System.Data.DataColumn
        
        Private columnOPZABD As Global.System.Data.DataColumn
        
        Private columnOPXTSC As Global.System.Data.DataColumn
        
        Private columnOPZTXT As Global.System.Data.DataColumn
        
        Private columnOPMSTF As Global.System.Data.DataColumn
        
        Private columnOPYMAN As Global.System.Data.DataColumn
        
        Private columnOPAKTDAT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOPFIR = New Global.System.Data.DataColumn("OPFIR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPFIR)
            Me.columnOPPKNR = New Global.System.Data.DataColumn("OPPKNR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPPKNR)
            Me.columnOPYRCH = New Global.System.Data.DataColumn("OPYRCH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPYRCH)
            Me.columnOPBUKR = New Global.System.Data.DataColumn("OPBUKR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPBUKR)
            Me.columnOPBLNR = New Global.System.Data.DataColumn("OPBLNR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPBLNR)
            Me.columnOPBETR = New Global.System.Data.DataColumn("OPBETR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPBETR)
            Me.columnOPMWS1 = New Global.System.Data.DataColumn("OPMWS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPMWS1)
            Me.columnOPWAER = New Global.System.Data.DataColumn("OPWAER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPWAER)
            Me.columnOPWESL = New Global.System.Data.DataColumn("OPWESL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPWESL)
            Me.columnOPKURS = New Global.System.Data.DataColumn("OPKURS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPKURS)
            Me.columnOPVRTR = New Global.System.Data.DataColumn("OPVRTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPVRTR)
            Me.columnOPYBCH = New Global.System.Data.DataColumn("OPYBCH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPYBCH)
            Me.columnOPYFLG = New Global.System.Data.DataColumn("OPYFLG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPYFLG)
            Me.columnOPYVLT = New Global.System.Data.DataColumn("OPYVLT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPYVLT)
            Me.columnOPZABD = New Global.System.Data.DataColumn("OPZABD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPZABD)
            Me.columnOPXTSC = New Global.System.Data.DataColumn("OPXTSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPXTSC)
            Me.columnOPZTXT = New Global.System.Data.DataColumn("OPZTXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPZTXT)
            Me.columnOPMSTF = New Global.System.Data.DataColumn("OPMSTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPMSTF)
            Me.columnOPYMAN = New Global.System.Data.DataColumn("OPYMAN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPYMAN)
            Me.columnOPAKTDAT = New Global.System.Data.DataColumn("OPAKTDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPAKTDAT)
            Me.columnOPBUKR.MaxLength = 2
            Me.columnOPMWS1.MaxLength = 2
            Me.columnOPWESL.MaxLength = 3
            Me.columnOPVRTR.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKunden_FibuRow() As Kunden_FibuRow
            Return CType(Me.NewRow,Kunden_FibuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Kunden_FibuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Kunden_FibuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Kunden_FibuRowChanged(Me, New Kunden_FibuRowChangeEvent(CType(e.Row,Kunden_FibuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Kunden_FibuRowChanging(Me, New Kunden_FibuRowChangeEvent(CType(e.Row,Kunden_FibuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Kunden_FibuRowDeleted(Me, New Kunden_FibuRowChangeEvent(CType(e.Row,Kunden_FibuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Kunden_FibuRowDeleting(Me, New Kunden_FibuRowChangeEvent(CType(e.Row,Kunden_FibuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKunden_FibuRow(ByVal row As Kunden_FibuRow)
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
            attribute2.FixedValue = "Kunden_FibuDataTable"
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
    Partial Public Class HV_KundenDataTable
        Inherits Global.System.Data.TypedTableBase(Of HV_KundenRow)
        
        Private columnHVKDN As Global.System.Data.DataColumn
        
        Private columnHVNAM As Global.System.Data.DataColumn
        
        Private columnHVNAM2 As Global.System.Data.DataColumn
        
        Private columnHVNAM3 As Global.System.Data.DataColumn
        
        Private columnHVSTR As Global.System.Data.DataColumn
        
        Private columnHVLND As Global.System.Data.DataColumn
        
        Private columnHVPLZ As Global.System.Data.DataColumn
        
        Private columnHVORT As Global.System.Data.DataColumn
        
        Private columnHVMARKEN As Global.System.Data.DataColumn
        
        Private columnHVPBR1 As Global.System.Data.DataColumn
        
        Private columnHVPBR2 As Global.System.Data.DataColumn
        
        Private columnHVPBR3 As Global.System.Data.DataColumn
        
        Private columnHVPBR4 As Global.System.Data.DataColumn
        
        Private columnHVPBR5 As Global.System.Data.DataColumn
        
        Private columnHVTEL As Global.System.Data.DataColumn
        
        Private columnHVFAX As Global.System.Data.DataColumn
        
        Private columnHVMAIL As Global.System.Data.DataColumn
        
        Private columnHVWEB As Global.System.Data.DataColumn
        
        Private columnHVLAT As Global.System.Data.DataColumn
        
        Private columnHVLNG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HV_Kunden"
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
        Public ReadOnly Property HVKDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVKDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVNAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVNAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVNAM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVNAM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVNAM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVNAM3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVSTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVSTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVLNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVLND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVPLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVMARKENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVMARKEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVPBR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVPBR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVPBR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVPBR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVPBR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVPBR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVPBR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVPBR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVPBR5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVPBR5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVWEBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVWEB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVLATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVLAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HVLNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHVLNG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HV_KundenRow
            Get
                Return CType(Me.Rows(index),HV_KundenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HV_KundenRowChanging As HV_KundenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HV_KundenRowChanged As HV_KundenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HV_KundenRowDeleting As HV_KundenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HV_KundenRowDeleted As HV_KundenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddHV_KundenRow(ByVal row As HV_KundenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddHV_KundenRow(ByVal HVKDN As String, ByVal HVNAM As String, ByVal HVNAM2 As String, ByVal HVNAM3 As String, ByVal HVSTR As String, ByVal HVLND As String, ByVal HVPLZ As String, ByVal HVORT As String, ByVal HVMARKEN As String, ByVal HVPBR1 As String, ByVal HVPBR2 As String, ByVal HVPBR3 As String, ByVal HVPBR4 As String, ByVal HVPBR5 As String, ByVal HVTEL As String, ByVal HVFAX As String, ByVal HVMAIL As String, ByVal HVWEB As String, ByVal HVLAT As Decimal, ByVal HVLNG As Decimal) As HV_KundenRow
            Dim rowHV_KundenRow As HV_KundenRow = CType(Me.NewRow,HV_KundenRow)
            Dim columnValuesArray() As Object = New Object() {HVKDN, HVNAM, HVNAM2, HVNAM3, HVSTR, HVLND, HVPLZ, HVORT, HVMARKEN, HVPBR1, HVPBR2, HVPBR3, HVPBR4, HVPBR5, HVTEL, HVFAX, HVMAIL, HVWEB, HVLAT, HVLNG}
            rowHV_KundenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHV_KundenRow)
            Return rowHV_KundenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HV_KundenDataTable = CType(MyBase.Clone,HV_KundenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HV_KundenDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
