Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_Liste
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlKD_Liste))
        Me.menMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menDrucken = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.menOnline = New System.Windows.Forms.ToolStripMenuItem()
        Me.menGelbeSeiten = New System.Windows.Forms.ToolStripMenuItem()
        Me.menGoYellow = New System.Windows.Forms.ToolStripMenuItem()
        Me.menTelefonbuch = New System.Windows.Forms.ToolStripMenuItem()
        Me.menDasOertliche = New System.Windows.Forms.ToolStripMenuItem()
        Me.menCityXXL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.menKundenstamm = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menKopieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.menExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menLayoutReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbxDesign = New System.Windows.Forms.CheckBox()
        Me.C1SuperTooltip = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.LL = New combit.Reporting.ListLabel(Me.components)
        Me.DsKundenstamm = New AIS.dsKundenstamm()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.ribKundenListe = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAE_SAI_LJ = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAE_SAI_VJ = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAE_ALT = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_SM = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_OL = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_WB = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_SF = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_OP = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAEW_B2B = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAEW_EDI = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAEW_TEL = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAEW_noB2B = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAEW_noEDI = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAEW_noTEL = New DevExpress.XtraBars.BarCheckItem()
        Me.btnKAN_NOS = New DevExpress.XtraBars.BarCheckItem()
        Me.btnKAN_CUYL = New DevExpress.XtraBars.BarCheckItem()
        Me.btnKAN_Flyer = New DevExpress.XtraBars.BarCheckItem()
        Me.btnKAN_noNOS = New DevExpress.XtraBars.BarCheckItem()
        Me.btnKAN_noCUYL = New DevExpress.XtraBars.BarCheckItem()
        Me.btnKAN_noFlyer = New DevExpress.XtraBars.BarCheckItem()
        Me.btnSAI_Main = New DevExpress.XtraBars.BarCheckItem()
        Me.btnSAI_no_Main = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_noSM = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_noOL = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem3 = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_noOP = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_noWB = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem6 = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMAR_noSF = New DevExpress.XtraBars.BarCheckItem()
        Me.btnSpltter = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSpace1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSpace2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnS_Mahnung = New DevExpress.XtraBars.BarCheckItem()
        Me.btnS_WKZ = New DevExpress.XtraBars.BarCheckItem()
        Me.btnS_no_WWW = New DevExpress.XtraBars.BarCheckItem()
        Me.btnF_XLS = New DevExpress.XtraBars.BarButtonItem()
        Me.btnF_PDF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSuche = New DevExpress.XtraBars.BarCheckItem()
        Me.datMAIN_Start = New DevExpress.XtraBars.BarEditItem()
        Me.datSAI = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.btnSTA_VO_NA = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKunden = New DevExpress.XtraBars.BarButtonItem()
        Me.chkMarkenEinzeln = New DevExpress.XtraBars.BarCheckItem()
        Me.rdbWerte = New DevExpress.XtraBars.BarCheckItem()
        Me.rdbMengen = New DevExpress.XtraBars.BarCheckItem()
        Me.pagKunden = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgSuche = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgMarke = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgSaison = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAlterstruktur = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAEW = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgKanal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgSonstiges = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgFunktion = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgExcel = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgOptionen = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.dgKunden = New DevExpress.XtraGrid.GridControl()
        Me.vwKunden = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKPKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDNAM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDNAM3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPANSPR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDSTR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDLND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDSTATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPTELNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVBNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPWERBEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDWWW = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDHVEMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDRCHEMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPAISUSR1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPAISUSR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDAKTDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnKundenAuftrag = New DevExpress.XtraBars.BarButtonItem()

        Me.menMenu.SuspendLayout()

        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ribKundenListe, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.datSAI.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.datSAI, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.dgKunden, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.vwKunden, System.ComponentModel.ISupportInitialize).BeginInit()

        Me.SuspendLayout()

        '
        'menMenu
        '
        Me.menMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menDrucken, Me.ToolStripSeparator4, Me.menOnline, Me.ToolStripSeparator3, Me.menKundenstamm, Me.ToolStripSeparator2, Me.menKopieren, Me.menExcel, Me.ToolStripSeparator1, Me.menLayoutReset})
        Me.menMenu.Name = "dgContextMenuStrip"
        Me.menMenu.Size = New System.Drawing.Size(245, 160)
        '
        'menDrucken
        '
        Me.menDrucken.Name = "menDrucken"
        Me.menDrucken.Size = New System.Drawing.Size(244, 22)
        Me.menDrucken.Text = "Drucken Kundenliste"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(241, 6)
        '
        'menOnline
        '
        Me.menOnline.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menGelbeSeiten, Me.menGoYellow, Me.menTelefonbuch, Me.menDasOertliche, Me.menCityXXL})
        Me.menOnline.Name = "menOnline"
        Me.menOnline.Size = New System.Drawing.Size(244, 22)
        Me.menOnline.Text = "Online Bademoden"
        '
        'menGelbeSeiten
        '
        Me.menGelbeSeiten.Name = "menGelbeSeiten"
        Me.menGelbeSeiten.Size = New System.Drawing.Size(139, 22)
        Me.menGelbeSeiten.Text = "Gelbe Seiten"
        '
        'menGoYellow
        '
        Me.menGoYellow.Name = "menGoYellow"
        Me.menGoYellow.Size = New System.Drawing.Size(139, 22)
        Me.menGoYellow.Text = "GoYellow"
        '
        'menTelefonbuch
        '
        Me.menTelefonbuch.Name = "menTelefonbuch"
        Me.menTelefonbuch.Size = New System.Drawing.Size(139, 22)
        Me.menTelefonbuch.Text = "Telefonbuch"
        '
        'menDasOertliche
        '
        Me.menDasOertliche.Name = "menDasOertliche"
        Me.menDasOertliche.Size = New System.Drawing.Size(139, 22)
        Me.menDasOertliche.Text = "Das Örtliche"
        '
        'menCityXXL
        '
        Me.menCityXXL.Name = "menCityXXL"
        Me.menCityXXL.Size = New System.Drawing.Size(139, 22)
        Me.menCityXXL.Text = "City-XXL"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(241, 6)
        '
        'menKundenstamm
        '
        Me.menKundenstamm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.menKundenstamm.Name = "menKundenstamm"
        Me.menKundenstamm.Size = New System.Drawing.Size(244, 22)
        Me.menKundenstamm.Text = "Kundenstamm"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(241, 6)
        '
        'menKopieren
        '
        Me.menKopieren.Name = "menKopieren"
        Me.menKopieren.Size = New System.Drawing.Size(244, 22)
        Me.menKopieren.Text = "Kopieren in Zwischenablage"
        '
        'menExcel
        '
        Me.menExcel.Name = "menExcel"
        Me.menExcel.Size = New System.Drawing.Size(244, 22)
        Me.menExcel.Text = "Kopieren in Excel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(241, 6)
        '
        'menLayoutReset
        '
        Me.menLayoutReset.Name = "menLayoutReset"
        Me.menLayoutReset.Size = New System.Drawing.Size(244, 22)
        Me.menLayoutReset.Text = "Wiederherstellen original Layout"
        '
        'cbxDesign
        '
        Me.cbxDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxDesign.AutoSize = True
        Me.cbxDesign.BackColor = System.Drawing.Color.Transparent
        Me.cbxDesign.Location = New System.Drawing.Point(1262, 783)
        Me.cbxDesign.Name = "cbxDesign"
        Me.cbxDesign.Size = New System.Drawing.Size(15, 14)
        Me.cbxDesign.TabIndex = 56
        Me.cbxDesign.UseVisualStyleBackColor = False
        '
        'C1SuperTooltip
        '
        Me.C1SuperTooltip.AutomaticDelay = 100
        Me.C1SuperTooltip.AutoPopDelay = 10000
        Me.C1SuperTooltip.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip.IsBalloon = True
        Me.C1SuperTooltip.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip.RoundedCorners = True
        '
        'LL
        '
        Me.LL.AutoPrinterSettingsStream = Nothing
        Me.LL.AutoProjectStream = Nothing
        Me.LL.DataBindingMode = combit.Reporting.DataBindingMode.FixedTables
        Me.LL.DrilldownAvailable = True
        Me.LL.EMFResolution = 100
        Me.LL.FileRepository = Nothing
        Me.LL.GenericMaximumRecordCount = -1
        Me.LL.LockNextChar = 8288
        Me.LL.MaxRTFVersion = 65280
        Me.LL.PhantomSpace = 8203
        Me.LL.PreviewControl = Nothing
        Me.LL.Printerless = False
        Me.LL.Unit = combit.Reporting.LlUnits.Mm100ths
        Me.LL.UseHardwareCopiesForLabels = False
        Me.LL.UseTableSchemaForDesignMode = False
        '
        'DsKundenstamm
        '
        Me.DsKundenstamm.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'ribKundenListe
        '
        Me.ribKundenListe.ExpandCollapseItem.Id = 0
        Me.ribKundenListe.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribKundenListe.ExpandCollapseItem, Me.btnAE_SAI_LJ, Me.btnAE_SAI_VJ, Me.btnAE_ALT, Me.btnMAR_SM, Me.btnMAR_OL, Me.btnMAR_WB, Me.btnMAR_SF, Me.btnMAR_OP, Me.btnAEW_B2B, Me.btnAEW_EDI, Me.btnAEW_TEL, Me.btnAEW_noB2B, Me.btnAEW_noEDI, Me.btnAEW_noTEL, Me.btnKAN_NOS, Me.btnKAN_CUYL, Me.btnKAN_Flyer, Me.btnKAN_noNOS, Me.btnKAN_noCUYL, Me.btnKAN_noFlyer, Me.btnSAI_Main, Me.btnSAI_no_Main, Me.btnMAR_noSM, Me.btnMAR_noOL, Me.BarCheckItem3, Me.btnMAR_noOP, Me.btnMAR_noWB, Me.BarCheckItem6, Me.btnMAR_noSF, Me.btnSpltter, Me.btnSpace1, Me.BarButtonItem3, Me.btnSpace2, Me.btnS_Mahnung, Me.btnS_WKZ, Me.btnS_no_WWW, Me.btnF_XLS, Me.btnF_PDF, Me.btnSuche, Me.datMAIN_Start, Me.btnSTA_VO_NA, Me.btnKunden, Me.chkMarkenEinzeln, Me.rdbWerte, Me.rdbMengen, Me.btnKundenAuftrag})
        Me.ribKundenListe.Location = New System.Drawing.Point(0, 0)
        Me.ribKundenListe.MaxItemId = 53
        Me.ribKundenListe.Name = "ribKundenListe"
        Me.ribKundenListe.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pagKunden, Me.rpgExcel})
        Me.ribKundenListe.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.datSAI})
        Me.ribKundenListe.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.ribKundenListe.Size = New System.Drawing.Size(1280, 126)
        Me.ribKundenListe.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Below
        '
        'btnAE_SAI_LJ
        '
        Me.btnAE_SAI_LJ.AllowAllUp = True
        Me.btnAE_SAI_LJ.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAE_SAI_LJ.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAE_SAI_LJ.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAE_SAI_LJ.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAE_SAI_LJ.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnAE_SAI_LJ.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAE_SAI_LJ.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAE_SAI_LJ.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAE_SAI_LJ.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAE_SAI_LJ.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAE_SAI_LJ.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnAE_SAI_LJ.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAE_SAI_LJ.Caption = "AE aktuelle Saison"
        Me.btnAE_SAI_LJ.GroupIndex = 2
        Me.btnAE_SAI_LJ.Id = 1
        Me.btnAE_SAI_LJ.Name = "btnAE_SAI_LJ"
        '
        'btnAE_SAI_VJ
        '
        Me.btnAE_SAI_VJ.AllowAllUp = True
        Me.btnAE_SAI_VJ.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAE_SAI_VJ.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAE_SAI_VJ.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAE_SAI_VJ.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAE_SAI_VJ.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnAE_SAI_VJ.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAE_SAI_VJ.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAE_SAI_VJ.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAE_SAI_VJ.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAE_SAI_VJ.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAE_SAI_VJ.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnAE_SAI_VJ.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAE_SAI_VJ.Caption = "AE nur aus Vorsaison"
        Me.btnAE_SAI_VJ.GroupIndex = 2
        Me.btnAE_SAI_VJ.Id = 2
        Me.btnAE_SAI_VJ.Name = "btnAE_SAI_VJ"
        '
        'btnAE_ALT
        '
        Me.btnAE_ALT.AllowAllUp = True
        Me.btnAE_ALT.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAE_ALT.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAE_ALT.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAE_ALT.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAE_ALT.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAE_ALT.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAE_ALT.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAE_ALT.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAE_ALT.Caption = "Altkunden ohne AE"
        Me.btnAE_ALT.GroupIndex = 2
        Me.btnAE_ALT.Id = 3
        Me.btnAE_ALT.Name = "btnAE_ALT"
        '
        'btnMAR_SM
        '
        Me.btnMAR_SM.AllowAllUp = True
        Me.btnMAR_SM.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_SM.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_SM.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_SM.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_SM.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnMAR_SM.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_SM.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_SM.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_SM.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_SM.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_SM.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnMAR_SM.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_SM.Caption = "SM "
        Me.btnMAR_SM.GroupIndex = 1
        Me.btnMAR_SM.Id = 4
        Me.btnMAR_SM.Name = "btnMAR_SM"
        '
        'btnMAR_OL
        '
        Me.btnMAR_OL.AllowAllUp = True
        Me.btnMAR_OL.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_OL.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_OL.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_OL.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_OL.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnMAR_OL.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_OL.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_OL.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_OL.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_OL.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_OL.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnMAR_OL.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_OL.Caption = "OL "
        Me.btnMAR_OL.GroupIndex = 1
        Me.btnMAR_OL.Id = 5
        Me.btnMAR_OL.Name = "btnMAR_OL"
        '
        'btnMAR_WB
        '
        Me.btnMAR_WB.AllowAllUp = True
        Me.btnMAR_WB.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_WB.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_WB.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_WB.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_WB.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnMAR_WB.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_WB.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_WB.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_WB.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_WB.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_WB.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnMAR_WB.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_WB.Caption = "WB "
        Me.btnMAR_WB.GroupIndex = 1
        Me.btnMAR_WB.Id = 6
        Me.btnMAR_WB.Name = "btnMAR_WB"
        '
        'btnMAR_SF
        '
        Me.btnMAR_SF.AllowAllUp = True
        Me.btnMAR_SF.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_SF.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_SF.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_SF.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_SF.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnMAR_SF.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_SF.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_SF.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_SF.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_SF.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_SF.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnMAR_SF.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_SF.Caption = "SF "
        Me.btnMAR_SF.GroupIndex = 1
        Me.btnMAR_SF.Id = 7
        Me.btnMAR_SF.Name = "btnMAR_SF"
        '
        'btnMAR_OP
        '
        Me.btnMAR_OP.AllowAllUp = True
        Me.btnMAR_OP.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_OP.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_OP.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_OP.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_OP.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnMAR_OP.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_OP.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_OP.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_OP.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_OP.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_OP.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnMAR_OP.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnMAR_OP.Caption = "OP "
        Me.btnMAR_OP.GroupIndex = 1
        Me.btnMAR_OP.Id = 8
        Me.btnMAR_OP.Name = "btnMAR_OP"
        '
        'btnAEW_B2B
        '
        Me.btnAEW_B2B.AllowAllUp = True
        Me.btnAEW_B2B.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_B2B.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_B2B.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAEW_B2B.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAEW_B2B.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnAEW_B2B.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAEW_B2B.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_B2B.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_B2B.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAEW_B2B.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAEW_B2B.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnAEW_B2B.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAEW_B2B.Caption = "B2B  "
        Me.btnAEW_B2B.GroupIndex = 3
        Me.btnAEW_B2B.Id = 9
        Me.btnAEW_B2B.Name = "btnAEW_B2B"
        '
        'btnAEW_EDI
        '
        Me.btnAEW_EDI.AllowAllUp = True
        Me.btnAEW_EDI.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_EDI.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_EDI.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAEW_EDI.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAEW_EDI.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnAEW_EDI.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAEW_EDI.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_EDI.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_EDI.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAEW_EDI.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAEW_EDI.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnAEW_EDI.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAEW_EDI.Caption = "EDI  "
        Me.btnAEW_EDI.GroupIndex = 3
        Me.btnAEW_EDI.Id = 10
        Me.btnAEW_EDI.Name = "btnAEW_EDI"
        '
        'btnAEW_TEL
        '
        Me.btnAEW_TEL.AllowAllUp = True
        Me.btnAEW_TEL.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_TEL.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_TEL.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAEW_TEL.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAEW_TEL.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnAEW_TEL.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAEW_TEL.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_TEL.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_TEL.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAEW_TEL.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAEW_TEL.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnAEW_TEL.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAEW_TEL.Caption = "TEL  "
        Me.btnAEW_TEL.GroupIndex = 3
        Me.btnAEW_TEL.Id = 11
        Me.btnAEW_TEL.Name = "btnAEW_TEL"
        '
        'btnAEW_noB2B
        '
        Me.btnAEW_noB2B.AllowAllUp = True
        Me.btnAEW_noB2B.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_noB2B.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_noB2B.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAEW_noB2B.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAEW_noB2B.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_noB2B.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_noB2B.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAEW_noB2B.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAEW_noB2B.Caption = " ≠ B2B"
        Me.btnAEW_noB2B.GroupIndex = 3
        Me.btnAEW_noB2B.Id = 12
        Me.btnAEW_noB2B.Name = "btnAEW_noB2B"
        '
        'btnAEW_noEDI
        '
        Me.btnAEW_noEDI.AllowAllUp = True
        Me.btnAEW_noEDI.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_noEDI.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_noEDI.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAEW_noEDI.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAEW_noEDI.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_noEDI.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_noEDI.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAEW_noEDI.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAEW_noEDI.Caption = " ≠ EDI"
        Me.btnAEW_noEDI.GroupIndex = 3
        Me.btnAEW_noEDI.Id = 13
        Me.btnAEW_noEDI.Name = "btnAEW_noEDI"
        '
        'btnAEW_noTEL
        '
        Me.btnAEW_noTEL.AllowAllUp = True
        Me.btnAEW_noTEL.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_noTEL.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_noTEL.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnAEW_noTEL.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnAEW_noTEL.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnAEW_noTEL.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAEW_noTEL.BarAppearancePressed.Options.UseBackColor = True
        Me.btnAEW_noTEL.BarAppearancePressed.Options.UseForeColor = True
        Me.btnAEW_noTEL.Caption = " ≠ TEL"
        Me.btnAEW_noTEL.GroupIndex = 3
        Me.btnAEW_noTEL.Id = 14
        Me.btnAEW_noTEL.Name = "btnAEW_noTEL"
        '
        'btnKAN_NOS
        '
        Me.btnKAN_NOS.AllowAllUp = True
        Me.btnKAN_NOS.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_NOS.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_NOS.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnKAN_NOS.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnKAN_NOS.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_NOS.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_NOS.BarAppearancePressed.Options.UseBackColor = True
        Me.btnKAN_NOS.BarAppearancePressed.Options.UseForeColor = True
        Me.btnKAN_NOS.Caption = "NOS"
        Me.btnKAN_NOS.GroupIndex = 4
        Me.btnKAN_NOS.Id = 15
        Me.btnKAN_NOS.Name = "btnKAN_NOS"
        '
        'btnKAN_CUYL
        '
        Me.btnKAN_CUYL.AllowAllUp = True
        Me.btnKAN_CUYL.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_CUYL.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_CUYL.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnKAN_CUYL.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnKAN_CUYL.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_CUYL.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_CUYL.BarAppearancePressed.Options.UseBackColor = True
        Me.btnKAN_CUYL.BarAppearancePressed.Options.UseForeColor = True
        Me.btnKAN_CUYL.Caption = "CUYL"
        Me.btnKAN_CUYL.GroupIndex = 4
        Me.btnKAN_CUYL.Id = 16
        Me.btnKAN_CUYL.Name = "btnKAN_CUYL"
        '
        'btnKAN_Flyer
        '
        Me.btnKAN_Flyer.AllowAllUp = True
        Me.btnKAN_Flyer.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_Flyer.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_Flyer.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnKAN_Flyer.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnKAN_Flyer.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_Flyer.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_Flyer.BarAppearancePressed.Options.UseBackColor = True
        Me.btnKAN_Flyer.BarAppearancePressed.Options.UseForeColor = True
        Me.btnKAN_Flyer.Caption = "Flyer"
        Me.btnKAN_Flyer.GroupIndex = 4
        Me.btnKAN_Flyer.Id = 17
        Me.btnKAN_Flyer.Name = "btnKAN_Flyer"
        '
        'btnKAN_noNOS
        '
        Me.btnKAN_noNOS.AllowAllUp = True
        Me.btnKAN_noNOS.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_noNOS.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_noNOS.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnKAN_noNOS.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnKAN_noNOS.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_noNOS.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_noNOS.BarAppearancePressed.Options.UseBackColor = True
        Me.btnKAN_noNOS.BarAppearancePressed.Options.UseForeColor = True
        Me.btnKAN_noNOS.Caption = "≠ NOS"
        Me.btnKAN_noNOS.GroupIndex = 4
        Me.btnKAN_noNOS.Id = 18
        Me.btnKAN_noNOS.Name = "btnKAN_noNOS"
        '
        'btnKAN_noCUYL
        '
        Me.btnKAN_noCUYL.AllowAllUp = True
        Me.btnKAN_noCUYL.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_noCUYL.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_noCUYL.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnKAN_noCUYL.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnKAN_noCUYL.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_noCUYL.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_noCUYL.BarAppearancePressed.Options.UseBackColor = True
        Me.btnKAN_noCUYL.BarAppearancePressed.Options.UseForeColor = True
        Me.btnKAN_noCUYL.Caption = "≠ CUYL"
        Me.btnKAN_noCUYL.GroupIndex = 4
        Me.btnKAN_noCUYL.Id = 19
        Me.btnKAN_noCUYL.Name = "btnKAN_noCUYL"
        '
        'btnKAN_noFlyer
        '
        Me.btnKAN_noFlyer.AllowAllUp = True
        Me.btnKAN_noFlyer.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_noFlyer.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_noFlyer.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnKAN_noFlyer.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnKAN_noFlyer.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnKAN_noFlyer.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKAN_noFlyer.BarAppearancePressed.Options.UseBackColor = True
        Me.btnKAN_noFlyer.BarAppearancePressed.Options.UseForeColor = True
        Me.btnKAN_noFlyer.Caption = "≠ Flyer"
        Me.btnKAN_noFlyer.GroupIndex = 4
        Me.btnKAN_noFlyer.Id = 20
        Me.btnKAN_noFlyer.Name = "btnKAN_noFlyer"
        '
        'btnSAI_Main
        '
        Me.btnSAI_Main.AllowAllUp = True
        Me.btnSAI_Main.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnSAI_Main.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSAI_Main.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnSAI_Main.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnSAI_Main.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnSAI_Main.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSAI_Main.BarAppearancePressed.Options.UseBackColor = True
        Me.btnSAI_Main.BarAppearancePressed.Options.UseForeColor = True
        Me.btnSAI_Main.Caption = "Main"
        Me.btnSAI_Main.GroupIndex = 5
        Me.btnSAI_Main.Id = 21
        Me.btnSAI_Main.Name = "btnSAI_Main"
        '
        'btnSAI_no_Main
        '
        Me.btnSAI_no_Main.AllowAllUp = True
        Me.btnSAI_no_Main.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnSAI_no_Main.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSAI_no_Main.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnSAI_no_Main.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnSAI_no_Main.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnSAI_no_Main.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSAI_no_Main.BarAppearancePressed.Options.UseBackColor = True
        Me.btnSAI_no_Main.BarAppearancePressed.Options.UseForeColor = True
        Me.btnSAI_no_Main.Caption = "≠ Main"
        Me.btnSAI_no_Main.GroupIndex = 5
        Me.btnSAI_no_Main.Id = 23
        Me.btnSAI_no_Main.Name = "btnSAI_no_Main"
        '
        'btnMAR_noSM
        '
        Me.btnMAR_noSM.AllowAllUp = True
        Me.btnMAR_noSM.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noSM.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noSM.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_noSM.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_noSM.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noSM.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noSM.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_noSM.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_noSM.Caption = "≠ SM"
        Me.btnMAR_noSM.GroupIndex = 1
        Me.btnMAR_noSM.Id = 24
        Me.btnMAR_noSM.Name = "btnMAR_noSM"
        '
        'btnMAR_noOL
        '
        Me.btnMAR_noOL.AllowAllUp = True
        Me.btnMAR_noOL.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noOL.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noOL.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_noOL.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_noOL.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noOL.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noOL.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_noOL.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_noOL.Caption = "≠ OL"
        Me.btnMAR_noOL.GroupIndex = 1
        Me.btnMAR_noOL.Id = 25
        Me.btnMAR_noOL.Name = "btnMAR_noOL"
        '
        'BarCheckItem3
        '
        Me.BarCheckItem3.Caption = "≠ SF"
        Me.BarCheckItem3.Id = 26
        Me.BarCheckItem3.Name = "BarCheckItem3"
        '
        'btnMAR_noOP
        '
        Me.btnMAR_noOP.AllowAllUp = True
        Me.btnMAR_noOP.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noOP.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noOP.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_noOP.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_noOP.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noOP.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noOP.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_noOP.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_noOP.Caption = "≠ OP"
        Me.btnMAR_noOP.GroupIndex = 1
        Me.btnMAR_noOP.Id = 27
        Me.btnMAR_noOP.Name = "btnMAR_noOP"
        '
        'btnMAR_noWB
        '
        Me.btnMAR_noWB.AllowAllUp = True
        Me.btnMAR_noWB.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noWB.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noWB.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_noWB.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_noWB.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noWB.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noWB.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_noWB.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_noWB.Caption = "≠ WB"
        Me.btnMAR_noWB.GroupIndex = 1
        Me.btnMAR_noWB.Id = 28
        Me.btnMAR_noWB.Name = "btnMAR_noWB"
        '
        'BarCheckItem6
        '
        Me.BarCheckItem6.Caption = " "
        Me.BarCheckItem6.Id = 30
        Me.BarCheckItem6.Name = "BarCheckItem6"
        '
        'btnMAR_noSF
        '
        Me.btnMAR_noSF.AllowAllUp = True
        Me.btnMAR_noSF.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noSF.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noSF.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnMAR_noSF.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnMAR_noSF.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnMAR_noSF.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMAR_noSF.BarAppearancePressed.Options.UseBackColor = True
        Me.btnMAR_noSF.BarAppearancePressed.Options.UseForeColor = True
        Me.btnMAR_noSF.Caption = "≠ SF"
        Me.btnMAR_noSF.GroupIndex = 1
        Me.btnMAR_noSF.Id = 31
        Me.btnMAR_noSF.Name = "btnMAR_noSF"
        '
        'btnSpltter
        '
        Me.btnSpltter.Caption = "│ "
        Me.btnSpltter.Enabled = False
        Me.btnSpltter.Id = 33
        Me.btnSpltter.Name = "btnSpltter"
        '
        'btnSpace1
        '
        Me.btnSpace1.Caption = " "
        Me.btnSpace1.Enabled = False
        Me.btnSpace1.Id = 34
        Me.btnSpace1.Name = "btnSpace1"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = " "
        Me.BarButtonItem3.Id = 35
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'btnSpace2
        '
        Me.btnSpace2.Caption = " "
        Me.btnSpace2.Enabled = False
        Me.btnSpace2.Id = 36
        Me.btnSpace2.Name = "btnSpace2"
        '
        'btnS_Mahnung
        '
        Me.btnS_Mahnung.AllowAllUp = True
        Me.btnS_Mahnung.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnS_Mahnung.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnS_Mahnung.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnS_Mahnung.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnS_Mahnung.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnS_Mahnung.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnS_Mahnung.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnS_Mahnung.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnS_Mahnung.BarAppearancePressed.Options.UseBackColor = True
        Me.btnS_Mahnung.BarAppearancePressed.Options.UseForeColor = True
        Me.btnS_Mahnung.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnS_Mahnung.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnS_Mahnung.Caption = "Mahnung"
        Me.btnS_Mahnung.GroupIndex = 6
        Me.btnS_Mahnung.Id = 37
        Me.btnS_Mahnung.Name = "btnS_Mahnung"
        '
        'btnS_WKZ
        '
        Me.btnS_WKZ.AllowAllUp = True
        Me.btnS_WKZ.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnS_WKZ.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnS_WKZ.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnS_WKZ.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnS_WKZ.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnS_WKZ.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnS_WKZ.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnS_WKZ.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnS_WKZ.BarAppearancePressed.Options.UseBackColor = True
        Me.btnS_WKZ.BarAppearancePressed.Options.UseForeColor = True
        Me.btnS_WKZ.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnS_WKZ.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnS_WKZ.Caption = "WKZ"
        Me.btnS_WKZ.GroupIndex = 6
        Me.btnS_WKZ.Id = 38
        Me.btnS_WKZ.Name = "btnS_WKZ"
        '
        'btnS_no_WWW
        '
        Me.btnS_no_WWW.AllowAllUp = True
        Me.btnS_no_WWW.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnS_no_WWW.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnS_no_WWW.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnS_no_WWW.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnS_no_WWW.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnS_no_WWW.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnS_no_WWW.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnS_no_WWW.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnS_no_WWW.BarAppearancePressed.Options.UseBackColor = True
        Me.btnS_no_WWW.BarAppearancePressed.Options.UseForeColor = True
        Me.btnS_no_WWW.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnS_no_WWW.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnS_no_WWW.Caption = "≠ WWW"
        Me.btnS_no_WWW.GroupIndex = 6
        Me.btnS_no_WWW.Id = 39
        Me.btnS_no_WWW.Name = "btnS_no_WWW"
        '
        'btnF_XLS
        '
        Me.btnF_XLS.Caption = "Excel"
        Me.btnF_XLS.Id = 40
        Me.btnF_XLS.ImageOptions.Image = CType(resources.GetObject("btnF_XLS.ImageOptions.Image"),System.Drawing.Image)
        Me.btnF_XLS.ImageOptions.LargeImage = CType(resources.GetObject("btnF_XLS.ImageOptions.LargeImage"),System.Drawing.Image)
        Me.btnF_XLS.Name = "btnF_XLS"
        '
        'btnF_PDF
        '
        Me.btnF_PDF.Caption = "PDF"
        Me.btnF_PDF.Id = 41
        Me.btnF_PDF.ImageOptions.Image = CType(resources.GetObject("btnF_PDF.ImageOptions.Image"),System.Drawing.Image)
        Me.btnF_PDF.ImageOptions.LargeImage = CType(resources.GetObject("btnF_PDF.ImageOptions.LargeImage"),System.Drawing.Image)
        Me.btnF_PDF.Name = "btnF_PDF"
        '
        'btnSuche
        '
        Me.btnSuche.AllowAllUp = True
        Me.btnSuche.BarAppearanceHovered.BackColor2 = System.Drawing.Color.White
        Me.btnSuche.BarAppearanceHovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSuche.BarAppearanceHovered.Options.UseBackColor = True
        Me.btnSuche.BarAppearanceHovered.Options.UseForeColor = True
        Me.btnSuche.BarAppearanceHovered.Options.UseTextOptions = True
        Me.btnSuche.BarAppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnSuche.BarAppearancePressed.BackColor2 = System.Drawing.Color.White
        Me.btnSuche.BarAppearancePressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSuche.BarAppearancePressed.Options.UseBackColor = True
        Me.btnSuche.BarAppearancePressed.Options.UseForeColor = True
        Me.btnSuche.BarAppearancePressed.Options.UseTextOptions = True
        Me.btnSuche.BarAppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnSuche.Id = 44
        Me.btnSuche.ImageOptions.Image = CType(resources.GetObject("btnSuche.ImageOptions.Image"),System.Drawing.Image)
        Me.btnSuche.ImageOptions.LargeImage = CType(resources.GetObject("btnSuche.ImageOptions.LargeImage"),System.Drawing.Image)
        Me.btnSuche.Name = "btnSuche"
        '
        'datMAIN_Start
        '
        Me.datMAIN_Start.Edit = Me.datSAI
        Me.datMAIN_Start.EditWidth = 100
        Me.datMAIN_Start.Id = 45
        Me.datMAIN_Start.Name = "datMAIN_Start"
        '
        'datSAI
        '
        Me.datSAI.AutoHeight = false
        Me.datSAI.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datSAI.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datSAI.Name = "datSAI"
        '
        'btnSTA_VO_NA
        '
        Me.btnSTA_VO_NA.Caption = "Vororder"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Nachorder"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnSTA_VO_NA.Id = 46
        Me.btnSTA_VO_NA.ImageOptions.Image = CType(resources.GetObject("btnSTA_VO_NA.ImageOptions.Image"),System.Drawing.Image)
        Me.btnSTA_VO_NA.ImageOptions.LargeImage = CType(resources.GetObject("btnSTA_VO_NA.ImageOptions.LargeImage"),System.Drawing.Image)
        Me.btnSTA_VO_NA.Name = "btnSTA_VO_NA"
        '
        'btnKunden
        '
        Me.btnKunden.Caption = "Kunden"
        Me.btnKunden.Id = 47
        Me.btnKunden.ImageOptions.Image = CType(resources.GetObject("btnKunden.ImageOptions.Image"),System.Drawing.Image)
        Me.btnKunden.ImageOptions.LargeImage = CType(resources.GetObject("btnKunden.ImageOptions.LargeImage"),System.Drawing.Image)
        Me.btnKunden.Name = "btnKunden"
        '
        'chkMarkenEinzeln
        '
        Me.chkMarkenEinzeln.BindableChecked = true
        Me.chkMarkenEinzeln.Caption = "Marken einzeln"
        Me.chkMarkenEinzeln.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.chkMarkenEinzeln.Checked = true
        Me.chkMarkenEinzeln.Id = 48
        Me.chkMarkenEinzeln.Name = "chkMarkenEinzeln"
        '
        'rdbWerte
        '
        Me.rdbWerte.BindableChecked = true
        Me.rdbWerte.Caption = "Werte"
        Me.rdbWerte.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.rdbWerte.Checked = true
        Me.rdbWerte.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.rdbWerte.GroupIndex = 10
        Me.rdbWerte.Id = 50
        Me.rdbWerte.Name = "rdbWerte"
        '
        'rdbMengen
        '
        Me.rdbMengen.Caption = "Mengen"
        Me.rdbMengen.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.rdbMengen.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.rdbMengen.GroupIndex = 10
        Me.rdbMengen.Id = 51
        Me.rdbMengen.Name = "rdbMengen"
        '
        'pagKunden
        '
        Me.pagKunden.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgSuche, Me.rpgMarke, Me.rpgSaison, Me.rpgAlterstruktur, Me.rpgAEW, Me.rpgKanal, Me.rpgSonstiges, Me.rpgFunktion})
        Me.pagKunden.Name = "pagKunden"
        Me.pagKunden.Text = "Kunden"
        '
        'rpgSuche
        '
        Me.rpgSuche.AllowTextClipping = false
        Me.rpgSuche.ItemLinks.Add(Me.btnSuche)
        Me.rpgSuche.Name = "rpgSuche"
        Me.rpgSuche.Text = "Suche"
        '
        'rpgMarke
        '
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_SM)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_OL)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_WB)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_noSM)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_noOL)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_noWB)
        Me.rpgMarke.ItemLinks.Add(Me.BarCheckItem6)
        Me.rpgMarke.ItemLinks.Add(Me.btnSpltter)
        Me.rpgMarke.ItemLinks.Add(Me.BarButtonItem3)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_SF)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_OP)
        Me.rpgMarke.ItemLinks.Add(Me.btnSpace1)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_noSF)
        Me.rpgMarke.ItemLinks.Add(Me.btnMAR_noOP)
        Me.rpgMarke.ItemLinks.Add(Me.btnSpace2)
        Me.rpgMarke.Name = "rpgMarke"
        Me.rpgMarke.Text = "Marke"
        '
        'rpgSaison
        '
        Me.rpgSaison.AllowTextClipping = false
        Me.rpgSaison.ItemLinks.Add(Me.btnSAI_Main)
        Me.rpgSaison.ItemLinks.Add(Me.btnSAI_no_Main)
        Me.rpgSaison.ItemLinks.Add(Me.datMAIN_Start)
        Me.rpgSaison.Name = "rpgSaison"
        Me.rpgSaison.Text = "lfd. Saison"
        '
        'rpgAlterstruktur
        '
        Me.rpgAlterstruktur.AllowTextClipping = false
        Me.rpgAlterstruktur.ItemLinks.Add(Me.btnAE_SAI_LJ)
        Me.rpgAlterstruktur.ItemLinks.Add(Me.btnAE_SAI_VJ)
        Me.rpgAlterstruktur.ItemLinks.Add(Me.btnAE_ALT)
        Me.rpgAlterstruktur.Name = "rpgAlterstruktur"
        Me.rpgAlterstruktur.Text = "Altersstruktur"
        '
        'rpgAEW
        '
        Me.rpgAEW.AllowTextClipping = false
        Me.rpgAEW.ItemLinks.Add(Me.btnAEW_B2B)
        Me.rpgAEW.ItemLinks.Add(Me.btnAEW_EDI)
        Me.rpgAEW.ItemLinks.Add(Me.btnAEW_TEL)
        Me.rpgAEW.ItemLinks.Add(Me.btnAEW_noB2B)
        Me.rpgAEW.ItemLinks.Add(Me.btnAEW_noEDI)
        Me.rpgAEW.ItemLinks.Add(Me.btnAEW_noTEL)
        Me.rpgAEW.Name = "rpgAEW"
        Me.rpgAEW.Text = "Eingangsweg"
        '
        'rpgKanal
        '
        Me.rpgKanal.AllowTextClipping = false
        Me.rpgKanal.ItemLinks.Add(Me.btnKAN_NOS)
        Me.rpgKanal.ItemLinks.Add(Me.btnKAN_CUYL)
        Me.rpgKanal.ItemLinks.Add(Me.btnKAN_Flyer)
        Me.rpgKanal.ItemLinks.Add(Me.btnKAN_noNOS)
        Me.rpgKanal.ItemLinks.Add(Me.btnKAN_noCUYL)
        Me.rpgKanal.ItemLinks.Add(Me.btnKAN_noFlyer)
        Me.rpgKanal.Name = "rpgKanal"
        Me.rpgKanal.Text = "VK Kanal"
        '
        'rpgSonstiges
        '
        Me.rpgSonstiges.AllowTextClipping = false
        Me.rpgSonstiges.ItemLinks.Add(Me.btnS_Mahnung)
        Me.rpgSonstiges.ItemLinks.Add(Me.btnS_WKZ)
        Me.rpgSonstiges.ItemLinks.Add(Me.btnS_no_WWW)
        Me.rpgSonstiges.Name = "rpgSonstiges"
        Me.rpgSonstiges.Text = "Sonstiges"
        '
        'rpgFunktion
        '
        Me.rpgFunktion.ItemLinks.Add(Me.btnF_XLS)
        Me.rpgFunktion.ItemLinks.Add(Me.btnF_PDF)
        Me.rpgFunktion.Name = "rpgFunktion"
        Me.rpgFunktion.Text = "Funktion"
        '
        'rpgExcel
        '
        Me.rpgExcel.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgOptionen, Me.RibbonPageGroup1})
        Me.rpgExcel.Name = "rpgExcel"
        Me.rpgExcel.Text = "Excel"
        '
        'rpgOptionen
        '
        Me.rpgOptionen.ItemLinks.Add(Me.chkMarkenEinzeln)
        Me.rpgOptionen.ItemLinks.Add(Me.rdbWerte)
        Me.rpgOptionen.ItemLinks.Add(Me.rdbMengen)
        Me.rpgOptionen.Name = "rpgOptionen"
        Me.rpgOptionen.Text = "Optionen"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSTA_VO_NA)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnKunden)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnKundenAuftrag)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Statistiken"
        '
        'dgKunden
        '
        Me.dgKunden.DataMember = "KundenListe"
        Me.dgKunden.DataSource = Me.DsKundenstamm
        Me.dgKunden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgKunden.Location = New System.Drawing.Point(0, 126)
        Me.dgKunden.MainView = Me.vwKunden
        Me.dgKunden.MenuManager = Me.ribKundenListe
        Me.dgKunden.Name = "dgKunden"
        Me.dgKunden.Size = New System.Drawing.Size(1280, 674)
        Me.dgKunden.TabIndex = 58
        Me.dgKunden.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwKunden})
        '
        'vwKunden
        '
        Me.vwKunden.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKPKDN, Me.colKDNAM, Me.colKDNAM2, Me.colKDNAM3, Me.colKPANSPR, Me.colKDSTR, Me.colKDLND, Me.colKDSTATE, Me.colKDPLZ, Me.colKDORT, Me.colKPTELNR, Me.colVBNAM, Me.colKPWERBEKZ, Me.colKPUID, Me.colKDWWW, Me.colKDHVEMAIL, Me.colKDRCHEMAIL, Me.colKPAISUSR1, Me.colKPAISUSR2, Me.colKDAKTDAT})
        Me.vwKunden.GridControl = Me.dgKunden
        Me.vwKunden.Name = "vwKunden"
        Me.vwKunden.OptionsBehavior.Editable = false
        Me.vwKunden.OptionsCustomization.AllowRowSizing = true
        Me.vwKunden.OptionsSelection.MultiSelect = true
        Me.vwKunden.OptionsView.EnableAppearanceEvenRow = true
        Me.vwKunden.OptionsView.ShowAutoFilterRow = true
        Me.vwKunden.OptionsView.ShowFooter = true
        Me.vwKunden.OptionsView.ShowGroupPanel = false
        Me.vwKunden.OptionsView.ShowIndicator = false
        '
        'colKPKDN
        '
        Me.colKPKDN.AppearanceCell.Options.UseTextOptions = true
        Me.colKPKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKPKDN.AppearanceHeader.Options.UseTextOptions = true
        Me.colKPKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKPKDN.Caption = "KundenNr"
        Me.colKPKDN.FieldName = "KPKDN"
        Me.colKPKDN.Name = "colKPKDN"
        Me.colKPKDN.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colKPKDN.Visible = true
        Me.colKPKDN.VisibleIndex = 0
        Me.colKPKDN.Width = 58
        '
        'colKDNAM
        '
        Me.colKDNAM.Caption = "Name"
        Me.colKDNAM.FieldName = "KDNAM"
        Me.colKDNAM.Name = "colKDNAM"
        Me.colKDNAM.Visible = true
        Me.colKDNAM.VisibleIndex = 1
        Me.colKDNAM.Width = 100
        '
        'colKDNAM2
        '
        Me.colKDNAM2.Caption = "Name 2"
        Me.colKDNAM2.FieldName = "KDNAM2"
        Me.colKDNAM2.Name = "colKDNAM2"
        Me.colKDNAM2.Visible = true
        Me.colKDNAM2.VisibleIndex = 2
        Me.colKDNAM2.Width = 95
        '
        'colKDNAM3
        '
        Me.colKDNAM3.Caption = "Name 3"
        Me.colKDNAM3.FieldName = "KDNAM3"
        Me.colKDNAM3.Name = "colKDNAM3"
        Me.colKDNAM3.Visible = true
        Me.colKDNAM3.VisibleIndex = 3
        Me.colKDNAM3.Width = 54
        '
        'colKPANSPR
        '
        Me.colKPANSPR.Caption = "Ansprechpartner"
        Me.colKPANSPR.FieldName = "KPANSPR"
        Me.colKPANSPR.Name = "colKPANSPR"
        Me.colKPANSPR.Visible = true
        Me.colKPANSPR.VisibleIndex = 4
        Me.colKPANSPR.Width = 118
        '
        'colKDSTR
        '
        Me.colKDSTR.Caption = "Strasse"
        Me.colKDSTR.FieldName = "KDSTR"
        Me.colKDSTR.Name = "colKDSTR"
        Me.colKDSTR.Visible = true
        Me.colKDSTR.VisibleIndex = 5
        Me.colKDSTR.Width = 102
        '
        'colKDLND
        '
        Me.colKDLND.AppearanceCell.Options.UseTextOptions = true
        Me.colKDLND.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDLND.AppearanceHeader.Options.UseTextOptions = true
        Me.colKDLND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDLND.Caption = "Land"
        Me.colKDLND.FieldName = "KDLND"
        Me.colKDLND.Name = "colKDLND"
        Me.colKDLND.Visible = true
        Me.colKDLND.VisibleIndex = 6
        Me.colKDLND.Width = 42
        '
        'colKDSTATE
        '
        Me.colKDSTATE.Caption = "State"
        Me.colKDSTATE.FieldName = "KDSTATE"
        Me.colKDSTATE.Name = "colKDSTATE"
        Me.colKDSTATE.Visible = true
        Me.colKDSTATE.VisibleIndex = 7
        Me.colKDSTATE.Width = 58
        '
        'colKDPLZ
        '
        Me.colKDPLZ.AppearanceCell.Options.UseTextOptions = true
        Me.colKDPLZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDPLZ.AppearanceHeader.Options.UseTextOptions = true
        Me.colKDPLZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDPLZ.Caption = "Plz"
        Me.colKDPLZ.FieldName = "KDPLZ"
        Me.colKDPLZ.Name = "colKDPLZ"
        Me.colKDPLZ.Visible = true
        Me.colKDPLZ.VisibleIndex = 8
        Me.colKDPLZ.Width = 55
        '
        'colKDORT
        '
        Me.colKDORT.Caption = "Ort"
        Me.colKDORT.FieldName = "KDORT"
        Me.colKDORT.Name = "colKDORT"
        Me.colKDORT.Visible = true
        Me.colKDORT.VisibleIndex = 9
        Me.colKDORT.Width = 111
        '
        'colKPTELNR
        '
        Me.colKPTELNR.Caption = "Telefon"
        Me.colKPTELNR.FieldName = "KPTELNR"
        Me.colKPTELNR.Name = "colKPTELNR"
        Me.colKPTELNR.Visible = true
        Me.colKPTELNR.VisibleIndex = 10
        Me.colKPTELNR.Width = 79
        '
        'colVBNAM
        '
        Me.colVBNAM.Caption = "Verband"
        Me.colVBNAM.FieldName = "VBNAM"
        Me.colVBNAM.Name = "colVBNAM"
        Me.colVBNAM.Visible = true
        Me.colVBNAM.VisibleIndex = 11
        Me.colVBNAM.Width = 109
        '
        'colKPWERBEKZ
        '
        Me.colKPWERBEKZ.AppearanceCell.Options.UseTextOptions = true
        Me.colKPWERBEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKPWERBEKZ.AppearanceHeader.Options.UseTextOptions = true
        Me.colKPWERBEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKPWERBEKZ.Caption = "Status"
        Me.colKPWERBEKZ.FieldName = "KPWERBEKZ"
        Me.colKPWERBEKZ.Name = "colKPWERBEKZ"
        Me.colKPWERBEKZ.Visible = true
        Me.colKPWERBEKZ.VisibleIndex = 12
        '
        'colKPUID
        '
        Me.colKPUID.Caption = "UST ID"
        Me.colKPUID.FieldName = "KPUID"
        Me.colKPUID.Name = "colKPUID"
        Me.colKPUID.Visible = true
        Me.colKPUID.VisibleIndex = 13
        '
        'colKDWWW
        '
        Me.colKDWWW.Caption = "WWW"
        Me.colKDWWW.FieldName = "KDWWW"
        Me.colKDWWW.Name = "colKDWWW"
        Me.colKDWWW.Visible = true
        Me.colKDWWW.VisibleIndex = 14
        '
        'colKDHVEMAIL
        '
        Me.colKDHVEMAIL.Caption = "E-Mail"
        Me.colKDHVEMAIL.FieldName = "KDHVEMAIL"
        Me.colKDHVEMAIL.Name = "colKDHVEMAIL"
        Me.colKDHVEMAIL.Visible = true
        Me.colKDHVEMAIL.VisibleIndex = 15
        '
        'colKDRCHEMAIL
        '
        Me.colKDRCHEMAIL.Caption = "Rechnung E-Mail"
        Me.colKDRCHEMAIL.FieldName = "KDRCHEMAIL"
        Me.colKDRCHEMAIL.Name = "colKDRCHEMAIL"
        Me.colKDRCHEMAIL.Visible = true
        Me.colKDRCHEMAIL.VisibleIndex = 16
        '
        'colKPAISUSR1
        '
        Me.colKPAISUSR1.Caption = "Untervertreter 1"
        Me.colKPAISUSR1.FieldName = "KPAISUSR1"
        Me.colKPAISUSR1.Name = "colKPAISUSR1"
        Me.colKPAISUSR1.Visible = true
        Me.colKPAISUSR1.VisibleIndex = 17
        '
        'colKPAISUSR2
        '
        Me.colKPAISUSR2.Caption = "Untervertreter 2"
        Me.colKPAISUSR2.FieldName = "KPAISUSR2"
        Me.colKPAISUSR2.Name = "colKPAISUSR2"
        Me.colKPAISUSR2.Visible = true
        Me.colKPAISUSR2.VisibleIndex = 18
        '
        'colKDAKTDAT
        '
        Me.colKDAKTDAT.AppearanceCell.Options.UseTextOptions = true
        Me.colKDAKTDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDAKTDAT.AppearanceHeader.Options.UseTextOptions = true
        Me.colKDAKTDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDAKTDAT.Caption = "Stand"
        Me.colKDAKTDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colKDAKTDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colKDAKTDAT.FieldName = "KDAKTDAT"
        Me.colKDAKTDAT.Name = "colKDAKTDAT"
        Me.colKDAKTDAT.Visible = true
        Me.colKDAKTDAT.VisibleIndex = 19
        Me.colKDAKTDAT.Width = 162
        '
        'btnKundenAuftrag
        '
        Me.btnKundenAuftrag.Caption = "Kundenauftrag"
        Me.btnKundenAuftrag.Id = 52
        Me.btnKundenAuftrag.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"),System.Drawing.Image)
        Me.btnKundenAuftrag.Name = "btnKundenAuftrag"
        '
        'ctlKD_Liste
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.dgKunden)
        Me.Controls.Add(Me.ribKundenListe)
        Me.Controls.Add(Me.cbxDesign)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ctlKD_Liste"
        Me.Size = New System.Drawing.Size(1280, 800)

        Me.menMenu.ResumeLayout(false)

        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()

        CType(Me.ribKundenListe, System.ComponentModel.ISupportInitialize).EndInit()

        CType(Me.datSAI.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()

        CType(Me.datSAI, System.ComponentModel.ISupportInitialize).EndInit()

        CType(Me.dgKunden, System.ComponentModel.ISupportInitialize).EndInit()

        CType(Me.vwKunden, System.ComponentModel.ISupportInitialize).EndInit()

        Me.ResumeLayout(false)

        Me.PerformLayout

End Sub
    Friend WithEvents cbxDesign As System.Windows.Forms.CheckBox
    Friend WithEvents menMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menKundenstamm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menKopieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menLayoutReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1SuperTooltip As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents LL As combit.Reporting.ListLabel
    Friend WithEvents menDrucken As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menOnline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menGelbeSeiten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menGoYellow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menTelefonbuch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menCityXXL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menDasOertliche As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DsKundenstamm As AIS.dsKundenstamm
    Friend WithEvents ribKundenListe As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents pagKunden As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgMarke As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents dgKunden As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwKunden As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKPKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDNAM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDNAM3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPANSPR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDSTR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDLND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDSTATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPTELNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVBNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPWERBEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDWWW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDHVEMAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDRCHEMAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPAISUSR1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPAISUSR2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDAKTDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAE_SAI_LJ As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnAE_SAI_VJ As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnAE_ALT As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_SM As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_OL As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_WB As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_SF As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_OP As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rpgAlterstruktur As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgAEW As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAEW_B2B As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnAEW_EDI As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnAEW_TEL As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnAEW_noB2B As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnAEW_noEDI As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnAEW_noTEL As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnKAN_NOS As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnKAN_CUYL As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnKAN_Flyer As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnKAN_noNOS As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnKAN_noCUYL As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnKAN_noFlyer As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnSAI_Main As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnSAI_no_Main As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rpgSaison As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgKanal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMAR_noSM As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_noOL As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem3 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_noOP As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_noWB As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem6 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnMAR_noSF As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnSpltter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSpace1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSpace2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnS_Mahnung As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnS_WKZ As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnS_no_WWW As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rpgSonstiges As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnF_XLS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnF_PDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgFunktion As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSuche As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rpgSuche As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents datMAIN_Start As DevExpress.XtraBars.BarEditItem
    Friend WithEvents datSAI As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents btnSTA_VO_NA As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKunden As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgExcel As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents chkMarkenEinzeln As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rdbWerte As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rdbMengen As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rpgOptionen As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnKundenAuftrag As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
