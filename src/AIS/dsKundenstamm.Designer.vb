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
 Global.System.Xml.Serialization.XmlRootAttribute("dsKundenstamm"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Private tableKundentext As KundentextDataTable
    
    Private tableRetouren As RetourenDataTable
    
    Private tableBSTKopfKDN As BSTKopfKDNDataTable
    
    Private tableBSTPosKDN As BSTPosKDNDataTable
    
    Private tableAufKopf As AufKopfDataTable
    
    Private tableAufPos As AufPosDataTable
    
    Private tableOffeneAufpos As OffeneAufposDataTable
    
    Private tableRechkopf As RechkopfDataTable
    
    Private tableRechpos As RechposDataTable
    
    Private tableCDHKunde As CDHKundeDataTable
    
    Private tableKunden_PBR As Kunden_PBRDataTable
    
    Private tableKunden_WKZ As Kunden_WKZDataTable
    
    Private tableKunden_SOPO As Kunden_SOPODataTable
    
    Private tableWerbung As WerbungDataTable
    
    Private tableKunden_Fibu As Kunden_FibuDataTable
    
    Private tableHV_Kunden As HV_KundenDataTable
    
    Private tableKunden_Combo As Kunden_ComboDataTable
    
    Private tablePaket As PaketDataTable
    
    Private tableKunde As KundeDataTable
    
    Private tableKD_Uebersicht As KD_UebersichtDataTable
    
    Private tableKunden_PRL As Kunden_PRLDataTable
    
    Private tableAufPos2 As AufPos2DataTable
    
    Private tableBildPos As BildPosDataTable
    
    Private tableKundenListe As KundenListeDataTable
    
    Private tableKDSTAT_VO_NO As KDSTAT_VO_NODataTable
    
    Private tableAufPosDel As AufPosDelDataTable
    
    Private tableKD_AufPosDel As KD_AufPosDelDataTable
    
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
            If (Not (ds.Tables("Kundentext")) Is Nothing) Then
                MyBase.Tables.Add(New KundentextDataTable(ds.Tables("Kundentext")))
            End If
            If (Not (ds.Tables("Retouren")) Is Nothing) Then
                MyBase.Tables.Add(New RetourenDataTable(ds.Tables("Retouren")))
            End If
            If (Not (ds.Tables("BSTKopfKDN")) Is Nothing) Then
                MyBase.Tables.Add(New BSTKopfKDNDataTable(ds.Tables("BSTKopfKDN")))
            End If
            If (Not (ds.Tables("BSTPosKDN")) Is Nothing) Then
                MyBase.Tables.Add(New BSTPosKDNDataTable(ds.Tables("BSTPosKDN")))
            End If
            If (Not (ds.Tables("AufKopf")) Is Nothing) Then
                MyBase.Tables.Add(New AufKopfDataTable(ds.Tables("AufKopf")))
            End If
            If (Not (ds.Tables("AufPos")) Is Nothing) Then
                MyBase.Tables.Add(New AufPosDataTable(ds.Tables("AufPos")))
            End If
            If (Not (ds.Tables("OffeneAufpos")) Is Nothing) Then
                MyBase.Tables.Add(New OffeneAufposDataTable(ds.Tables("OffeneAufpos")))
            End If
            If (Not (ds.Tables("Rechkopf")) Is Nothing) Then
                MyBase.Tables.Add(New RechkopfDataTable(ds.Tables("Rechkopf")))
            End If
            If (Not (ds.Tables("Rechpos")) Is Nothing) Then
                MyBase.Tables.Add(New RechposDataTable(ds.Tables("Rechpos")))
            End If
            If (Not (ds.Tables("CDHKunde")) Is Nothing) Then
                MyBase.Tables.Add(New CDHKundeDataTable(ds.Tables("CDHKunde")))
            End If
            If (Not (ds.Tables("Kunden_PBR")) Is Nothing) Then
                MyBase.Tables.Add(New Kunden_PBRDataTable(ds.Tables("Kunden_PBR")))
            End If
            If (Not (ds.Tables("Kunden_WKZ")) Is Nothing) Then
                MyBase.Tables.Add(New Kunden_WKZDataTable(ds.Tables("Kunden_WKZ")))
            End If
            If (Not (ds.Tables("Kunden_SOPO")) Is Nothing) Then
                MyBase.Tables.Add(New Kunden_SOPODataTable(ds.Tables("Kunden_SOPO")))
            End If
            If (Not (ds.Tables("Werbung")) Is Nothing) Then
                MyBase.Tables.Add(New WerbungDataTable(ds.Tables("Werbung")))
            End If
            If (Not (ds.Tables("Kunden_Fibu")) Is Nothing) Then
                MyBase.Tables.Add(New Kunden_FibuDataTable(ds.Tables("Kunden_Fibu")))
            End If
            If (Not (ds.Tables("HV_Kunden")) Is Nothing) Then
                MyBase.Tables.Add(New HV_KundenDataTable(ds.Tables("HV_Kunden")))
            End If
            If (Not (ds.Tables("Kunden_Combo")) Is Nothing) Then
                MyBase.Tables.Add(New Kunden_ComboDataTable(ds.Tables("Kunden_Combo")))
            End If
            If (Not (ds.Tables("Paket")) Is Nothing) Then
                MyBase.Tables.Add(New PaketDataTable(ds.Tables("Paket")))
            End If
            If (Not (ds.Tables("Kunde")) Is Nothing) Then
                MyBase.Tables.Add(New KundeDataTable(ds.Tables("Kunde")))
            End If
            If (Not (ds.Tables("KD_Uebersicht")) Is Nothing) Then
                MyBase.Tables.Add(New KD_UebersichtDataTable(ds.Tables("KD_Uebersicht")))
            End If
            If (Not (ds.Tables("Kunden_PRL")) Is Nothing) Then
                MyBase.Tables.Add(New Kunden_PRLDataTable(ds.Tables("Kunden_PRL")))
            End If
            If (Not (ds.Tables("AufPos2")) Is Nothing) Then
                MyBase.Tables.Add(New AufPos2DataTable(ds.Tables("AufPos2")))
            End If
            If (Not (ds.Tables("BildPos")) Is Nothing) Then
                MyBase.Tables.Add(New BildPosDataTable(ds.Tables("BildPos")))
            End If
            If (Not (ds.Tables("KundenListe")) Is Nothing) Then
                MyBase.Tables.Add(New KundenListeDataTable(ds.Tables("KundenListe")))
            End If
            If (Not (ds.Tables("KDSTAT_VO_NO")) Is Nothing) Then
                MyBase.Tables.Add(New KDSTAT_VO_NODataTable(ds.Tables("KDSTAT_VO_NO")))
            End If
            If (Not (ds.Tables("AufPosDel")) Is Nothing) Then
                MyBase.Tables.Add(New AufPosDelDataTable(ds.Tables("AufPosDel")))
            End If
            If (Not (ds.Tables("KD_AufPosDel")) Is Nothing) Then
                MyBase.Tables.Add(New KD_AufPosDelDataTable(ds.Tables("KD_AufPosDel")))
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
    Public ReadOnly Property Kundentext() As KundentextDataTable
        Get
            Return Me.tableKundentext
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Retouren() As RetourenDataTable
        Get
            Return Me.tableRetouren
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BSTKopfKDN() As BSTKopfKDNDataTable
        Get
            Return Me.tableBSTKopfKDN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BSTPosKDN() As BSTPosKDNDataTable
        Get
            Return Me.tableBSTPosKDN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AufKopf() As AufKopfDataTable
        Get
            Return Me.tableAufKopf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AufPos() As AufPosDataTable
        Get
            Return Me.tableAufPos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OffeneAufpos() As OffeneAufposDataTable
        Get
            Return Me.tableOffeneAufpos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rechkopf() As RechkopfDataTable
        Get
            Return Me.tableRechkopf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rechpos() As RechposDataTable
        Get
            Return Me.tableRechpos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CDHKunde() As CDHKundeDataTable
        Get
            Return Me.tableCDHKunde
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunden_PBR() As Kunden_PBRDataTable
        Get
            Return Me.tableKunden_PBR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunden_WKZ() As Kunden_WKZDataTable
        Get
            Return Me.tableKunden_WKZ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunden_SOPO() As Kunden_SOPODataTable
        Get
            Return Me.tableKunden_SOPO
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
    Public ReadOnly Property Kunden_Fibu() As Kunden_FibuDataTable
        Get
            Return Me.tableKunden_Fibu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HV_Kunden() As HV_KundenDataTable
        Get
            Return Me.tableHV_Kunden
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Paket() As PaketDataTable
        Get
            Return Me.tablePaket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunde() As KundeDataTable
        Get
            Return Me.tableKunde
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KD_Uebersicht() As KD_UebersichtDataTable
        Get
            Return Me.tableKD_Uebersicht
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunden_PRL() As Kunden_PRLDataTable
        Get
            Return Me.tableKunden_PRL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AufPos2() As AufPos2DataTable
        Get
            Return Me.tableAufPos2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BildPos() As BildPosDataTable
        Get
            Return Me.tableBildPos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KundenListe() As KundenListeDataTable
        Get
            Return Me.tableKundenListe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KDSTAT_VO_NO() As KDSTAT_VO_NODataTable
        Get
            Return Me.tableKDSTAT_VO_NO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AufPosDel() As AufPosDelDataTable
        Get
            Return Me.tableAufPosDel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KD_AufPosDel() As KD_AufPosDelDataTable
        Get
            Return Me.tableKD_AufPosDel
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
        Dim cln As dsKundenstamm = CType(MyBase.Clone,dsKundenstamm)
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
    
End Class
End Namespace
