Option Strict Off
Option Explicit On

Namespace AIS
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsBestellung"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Private tableARTKOPF As ARTKOPFDataTable
    
    Private tableARTPOS As ARTPOSDataTable
    
    Private tableWerbung As WerbungDataTable
    
    Private tableBSTkopf As BSTkopfDataTable
    
    Private tableBSTVW As BSTVWDataTable
    
    Private tableKDNInfo As KDNInfoDataTable
    
    Private tableBSTDruck As BSTDruckDataTable
    
    Private tableKundenliste As KundenlisteDataTable
    
    Private tablePosBilder As PosBilderDataTable
    
    Private tableKunden_Combo As Kunden_ComboDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ARTKOPF")) Is Nothing) Then
                MyBase.Tables.Add(New ARTKOPFDataTable(ds.Tables("ARTKOPF")))
            End If
            If (Not (ds.Tables("ARTPOS")) Is Nothing) Then
                MyBase.Tables.Add(New ARTPOSDataTable(ds.Tables("ARTPOS")))
            End If
            If (Not (ds.Tables("Werbung")) Is Nothing) Then
                MyBase.Tables.Add(New WerbungDataTable(ds.Tables("Werbung")))
            End If
            If (Not (ds.Tables("BSTkopf")) Is Nothing) Then
                MyBase.Tables.Add(New BSTkopfDataTable(ds.Tables("BSTkopf")))
            End If
            If (Not (ds.Tables("BSTVW")) Is Nothing) Then
                MyBase.Tables.Add(New BSTVWDataTable(ds.Tables("BSTVW")))
            End If
            If (Not (ds.Tables("KDNInfo")) Is Nothing) Then
                MyBase.Tables.Add(New KDNInfoDataTable(ds.Tables("KDNInfo")))
            End If
            If (Not (ds.Tables("BSTDruck")) Is Nothing) Then
                MyBase.Tables.Add(New BSTDruckDataTable(ds.Tables("BSTDruck")))
            End If
            If (Not (ds.Tables("Kundenliste")) Is Nothing) Then
                MyBase.Tables.Add(New KundenlisteDataTable(ds.Tables("Kundenliste")))
            End If
            If (Not (ds.Tables("PosBilder")) Is Nothing) Then
                MyBase.Tables.Add(New PosBilderDataTable(ds.Tables("PosBilder")))
            End If
            If (Not (ds.Tables("Kunden_Combo")) Is Nothing) Then
                MyBase.Tables.Add(New Kunden_ComboDataTable(ds.Tables("Kunden_Combo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARTKOPF() As ARTKOPFDataTable
        Get
            Return Me.tableARTKOPF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARTPOS() As ARTPOSDataTable
        Get
            Return Me.tableARTPOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Werbung() As WerbungDataTable
        Get
            Return Me.tableWerbung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BSTkopf() As BSTkopfDataTable
        Get
            Return Me.tableBSTkopf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BSTVW() As BSTVWDataTable
        Get
            Return Me.tableBSTVW
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KDNInfo() As KDNInfoDataTable
        Get
            Return Me.tableKDNInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BSTDruck() As BSTDruckDataTable
        Get
            Return Me.tableBSTDruck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kundenliste() As KundenlisteDataTable
        Get
            Return Me.tableKundenliste
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PosBilder() As PosBilderDataTable
        Get
            Return Me.tablePosBilder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunden_Combo() As Kunden_ComboDataTable
        Get
            Return Me.tableKunden_Combo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsBestellung = CType(MyBase.Clone,dsBestellung)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ARTKOPF")) Is Nothing) Then
                MyBase.Tables.Add(New ARTKOPFDataTable(ds.Tables("ARTKOPF")))
            End If
            If (Not (ds.Tables("ARTPOS")) Is Nothing) Then
                MyBase.Tables.Add(New ARTPOSDataTable(ds.Tables("ARTPOS")))
            End If
            If (Not (ds.Tables("Werbung")) Is Nothing) Then
                MyBase.Tables.Add(New WerbungDataTable(ds.Tables("Werbung")))
            End If
            If (Not (ds.Tables("BSTkopf")) Is Nothing) Then
                MyBase.Tables.Add(New BSTkopfDataTable(ds.Tables("BSTkopf")))
            End If
            If (Not (ds.Tables("BSTVW")) Is Nothing) Then
                MyBase.Tables.Add(New BSTVWDataTable(ds.Tables("BSTVW")))
            End If
            If (Not (ds.Tables("KDNInfo")) Is Nothing) Then
                MyBase.Tables.Add(New KDNInfoDataTable(ds.Tables("KDNInfo")))
            End If
            If (Not (ds.Tables("BSTDruck")) Is Nothing) Then
                MyBase.Tables.Add(New BSTDruckDataTable(ds.Tables("BSTDruck")))
            End If
            If (Not (ds.Tables("Kundenliste")) Is Nothing) Then
                MyBase.Tables.Add(New KundenlisteDataTable(ds.Tables("Kundenliste")))
            End If
            If (Not (ds.Tables("PosBilder")) Is Nothing) Then
                MyBase.Tables.Add(New PosBilderDataTable(ds.Tables("PosBilder")))
            End If
            If (Not (ds.Tables("Kunden_Combo")) Is Nothing) Then
                MyBase.Tables.Add(New Kunden_ComboDataTable(ds.Tables("Kunden_Combo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableARTKOPF = CType(MyBase.Tables("ARTKOPF"),ARTKOPFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARTKOPF) Is Nothing) Then
                Me.tableARTKOPF.InitVars
            End If
        End If
        Me.tableARTPOS = CType(MyBase.Tables("ARTPOS"),ARTPOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARTPOS) Is Nothing) Then
                Me.tableARTPOS.InitVars
            End If
        End If
        Me.tableWerbung = CType(MyBase.Tables("Werbung"),WerbungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWerbung) Is Nothing) Then
                Me.tableWerbung.InitVars
            End If
        End If
        Me.tableBSTkopf = CType(MyBase.Tables("BSTkopf"),BSTkopfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBSTkopf) Is Nothing) Then
                Me.tableBSTkopf.InitVars
            End If
        End If
        Me.tableBSTVW = CType(MyBase.Tables("BSTVW"),BSTVWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBSTVW) Is Nothing) Then
                Me.tableBSTVW.InitVars
            End If
        End If
        Me.tableKDNInfo = CType(MyBase.Tables("KDNInfo"),KDNInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKDNInfo) Is Nothing) Then
                Me.tableKDNInfo.InitVars
            End If
        End If
        Me.tableBSTDruck = CType(MyBase.Tables("BSTDruck"),BSTDruckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBSTDruck) Is Nothing) Then
                Me.tableBSTDruck.InitVars
            End If
        End If
        Me.tableKundenliste = CType(MyBase.Tables("Kundenliste"),KundenlisteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundenliste) Is Nothing) Then
                Me.tableKundenliste.InitVars
            End If
        End If
        Me.tablePosBilder = CType(MyBase.Tables("PosBilder"),PosBilderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosBilder) Is Nothing) Then
                Me.tablePosBilder.InitVars
            End If
        End If
        Me.tableKunden_Combo = CType(MyBase.Tables("Kunden_Combo"),Kunden_ComboDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden_Combo) Is Nothing) Then
                Me.tableKunden_Combo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsBestellung"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsBestellung.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableARTKOPF = New ARTKOPFDataTable()
        MyBase.Tables.Add(Me.tableARTKOPF)
        Me.tableARTPOS = New ARTPOSDataTable()
        MyBase.Tables.Add(Me.tableARTPOS)
        Me.tableWerbung = New WerbungDataTable()
        MyBase.Tables.Add(Me.tableWerbung)
        Me.tableBSTkopf = New BSTkopfDataTable()
        MyBase.Tables.Add(Me.tableBSTkopf)
        Me.tableBSTVW = New BSTVWDataTable()
        MyBase.Tables.Add(Me.tableBSTVW)
        Me.tableKDNInfo = New KDNInfoDataTable()
        MyBase.Tables.Add(Me.tableKDNInfo)
        Me.tableBSTDruck = New BSTDruckDataTable()
        MyBase.Tables.Add(Me.tableBSTDruck)
        Me.tableKundenliste = New KundenlisteDataTable()
        MyBase.Tables.Add(Me.tableKundenliste)
        Me.tablePosBilder = New PosBilderDataTable()
        MyBase.Tables.Add(Me.tablePosBilder)
        Me.tableKunden_Combo = New Kunden_ComboDataTable()
        MyBase.Tables.Add(Me.tableKunden_Combo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeARTKOPF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeARTPOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeWerbung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBSTkopf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBSTVW() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKDNInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBSTDruck() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKundenliste() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePosBilder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKunden_Combo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsBestellung = New dsBestellung()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ARTKOPFDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTKOPFRow)
        
        Private columnean As Global.System.Data.DataColumn
        
        Private columnfir As Global.System.Data.DataColumn
        
        Private columnsai As Global.System.Data.DataColumn
        
        Private columnkol As Global.System.Data.DataColumn
        
        Private columnMAR As Global.System.Data.DataColumn
        
        Private columnpbr As Global.System.Data.DataColumn
        
        Private columnart As Global.System.Data.DataColumn
        
        Private columnvar As Global.System.Data.DataColumn
        
        Private columnpos As Global.System.Data.DataColumn
        
        Private columnpgr As Global.System.Data.DataColumn
        
        Private columnpgbez As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnkatseite As Global.System.Data.DataColumn
        
        Private columnRang As Global.System.Data.DataColumn
        
        Private columnFLY As Global.System.Data.DataColumn
        
        Private columnFL2 As Global.System.Data.DataColumn
        
        Private columnEZT As Global.System.Data.DataColumn
        
        Private columnCAB As Global.System.Data.DataColumn
        
        Private columnCUL As Global.System.Data.DataColumn
        
        Private columnMAC As Global.System.Data.DataColumn
        
        Private columnUNI As Global.System.Data.DataColumn
        
        Private columnNOS As Global.System.Data.DataColumn
        
        Private columnMAS As Global.System.Data.DataColumn
        
        Private columnMAT As Global.System.Data.DataColumn
        
        Private columnser As Global.System.Data.DataColumn
        
        Private columnschnitt As Global.System.Data.DataColumn
        
        Private columnschnitt2 As Global.System.Data.DataColumn
        
        Private columnmatzus As Global.System.Data.DataColumn
        
        Private columnQual1 As Global.System.Data.DataColumn
        
        Private columnQual2 As Global.System.Data.DataColumn
        
        Private columnQual3 As Global.System.Data.DataColumn
        
        Private columnliefdatvon As Global.System.Data.DataColumn
        
        Private columnliefdatbis As Global.System.Data.DataColumn
        
        Private columnALO As Global.System.Data.DataColumn
        
        Private columnANI As Global.System.Data.DataColumn
        
        Private columnBLU As Global.System.Data.DataColumn
        
        Private columnBLW As Global.System.Data.DataColumn
        
        Private columnBUN As Global.System.Data.DataColumn
        
        Private columnETH As Global.System.Data.DataColumn
        
        Private columnFOT As Global.System.Data.DataColumn
        
        Private columnGRA As Global.System.Data.DataColumn
        
        Private columnKAR As Global.System.Data.DataColumn
        
        Private columnMARI As Global.System.Data.DataColumn
        
        Private columnPAI As Global.System.Data.DataColumn
        
        Private columnPLA As Global.System.Data.DataColumn
        
        Private columnSTK As Global.System.Data.DataColumn
        
        Private columnSTR As Global.System.Data.DataColumn
        
        Private columnTUP As Global.System.Data.DataColumn
        
        Private columnBEA As Global.System.Data.DataColumn
        
        Private columnBAN As Global.System.Data.DataColumn
        
        Private columnBLA As Global.System.Data.DataColumn
        
        Private columnTRI As Global.System.Data.DataColumn
        
        Private columnPUP As Global.System.Data.DataColumn
        
        Private columnBUS As Global.System.Data.DataColumn
        
        Private columnBUE As Global.System.Data.DataColumn
        
        Private columnIBU As Global.System.Data.DataColumn
        
        Private columnHUE As Global.System.Data.DataColumn
        
        Private columnhbu As Global.System.Data.DataColumn
        
        Private columnTSL As Global.System.Data.DataColumn
        
        Private columnVSH As Global.System.Data.DataColumn
        
        Private columnTRV As Global.System.Data.DataColumn
        
        Private columnTAU As Global.System.Data.DataColumn
        
        Private columnTAB As Global.System.Data.DataColumn
        
        Private columnTWA As Global.System.Data.DataColumn
        
        Private columnSCL As Global.System.Data.DataColumn
        
        Private columnHSC As Global.System.Data.DataColumn
        
        Private columnSPC As Global.System.Data.DataColumn
        
        Private columnSUC As Global.System.Data.DataColumn
        
        Private columnSTU As Global.System.Data.DataColumn
        
        Private columnHST As Global.System.Data.DataColumn
        
        Private columnHRU As Global.System.Data.DataColumn
        
        Private columnTRU As Global.System.Data.DataColumn
        
        Private columnKRU As Global.System.Data.DataColumn
        
        Private columnSRU As Global.System.Data.DataColumn
        
        Private columnKMV As Global.System.Data.DataColumn
        
        Private columnPRDEND As Global.System.Data.DataColumn
        
        Private columnliefset As Global.System.Data.DataColumn
        
        Private columnArtBSTTXT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARTKOPF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
