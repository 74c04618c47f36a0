Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAuftragskontrolle
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAuftragskontrolle))
        Me.ribAuftragskontrolle = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSend = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMail = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgVerarbeitung = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAllgemein = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.dgAuftragskontrolle = New DevExpress.XtraGrid.GridControl()
        Me.DsAIS1 = New AIS.dsAIS()
        Me.vwAuftragskontrolle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAPKDWDATB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKBESTDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDLND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDTEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDKP1EMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPAUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAWBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPGESCHLKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKKDAUFNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPAUFMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPRCHMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPOFFMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPEUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLIFOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLIFAB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLIFDEL = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.ribAuftragskontrolle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAuftragskontrolle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAIS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwAuftragskontrolle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ribAuftragskontrolle
        '
        Me.ribAuftragskontrolle.ExpandCollapseItem.Id = 0
        Me.ribAuftragskontrolle.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribAuftragskontrolle.ExpandCollapseItem, Me.btnSend, Me.btnExcel, Me.btnMail})
        Me.ribAuftragskontrolle.Location = New System.Drawing.Point(0, 0)
        Me.ribAuftragskontrolle.MaxItemId = 4
        Me.ribAuftragskontrolle.Name = "ribAuftragskontrolle"
        Me.ribAuftragskontrolle.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.ribAuftragskontrolle.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribAuftragskontrolle.Size = New System.Drawing.Size(1476, 126)
        Me.ribAuftragskontrolle.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSend
        '
        Me.btnSend.Caption = "Senden"
        Me.btnSend.Id = 1
        Me.btnSend.ImageOptions.Image = CType(resources.GetObject("btnSend.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSend.ImageOptions.LargeImage = CType(resources.GetObject("btnSend.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSend.Name = "btnSend"
        '
        'btnExcel
        '
        Me.btnExcel.Caption = "Excel"
        Me.btnExcel.Id = 2
        Me.btnExcel.ImageOptions.Image = CType(resources.GetObject("btnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExcel.ImageOptions.LargeImage = CType(resources.GetObject("btnExcel.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExcel.Name = "btnExcel"
        '
        'btnMail
        '
        Me.btnMail.Caption = "AIS Nachricht"
        Me.btnMail.Id = 3
        Me.btnMail.ImageOptions.Image = CType(resources.GetObject("btnMail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMail.ImageOptions.LargeImage = CType(resources.GetObject("btnMail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMail.Name = "btnMail"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgVerarbeitung, Me.rpgAllgemein})
        Me.RibbonPage1.Name = "RibbonPage1"
        '
        'rpgVerarbeitung
        '
        Me.rpgVerarbeitung.ItemLinks.Add(Me.btnExcel)
        Me.rpgVerarbeitung.ItemLinks.Add(Me.btnSend)
        Me.rpgVerarbeitung.Name = "rpgVerarbeitung"
        Me.rpgVerarbeitung.Text = "Verarbeitung"
        '
        'rpgAllgemein
        '
        Me.rpgAllgemein.ItemLinks.Add(Me.btnMail)
        Me.rpgAllgemein.Name = "rpgAllgemein"
        Me.rpgAllgemein.Text = "Allgemein"
        '
        'dgAuftragskontrolle
        '
        Me.dgAuftragskontrolle.DataMember = "Auftragskontrolle"
        Me.dgAuftragskontrolle.DataSource = Me.DsAIS1
        Me.dgAuftragskontrolle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAuftragskontrolle.Location = New System.Drawing.Point(0, 126)
        Me.dgAuftragskontrolle.MainView = Me.vwAuftragskontrolle
        Me.dgAuftragskontrolle.MenuManager = Me.ribAuftragskontrolle
        Me.dgAuftragskontrolle.Name = "dgAuftragskontrolle"
        Me.dgAuftragskontrolle.Size = New System.Drawing.Size(1476, 735)
        Me.dgAuftragskontrolle.TabIndex = 1
        Me.dgAuftragskontrolle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwAuftragskontrolle})
        '
        'DsAIS1
        '
        Me.DsAIS1.DataSetName = "dsAIS"
        Me.DsAIS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwAuftragskontrolle
        '
        Me.vwAuftragskontrolle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAPKDWDATB, Me.colAKBESTDAT, Me.colKDLND, Me.colAKKDN, Me.colKDNAM, Me.colKDTEL, Me.colKDKP1EMAIL, Me.colAPSAI, Me.colAPAUF, Me.colAWBEZ, Me.colAPGESCHLKZ, Me.colAKKDAUFNR, Me.colAPAUFMNG, Me.colAPRCHMNG, Me.colAPOFFMNG, Me.colAPEUR, Me.colLIFOK, Me.colLIFAB, Me.colLIFDEL})
        Me.vwAuftragskontrolle.GridControl = Me.dgAuftragskontrolle
        Me.vwAuftragskontrolle.Name = "vwAuftragskontrolle"
        Me.vwAuftragskontrolle.OptionsView.ShowAutoFilterRow = True
        Me.vwAuftragskontrolle.OptionsView.ShowFooter = True
        Me.vwAuftragskontrolle.OptionsView.ShowGroupPanel = False
        Me.vwAuftragskontrolle.OptionsView.ShowIndicator = False
        '
        'colAPKDWDATB
        '
        Me.colAPKDWDATB.AppearanceCell.Options.UseTextOptions = True
        Me.colAPKDWDATB.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPKDWDATB.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPKDWDATB.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPKDWDATB.Caption = "KDW Datum"
        Me.colAPKDWDATB.FieldName = "APKDWDATB"
        Me.colAPKDWDATB.Name = "colAPKDWDATB"
        Me.colAPKDWDATB.OptionsColumn.AllowEdit = False
        Me.colAPKDWDATB.Visible = True
        Me.colAPKDWDATB.VisibleIndex = 0
        Me.colAPKDWDATB.Width = 76
        '
        'colAKBESTDAT
        '
        Me.colAKBESTDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colAKBESTDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKBESTDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKBESTDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKBESTDAT.Caption = "Bestellt am"
        Me.colAKBESTDAT.FieldName = "AKBESTDAT"
        Me.colAKBESTDAT.Name = "colAKBESTDAT"
        Me.colAKBESTDAT.OptionsColumn.AllowEdit = False
        Me.colAKBESTDAT.Visible = True
        Me.colAKBESTDAT.VisibleIndex = 1
        Me.colAKBESTDAT.Width = 76
        '
        'colKDLND
        '
        Me.colKDLND.AppearanceCell.Options.UseTextOptions = True
        Me.colKDLND.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDLND.AppearanceHeader.Options.UseTextOptions = True
        Me.colKDLND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDLND.Caption = "Land"
        Me.colKDLND.FieldName = "KDLND"
        Me.colKDLND.Name = "colKDLND"
        Me.colKDLND.OptionsColumn.AllowEdit = False
        Me.colKDLND.Visible = True
        Me.colKDLND.VisibleIndex = 2
        Me.colKDLND.Width = 45
        '
        'colAKKDN
        '
        Me.colAKKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colAKKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKKDN.Caption = "KD-Nr."
        Me.colAKKDN.FieldName = "AKKDN"
        Me.colAKKDN.Name = "colAKKDN"
        Me.colAKKDN.OptionsColumn.AllowEdit = False
        Me.colAKKDN.Visible = True
        Me.colAKKDN.VisibleIndex = 3
        Me.colAKKDN.Width = 61
        '
        'colKDNAM
        '
        Me.colKDNAM.Caption = "Name"
        Me.colKDNAM.FieldName = "KDNAM"
        Me.colKDNAM.Name = "colKDNAM"
        Me.colKDNAM.OptionsColumn.AllowEdit = False
        Me.colKDNAM.Visible = True
        Me.colKDNAM.VisibleIndex = 4
        Me.colKDNAM.Width = 145
        '
        'colKDTEL
        '
        Me.colKDTEL.Caption = "Telefon"
        Me.colKDTEL.FieldName = "KDTEL"
        Me.colKDTEL.Name = "colKDTEL"
        Me.colKDTEL.OptionsColumn.AllowEdit = False
        Me.colKDTEL.Visible = True
        Me.colKDTEL.VisibleIndex = 5
        Me.colKDTEL.Width = 112
        '
        'colKDKP1EMAIL
        '
        Me.colKDKP1EMAIL.Caption = "Email"
        Me.colKDKP1EMAIL.FieldName = "KDKP1EMAIL"
        Me.colKDKP1EMAIL.Name = "colKDKP1EMAIL"
        Me.colKDKP1EMAIL.OptionsColumn.AllowEdit = False
        Me.colKDKP1EMAIL.Visible = True
        Me.colKDKP1EMAIL.VisibleIndex = 6
        Me.colKDKP1EMAIL.Width = 131
        '
        'colAPSAI
        '
        Me.colAPSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colAPSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSAI.Caption = "Saison"
        Me.colAPSAI.FieldName = "APSAI"
        Me.colAPSAI.Name = "colAPSAI"
        Me.colAPSAI.OptionsColumn.AllowEdit = False
        Me.colAPSAI.Visible = True
        Me.colAPSAI.VisibleIndex = 7
        Me.colAPSAI.Width = 44
        '
        'colAPAUF
        '
        Me.colAPAUF.AppearanceCell.Options.UseTextOptions = True
        Me.colAPAUF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPAUF.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPAUF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPAUF.Caption = "Auftrag"
        Me.colAPAUF.FieldName = "APAUF"
        Me.colAPAUF.Name = "colAPAUF"
        Me.colAPAUF.OptionsColumn.AllowEdit = False
        Me.colAPAUF.Visible = True
        Me.colAPAUF.VisibleIndex = 8
        Me.colAPAUF.Width = 63
        '
        'colAWBEZ
        '
        Me.colAWBEZ.AppearanceCell.Options.UseTextOptions = True
        Me.colAWBEZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAWBEZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colAWBEZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAWBEZ.Caption = "Eingangsweg"
        Me.colAWBEZ.FieldName = "AWBEZ"
        Me.colAWBEZ.Name = "colAWBEZ"
        Me.colAWBEZ.OptionsColumn.AllowEdit = False
        Me.colAWBEZ.Visible = True
        Me.colAWBEZ.VisibleIndex = 9
        Me.colAWBEZ.Width = 43
        '
        'colAPGESCHLKZ
        '
        Me.colAPGESCHLKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colAPGESCHLKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPGESCHLKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPGESCHLKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPGESCHLKZ.Caption = "Geschl."
        Me.colAPGESCHLKZ.FieldName = "APGESCHLKZ"
        Me.colAPGESCHLKZ.Name = "colAPGESCHLKZ"
        Me.colAPGESCHLKZ.OptionsColumn.AllowEdit = False
        Me.colAPGESCHLKZ.Visible = True
        Me.colAPGESCHLKZ.VisibleIndex = 10
        Me.colAPGESCHLKZ.Width = 38
        '
        'colAKKDAUFNR
        '
        Me.colAKKDAUFNR.Caption = "KD Auftr. Nr"
        Me.colAKKDAUFNR.FieldName = "AKKDAUFNR"
        Me.colAKKDAUFNR.Name = "colAKKDAUFNR"
        Me.colAKKDAUFNR.OptionsColumn.AllowEdit = False
        Me.colAKKDAUFNR.Visible = True
        Me.colAKKDAUFNR.VisibleIndex = 11
        Me.colAKKDAUFNR.Width = 83
        '
        'colAPAUFMNG
        '
        Me.colAPAUFMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPAUFMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPAUFMNG.Caption = "bestellt"
        Me.colAPAUFMNG.FieldName = "APAUFMNG"
        Me.colAPAUFMNG.Name = "colAPAUFMNG"
        Me.colAPAUFMNG.OptionsColumn.AllowEdit = False
        Me.colAPAUFMNG.Visible = True
        Me.colAPAUFMNG.VisibleIndex = 12
        Me.colAPAUFMNG.Width = 62
        '
        'colAPRCHMNG
        '
        Me.colAPRCHMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPRCHMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPRCHMNG.Caption = "geliefert"
        Me.colAPRCHMNG.FieldName = "APRCHMNG"
        Me.colAPRCHMNG.Name = "colAPRCHMNG"
        Me.colAPRCHMNG.OptionsColumn.AllowEdit = False
        Me.colAPRCHMNG.Visible = True
        Me.colAPRCHMNG.VisibleIndex = 13
        Me.colAPRCHMNG.Width = 62
        '
        'colAPOFFMNG
        '
        Me.colAPOFFMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPOFFMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPOFFMNG.Caption = "offen"
        Me.colAPOFFMNG.FieldName = "APOFFMNG"
        Me.colAPOFFMNG.Name = "colAPOFFMNG"
        Me.colAPOFFMNG.OptionsColumn.AllowEdit = False
        Me.colAPOFFMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APOFFMNG", "{0:0}")})
        Me.colAPOFFMNG.Visible = True
        Me.colAPOFFMNG.VisibleIndex = 14
        Me.colAPOFFMNG.Width = 62
        '
        'colAPEUR
        '
        Me.colAPEUR.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPEUR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPEUR.Caption = "Wert"
        Me.colAPEUR.DisplayFormat.FormatString = "{0:n0}€"
        Me.colAPEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPEUR.FieldName = "APEUR"
        Me.colAPEUR.Name = "colAPEUR"
        Me.colAPEUR.OptionsColumn.AllowEdit = False
        Me.colAPEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APEUR", "{0:n0}€")})
        Me.colAPEUR.Visible = True
        Me.colAPEUR.VisibleIndex = 15
        Me.colAPEUR.Width = 82
        '
        'colLIFOK
        '
        Me.colLIFOK.AppearanceCell.Options.UseTextOptions = True
        Me.colLIFOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLIFOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colLIFOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLIFOK.Caption = "Liefern"
        Me.colLIFOK.FieldName = "LIFOK"
        Me.colLIFOK.Name = "colLIFOK"
        Me.colLIFOK.Visible = True
        Me.colLIFOK.VisibleIndex = 16
        '
        'colLIFAB
        '
        Me.colLIFAB.AppearanceCell.Options.UseTextOptions = True
        Me.colLIFAB.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLIFAB.AppearanceHeader.Options.UseTextOptions = True
        Me.colLIFAB.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLIFAB.Caption = "Liefern AB"
        Me.colLIFAB.FieldName = "LIFAB"
        Me.colLIFAB.Name = "colLIFAB"
        Me.colLIFAB.Visible = True
        Me.colLIFAB.VisibleIndex = 17
        Me.colLIFAB.Width = 65
        '
        'colLIFDEL
        '
        Me.colLIFDEL.AppearanceCell.Options.UseTextOptions = True
        Me.colLIFDEL.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLIFDEL.AppearanceHeader.Options.UseTextOptions = True
        Me.colLIFDEL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLIFDEL.Caption = "Löschen"
        Me.colLIFDEL.FieldName = "LIFDEL"
        Me.colLIFDEL.Name = "colLIFDEL"
        Me.colLIFDEL.Visible = True
        Me.colLIFDEL.VisibleIndex = 18
        Me.colLIFDEL.Width = 149
        '
        'frmAuftragskontrolle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1476, 861)
        Me.Controls.Add(Me.dgAuftragskontrolle)
        Me.Controls.Add(Me.ribAuftragskontrolle)
        Me.Name = "frmAuftragskontrolle"
        Me.Text = "Auftragskontrolle"
        CType(Me.ribAuftragskontrolle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAuftragskontrolle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAIS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwAuftragskontrolle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ribAuftragskontrolle As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgVerarbeitung As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents dgAuftragskontrolle As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwAuftragskontrolle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsAIS1 As AIS.dsAIS
    Friend WithEvents colAPKDWDATB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAKBESTDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDLND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAKKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDTEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDKP1EMAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPAUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAKKDAUFNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPAUFMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPRCHMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPOFFMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPEUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIFAB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIFDEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIFOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgAllgemein As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colAWBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPGESCHLKZ As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
