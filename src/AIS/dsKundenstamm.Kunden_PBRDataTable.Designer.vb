Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Kunden_PBRDataTable
        Inherits Global.System.Data.TypedTableBase(Of Kunden_PBRRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPWERBEKZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPWERBEKZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WKBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWKBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPANSPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPANSPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPTELNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPTELNR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPFAXNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPFAXNR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPVBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPVBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPVBNMGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPVBNMGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VBNAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBNAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPKDNGRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPKDNGRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KGBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKGBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPPRIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPPRIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPSOPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPSOPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPPRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPPRL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPWAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPWAE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPRABATTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPRABATT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPZBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPZBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZBBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZBBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPVALUTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPVALUTA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kunden_PBRRow
            Get
                Return CType(Me.Rows(index),Kunden_PBRRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKunden_PBRRow(ByVal row As Kunden_PBRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKunden_PBRRow( _
                    ByVal KPKDN As Integer,  _
                    ByVal KPPBR As Integer,  _
                    ByVal PBBEZ As String,  _
                    ByVal KPWERBEKZ As String,  _
                    ByVal WKBEZ As String,  _
                    ByVal KPANSPR As String,  _
                    ByVal KPTELNR As String,  _
                    ByVal KPFAXNR As String,  _
                    ByVal KPVBN As Integer,  _
                    ByVal KPVBNMGL As String,  _
                    ByVal VBNAM As String,  _
                    ByVal KPKDNGRP As String,  _
                    ByVal KGBEZ As String,  _
                    ByVal KPPRIO As Integer,  _
                    ByVal KPSOPO As String,  _
                    ByVal KPPRL As Integer,  _
                    ByVal KPWAE As String,  _
                    ByVal KPRABATT As Decimal,  _
                    ByVal KPZBD As Integer,  _
                    ByVal ZBBEZ As String,  _
                    ByVal KPVALUTA As Integer) As Kunden_PBRRow
            Dim rowKunden_PBRRow As Kunden_PBRRow = CType(Me.NewRow,Kunden_PBRRow)
            Dim columnValuesArray() As Object = New Object() {KPKDN, KPPBR, PBBEZ, KPWERBEKZ, WKBEZ, KPANSPR, KPTELNR, KPFAXNR, KPVBN, KPVBNMGL, VBNAM, KPKDNGRP, KGBEZ, KPPRIO, KPSOPO, KPPRL, KPWAE, KPRABATT, KPZBD, ZBBEZ, KPVALUTA}
            rowKunden_PBRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKunden_PBRRow)
            Return rowKunden_PBRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Kunden_PBRDataTable = CType(MyBase.Clone,Kunden_PBRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Kunden_PBRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKPKDN = MyBase.Columns("KPKDN")
            Me.columnKPPBR = MyBase.Columns("KPPBR")
            Me.columnPBBEZ = MyBase.Columns("PBBEZ")
            Me.columnKPWERBEKZ = MyBase.Columns("KPWERBEKZ")
            Me.columnWKBEZ = MyBase.Columns("WKBEZ")
            Me.columnKPANSPR = MyBase.Columns("KPANSPR")
            Me.columnKPTELNR = MyBase.Columns("KPTELNR")
            Me.columnKPFAXNR = MyBase.Columns("KPFAXNR")
            Me.columnKPVBN = MyBase.Columns("KPVBN")
            Me.columnKPVBNMGL = MyBase.Columns("KPVBNMGL")
            Me.columnVBNAM = MyBase.Columns("VBNAM")
            Me.columnKPKDNGRP = MyBase.Columns("KPKDNGRP")
            Me.columnKGBEZ = MyBase.Columns("KGBEZ")
            Me.columnKPPRIO = MyBase.Columns("KPPRIO")
            Me.columnKPSOPO = MyBase.Columns("KPSOPO")
            Me.columnKPPRL = MyBase.Columns("KPPRL")
            Me.columnKPWAE = MyBase.Columns("KPWAE")
            Me.columnKPRABATT = MyBase.Columns("KPRABATT")
            Me.columnKPZBD = MyBase.Columns("KPZBD")
            Me.columnZBBEZ = MyBase.Columns("ZBBEZ")
            Me.columnKPVALUTA = MyBase.Columns("KPVALUTA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKPKDN = New Global.System.Data.DataColumn("KPKDN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPKDN)
            Me.columnKPPBR = New Global.System.Data.DataColumn("KPPBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPPBR)
            Me.columnPBBEZ = New Global.System.Data.DataColumn("PBBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBBEZ)
            Me.columnKPWERBEKZ = New Global.System.Data.DataColumn("KPWERBEKZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPWERBEKZ)
            Me.columnWKBEZ = New Global.System.Data.DataColumn("WKBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWKBEZ)
            Me.columnKPANSPR = New Global.System.Data.DataColumn("KPANSPR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPANSPR)
            Me.columnKPTELNR = New Global.System.Data.DataColumn("KPTELNR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPTELNR)
            Me.columnKPFAXNR = New Global.System.Data.DataColumn("KPFAXNR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPFAXNR)
            Me.columnKPVBN = New Global.System.Data.DataColumn("KPVBN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPVBN)
            Me.columnKPVBNMGL = New Global.System.Data.DataColumn("KPVBNMGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPVBNMGL)
            Me.columnVBNAM = New Global.System.Data.DataColumn("VBNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBNAM)
            Me.columnKPKDNGRP = New Global.System.Data.DataColumn("KPKDNGRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPKDNGRP)
            Me.columnKGBEZ = New Global.System.Data.DataColumn("KGBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKGBEZ)
            Me.columnKPPRIO = New Global.System.Data.DataColumn("KPPRIO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPPRIO)
            Me.columnKPSOPO = New Global.System.Data.DataColumn("KPSOPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPSOPO)
            Me.columnKPPRL = New Global.System.Data.DataColumn("KPPRL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPPRL)
            Me.columnKPWAE = New Global.System.Data.DataColumn("KPWAE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPWAE)
            Me.columnKPRABATT = New Global.System.Data.DataColumn("KPRABATT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPRABATT)
            Me.columnKPZBD = New Global.System.Data.DataColumn("KPZBD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPZBD)
            Me.columnZBBEZ = New Global.System.Data.DataColumn("ZBBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZBBEZ)
            Me.columnKPVALUTA = New Global.System.Data.DataColumn("KPVALUTA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPVALUTA)
            Me.columnKPANSPR.ReadOnly = true
            Me.columnKPTELNR.ReadOnly = true
            Me.columnKPVBNMGL.ReadOnly = true
            Me.columnKPKDNGRP.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKunden_PBRRow() As Kunden_PBRRow
            Return CType(Me.NewRow,Kunden_PBRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Kunden_PBRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Kunden_PBRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Kunden_PBRRowChanged(Me, New Kunden_PBRRowChangeEvent(CType(e.Row,Kunden_PBRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Kunden_PBRRowChanging(Me, New Kunden_PBRRowChangeEvent(CType(e.Row,Kunden_PBRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Kunden_PBRRowDeleted(Me, New Kunden_PBRRowChangeEvent(CType(e.Row,Kunden_PBRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Kunden_PBRRowDeleting(Me, New Kunden_PBRRowChangeEvent(CType(e.Row,Kunden_PBRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKunden_PBRRow(ByVal row As Kunden_PBRRow)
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
            attribute2.FixedValue = "Kunden_PBRDataTable"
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
    Partial Public Class Kunden_WKZDataTable
        Inherits Global.System.Data.TypedTableBase(Of Kunden_WKZRow)
        
        Private columnRKRCHDAT As Global.System.Data.DataColumn
        
        Private columnRPSAI As Global.System.Data.DataColumn
        
        Private columnPGBEZ As Global.System.Data.DataColumn
        
        Private columnRPWAE As Global.System.Data.DataColumn
        
        Private columnRKWAEKZ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kunden_WKZ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kunden_WKZRowChanging As Kunden_WKZRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kunden_WKZRowChanged As Kunden_WKZRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kunden_WKZRowDeleting As Kunden_WKZRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kunden_WKZRowDeleted As Kunden_WKZRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
