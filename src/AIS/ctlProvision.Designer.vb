Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlProvision
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlProvision))
        Me.DsAIS1 = New AIS.dsAIS()
        Me.LL = New combit.Reporting.ListLabel(Me.components)
        Me.cbxDesign = New System.Windows.Forms.CheckBox()
        Me.dgProvKopf = New DevExpress.XtraGrid.GridControl()
        Me.vwProvKopf = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPKABRDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPPBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPKPRVEUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPKPRVWAE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPKBELWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.dgProvPos = New DevExpress.XtraGrid.GridControl()
        Me.vwProvPos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPPBELDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPBELNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPSAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPKDNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPKDLND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPKDSTAAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPKDPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPKDORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPBELEUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPBELWAE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPBELPRVPR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPPRVEUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPPRVWAE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPBELWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPAISUSR1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPAISUSRPRZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPAISUSRPRVEUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ribProvision = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSuche = New DevExpress.XtraBars.BarCheckItem()
        Me.btnExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProvision = New DevExpress.XtraBars.BarButtonItem()
        Me.txtUVTR = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.pagProvision = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgOptionen = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAbrechnung = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        CType(Me.DsAIS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProvKopf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwProvKopf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.dgProvPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwProvPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribProvision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsAIS1
        '
        Me.DsAIS1.DataSetName = "dsAIS"
        Me.DsAIS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LL
        '
        Me.LL.AutoPrinterSettingsStream = Nothing
        Me.LL.AutoProjectStream = Nothing
        Me.LL.DataBindingMode = CType(3, combit.Reporting.DataBindingMode)
        Me.LL.DrilldownAvailable = True
        Me.LL.EMFResolution = 100
        Me.LL.FileRepository = Nothing
        Me.LL.GenericMaximumRecordCount = -1
        Me.LL.LockNextChar = ChrW(8288)
        Me.LL.MaxRTFVersion = 65280
        Me.LL.PhantomSpace = ChrW(8203)
        Me.LL.PreviewControl = Nothing
        Me.LL.Printerless = False
        Me.LL.Unit = combit.Reporting.LlUnits.Millimeter_1_100
        Me.LL.UseHardwareCopiesForLabels = False
        Me.LL.UseTableSchemaForDesignMode = False
        '
        'cbxDesign
        '
        Me.cbxDesign.AutoSize = True
        Me.cbxDesign.Location = New System.Drawing.Point(116, 40)
        Me.cbxDesign.Name = "cbxDesign"
        Me.cbxDesign.Size = New System.Drawing.Size(15, 14)
        Me.cbxDesign.TabIndex = 38
        Me.cbxDesign.UseVisualStyleBackColor = True
        '
        'dgProvKopf
        '
        Me.dgProvKopf.DataMember = "ProvKopf"
        Me.dgProvKopf.DataSource = Me.DsAIS1
        Me.dgProvKopf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgProvKopf.Location = New System.Drawing.Point(0, 0)
        Me.dgProvKopf.MainView = Me.vwProvKopf
        Me.dgProvKopf.Name = "dgProvKopf"
        Me.dgProvKopf.Size = New System.Drawing.Size(253, 800)
        Me.dgProvKopf.TabIndex = 50
        Me.dgProvKopf.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwProvKopf})
        '
        'vwProvKopf
        '
        Me.vwProvKopf.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPKABRDAT, Me.colVPPBR, Me.colPKPRVEUR, Me.colPKPRVWAE, Me.colPKBELWAEKZ})
        Me.vwProvKopf.GridControl = Me.dgProvKopf
        Me.vwProvKopf.Name = "vwProvKopf"
        Me.vwProvKopf.OptionsBehavior.Editable = False
        Me.vwProvKopf.OptionsView.EnableAppearanceEvenRow = True
        Me.vwProvKopf.OptionsView.ShowFooter = True
        Me.vwProvKopf.OptionsView.ShowGroupPanel = False
        Me.vwProvKopf.OptionsView.ShowIndicator = False
        '
        'colPKABRDAT
        '
        Me.colPKABRDAT.AccessibleName = "Abrechnung"
        Me.colPKABRDAT.Caption = "Abrechnung"
        Me.colPKABRDAT.DisplayFormat.FormatString = "yy MMMM"
        Me.colPKABRDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPKABRDAT.FieldName = "PKABRDAT"
        Me.colPKABRDAT.Name = "colPKABRDAT"
        Me.colPKABRDAT.Visible = True
        Me.colPKABRDAT.VisibleIndex = 0
        Me.colPKABRDAT.Width = 86
        '
        'colVPPBR
        '
        Me.colVPPBR.AppearanceCell.Options.UseTextOptions = True
        Me.colVPPBR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVPPBR.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPPBR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVPPBR.Caption = "Pbr"
        Me.colVPPBR.DisplayFormat.FormatString = "##"
        Me.colVPPBR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colVPPBR.FieldName = "VPPBR"
        Me.colVPPBR.Name = "colVPPBR"
        Me.colVPPBR.Visible = True
        Me.colVPPBR.VisibleIndex = 1
        Me.colVPPBR.Width = 25
        '
        'colPKPRVEUR
        '
        Me.colPKPRVEUR.Caption = "Provision"
        Me.colPKPRVEUR.DisplayFormat.FormatString = "####,##0"
        Me.colPKPRVEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPKPRVEUR.FieldName = "PKPRVEUR"
        Me.colPKPRVEUR.Name = "colPKPRVEUR"
        Me.colPKPRVEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PKPRVEUR", "{0:n0}")})
        Me.colPKPRVEUR.Visible = True
        Me.colPKPRVEUR.VisibleIndex = 2
        Me.colPKPRVEUR.Width = 55
        '
        'colPKPRVWAE
        '
        Me.colPKPRVWAE.Caption = "Provision"
        Me.colPKPRVWAE.DisplayFormat.FormatString = "####,##0"
        Me.colPKPRVWAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPKPRVWAE.FieldName = "PKPRVWAE"
        Me.colPKPRVWAE.Name = "colPKPRVWAE"
        Me.colPKPRVWAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PKPRVWAE", "{0:n0}")})
        Me.colPKPRVWAE.Visible = True
        Me.colPKPRVWAE.VisibleIndex = 3
        Me.colPKPRVWAE.Width = 55
        '
        'colPKBELWAEKZ
        '
        Me.colPKBELWAEKZ.Caption = "Wae"
        Me.colPKBELWAEKZ.FieldName = "PKBELWAEKZ"
        Me.colPKBELWAEKZ.Name = "colPKBELWAEKZ"
        Me.colPKBELWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, "PKBELWAEKZ", "{0} ")})
        Me.colPKBELWAEKZ.Visible = True
        Me.colPKBELWAEKZ.VisibleIndex = 4
        Me.colPKBELWAEKZ.Width = 30
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.dgProvKopf)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.cbxDesign)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.dgProvPos)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.ribProvision)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1280, 800)
        Me.SplitContainerControl1.SplitterPosition = 253
        Me.SplitContainerControl1.TabIndex = 54
        '
        'dgProvPos
        '
        Me.dgProvPos.DataMember = "ProvPos"
        Me.dgProvPos.DataSource = Me.DsAIS1
        Me.dgProvPos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgProvPos.Location = New System.Drawing.Point(0, 126)
        Me.dgProvPos.MainView = Me.vwProvPos
        Me.dgProvPos.MenuManager = Me.ribProvision
        Me.dgProvPos.Name = "dgProvPos"
        Me.dgProvPos.Size = New System.Drawing.Size(1017, 674)
        Me.dgProvPos.TabIndex = 1
        Me.dgProvPos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwProvPos})
        '
        'vwProvPos
        '
        Me.vwProvPos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPPBELDAT, Me.colPPBELNR, Me.colPPSAI, Me.colPPKDN, Me.colPPKDNAM, Me.colPPKDLND, Me.colPPKDSTAAT, Me.colPPKDPLZ, Me.colPPKDORT, Me.colPPBELEUR, Me.colPPBELWAE, Me.colPPBELPRVPR, Me.colPPPRVEUR, Me.colPPPRVWAE, Me.colPPBELWAEKZ, Me.colKPAISUSR1, Me.colKPAISUSRPRZ, Me.colKPAISUSRPRVEUR})
        Me.vwProvPos.GridControl = Me.dgProvPos
        Me.vwProvPos.Name = "vwProvPos"
        Me.vwProvPos.OptionsBehavior.Editable = False
        Me.vwProvPos.OptionsCustomization.AllowRowSizing = True
        Me.vwProvPos.OptionsSelection.MultiSelect = True
        Me.vwProvPos.OptionsView.EnableAppearanceEvenRow = True
        Me.vwProvPos.OptionsView.ShowAutoFilterRow = True
        Me.vwProvPos.OptionsView.ShowFooter = True
        Me.vwProvPos.OptionsView.ShowGroupPanel = False
        Me.vwProvPos.OptionsView.ShowIndicator = False
        '
        'colPPBELDAT
        '
        Me.colPPBELDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colPPBELDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPBELDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPPBELDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPBELDAT.Caption = "Belegdatum"
        Me.colPPBELDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colPPBELDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPPBELDAT.FieldName = "PPBELDAT"
        Me.colPPBELDAT.Name = "colPPBELDAT"
        Me.colPPBELDAT.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "PPBELDAT", "{0:0}")})
        Me.colPPBELDAT.Visible = True
        Me.colPPBELDAT.VisibleIndex = 0
        Me.colPPBELDAT.Width = 52
        '
        'colPPBELNR
        '
        Me.colPPBELNR.AppearanceCell.Options.UseTextOptions = True
        Me.colPPBELNR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPBELNR.AppearanceHeader.Options.UseTextOptions = True
        Me.colPPBELNR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPBELNR.Caption = "Beleg"
        Me.colPPBELNR.FieldName = "PPBELNR"
        Me.colPPBELNR.Name = "colPPBELNR"
        Me.colPPBELNR.Visible = True
        Me.colPPBELNR.VisibleIndex = 1
        Me.colPPBELNR.Width = 41
        '
        'colPPSAI
        '
        Me.colPPSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colPPSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPSAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colPPSAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPSAI.Caption = "Saison"
        Me.colPPSAI.FieldName = "PPSAI"
        Me.colPPSAI.Name = "colPPSAI"
        Me.colPPSAI.Visible = True
        Me.colPPSAI.VisibleIndex = 2
        Me.colPPSAI.Width = 33
        '
        'colPPKDN
        '
        Me.colPPKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colPPKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colPPKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPKDN.Caption = "Kunde"
        Me.colPPKDN.FieldName = "PPKDN"
        Me.colPPKDN.Name = "colPPKDN"
        Me.colPPKDN.Visible = True
        Me.colPPKDN.VisibleIndex = 3
        Me.colPPKDN.Width = 45
        '
        'colPPKDNAM
        '
        Me.colPPKDNAM.Caption = "Name"
        Me.colPPKDNAM.FieldName = "PPKDNAM"
        Me.colPPKDNAM.Name = "colPPKDNAM"
        Me.colPPKDNAM.Visible = True
        Me.colPPKDNAM.VisibleIndex = 4
        Me.colPPKDNAM.Width = 132
        '
        'colPPKDLND
        '
        Me.colPPKDLND.AppearanceCell.Options.UseTextOptions = True
        Me.colPPKDLND.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPKDLND.AppearanceHeader.Options.UseTextOptions = True
        Me.colPPKDLND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPKDLND.Caption = "Land"
        Me.colPPKDLND.FieldName = "PPKDLND"
        Me.colPPKDLND.Name = "colPPKDLND"
        Me.colPPKDLND.Visible = True
        Me.colPPKDLND.VisibleIndex = 5
        Me.colPPKDLND.Width = 30
        '
        'colPPKDSTAAT
        '
        Me.colPPKDSTAAT.Caption = "Staat"
        Me.colPPKDSTAAT.FieldName = "PPKDSTAAT"
        Me.colPPKDSTAAT.Name = "colPPKDSTAAT"
        Me.colPPKDSTAAT.Visible = True
        Me.colPPKDSTAAT.VisibleIndex = 6
        Me.colPPKDSTAAT.Width = 34
        '
        'colPPKDPLZ
        '
        Me.colPPKDPLZ.Caption = "Plz"
        Me.colPPKDPLZ.FieldName = "PPKDPLZ"
        Me.colPPKDPLZ.Name = "colPPKDPLZ"
        Me.colPPKDPLZ.Visible = True
        Me.colPPKDPLZ.VisibleIndex = 7
        Me.colPPKDPLZ.Width = 38
        '
        'colPPKDORT
        '
        Me.colPPKDORT.Caption = "Ort"
        Me.colPPKDORT.FieldName = "PPKDORT"
        Me.colPPKDORT.Name = "colPPKDORT"
        Me.colPPKDORT.Visible = True
        Me.colPPKDORT.VisibleIndex = 8
        '
        'colPPBELEUR
        '
        Me.colPPBELEUR.Caption = "Belegbetrag"
        Me.colPPBELEUR.DisplayFormat.FormatString = "####,##0.00"
        Me.colPPBELEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPPBELEUR.FieldName = "PPBELEUR"
        Me.colPPBELEUR.Name = "colPPBELEUR"
        Me.colPPBELEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PPBELEUR", "{0:n}")})
        Me.colPPBELEUR.Visible = True
        Me.colPPBELEUR.VisibleIndex = 9
        Me.colPPBELEUR.Width = 79
        '
        'colPPBELWAE
        '
        Me.colPPBELWAE.Caption = "Belegbetrag"
        Me.colPPBELWAE.DisplayFormat.FormatString = "####,##0.00"
        Me.colPPBELWAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPPBELWAE.FieldName = "PPBELWAE"
        Me.colPPBELWAE.Name = "colPPBELWAE"
        Me.colPPBELWAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PPBELWAE", "{0:n}")})
        Me.colPPBELWAE.Visible = True
        Me.colPPBELWAE.VisibleIndex = 10
        Me.colPPBELWAE.Width = 60
        '
        'colPPBELPRVPR
        '
        Me.colPPBELPRVPR.AppearanceHeader.Options.UseTextOptions = True
        Me.colPPBELPRVPR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPBELPRVPR.Caption = "Provision"
        Me.colPPBELPRVPR.DisplayFormat.FormatString = "P"
        Me.colPPBELPRVPR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPPBELPRVPR.FieldName = "PPBELPRVPR"
        Me.colPPBELPRVPR.Name = "colPPBELPRVPR"
        Me.colPPBELPRVPR.Visible = True
        Me.colPPBELPRVPR.VisibleIndex = 11
        Me.colPPBELPRVPR.Width = 50
        '
        'colPPPRVEUR
        '
        Me.colPPPRVEUR.AppearanceHeader.Options.UseTextOptions = True
        Me.colPPPRVEUR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPPRVEUR.Caption = "Prov.Betrag"
        Me.colPPPRVEUR.DisplayFormat.FormatString = "####,##0.00"
        Me.colPPPRVEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPPPRVEUR.FieldName = "PPPRVEUR"
        Me.colPPPRVEUR.Name = "colPPPRVEUR"
        Me.colPPPRVEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PPPRVEUR", "{0:n}")})
        Me.colPPPRVEUR.Visible = True
        Me.colPPPRVEUR.VisibleIndex = 12
        Me.colPPPRVEUR.Width = 58
        '
        'colPPPRVWAE
        '
        Me.colPPPRVWAE.Caption = "Prov.Betrag"
        Me.colPPPRVWAE.DisplayFormat.FormatString = "####,##0.00"
        Me.colPPPRVWAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPPPRVWAE.FieldName = "PPPRVWAE"
        Me.colPPPRVWAE.Name = "colPPPRVWAE"
        Me.colPPPRVWAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PPPRVWAE", "{0:n}")})
        Me.colPPPRVWAE.Visible = True
        Me.colPPPRVWAE.VisibleIndex = 13
        Me.colPPPRVWAE.Width = 56
        '
        'colPPBELWAEKZ
        '
        Me.colPPBELWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colPPBELWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPBELWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colPPBELWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPPBELWAEKZ.Caption = "Wae"
        Me.colPPBELWAEKZ.FieldName = "PPBELWAEKZ"
        Me.colPPBELWAEKZ.Name = "colPPBELWAEKZ"
        Me.colPPBELWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, "PPBELWAEKZ", "{0}  ")})
        Me.colPPBELWAEKZ.Visible = True
        Me.colPPBELWAEKZ.VisibleIndex = 14
        Me.colPPBELWAEKZ.Width = 34
        '
        'colKPAISUSR1
        '
        Me.colKPAISUSR1.AppearanceHeader.Options.UseTextOptions = True
        Me.colKPAISUSR1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKPAISUSR1.Caption = "Untervertreter"
        Me.colKPAISUSR1.FieldName = "KPAISUSR1"
        Me.colKPAISUSR1.Name = "colKPAISUSR1"
        Me.colKPAISUSR1.Visible = True
        Me.colKPAISUSR1.VisibleIndex = 15
        Me.colKPAISUSR1.Width = 56
        '
        'colKPAISUSRPRZ
        '
        Me.colKPAISUSRPRZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colKPAISUSRPRZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKPAISUSRPRZ.Caption = "Provision"
        Me.colKPAISUSRPRZ.DisplayFormat.FormatString = "P"
        Me.colKPAISUSRPRZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKPAISUSRPRZ.FieldName = "KPAISUSRPRZ"
        Me.colKPAISUSRPRZ.Name = "colKPAISUSRPRZ"
        Me.colKPAISUSRPRZ.Visible = True
        Me.colKPAISUSRPRZ.VisibleIndex = 16
        Me.colKPAISUSRPRZ.Width = 46
        '
        'colKPAISUSRPRVEUR
        '
        Me.colKPAISUSRPRVEUR.Caption = "Prov.Betrag"
        Me.colKPAISUSRPRVEUR.DisplayFormat.FormatString = "####,##0.00"
        Me.colKPAISUSRPRVEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colKPAISUSRPRVEUR.FieldName = "KPAISUSRPRVEUR"
        Me.colKPAISUSRPRVEUR.Name = "colKPAISUSRPRVEUR"
        Me.colKPAISUSRPRVEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KPAISUSRPRVEUR", "{0:n}")})
        Me.colKPAISUSRPRVEUR.Visible = True
        Me.colKPAISUSRPRVEUR.VisibleIndex = 17
        Me.colKPAISUSRPRVEUR.Width = 76
        '
        'ribProvision
        '
        Me.ribProvision.ExpandCollapseItem.Id = 0
        Me.ribProvision.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribProvision.ExpandCollapseItem, Me.btnSuche, Me.btnExcel, Me.btnProvision, Me.txtUVTR})
        Me.ribProvision.Location = New System.Drawing.Point(0, 0)
        Me.ribProvision.MaxItemId = 5
        Me.ribProvision.Name = "ribProvision"
        Me.ribProvision.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pagProvision})
        Me.ribProvision.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.ribProvision.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribProvision.Size = New System.Drawing.Size(1017, 126)
        Me.ribProvision.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSuche
        '
        Me.btnSuche.Caption = "Suche"
        Me.btnSuche.Id = 1
        Me.btnSuche.ImageOptions.LargeImage = CType(resources.GetObject("btnSuche.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSuche.Name = "btnSuche"
        '
        'btnExcel
        '
        Me.btnExcel.Caption = "Excel"
        Me.btnExcel.Id = 2
        Me.btnExcel.ImageOptions.LargeImage = CType(resources.GetObject("btnExcel.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExcel.Name = "btnExcel"
        '
        'btnProvision
        '
        Me.btnProvision.Caption = "Provision Untervertreter"
        Me.btnProvision.Id = 3
        Me.btnProvision.ImageOptions.LargeImage = CType(resources.GetObject("btnProvision.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnProvision.Name = "btnProvision"
        '
        'txtUVTR
        '
        Me.txtUVTR.Caption = "Untervertreter"
        Me.txtUVTR.Edit = Me.RepositoryItemTextEdit1
        Me.txtUVTR.EditValue = ""
        Me.txtUVTR.Id = 4
        Me.txtUVTR.Name = "txtUVTR"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "###"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "###"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'pagProvision
        '
        Me.pagProvision.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgOptionen, Me.rpgAbrechnung})
        Me.pagProvision.Name = "pagProvision"
        Me.pagProvision.Text = "Provision"
        '
        'rpgOptionen
        '
        Me.rpgOptionen.AllowTextClipping = False
        Me.rpgOptionen.ItemLinks.Add(Me.btnSuche)
        Me.rpgOptionen.ItemLinks.Add(Me.btnExcel)
        Me.rpgOptionen.Name = "rpgOptionen"
        Me.rpgOptionen.Text = "Optionen"
        '
        'rpgAbrechnung
        '
        Me.rpgAbrechnung.AllowTextClipping = False
        Me.rpgAbrechnung.ItemLinks.Add(Me.btnProvision)
        Me.rpgAbrechnung.ItemLinks.Add(Me.txtUVTR)
        Me.rpgAbrechnung.Name = "rpgAbrechnung"
        Me.rpgAbrechnung.Text = "Abrechnung"
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'ctlProvision
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "ctlProvision"
        Me.Size = New System.Drawing.Size(1280, 800)
        CType(Me.DsAIS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProvKopf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwProvKopf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        Me.SplitContainerControl1.Panel2.PerformLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.dgProvPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwProvPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribProvision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LL As combit.Reporting.ListLabel
    Friend WithEvents DsAIS1 As dsAIS
    Friend WithEvents cbxDesign As System.Windows.Forms.CheckBox
    Friend WithEvents dgProvKopf As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwProvKopf As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPKABRDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPKPRVEUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPKPRVWAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPPBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPKBELWAEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ribProvision As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents pagProvision As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgOptionen As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents dgProvPos As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwProvPos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPPBELDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPBELNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPKDNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPKDLND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPKDSTAAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPKDPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPKDORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPBELEUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPBELWAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPBELPRVPR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPPRVEUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPPRVWAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPBELWAEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPAISUSR1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPAISUSRPRZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPAISUSRPRVEUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSuche As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProvision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgAbrechnung As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents txtUVTR As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip

End Class
End Namespace
