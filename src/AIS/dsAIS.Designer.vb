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
 Global.System.Xml.Serialization.XmlRootAttribute("dsAIS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsAIS
    Inherits Global.System.Data.DataSet
    
    Private tableProvKopf As ProvKopfDataTable
    
    Private tableProvPos As ProvPosDataTable
    
    Private tableWords As WordsDataTable
    
    Private tableVertreter As VertreterDataTable
    
    Private tableMessages As MessagesDataTable
    
    Private tableMarketing As MarketingDataTable
    
    Private tableChart As ChartDataTable
    
    Private tableKDNDruck As KDNDruckDataTable
    
    Private tablePosBilder As PosBilderDataTable
    
    Private tableProvDrucken As ProvDruckenDataTable
    
    Private tableSerie As SerieDataTable
    
    Private tableAuftragskontrolle As AuftragskontrolleDataTable
    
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
            If (Not (ds.Tables("ProvKopf")) Is Nothing) Then
                MyBase.Tables.Add(New ProvKopfDataTable(ds.Tables("ProvKopf")))
            End If
            If (Not (ds.Tables("ProvPos")) Is Nothing) Then
                MyBase.Tables.Add(New ProvPosDataTable(ds.Tables("ProvPos")))
            End If
            If (Not (ds.Tables("Words")) Is Nothing) Then
                MyBase.Tables.Add(New WordsDataTable(ds.Tables("Words")))
            End If
            If (Not (ds.Tables("Vertreter")) Is Nothing) Then
                MyBase.Tables.Add(New VertreterDataTable(ds.Tables("Vertreter")))
            End If
            If (Not (ds.Tables("Messages")) Is Nothing) Then
                MyBase.Tables.Add(New MessagesDataTable(ds.Tables("Messages")))
            End If
            If (Not (ds.Tables("Marketing")) Is Nothing) Then
                MyBase.Tables.Add(New MarketingDataTable(ds.Tables("Marketing")))
            End If
            If (Not (ds.Tables("Chart")) Is Nothing) Then
                MyBase.Tables.Add(New ChartDataTable(ds.Tables("Chart")))
            End If
            If (Not (ds.Tables("KDNDruck")) Is Nothing) Then
                MyBase.Tables.Add(New KDNDruckDataTable(ds.Tables("KDNDruck")))
            End If
            If (Not (ds.Tables("PosBilder")) Is Nothing) Then
                MyBase.Tables.Add(New PosBilderDataTable(ds.Tables("PosBilder")))
            End If
            If (Not (ds.Tables("ProvDrucken")) Is Nothing) Then
                MyBase.Tables.Add(New ProvDruckenDataTable(ds.Tables("ProvDrucken")))
            End If
            If (Not (ds.Tables("Serie")) Is Nothing) Then
                MyBase.Tables.Add(New SerieDataTable(ds.Tables("Serie")))
            End If
            If (Not (ds.Tables("Auftragskontrolle")) Is Nothing) Then
                MyBase.Tables.Add(New AuftragskontrolleDataTable(ds.Tables("Auftragskontrolle")))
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
    Public ReadOnly Property ProvKopf() As ProvKopfDataTable
        Get
            Return Me.tableProvKopf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProvPos() As ProvPosDataTable
        Get
            Return Me.tableProvPos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Words() As WordsDataTable
        Get
            Return Me.tableWords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vertreter() As VertreterDataTable
        Get
            Return Me.tableVertreter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Messages() As MessagesDataTable
        Get
            Return Me.tableMessages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Marketing() As MarketingDataTable
        Get
            Return Me.tableMarketing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chart() As ChartDataTable
        Get
            Return Me.tableChart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KDNDruck() As KDNDruckDataTable
        Get
            Return Me.tableKDNDruck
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
    Public ReadOnly Property ProvDrucken() As ProvDruckenDataTable
        Get
            Return Me.tableProvDrucken
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Serie() As SerieDataTable
        Get
            Return Me.tableSerie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Auftragskontrolle() As AuftragskontrolleDataTable
        Get
            Return Me.tableAuftragskontrolle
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
        Dim cln As dsAIS = CType(MyBase.Clone,dsAIS)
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
            If (Not (ds.Tables("ProvKopf")) Is Nothing) Then
                MyBase.Tables.Add(New ProvKopfDataTable(ds.Tables("ProvKopf")))
            End If
            If (Not (ds.Tables("ProvPos")) Is Nothing) Then
                MyBase.Tables.Add(New ProvPosDataTable(ds.Tables("ProvPos")))
            End If
            If (Not (ds.Tables("Words")) Is Nothing) Then
                MyBase.Tables.Add(New WordsDataTable(ds.Tables("Words")))
            End If
            If (Not (ds.Tables("Vertreter")) Is Nothing) Then
                MyBase.Tables.Add(New VertreterDataTable(ds.Tables("Vertreter")))
            End If
            If (Not (ds.Tables("Messages")) Is Nothing) Then
                MyBase.Tables.Add(New MessagesDataTable(ds.Tables("Messages")))
            End If
            If (Not (ds.Tables("Marketing")) Is Nothing) Then
                MyBase.Tables.Add(New MarketingDataTable(ds.Tables("Marketing")))
            End If
            If (Not (ds.Tables("Chart")) Is Nothing) Then
                MyBase.Tables.Add(New ChartDataTable(ds.Tables("Chart")))
            End If
            If (Not (ds.Tables("KDNDruck")) Is Nothing) Then
                MyBase.Tables.Add(New KDNDruckDataTable(ds.Tables("KDNDruck")))
            End If
            If (Not (ds.Tables("PosBilder")) Is Nothing) Then
                MyBase.Tables.Add(New PosBilderDataTable(ds.Tables("PosBilder")))
            End If
            If (Not (ds.Tables("ProvDrucken")) Is Nothing) Then
                MyBase.Tables.Add(New ProvDruckenDataTable(ds.Tables("ProvDrucken")))
            End If
            If (Not (ds.Tables("Serie")) Is Nothing) Then
                MyBase.Tables.Add(New SerieDataTable(ds.Tables("Serie")))
            End If
            If (Not (ds.Tables("Auftragskontrolle")) Is Nothing) Then
                MyBase.Tables.Add(New AuftragskontrolleDataTable(ds.Tables("Auftragskontrolle")))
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
        Me.tableProvKopf = CType(MyBase.Tables("ProvKopf"),ProvKopfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProvKopf) Is Nothing) Then
                Me.tableProvKopf.InitVars
            End If
        End If
        Me.tableProvPos = CType(MyBase.Tables("ProvPos"),ProvPosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProvPos) Is Nothing) Then
                Me.tableProvPos.InitVars
            End If
        End If
        Me.tableWords = CType(MyBase.Tables("Words"),WordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWords) Is Nothing) Then
                Me.tableWords.InitVars
            End If
        End If
        Me.tableVertreter = CType(MyBase.Tables("Vertreter"),VertreterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVertreter) Is Nothing) Then
                Me.tableVertreter.InitVars
            End If
        End If
        Me.tableMessages = CType(MyBase.Tables("Messages"),MessagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMessages) Is Nothing) Then
                Me.tableMessages.InitVars
            End If
        End If
        Me.tableMarketing = CType(MyBase.Tables("Marketing"),MarketingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarketing) Is Nothing) Then
                Me.tableMarketing.InitVars
            End If
        End If
        Me.tableChart = CType(MyBase.Tables("Chart"),ChartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChart) Is Nothing) Then
                Me.tableChart.InitVars
            End If
        End If
        Me.tableKDNDruck = CType(MyBase.Tables("KDNDruck"),KDNDruckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKDNDruck) Is Nothing) Then
                Me.tableKDNDruck.InitVars
            End If
        End If
        Me.tablePosBilder = CType(MyBase.Tables("PosBilder"),PosBilderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosBilder) Is Nothing) Then
                Me.tablePosBilder.InitVars
            End If
        End If
        Me.tableProvDrucken = CType(MyBase.Tables("ProvDrucken"),ProvDruckenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProvDrucken) Is Nothing) Then
                Me.tableProvDrucken.InitVars
            End If
        End If
        Me.tableSerie = CType(MyBase.Tables("Serie"),SerieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSerie) Is Nothing) Then
                Me.tableSerie.InitVars
            End If
        End If
        Me.tableAuftragskontrolle = CType(MyBase.Tables("Auftragskontrolle"),AuftragskontrolleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuftragskontrolle) Is Nothing) Then
                Me.tableAuftragskontrolle.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAIS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAIS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProvKopf = New ProvKopfDataTable()
        MyBase.Tables.Add(Me.tableProvKopf)
        Me.tableProvPos = New ProvPosDataTable()
        MyBase.Tables.Add(Me.tableProvPos)
        Me.tableWords = New WordsDataTable()
        MyBase.Tables.Add(Me.tableWords)
        Me.tableVertreter = New VertreterDataTable()
        MyBase.Tables.Add(Me.tableVertreter)
        Me.tableMessages = New MessagesDataTable()
        MyBase.Tables.Add(Me.tableMessages)
        Me.tableMarketing = New MarketingDataTable()
        MyBase.Tables.Add(Me.tableMarketing)
        Me.tableChart = New ChartDataTable()
        MyBase.Tables.Add(Me.tableChart)
        Me.tableKDNDruck = New KDNDruckDataTable()
        MyBase.Tables.Add(Me.tableKDNDruck)
        Me.tablePosBilder = New PosBilderDataTable()
        MyBase.Tables.Add(Me.tablePosBilder)
        Me.tableProvDrucken = New ProvDruckenDataTable()
        MyBase.Tables.Add(Me.tableProvDrucken)
        Me.tableSerie = New SerieDataTable()
        MyBase.Tables.Add(Me.tableSerie)
        Me.tableAuftragskontrolle = New AuftragskontrolleDataTable()
        MyBase.Tables.Add(Me.tableAuftragskontrolle)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProvKopf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProvPos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeWords() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeVertreter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMessages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMarketing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeChart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKDNDruck() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePosBilder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProvDrucken() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSerie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAuftragskontrolle() As Boolean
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
        Dim ds As dsAIS = New dsAIS()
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
    Partial Public Class ProvKopfDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProvKopfRow)
        
        Private columnVPVTR As Global.System.Data.DataColumn
        
        Private columnPKABRDAT As Global.System.Data.DataColumn
        
        Private columnVPPBR As Global.System.Data.DataColumn
        
        Private columnPKPRVEUR As Global.System.Data.DataColumn
        
        Private columnPKPRVWAE As Global.System.Data.DataColumn
        
        Private columnPKBELWAEKZ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProvKopf"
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
        Public ReadOnly Property VPVTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPVTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PKABRDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKABRDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VPPBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPPBR
            End Get
        End Property
        
        '''<summary>
        '''Occurs when a row is changing.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProvKopfRowChanging As ProvKopfRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row has been changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProvKopfRowChanged As ProvKopfRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row is deleting.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProvKopfRowDeleting As ProvKopfRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row has been deleted.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProvKopfRowDeleted As ProvKopfRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
