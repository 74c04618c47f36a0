Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaketDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaketRow)
        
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
            attribute2.FixedValue = "PaketDataTable"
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
    Partial Public Class KundeDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundeRow)
        
        Private columnKDKDN As Global.System.Data.DataColumn
        
        Private columnKDNAM As Global.System.Data.DataColumn
        
        Private columnKDNAM2 As Global.System.Data.DataColumn
        
        Private columnKDNAM3 As Global.System.Data.DataColumn
        
        Private columnKDSTR As Global.System.Data.DataColumn
        
        Private columnKDLND As Global.System.Data.DataColumn
        
        Private columnKDPLZ As Global.System.Data.DataColumn
        
        Private columnKDORT As Global.System.Data.DataColumn
        
        Private columnKPANSPR As Global.System.Data.DataColumn
        
        Private columnKPTELNR As Global.System.Data.DataColumn
        
        Private columnKPKDNGRP As Global.System.Data.DataColumn
        
        Private columnKGBEZ As Global.System.Data.DataColumn
        
        Private columnKPWERBEKZ As Global.System.Data.DataColumn
        
        Private columnVBNAM As Global.System.Data.DataColumn
        
        Private columnWKBEZ As Global.System.Data.DataColumn
        
        Private columnKDAKTDAT As Global.System.Data.DataColumn
        
        Private columnKFOFFEN As Global.System.Data.DataColumn
        
        Private columnKFWAE As Global.System.Data.DataColumn
        
        Private columnKFMAHNST1 As Global.System.Data.DataColumn
        
        Private columnKFMAHNST2 As Global.System.Data.DataColumn
        
        Private columnKFMAHNST3 As Global.System.Data.DataColumn
        
        Private columnKFGUTHABEN As Global.System.Data.DataColumn
        
        Private columnKFLMAHNDAT As Global.System.Data.DataColumn
        
        Private columnKDWWW As Global.System.Data.DataColumn
        
        Private columnKDHVEMAIL As Global.System.Data.DataColumn
        
        Private columnKDRCHEMAIL As Global.System.Data.DataColumn
        
        Private columnKPSOPO As Global.System.Data.DataColumn
        
        Private columnKPPRL As Global.System.Data.DataColumn
        
        Private columnKPRABATT As Global.System.Data.DataColumn
        
        Private columnKPZBD As Global.System.Data.DataColumn
        
        Private columnZBBEZ As Global.System.Data.DataColumn
        
        Private columnKPVALUTA As Global.System.Data.DataColumn
        
        Private columnKPUID As Global.System.Data.DataColumn
        
        Private columnMARKEN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kunde"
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
        Public ReadOnly Property KDNAM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDNAM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDNAM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDNAM3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDSTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDSTR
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
        Public ReadOnly Property KPWERBEKZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPWERBEKZ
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
        Public ReadOnly Property WKBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWKBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDAKTDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDAKTDAT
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
        Public ReadOnly Property KFGUTHABENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFGUTHABEN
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
        Public ReadOnly Property KDWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDWWW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDHVEMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDHVEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KDRCHEMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDRCHEMAIL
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MARKENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARKEN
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As KundeRow
            Get
                Return CType(Me.Rows(index),KundeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundeRowChanging As KundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundeRowChanged As KundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundeRowDeleting As KundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundeRowDeleted As KundeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKundeRow(ByVal row As KundeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKundeRow( _
                    ByVal KDKDN As Decimal,  _
                    ByVal KDNAM As String,  _
                    ByVal KDNAM2 As String,  _
                    ByVal KDNAM3 As String,  _
                    ByVal KDSTR As String,  _
                    ByVal KDLND As String,  _
                    ByVal KDPLZ As String,  _
                    ByVal KDORT As String,  _
                    ByVal KPANSPR As String,  _
                    ByVal KPTELNR As String,  _
                    ByVal KPKDNGRP As String,  _
                    ByVal KGBEZ As String,  _
                    ByVal KPWERBEKZ As String,  _
                    ByVal VBNAM As String,  _
                    ByVal WKBEZ As String,  _
                    ByVal KDAKTDAT As Date,  _
                    ByVal KFOFFEN As Decimal,  _
                    ByVal KFWAE As String,  _
                    ByVal KFMAHNST1 As Decimal,  _
                    ByVal KFMAHNST2 As Decimal,  _
                    ByVal KFMAHNST3 As Decimal,  _
                    ByVal KFGUTHABEN As Decimal,  _
                    ByVal KFLMAHNDAT As Date,  _
                    ByVal KDWWW As String,  _
                    ByVal KDHVEMAIL As String,  _
                    ByVal KDRCHEMAIL As String,  _
                    ByVal KPSOPO As String,  _
                    ByVal KPPRL As Integer,  _
                    ByVal KPRABATT As Decimal,  _
                    ByVal KPZBD As Integer,  _
                    ByVal ZBBEZ As String,  _
                    ByVal KPVALUTA As Integer,  _
                    ByVal KPUID As String,  _
                    ByVal MARKEN As String) As KundeRow
            Dim rowKundeRow As KundeRow = CType(Me.NewRow,KundeRow)
            Dim columnValuesArray() As Object = New Object() {KDKDN, KDNAM, KDNAM2, KDNAM3, KDSTR, KDLND, KDPLZ, KDORT, KPANSPR, KPTELNR, KPKDNGRP, KGBEZ, KPWERBEKZ, VBNAM, WKBEZ, KDAKTDAT, KFOFFEN, KFWAE, KFMAHNST1, KFMAHNST2, KFMAHNST3, KFGUTHABEN, KFLMAHNDAT, KDWWW, KDHVEMAIL, KDRCHEMAIL, KPSOPO, KPPRL, KPRABATT, KPZBD, ZBBEZ, KPVALUTA, KPUID, MARKEN}
            rowKundeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKundeRow)
            Return rowKundeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KundeDataTable = CType(MyBase.Clone,KundeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KundeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKDKDN = MyBase.Columns("KDKDN")
            Me.columnKDNAM = MyBase.Columns("KDNAM")
            Me.columnKDNAM2 = MyBase.Columns("KDNAM2")
            Me.columnKDNAM3 = MyBase.Columns("KDNAM3")
            Me.columnKDSTR = MyBase.Columns("KDSTR")
            Me.columnKDLND = MyBase.Columns("KDLND")
            Me.columnKDPLZ = MyBase.Columns("KDPLZ")
            Me.columnKDORT = MyBase.Columns("KDORT")
            Me.columnKPANSPR = MyBase.Columns("KPANSPR")
            Me.columnKPTELNR = MyBase.Columns("KPTELNR")
            Me.columnKPKDNGRP = MyBase.Columns("KPKDNGRP")
            Me.columnKGBEZ = MyBase.Columns("KGBEZ")
            Me.columnKPWERBEKZ = MyBase.Columns("KPWERBEKZ")
            Me.columnVBNAM = MyBase.Columns("VBNAM")
            Me.columnWKBEZ = MyBase.Columns("WKBEZ")
            Me.columnKDAKTDAT = MyBase.Columns("KDAKTDAT")
            Me.columnKFOFFEN = MyBase.Columns("KFOFFEN")
            Me.columnKFWAE = MyBase.Columns("KFWAE")
            Me.columnKFMAHNST1 = MyBase.Columns("KFMAHNST1")
            Me.columnKFMAHNST2 = MyBase.Columns("KFMAHNST2")
            Me.columnKFMAHNST3 = MyBase.Columns("KFMAHNST3")
            Me.columnKFGUTHABEN = MyBase.Columns("KFGUTHABEN")
            Me.columnKFLMAHNDAT = MyBase.Columns("KFLMAHNDAT")
            Me.columnKDWWW = MyBase.Columns("KDWWW")
            Me.columnKDHVEMAIL = MyBase.Columns("KDHVEMAIL")
            Me.columnKDRCHEMAIL = MyBase.Columns("KDRCHEMAIL")
            Me.columnKPSOPO = MyBase.Columns("KPSOPO")
            Me.columnKPPRL = MyBase.Columns("KPPRL")
            Me.columnKPRABATT = MyBase.Columns("KPRABATT")
            Me.columnKPZBD = MyBase.Columns("KPZBD")
            Me.columnZBBEZ = MyBase.Columns("ZBBEZ")
            Me.columnKPVALUTA = MyBase.Columns("KPVALUTA")
            Me.columnKPUID = MyBase.Columns("KPUID")
            Me.columnMARKEN = MyBase.Columns("MARKEN")
        End Sub
        
    End Class
    
End Class
End Namespace
