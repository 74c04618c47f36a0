Option Strict Off
Option Explicit On

Namespace AIS

Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableKundentext = CType(MyBase.Tables("Kundentext"),KundentextDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundentext) Is Nothing) Then
                Me.tableKundentext.InitVars
            End If
        End If
        Me.tableRetouren = CType(MyBase.Tables("Retouren"),RetourenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRetouren) Is Nothing) Then
                Me.tableRetouren.InitVars
            End If
        End If
        Me.tableBSTKopfKDN = CType(MyBase.Tables("BSTKopfKDN"),BSTKopfKDNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBSTKopfKDN) Is Nothing) Then
                Me.tableBSTKopfKDN.InitVars
            End If
        End If
        Me.tableBSTPosKDN = CType(MyBase.Tables("BSTPosKDN"),BSTPosKDNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBSTPosKDN) Is Nothing) Then
                Me.tableBSTPosKDN.InitVars
            End If
        End If
        Me.tableAufKopf = CType(MyBase.Tables("AufKopf"),AufKopfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAufKopf) Is Nothing) Then
                Me.tableAufKopf.InitVars
            End If
        End If
        Me.tableAufPos = CType(MyBase.Tables("AufPos"),AufPosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAufPos) Is Nothing) Then
                Me.tableAufPos.InitVars
            End If
        End If
        Me.tableOffeneAufpos = CType(MyBase.Tables("OffeneAufpos"),OffeneAufposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOffeneAufpos) Is Nothing) Then
                Me.tableOffeneAufpos.InitVars
            End If
        End If
        Me.tableRechkopf = CType(MyBase.Tables("Rechkopf"),RechkopfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRechkopf) Is Nothing) Then
                Me.tableRechkopf.InitVars
            End If
        End If
        Me.tableRechpos = CType(MyBase.Tables("Rechpos"),RechposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRechpos) Is Nothing) Then
                Me.tableRechpos.InitVars
            End If
        End If
        Me.tableCDHKunde = CType(MyBase.Tables("CDHKunde"),CDHKundeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCDHKunde) Is Nothing) Then
                Me.tableCDHKunde.InitVars
            End If
        End If
        Me.tableKunden_PBR = CType(MyBase.Tables("Kunden_PBR"),Kunden_PBRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden_PBR) Is Nothing) Then
                Me.tableKunden_PBR.InitVars
            End If
        End If
        Me.tableKunden_WKZ = CType(MyBase.Tables("Kunden_WKZ"),Kunden_WKZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden_WKZ) Is Nothing) Then
                Me.tableKunden_WKZ.InitVars
            End If
        End If
        Me.tableKunden_SOPO = CType(MyBase.Tables("Kunden_SOPO"),Kunden_SOPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden_SOPO) Is Nothing) Then
                Me.tableKunden_SOPO.InitVars
            End If
        End If
        Me.tableWerbung = CType(MyBase.Tables("Werbung"),WerbungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWerbung) Is Nothing) Then
                Me.tableWerbung.InitVars
            End If
        End If
        Me.tableKunden_Fibu = CType(MyBase.Tables("Kunden_Fibu"),Kunden_FibuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden_Fibu) Is Nothing) Then
                Me.tableKunden_Fibu.InitVars
            End If
        End If
        Me.tableHV_Kunden = CType(MyBase.Tables("HV_Kunden"),HV_KundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHV_Kunden) Is Nothing) Then
                Me.tableHV_Kunden.InitVars
            End If
        End If
        Me.tableKunden_Combo = CType(MyBase.Tables("Kunden_Combo"),Kunden_ComboDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden_Combo) Is Nothing) Then
                Me.tableKunden_Combo.InitVars
            End If
        End If
        Me.tablePaket = CType(MyBase.Tables("Paket"),PaketDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePaket) Is Nothing) Then
                Me.tablePaket.InitVars
            End If
        End If
        Me.tableKunde = CType(MyBase.Tables("Kunde"),KundeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunde) Is Nothing) Then
                Me.tableKunde.InitVars
            End If
        End If
        Me.tableKD_Uebersicht = CType(MyBase.Tables("KD_Uebersicht"),KD_UebersichtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKD_Uebersicht) Is Nothing) Then
                Me.tableKD_Uebersicht.InitVars
            End If
        End If
        Me.tableKunden_PRL = CType(MyBase.Tables("Kunden_PRL"),Kunden_PRLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden_PRL) Is Nothing) Then
                Me.tableKunden_PRL.InitVars
            End If
        End If
        Me.tableAufPos2 = CType(MyBase.Tables("AufPos2"),AufPos2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAufPos2) Is Nothing) Then
                Me.tableAufPos2.InitVars
            End If
        End If
        Me.tableBildPos = CType(MyBase.Tables("BildPos"),BildPosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBildPos) Is Nothing) Then
                Me.tableBildPos.InitVars
            End If
        End If
        Me.tableKundenListe = CType(MyBase.Tables("KundenListe"),KundenListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundenListe) Is Nothing) Then
                Me.tableKundenListe.InitVars
            End If
        End If
        Me.tableKDSTAT_VO_NO = CType(MyBase.Tables("KDSTAT_VO_NO"),KDSTAT_VO_NODataTable)
        If (initTable = true) Then
            If (Not (Me.tableKDSTAT_VO_NO) Is Nothing) Then
                Me.tableKDSTAT_VO_NO.InitVars
            End If
        End If
        Me.tableAufPosDel = CType(MyBase.Tables("AufPosDel"),AufPosDelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAufPosDel) Is Nothing) Then
                Me.tableAufPosDel.InitVars
            End If
        End If
        Me.tableKD_AufPosDel = CType(MyBase.Tables("KD_AufPosDel"),KD_AufPosDelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKD_AufPosDel) Is Nothing) Then
                Me.tableKD_AufPosDel.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsKundenstamm"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKundenstamm.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKundentext = New KundentextDataTable()
        MyBase.Tables.Add(Me.tableKundentext)
        Me.tableRetouren = New RetourenDataTable()
        MyBase.Tables.Add(Me.tableRetouren)
        Me.tableBSTKopfKDN = New BSTKopfKDNDataTable()
        MyBase.Tables.Add(Me.tableBSTKopfKDN)
        Me.tableBSTPosKDN = New BSTPosKDNDataTable()
        MyBase.Tables.Add(Me.tableBSTPosKDN)
        Me.tableAufKopf = New AufKopfDataTable()
        MyBase.Tables.Add(Me.tableAufKopf)
        Me.tableAufPos = New AufPosDataTable()
        MyBase.Tables.Add(Me.tableAufPos)
        Me.tableOffeneAufpos = New OffeneAufposDataTable()
        MyBase.Tables.Add(Me.tableOffeneAufpos)
        Me.tableRechkopf = New RechkopfDataTable()
        MyBase.Tables.Add(Me.tableRechkopf)
        Me.tableRechpos = New RechposDataTable()
        MyBase.Tables.Add(Me.tableRechpos)
        Me.tableCDHKunde = New CDHKundeDataTable()
        MyBase.Tables.Add(Me.tableCDHKunde)
        Me.tableKunden_PBR = New Kunden_PBRDataTable()
        MyBase.Tables.Add(Me.tableKunden_PBR)
        Me.tableKunden_WKZ = New Kunden_WKZDataTable()
        MyBase.Tables.Add(Me.tableKunden_WKZ)
        Me.tableKunden_SOPO = New Kunden_SOPODataTable()
        MyBase.Tables.Add(Me.tableKunden_SOPO)
        Me.tableWerbung = New WerbungDataTable()
        MyBase.Tables.Add(Me.tableWerbung)
        Me.tableKunden_Fibu = New Kunden_FibuDataTable()
        MyBase.Tables.Add(Me.tableKunden_Fibu)
        Me.tableHV_Kunden = New HV_KundenDataTable()
        MyBase.Tables.Add(Me.tableHV_Kunden)
        Me.tableKunden_Combo = New Kunden_ComboDataTable()
        MyBase.Tables.Add(Me.tableKunden_Combo)
        Me.tablePaket = New PaketDataTable()
        MyBase.Tables.Add(Me.tablePaket)
        Me.tableKunde = New KundeDataTable()
        MyBase.Tables.Add(Me.tableKunde)
        Me.tableKD_Uebersicht = New KD_UebersichtDataTable()
        MyBase.Tables.Add(Me.tableKD_Uebersicht)
        Me.tableKunden_PRL = New Kunden_PRLDataTable()
        MyBase.Tables.Add(Me.tableKunden_PRL)
        Me.tableAufPos2 = New AufPos2DataTable()
        MyBase.Tables.Add(Me.tableAufPos2)
        Me.tableBildPos = New BildPosDataTable()
        MyBase.Tables.Add(Me.tableBildPos)
        Me.tableKundenListe = New KundenListeDataTable()
        MyBase.Tables.Add(Me.tableKundenListe)
        Me.tableKDSTAT_VO_NO = New KDSTAT_VO_NODataTable()
        MyBase.Tables.Add(Me.tableKDSTAT_VO_NO)
        Me.tableAufPosDel = New AufPosDelDataTable()
        MyBase.Tables.Add(Me.tableAufPosDel)
        Me.tableKD_AufPosDel = New KD_AufPosDelDataTable()
        MyBase.Tables.Add(Me.tableKD_AufPosDel)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKundentext() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRetouren() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBSTKopfKDN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBSTPosKDN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAufKopf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAufPos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOffeneAufpos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRechkopf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRechpos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCDHKunde() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKunden_PBR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKunden_WKZ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKunden_SOPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeWerbung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKunden_Fibu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeHV_Kunden() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKunden_Combo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePaket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKunde() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKD_Uebersicht() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKunden_PRL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAufPos2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBildPos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKundenListe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKDSTAT_VO_NO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAufPosDel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKD_AufPosDel() As Boolean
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
        Dim ds As dsKundenstamm = New dsKundenstamm()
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
    Partial Public Class KundentextDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundentextRow)
        
        Private columnKTVRGDAT As Global.System.Data.DataColumn
        
        Private columnKTTEXT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kundentext"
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
        Public ReadOnly Property KTVRGDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKTVRGDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KTTEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKTTEXT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KundentextRow
            Get
                Return CType(Me.Rows(index),KundentextRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundentextRowChanging As KundentextRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundentextRowChanged As KundentextRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundentextRowDeleting As KundentextRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundentextRowDeleted As KundentextRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
