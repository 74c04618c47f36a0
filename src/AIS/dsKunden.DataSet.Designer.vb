Option Strict Off
Option Explicit On

Namespace AIS
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsKunden"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet
    
    Private tableKunden As KundenDataTable
    
    Private tableMahnkunden As MahnkundenDataTable
    
    Private tableAnwaltskunden As AnwaltskundenDataTable
    
    Private tableBestand As BestandDataTable
    
    Private tableAISKunden As AISKundenDataTable
    
    Private tableKundentext As KundentextDataTable
    
    Private tableKundeKunde As KundeKundeDataTable
    
    Private tableNeukunden As NeukundenDataTable
    
    Private tableAuftragsstatistik As AuftragsstatistikDataTable
    
    Private tableUeberhang As UeberhangDataTable
    
    Private tableRetourenkunden As RetourenkundenDataTable
    
    Private tableDirektaufträge As DirektaufträgeDataTable
    
    Private tableTopKunden As TopKundenDataTable
    
    Private tableBestand_Artikelsuche As Bestand_ArtikelsucheDataTable
    
    Private tableS_Werbung As S_WerbungDataTable
    
    Private tableAufpos As AufposDataTable
    
    Private tableVororder As VororderDataTable
    
    Private tableKundenliste As KundenlisteDataTable
    
    Private tableKundenliste_SIK As Kundenliste_SIKDataTable
    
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
            If (Not (ds.Tables("Kunden")) Is Nothing) Then
                MyBase.Tables.Add(New KundenDataTable(ds.Tables("Kunden")))
            End If
            If (Not (ds.Tables("Mahnkunden")) Is Nothing) Then
                MyBase.Tables.Add(New MahnkundenDataTable(ds.Tables("Mahnkunden")))
            End If
            If (Not (ds.Tables("Anwaltskunden")) Is Nothing) Then
                MyBase.Tables.Add(New AnwaltskundenDataTable(ds.Tables("Anwaltskunden")))
            End If
            If (Not (ds.Tables("Bestand")) Is Nothing) Then
                MyBase.Tables.Add(New BestandDataTable(ds.Tables("Bestand")))
            End If
            If (Not (ds.Tables("AISKunden")) Is Nothing) Then
                MyBase.Tables.Add(New AISKundenDataTable(ds.Tables("AISKunden")))
            End If
            If (Not (ds.Tables("Kundentext")) Is Nothing) Then
                MyBase.Tables.Add(New KundentextDataTable(ds.Tables("Kundentext")))
            End If
            If (Not (ds.Tables("KundeKunde")) Is Nothing) Then
                MyBase.Tables.Add(New KundeKundeDataTable(ds.Tables("KundeKunde")))
            End If
            If (Not (ds.Tables("Neukunden")) Is Nothing) Then
                MyBase.Tables.Add(New NeukundenDataTable(ds.Tables("Neukunden")))
            End If
            If (Not (ds.Tables("Auftragsstatistik")) Is Nothing) Then
                MyBase.Tables.Add(New AuftragsstatistikDataTable(ds.Tables("Auftragsstatistik")))
            End If
            If (Not (ds.Tables("Ueberhang")) Is Nothing) Then
                MyBase.Tables.Add(New UeberhangDataTable(ds.Tables("Ueberhang")))
            End If
            If (Not (ds.Tables("Retourenkunden")) Is Nothing) Then
                MyBase.Tables.Add(New RetourenkundenDataTable(ds.Tables("Retourenkunden")))
            End If
            If (Not (ds.Tables("Direktaufträge")) Is Nothing) Then
                MyBase.Tables.Add(New DirektaufträgeDataTable(ds.Tables("Direktaufträge")))
            End If
            If (Not (ds.Tables("TopKunden")) Is Nothing) Then
                MyBase.Tables.Add(New TopKundenDataTable(ds.Tables("TopKunden")))
            End If
            If (Not (ds.Tables("Bestand_Artikelsuche")) Is Nothing) Then
                MyBase.Tables.Add(New Bestand_ArtikelsucheDataTable(ds.Tables("Bestand_Artikelsuche")))
            End If
            If (Not (ds.Tables("S_Werbung")) Is Nothing) Then
                MyBase.Tables.Add(New S_WerbungDataTable(ds.Tables("S_Werbung")))
            End If
            If (Not (ds.Tables("Aufpos")) Is Nothing) Then
                MyBase.Tables.Add(New AufposDataTable(ds.Tables("Aufpos")))
            End If
            If (Not (ds.Tables("Vororder")) Is Nothing) Then
                MyBase.Tables.Add(New VororderDataTable(ds.Tables("Vororder")))
            End If
            If (Not (ds.Tables("Kundenliste")) Is Nothing) Then
                MyBase.Tables.Add(New KundenlisteDataTable(ds.Tables("Kundenliste")))
            End If
            If (Not (ds.Tables("Kundenliste_SIK")) Is Nothing) Then
                MyBase.Tables.Add(New Kundenliste_SIKDataTable(ds.Tables("Kundenliste_SIK")))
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
    Public ReadOnly Property Kunden() As KundenDataTable
        Get
            Return Me.tableKunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mahnkunden() As MahnkundenDataTable
        Get
            Return Me.tableMahnkunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anwaltskunden() As AnwaltskundenDataTable
        Get
            Return Me.tableAnwaltskunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bestand() As BestandDataTable
        Get
            Return Me.tableBestand
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AISKunden() As AISKundenDataTable
        Get
            Return Me.tableAISKunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kundentext() As KundentextDataTable
        Get
            Return Me.tableKundentext
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KundeKunde() As KundeKundeDataTable
        Get
            Return Me.tableKundeKunde
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Neukunden() As NeukundenDataTable
        Get
            Return Me.tableNeukunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Auftragsstatistik() As AuftragsstatistikDataTable
        Get
            Return Me.tableAuftragsstatistik
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ueberhang() As UeberhangDataTable
        Get
            Return Me.tableUeberhang
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Retourenkunden() As RetourenkundenDataTable
        Get
            Return Me.tableRetourenkunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Direktaufträge() As DirektaufträgeDataTable
        Get
            Return Me.tableDirektaufträge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TopKunden() As TopKundenDataTable
        Get
            Return Me.tableTopKunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bestand_Artikelsuche() As Bestand_ArtikelsucheDataTable
        Get
            Return Me.tableBestand_Artikelsuche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property S_Werbung() As S_WerbungDataTable
        Get
            Return Me.tableS_Werbung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Aufpos() As AufposDataTable
        Get
            Return Me.tableAufpos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vororder() As VororderDataTable
        Get
            Return Me.tableVororder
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
    Public ReadOnly Property Kundenliste_SIK() As Kundenliste_SIKDataTable
        Get
            Return Me.tableKundenliste_SIK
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
        Dim cln As dsKunden = CType(MyBase.Clone,dsKunden)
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
            If (Not (ds.Tables("Kunden")) Is Nothing) Then
                MyBase.Tables.Add(New KundenDataTable(ds.Tables("Kunden")))
            End If
            If (Not (ds.Tables("Mahnkunden")) Is Nothing) Then
                MyBase.Tables.Add(New MahnkundenDataTable(ds.Tables("Mahnkunden")))
            End If
            If (Not (ds.Tables("Anwaltskunden")) Is Nothing) Then
                MyBase.Tables.Add(New AnwaltskundenDataTable(ds.Tables("Anwaltskunden")))
            End If
            If (Not (ds.Tables("Bestand")) Is Nothing) Then
                MyBase.Tables.Add(New BestandDataTable(ds.Tables("Bestand")))
            End If
            If (Not (ds.Tables("AISKunden")) Is Nothing) Then
                MyBase.Tables.Add(New AISKundenDataTable(ds.Tables("AISKunden")))
            End If
            If (Not (ds.Tables("Kundentext")) Is Nothing) Then
                MyBase.Tables.Add(New KundentextDataTable(ds.Tables("Kundentext")))
            End If
            If (Not (ds.Tables("KundeKunde")) Is Nothing) Then
                MyBase.Tables.Add(New KundeKundeDataTable(ds.Tables("KundeKunde")))
            End If
            If (Not (ds.Tables("Neukunden")) Is Nothing) Then
                MyBase.Tables.Add(New NeukundenDataTable(ds.Tables("Neukunden")))
            End If
            If (Not (ds.Tables("Auftragsstatistik")) Is Nothing) Then
                MyBase.Tables.Add(New AuftragsstatistikDataTable(ds.Tables("Auftragsstatistik")))
            End If
            If (Not (ds.Tables("Ueberhang")) Is Nothing) Then
                MyBase.Tables.Add(New UeberhangDataTable(ds.Tables("Ueberhang")))
            End If
            If (Not (ds.Tables("Retourenkunden")) Is Nothing) Then
                MyBase.Tables.Add(New RetourenkundenDataTable(ds.Tables("Retourenkunden")))
            End If
            If (Not (ds.Tables("Direktaufträge")) Is Nothing) Then
                MyBase.Tables.Add(New DirektaufträgeDataTable(ds.Tables("Direktaufträge")))
            End If
            If (Not (ds.Tables("TopKunden")) Is Nothing) Then
                MyBase.Tables.Add(New TopKundenDataTable(ds.Tables("TopKunden")))
            End If
            If (Not (ds.Tables("Bestand_Artikelsuche")) Is Nothing) Then
                MyBase.Tables.Add(New Bestand_ArtikelsucheDataTable(ds.Tables("Bestand_Artikelsuche")))
            End If
            If (Not (ds.Tables("S_Werbung")) Is Nothing) Then
                MyBase.Tables.Add(New S_WerbungDataTable(ds.Tables("S_Werbung")))
            End If
            If (Not (ds.Tables("Aufpos")) Is Nothing) Then
                MyBase.Tables.Add(New AufposDataTable(ds.Tables("Aufpos")))
            End If
            If (Not (ds.Tables("Vororder")) Is Nothing) Then
                MyBase.Tables.Add(New VororderDataTable(ds.Tables("Vororder")))
            End If
            If (Not (ds.Tables("Kundenliste")) Is Nothing) Then
                MyBase.Tables.Add(New KundenlisteDataTable(ds.Tables("Kundenliste")))
            End If
            If (Not (ds.Tables("Kundenliste_SIK")) Is Nothing) Then
                MyBase.Tables.Add(New Kundenliste_SIKDataTable(ds.Tables("Kundenliste_SIK")))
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
        Me.tableKunden = CType(MyBase.Tables("Kunden"),KundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden) Is Nothing) Then
                Me.tableKunden.InitVars
            End If
        End If
        Me.tableMahnkunden = CType(MyBase.Tables("Mahnkunden"),MahnkundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMahnkunden) Is Nothing) Then
                Me.tableMahnkunden.InitVars
            End If
        End If
        Me.tableAnwaltskunden = CType(MyBase.Tables("Anwaltskunden"),AnwaltskundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnwaltskunden) Is Nothing) Then
                Me.tableAnwaltskunden.InitVars
            End If
        End If
        Me.tableBestand = CType(MyBase.Tables("Bestand"),BestandDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBestand) Is Nothing) Then
                Me.tableBestand.InitVars
            End If
        End If
        Me.tableAISKunden = CType(MyBase.Tables("AISKunden"),AISKundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAISKunden) Is Nothing) Then
                Me.tableAISKunden.InitVars
            End If
        End If
        Me.tableKundentext = CType(MyBase.Tables("Kundentext"),KundentextDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundentext) Is Nothing) Then
                Me.tableKundentext.InitVars
            End If
        End If
        Me.tableKundeKunde = CType(MyBase.Tables("KundeKunde"),KundeKundeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundeKunde) Is Nothing) Then
                Me.tableKundeKunde.InitVars
            End If
        End If
        Me.tableNeukunden = CType(MyBase.Tables("Neukunden"),NeukundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNeukunden) Is Nothing) Then
                Me.tableNeukunden.InitVars
            End If
        End If
        Me.tableAuftragsstatistik = CType(MyBase.Tables("Auftragsstatistik"),AuftragsstatistikDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuftragsstatistik) Is Nothing) Then
                Me.tableAuftragsstatistik.InitVars
            End If
        End If
        Me.tableUeberhang = CType(MyBase.Tables("Ueberhang"),UeberhangDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUeberhang) Is Nothing) Then
                Me.tableUeberhang.InitVars
            End If
        End If
        Me.tableRetourenkunden = CType(MyBase.Tables("Retourenkunden"),RetourenkundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRetourenkunden) Is Nothing) Then
                Me.tableRetourenkunden.InitVars
            End If
        End If
        Me.tableDirektaufträge = CType(MyBase.Tables("Direktaufträge"),DirektaufträgeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDirektaufträge) Is Nothing) Then
                Me.tableDirektaufträge.InitVars
            End If
        End If
        Me.tableTopKunden = CType(MyBase.Tables("TopKunden"),TopKundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTopKunden) Is Nothing) Then
                Me.tableTopKunden.InitVars
            End If
        End If
        Me.tableBestand_Artikelsuche = CType(MyBase.Tables("Bestand_Artikelsuche"),Bestand_ArtikelsucheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBestand_Artikelsuche) Is Nothing) Then
                Me.tableBestand_Artikelsuche.InitVars
            End If
        End If
        Me.tableS_Werbung = CType(MyBase.Tables("S_Werbung"),S_WerbungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableS_Werbung) Is Nothing) Then
                Me.tableS_Werbung.InitVars
            End If
        End If
        Me.tableAufpos = CType(MyBase.Tables("Aufpos"),AufposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAufpos) Is Nothing) Then
                Me.tableAufpos.InitVars
            End If
        End If
        Me.tableVororder = CType(MyBase.Tables("Vororder"),VororderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVororder) Is Nothing) Then
                Me.tableVororder.InitVars
            End If
        End If
        Me.tableKundenliste = CType(MyBase.Tables("Kundenliste"),KundenlisteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundenliste) Is Nothing) Then
                Me.tableKundenliste.InitVars
            End If
        End If
        Me.tableKundenliste_SIK = CType(MyBase.Tables("Kundenliste_SIK"),Kundenliste_SIKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundenliste_SIK) Is Nothing) Then
                Me.tableKundenliste_SIK.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsKunden"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKunden.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKunden = New KundenDataTable()
        MyBase.Tables.Add(Me.tableKunden)
        Me.tableMahnkunden = New MahnkundenDataTable()
        MyBase.Tables.Add(Me.tableMahnkunden)
        Me.tableAnwaltskunden = New AnwaltskundenDataTable()
        MyBase.Tables.Add(Me.tableAnwaltskunden)
        Me.tableBestand = New BestandDataTable()
        MyBase.Tables.Add(Me.tableBestand)
        Me.tableAISKunden = New AISKundenDataTable()
        MyBase.Tables.Add(Me.tableAISKunden)
        Me.tableKundentext = New KundentextDataTable()
        MyBase.Tables.Add(Me.tableKundentext)
        Me.tableKundeKunde = New KundeKundeDataTable()
        MyBase.Tables.Add(Me.tableKundeKunde)
        Me.tableNeukunden = New NeukundenDataTable()
        MyBase.Tables.Add(Me.tableNeukunden)
        Me.tableAuftragsstatistik = New AuftragsstatistikDataTable()
        MyBase.Tables.Add(Me.tableAuftragsstatistik)
        Me.tableUeberhang = New UeberhangDataTable()
        MyBase.Tables.Add(Me.tableUeberhang)
        Me.tableRetourenkunden = New RetourenkundenDataTable()
        MyBase.Tables.Add(Me.tableRetourenkunden)
        Me.tableDirektaufträge = New DirektaufträgeDataTable()
        MyBase.Tables.Add(Me.tableDirektaufträge)
        Me.tableTopKunden = New TopKundenDataTable()
        MyBase.Tables.Add(Me.tableTopKunden)
        Me.tableBestand_Artikelsuche = New Bestand_ArtikelsucheDataTable()
        MyBase.Tables.Add(Me.tableBestand_Artikelsuche)
        Me.tableS_Werbung = New S_WerbungDataTable()
        MyBase.Tables.Add(Me.tableS_Werbung)
        Me.tableAufpos = New AufposDataTable()
        MyBase.Tables.Add(Me.tableAufpos)
        Me.tableVororder = New VororderDataTable()
        MyBase.Tables.Add(Me.tableVororder)
        Me.tableKundenliste = New KundenlisteDataTable()
        MyBase.Tables.Add(Me.tableKundenliste)
        Me.tableKundenliste_SIK = New Kundenliste_SIKDataTable()
        MyBase.Tables.Add(Me.tableKundenliste_SIK)
    End Sub
    
End Class
End Namespace
