Namespace AIS
Partial Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlKD_Kunde))
        Me.C1SuperTooltip3 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.menMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menKopieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.menExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menLayoutRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.C1SuperTooltip2 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.btnStorno = New System.Windows.Forms.Button()
        Me.tabKD = New System.Windows.Forms.TabControl()
        Me.tabAllgemein = New System.Windows.Forms.TabPage()
        Me.btnEnde = New DevExpress.XtraEditors.SimpleButton()
        Me.lcAllgemein = New DevExpress.XtraLayout.LayoutControl()
        Me.lblValuta = New DevExpress.XtraEditors.LabelControl()
        Me.lblZahlungsbedingung = New DevExpress.XtraEditors.LabelControl()
        Me.lblRabatt = New DevExpress.XtraEditors.LabelControl()
        Me.lblSonderposten = New DevExpress.XtraEditors.LabelControl()
        Me.lblVerband = New DevExpress.XtraEditors.LabelControl()
        Me.lblKundengruppe = New DevExpress.XtraEditors.LabelControl()
        Me.lblTelefon = New DevExpress.XtraEditors.LabelControl()
        Me.lblAnsprechpartner = New DevExpress.XtraEditors.LabelControl()
        Me.lcgAllgemein = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciKPANSPR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTelefon = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciKundengruppe = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciVerband = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSonderposten = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRabatt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciZahlungsbedingung = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciValuta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcFinanzstatus = New DevExpress.XtraLayout.LayoutControl()
        Me.lblKFMAHNST3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKPUID = New DevExpress.XtraEditors.LabelControl()
        Me.lblSTATUS = New DevExpress.XtraEditors.LabelControl()
        Me.lblKFLMAHNDAT = New DevExpress.XtraEditors.LabelControl()
        Me.lblKFGUTHABEN = New DevExpress.XtraEditors.LabelControl()
        Me.lblKFMAHNST2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKFMAHNST1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKFOFFEN = New DevExpress.XtraEditors.LabelControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciKFOFFEN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciKFMAHNST1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciKFMAHNST2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciKFGUTHABEN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciKFLMAHNDAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSTATUS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciKPUID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciKFMAHNST3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FibuSeparator = New DevExpress.XtraLayout.SimpleSeparator()
        Me.grpWKZ = New System.Windows.Forms.GroupBox()
        Me.dgWKZ = New DevExpress.XtraGrid.GridControl()
        Me.DsKundenstamm = New AIS.dsKundenstamm()
        Me.vwWKZ = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRKRCHDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPGBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRPSAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRPWAE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRKWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabKD_Allgemein = New C1.Win.C1Command.C1DockingTab()
        Me.tabKD_Uebersicht = New C1.Win.C1Command.C1DockingTabPage()
        Me.grpUebersicht = New System.Windows.Forms.GroupBox()
        Me.grpEinheit = New System.Windows.Forms.GroupBox()
        Me.radMNG = New System.Windows.Forms.RadioButton()
        Me.radWRT = New System.Windows.Forms.RadioButton()
        Me.grpArtSelect = New System.Windows.Forms.GroupBox()
        Me.radART_B2B = New System.Windows.Forms.RadioButton()
        Me.radART_SOPO = New System.Windows.Forms.RadioButton()
        Me.radART_Flyer = New System.Windows.Forms.RadioButton()
        Me.radART_NOS = New System.Windows.Forms.RadioButton()
        Me.radART_MuM = New System.Windows.Forms.RadioButton()
        Me.radART_Herren = New System.Windows.Forms.RadioButton()
        Me.radART_Strand = New System.Windows.Forms.RadioButton()
        Me.radART_Tankini = New System.Windows.Forms.RadioButton()
        Me.radART_Badeanzug = New System.Windows.Forms.RadioButton()
        Me.radART_Bikini = New System.Windows.Forms.RadioButton()
        Me.radART_Alle = New System.Windows.Forms.RadioButton()
        Me.dgKD_Uebersicht = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grpMarken = New System.Windows.Forms.GroupBox()
        Me.pbxMarke5 = New System.Windows.Forms.PictureBox()
        Me.pbxMarke4 = New System.Windows.Forms.PictureBox()
        Me.pbxMarke3 = New System.Windows.Forms.PictureBox()
        Me.pbxMarke2 = New System.Windows.Forms.PictureBox()
        Me.pbxMarke1 = New System.Windows.Forms.PictureBox()
        Me.grpSOPO = New System.Windows.Forms.GroupBox()
        Me.dgSOPO = New DevExpress.XtraGrid.GridControl()
        Me.vwSOPO = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAKBESTDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPWAE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabKD_MyInfo = New C1.Win.C1Command.C1DockingTabPage()
        Me.tabKD_Bemerkung = New C1.Win.C1Command.C1DockingTabPage()
        Me.grpKundentexte = New System.Windows.Forms.GroupBox()
        Me.dgKundentext = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grpAdresse = New System.Windows.Forms.GroupBox()
        Me.menAdresse = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menAdresseCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtKDRCHEMAIL = New System.Windows.Forms.LinkLabel()
        Me.btnKDNInfo = New System.Windows.Forms.Button()
        Me.cbxDesign = New System.Windows.Forms.CheckBox()
        Me.txtKDMAIL = New System.Windows.Forms.LinkLabel()
        Me.btnDrucken = New System.Windows.Forms.Button()
        Me.btnKundendatenblatt = New System.Windows.Forms.Button()
        Me.txtKDURL = New System.Windows.Forms.LinkLabel()
        Me.lblWWW = New System.Windows.Forms.Label()
        Me.lblRCHMail = New System.Windows.Forms.Label()
        Me.lblMail = New System.Windows.Forms.Label()
        Me.txtKDLndPlzOrt = New System.Windows.Forms.TextBox()
        Me.txtKDNAM3 = New System.Windows.Forms.TextBox()
        Me.txtKDSTR = New System.Windows.Forms.TextBox()
        Me.txtKDNAM = New System.Windows.Forms.TextBox()
        Me.txtKDNAM2 = New System.Windows.Forms.TextBox()
        Me.tabB2B = New System.Windows.Forms.TabPage()
        Me.tabPRL = New System.Windows.Forms.TabPage()
        Me.tabCDH = New System.Windows.Forms.TabPage()
        Me.tabWWW = New System.Windows.Forms.TabPage()
        Me.tabGoogle = New System.Windows.Forms.TabPage()
        Me.tabAuftrag = New System.Windows.Forms.TabPage()
        Me.tabLieferung = New System.Windows.Forms.TabPage()
        Me.tabRechnung = New System.Windows.Forms.TabPage()
        Me.tabOffeneAufPos = New System.Windows.Forms.TabPage()
        Me.tabAufPosDel = New System.Windows.Forms.TabPage()
        Me.tabWerbung = New System.Windows.Forms.TabPage()
        Me.tabFibu = New System.Windows.Forms.TabPage()
        Me.tabRetouren = New System.Windows.Forms.TabPage()
        Me.tabCharts = New System.Windows.Forms.TabPage()
        Me.LL = New combit.Reporting.ListLabel(Me.components)
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.radART_AIS = New System.Windows.Forms.RadioButton()
        Me.radART_EDI = New System.Windows.Forms.RadioButton()
        Me.radART_CUYL = New System.Windows.Forms.RadioButton()
        Me.radART_WEI = New System.Windows.Forms.RadioButton()
        Me.menMenu.SuspendLayout()
        Me.tabKD.SuspendLayout()
        Me.tabAllgemein.SuspendLayout()
        CType(Me.lcAllgemein, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcAllgemein.SuspendLayout()
        CType(Me.lcgAllgemein, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKPANSPR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTelefon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKundengruppe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciVerband, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSonderposten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRabatt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciZahlungsbedingung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciValuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcFinanzstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcFinanzstatus.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKFOFFEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKFMAHNST1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKFMAHNST2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKFGUTHABEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKFLMAHNDAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSTATUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKPUID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKFMAHNST3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FibuSeparator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWKZ.SuspendLayout()
        CType(Me.dgWKZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwWKZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabKD_Allgemein, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKD_Allgemein.SuspendLayout()
        Me.tabKD_Uebersicht.SuspendLayout()
        Me.grpUebersicht.SuspendLayout()
        Me.grpEinheit.SuspendLayout()
        Me.grpArtSelect.SuspendLayout()
        CType(Me.dgKD_Uebersicht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMarken.SuspendLayout()
        CType(Me.pbxMarke5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMarke4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMarke3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMarke2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMarke1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSOPO.SuspendLayout()
        CType(Me.dgSOPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwSOPO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKD_Bemerkung.SuspendLayout()
        Me.grpKundentexte.SuspendLayout()
        CType(Me.dgKundentext, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdresse.SuspendLayout()
        Me.menAdresse.SuspendLayout()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1SuperTooltip3
        '
        Me.C1SuperTooltip3.BackgroundGradient = C1.Win.C1SuperTooltip.BackgroundGradient.ForwardDiagonal
        Me.C1SuperTooltip3.Font = New System.Drawing.Font("Segoe Print", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1SuperTooltip3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1SuperTooltip3.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'menMenu
        '
        Me.menMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menKopieren, Me.menExcel, Me.ToolStripSeparator1, Me.menLayoutRestore})
        Me.menMenu.Name = "dgContextMenuStrip"
        Me.menMenu.Size = New System.Drawing.Size(267, 76)
        '
        'menKopieren
        '
        Me.menKopieren.Name = "menKopieren"
        Me.menKopieren.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.menKopieren.Size = New System.Drawing.Size(266, 22)
        Me.menKopieren.Text = "Kopieren in Zwischenablage"
        '
        'menExcel
        '
        Me.menExcel.Name = "menExcel"
        Me.menExcel.Size = New System.Drawing.Size(266, 22)
        Me.menExcel.Text = "Kopieren in Excel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(263, 6)
        '
        'menLayoutRestore
        '
        Me.menLayoutRestore.Name = "menLayoutRestore"
        Me.menLayoutRestore.Size = New System.Drawing.Size(266, 22)
        Me.menLayoutRestore.Text = "Wiederherstellen original Layout"
        '
        'C1SuperTooltip2
        '
        Me.C1SuperTooltip2.AutoPopDelay = 50000
        Me.C1SuperTooltip2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1SuperTooltip2.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'btnStorno
        '
        Me.btnStorno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStorno.Location = New System.Drawing.Point(5, 178)
        Me.btnStorno.Name = "btnStorno"
        Me.btnStorno.Size = New System.Drawing.Size(58, 28)
        Me.btnStorno.TabIndex = 43
        Me.btnStorno.Text = "Storno"
        Me.C1SuperTooltip1.SetToolTip(Me.btnStorno, "EMail-Auftrag zum Stornieren des <br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kundenkonto" &
        "s an die AIS Stammdaten- <br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "verwaltung senden")
        Me.btnStorno.UseVisualStyleBackColor = True
        '
        'tabKD
        '
        Me.tabKD.Controls.Add(Me.tabAllgemein)
        Me.tabKD.Controls.Add(Me.tabB2B)
        Me.tabKD.Controls.Add(Me.tabPRL)
        Me.tabKD.Controls.Add(Me.tabCDH)
        Me.tabKD.Controls.Add(Me.tabWWW)
        Me.tabKD.Controls.Add(Me.tabGoogle)
        Me.tabKD.Controls.Add(Me.tabAuftrag)
        Me.tabKD.Controls.Add(Me.tabLieferung)
        Me.tabKD.Controls.Add(Me.tabRechnung)
        Me.tabKD.Controls.Add(Me.tabOffeneAufPos)
        Me.tabKD.Controls.Add(Me.tabAufPosDel)
        Me.tabKD.Controls.Add(Me.tabWerbung)
        Me.tabKD.Controls.Add(Me.tabFibu)
        Me.tabKD.Controls.Add(Me.tabRetouren)
        Me.tabKD.Controls.Add(Me.tabCharts)
        Me.tabKD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabKD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabKD.ItemSize = New System.Drawing.Size(75, 22)
        Me.tabKD.Location = New System.Drawing.Point(0, 0)
        Me.tabKD.Name = "tabKD"
        Me.tabKD.SelectedIndex = 0
        Me.tabKD.Size = New System.Drawing.Size(1400, 850)
        Me.tabKD.TabIndex = 40
        '
        'tabAllgemein
        '
        Me.tabAllgemein.Controls.Add(Me.btnEnde)
        Me.tabAllgemein.Controls.Add(Me.lcAllgemein)
        Me.tabAllgemein.Controls.Add(Me.lcFinanzstatus)
        Me.tabAllgemein.Controls.Add(Me.grpWKZ)
        Me.tabAllgemein.Controls.Add(Me.tabKD_Allgemein)
        Me.tabAllgemein.Controls.Add(Me.grpAdresse)
        Me.tabAllgemein.Location = New System.Drawing.Point(4, 26)
        Me.tabAllgemein.Name = "tabAllgemein"
        Me.tabAllgemein.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAllgemein.Size = New System.Drawing.Size(1392, 820)
        Me.tabAllgemein.TabIndex = 10
        Me.tabAllgemein.Text = "Allgemein"
        Me.tabAllgemein.UseVisualStyleBackColor = True
        '
        'btnEnde
        '
        Me.btnEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnde.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnEnde.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEnde.ImageOptions.SvgImage = CType(resources.GetObject("btnEnde.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEnde.ImageOptions.SvgImageSize = New System.Drawing.Size(60, 60)
        Me.btnEnde.Location = New System.Drawing.Point(1312, -17)
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnEnde.Size = New System.Drawing.Size(86, 84)
        Me.btnEnde.TabIndex = 9
        '
        'lcAllgemein
        '
        Me.lcAllgemein.Controls.Add(Me.lblValuta)
        Me.lcAllgemein.Controls.Add(Me.lblZahlungsbedingung)
        Me.lcAllgemein.Controls.Add(Me.lblRabatt)
        Me.lcAllgemein.Controls.Add(Me.lblSonderposten)
        Me.lcAllgemein.Controls.Add(Me.lblVerband)
        Me.lcAllgemein.Controls.Add(Me.lblKundengruppe)
        Me.lcAllgemein.Controls.Add(Me.lblTelefon)
        Me.lcAllgemein.Controls.Add(Me.lblAnsprechpartner)
        Me.lcAllgemein.Location = New System.Drawing.Point(354, 3)
        Me.lcAllgemein.Name = "lcAllgemein"
        Me.lcAllgemein.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(835, 261, 651, 1027)
        Me.lcAllgemein.Root = Me.lcgAllgemein
        Me.lcAllgemein.Size = New System.Drawing.Size(435, 219)
        Me.lcAllgemein.TabIndex = 0
        Me.lcAllgemein.Text = "lcAllgemein"
        '
        'lblValuta
        '
        Me.lblValuta.Location = New System.Drawing.Point(118, 146)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.StyleController = Me.lcAllgemein
        Me.lblValuta.TabIndex = 11
        Me.lblValuta.Text = "lblValuta"
        '
        'lblZahlungsbedingung
        '
        Me.lblZahlungsbedingung.Location = New System.Drawing.Point(118, 127)
        Me.lblZahlungsbedingung.Name = "lblZahlungsbedingung"
        Me.lblZahlungsbedingung.Size = New System.Drawing.Size(103, 13)
        Me.lblZahlungsbedingung.StyleController = Me.lcAllgemein
        Me.lblZahlungsbedingung.TabIndex = 10
        Me.lblZahlungsbedingung.Text = "lblZahlungsbedingung"
        '
        'lblRabatt
        '
        Me.lblRabatt.Location = New System.Drawing.Point(118, 108)
        Me.lblRabatt.Name = "lblRabatt"
        Me.lblRabatt.Size = New System.Drawing.Size(43, 13)
        Me.lblRabatt.StyleController = Me.lcAllgemein
        Me.lblRabatt.TabIndex = 9
        Me.lblRabatt.Text = "lblRabatt"
        '
        'lblSonderposten
        '
        Me.lblSonderposten.Location = New System.Drawing.Point(118, 89)
        Me.lblSonderposten.Name = "lblSonderposten"
        Me.lblSonderposten.Size = New System.Drawing.Size(77, 13)
        Me.lblSonderposten.StyleController = Me.lcAllgemein
        Me.lblSonderposten.TabIndex = 8
        Me.lblSonderposten.Text = "lblSonderposten"
        '
        'lblVerband
        '
        Me.lblVerband.Location = New System.Drawing.Point(118, 70)
        Me.lblVerband.Name = "lblVerband"
        Me.lblVerband.Size = New System.Drawing.Size(50, 13)
        Me.lblVerband.StyleController = Me.lcAllgemein
        Me.lblVerband.TabIndex = 7
        Me.lblVerband.Text = "lblVerband"
        '
        'lblKundengruppe
        '
        Me.lblKundengruppe.Location = New System.Drawing.Point(118, 51)
        Me.lblKundengruppe.Name = "lblKundengruppe"
        Me.lblKundengruppe.Size = New System.Drawing.Size(80, 13)
        Me.lblKundengruppe.StyleController = Me.lcAllgemein
        Me.lblKundengruppe.TabIndex = 6
        Me.lblKundengruppe.Text = "lblKundengruppe"
        '
        'lblTelefon
        '
        Me.lblTelefon.Location = New System.Drawing.Point(118, 32)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.Size = New System.Drawing.Size(46, 13)
        Me.lblTelefon.StyleController = Me.lcAllgemein
        Me.lblTelefon.TabIndex = 5
        Me.lblTelefon.Text = "lblTelefon"
        '
        'lblAnsprechpartner
        '
        Me.lblAnsprechpartner.Location = New System.Drawing.Point(118, 13)
        Me.lblAnsprechpartner.Name = "lblAnsprechpartner"
        Me.lblAnsprechpartner.Size = New System.Drawing.Size(55, 13)
        Me.lblAnsprechpartner.StyleController = Me.lcAllgemein
        Me.lblAnsprechpartner.TabIndex = 4
        Me.lblAnsprechpartner.Text = "lblKPANSPR"
        '
        'lcgAllgemein
        '
        Me.lcgAllgemein.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgAllgemein.GroupBordersVisible = False
        Me.lcgAllgemein.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciKPANSPR, Me.lciTelefon, Me.lciKundengruppe, Me.lciVerband, Me.lciSonderposten, Me.lciRabatt, Me.lciZahlungsbedingung, Me.lciValuta})
        Me.lcgAllgemein.Name = "Root"
        Me.lcgAllgemein.Size = New System.Drawing.Size(435, 219)
        Me.lcgAllgemein.TextVisible = False
        '
        'lciKPANSPR
        '
        Me.lciKPANSPR.Control = Me.lblAnsprechpartner
        Me.lciKPANSPR.Location = New System.Drawing.Point(0, 0)
        Me.lciKPANSPR.Name = "lciKPANSPR"
        Me.lciKPANSPR.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKPANSPR.Size = New System.Drawing.Size(415, 19)
        Me.lciKPANSPR.Text = "Ansprechpartner"
        Me.lciKPANSPR.TextSize = New System.Drawing.Size(93, 13)
        '
        'lciTelefon
        '
        Me.lciTelefon.Control = Me.lblTelefon
        Me.lciTelefon.Location = New System.Drawing.Point(0, 19)
        Me.lciTelefon.Name = "lciTelefon"
        Me.lciTelefon.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciTelefon.Size = New System.Drawing.Size(415, 19)
        Me.lciTelefon.Text = "Telefon"
        Me.lciTelefon.TextSize = New System.Drawing.Size(93, 13)
        '
        'lciKundengruppe
        '
        Me.lciKundengruppe.Control = Me.lblKundengruppe
        Me.lciKundengruppe.Location = New System.Drawing.Point(0, 38)
        Me.lciKundengruppe.Name = "lciKundengruppe"
        Me.lciKundengruppe.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKundengruppe.Size = New System.Drawing.Size(415, 19)
        Me.lciKundengruppe.Text = "Kundengruppe"
        Me.lciKundengruppe.TextSize = New System.Drawing.Size(93, 13)
        '
        'lciVerband
        '
        Me.lciVerband.Control = Me.lblVerband
        Me.lciVerband.Location = New System.Drawing.Point(0, 57)
        Me.lciVerband.Name = "lciVerband"
        Me.lciVerband.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciVerband.Size = New System.Drawing.Size(415, 19)
        Me.lciVerband.Text = "Verband"
        Me.lciVerband.TextSize = New System.Drawing.Size(93, 13)
        '
        'lciSonderposten
        '
        Me.lciSonderposten.Control = Me.lblSonderposten
        Me.lciSonderposten.Location = New System.Drawing.Point(0, 76)
        Me.lciSonderposten.Name = "lciSonderposten"
        Me.lciSonderposten.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciSonderposten.Size = New System.Drawing.Size(415, 19)
        Me.lciSonderposten.Text = "Sonderposten"
        Me.lciSonderposten.TextSize = New System.Drawing.Size(93, 13)
        '
        'lciRabatt
        '
        Me.lciRabatt.Control = Me.lblRabatt
        Me.lciRabatt.Location = New System.Drawing.Point(0, 95)
        Me.lciRabatt.Name = "lciRabatt"
        Me.lciRabatt.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciRabatt.Size = New System.Drawing.Size(415, 19)
        Me.lciRabatt.Text = "Rabatt"
        Me.lciRabatt.TextSize = New System.Drawing.Size(93, 13)
        '
        'lciZahlungsbedingung
        '
        Me.lciZahlungsbedingung.Control = Me.lblZahlungsbedingung
        Me.lciZahlungsbedingung.Location = New System.Drawing.Point(0, 114)
        Me.lciZahlungsbedingung.Name = "lciZahlungsbedingung"
        Me.lciZahlungsbedingung.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciZahlungsbedingung.Size = New System.Drawing.Size(415, 19)
        Me.lciZahlungsbedingung.Text = "Zahlungsbedingung"
        Me.lciZahlungsbedingung.TextSize = New System.Drawing.Size(93, 13)
        '
        'lciValuta
        '
        Me.lciValuta.Control = Me.lblValuta
        Me.lciValuta.Location = New System.Drawing.Point(0, 133)
        Me.lciValuta.Name = "lciValuta"
        Me.lciValuta.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciValuta.Size = New System.Drawing.Size(415, 66)
        Me.lciValuta.Text = "Valuta"
        Me.lciValuta.TextSize = New System.Drawing.Size(93, 13)
        '
        'lcFinanzstatus
        '
        Me.lcFinanzstatus.Controls.Add(Me.lblKFMAHNST3)
        Me.lcFinanzstatus.Controls.Add(Me.lblKPUID)
        Me.lcFinanzstatus.Controls.Add(Me.lblSTATUS)
        Me.lcFinanzstatus.Controls.Add(Me.lblKFLMAHNDAT)
        Me.lcFinanzstatus.Controls.Add(Me.lblKFGUTHABEN)
        Me.lcFinanzstatus.Controls.Add(Me.lblKFMAHNST2)
        Me.lcFinanzstatus.Controls.Add(Me.lblKFMAHNST1)
        Me.lcFinanzstatus.Controls.Add(Me.lblKFOFFEN)
        Me.lcFinanzstatus.Location = New System.Drawing.Point(786, 3)
        Me.lcFinanzstatus.Name = "lcFinanzstatus"
        Me.lcFinanzstatus.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1635, 0, 872, 1107)
        Me.lcFinanzstatus.Root = Me.Root
        Me.lcFinanzstatus.Size = New System.Drawing.Size(295, 219)
        Me.lcFinanzstatus.TabIndex = 10
        Me.lcFinanzstatus.Text = "Finanzstatus"
        '
        'lblKFMAHNST3
        '
        Me.lblKFMAHNST3.Appearance.Options.UseTextOptions = True
        Me.lblKFMAHNST3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKFMAHNST3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblKFMAHNST3.Location = New System.Drawing.Point(99, 70)
        Me.lblKFMAHNST3.Name = "lblKFMAHNST3"
        Me.lblKFMAHNST3.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.lblKFMAHNST3.Size = New System.Drawing.Size(183, 13)
        Me.lblKFMAHNST3.StyleController = Me.lcFinanzstatus
        Me.lblKFMAHNST3.TabIndex = 11
        Me.lblKFMAHNST3.Text = "lblKFMAHNST3"
        '
        'lblKPUID
        '
        Me.lblKPUID.Location = New System.Drawing.Point(99, 159)
        Me.lblKPUID.Name = "lblKPUID"
        Me.lblKPUID.Size = New System.Drawing.Size(40, 13)
        Me.lblKPUID.StyleController = Me.lcFinanzstatus
        Me.lblKPUID.TabIndex = 10
        Me.lblKPUID.Text = "lblKPUID"
        '
        'lblSTATUS
        '
        Me.lblSTATUS.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblSTATUS.Appearance.Options.UseForeColor = True
        Me.lblSTATUS.Location = New System.Drawing.Point(13, 134)
        Me.lblSTATUS.Name = "lblSTATUS"
        Me.lblSTATUS.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lblSTATUS.Size = New System.Drawing.Size(48, 19)
        Me.lblSTATUS.StyleController = Me.lcFinanzstatus
        Me.lblSTATUS.TabIndex = 9
        Me.lblSTATUS.Text = "lblSTATUS"
        '
        'lblKFLMAHNDAT
        '
        Me.lblKFLMAHNDAT.Location = New System.Drawing.Point(99, 108)
        Me.lblKFLMAHNDAT.Name = "lblKFLMAHNDAT"
        Me.lblKFLMAHNDAT.Size = New System.Drawing.Size(76, 13)
        Me.lblKFLMAHNDAT.StyleController = Me.lcFinanzstatus
        Me.lblKFLMAHNDAT.TabIndex = 8
        Me.lblKFLMAHNDAT.Text = "lblKFLMAHNDAT"
        '
        'lblKFGUTHABEN
        '
        Me.lblKFGUTHABEN.Appearance.Options.UseTextOptions = True
        Me.lblKFGUTHABEN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKFGUTHABEN.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblKFGUTHABEN.Location = New System.Drawing.Point(99, 89)
        Me.lblKFGUTHABEN.Name = "lblKFGUTHABEN"
        Me.lblKFGUTHABEN.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.lblKFGUTHABEN.Size = New System.Drawing.Size(183, 13)
        Me.lblKFGUTHABEN.StyleController = Me.lcFinanzstatus
        Me.lblKFGUTHABEN.TabIndex = 7
        Me.lblKFGUTHABEN.Text = "lblKFGUTHABEN"
        '
        'lblKFMAHNST2
        '
        Me.lblKFMAHNST2.Appearance.Options.UseTextOptions = True
        Me.lblKFMAHNST2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKFMAHNST2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblKFMAHNST2.Location = New System.Drawing.Point(99, 51)
        Me.lblKFMAHNST2.Name = "lblKFMAHNST2"
        Me.lblKFMAHNST2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.lblKFMAHNST2.Size = New System.Drawing.Size(183, 13)
        Me.lblKFMAHNST2.StyleController = Me.lcFinanzstatus
        Me.lblKFMAHNST2.TabIndex = 6
        Me.lblKFMAHNST2.Text = "lblKFMAHNST2"
        '
        'lblKFMAHNST1
        '
        Me.lblKFMAHNST1.Appearance.Options.UseTextOptions = True
        Me.lblKFMAHNST1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKFMAHNST1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblKFMAHNST1.Location = New System.Drawing.Point(99, 32)
        Me.lblKFMAHNST1.Name = "lblKFMAHNST1"
        Me.lblKFMAHNST1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.lblKFMAHNST1.Size = New System.Drawing.Size(183, 13)
        Me.lblKFMAHNST1.StyleController = Me.lcFinanzstatus
        Me.lblKFMAHNST1.TabIndex = 5
        Me.lblKFMAHNST1.Text = "lblKFMAHNST1"
        '
        'lblKFOFFEN
        '
        Me.lblKFOFFEN.Appearance.Options.UseTextOptions = True
        Me.lblKFOFFEN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKFOFFEN.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblKFOFFEN.Location = New System.Drawing.Point(99, 13)
        Me.lblKFOFFEN.Name = "lblKFOFFEN"
        Me.lblKFOFFEN.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.lblKFOFFEN.Size = New System.Drawing.Size(183, 13)
        Me.lblKFOFFEN.StyleController = Me.lcFinanzstatus
        Me.lblKFOFFEN.TabIndex = 4
        Me.lblKFOFFEN.Text = "lblKFOFFEN"
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciKFOFFEN, Me.EmptySpaceItem1, Me.lciKFMAHNST1, Me.lciKFMAHNST2, Me.lciKFGUTHABEN, Me.lciKFLMAHNDAT, Me.lciSTATUS, Me.lciKPUID, Me.lciKFMAHNST3, Me.FibuSeparator})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(295, 219)
        Me.Root.TextVisible = False
        '
        'lciKFOFFEN
        '
        Me.lciKFOFFEN.Control = Me.lblKFOFFEN
        Me.lciKFOFFEN.Location = New System.Drawing.Point(0, 0)
        Me.lciKFOFFEN.Name = "lciKFOFFEN"
        Me.lciKFOFFEN.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKFOFFEN.Size = New System.Drawing.Size(275, 19)
        Me.lciKFOFFEN.Text = "Offene Posten"
        Me.lciKFOFFEN.TextSize = New System.Drawing.Size(74, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 165)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(275, 34)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciKFMAHNST1
        '
        Me.lciKFMAHNST1.Control = Me.lblKFMAHNST1
        Me.lciKFMAHNST1.Location = New System.Drawing.Point(0, 19)
        Me.lciKFMAHNST1.Name = "lciKFMAHNST1"
        Me.lciKFMAHNST1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKFMAHNST1.Size = New System.Drawing.Size(275, 19)
        Me.lciKFMAHNST1.Text = "Mahnstufe 1"
        Me.lciKFMAHNST1.TextSize = New System.Drawing.Size(74, 13)
        '
        'lciKFMAHNST2
        '
        Me.lciKFMAHNST2.Control = Me.lblKFMAHNST2
        Me.lciKFMAHNST2.Location = New System.Drawing.Point(0, 38)
        Me.lciKFMAHNST2.Name = "lciKFMAHNST2"
        Me.lciKFMAHNST2.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKFMAHNST2.Size = New System.Drawing.Size(275, 19)
        Me.lciKFMAHNST2.Text = "Mahnstufe 2"
        Me.lciKFMAHNST2.TextSize = New System.Drawing.Size(74, 13)
        '
        'lciKFGUTHABEN
        '
        Me.lciKFGUTHABEN.Control = Me.lblKFGUTHABEN
        Me.lciKFGUTHABEN.Location = New System.Drawing.Point(0, 76)
        Me.lciKFGUTHABEN.Name = "lciKFGUTHABEN"
        Me.lciKFGUTHABEN.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKFGUTHABEN.Size = New System.Drawing.Size(275, 19)
        Me.lciKFGUTHABEN.Text = "Guthaben"
        Me.lciKFGUTHABEN.TextSize = New System.Drawing.Size(74, 13)
        '
        'lciKFLMAHNDAT
        '
        Me.lciKFLMAHNDAT.Control = Me.lblKFLMAHNDAT
        Me.lciKFLMAHNDAT.Location = New System.Drawing.Point(0, 95)
        Me.lciKFLMAHNDAT.Name = "lciKFLMAHNDAT"
        Me.lciKFLMAHNDAT.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKFLMAHNDAT.Size = New System.Drawing.Size(275, 19)
        Me.lciKFLMAHNDAT.Text = "letzte Mahnung"
        Me.lciKFLMAHNDAT.TextSize = New System.Drawing.Size(74, 13)
        '
        'lciSTATUS
        '
        Me.lciSTATUS.Control = Me.lblSTATUS
        Me.lciSTATUS.Location = New System.Drawing.Point(0, 121)
        Me.lciSTATUS.Name = "lciSTATUS"
        Me.lciSTATUS.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciSTATUS.Size = New System.Drawing.Size(275, 25)
        Me.lciSTATUS.Text = "Status"
        Me.lciSTATUS.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSTATUS.TextVisible = False
        '
        'lciKPUID
        '
        Me.lciKPUID.Control = Me.lblKPUID
        Me.lciKPUID.Location = New System.Drawing.Point(0, 146)
        Me.lciKPUID.Name = "lciKPUID"
        Me.lciKPUID.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKPUID.Size = New System.Drawing.Size(275, 19)
        Me.lciKPUID.Text = "UST ID"
        Me.lciKPUID.TextSize = New System.Drawing.Size(74, 13)
        '
        'lciKFMAHNST3
        '
        Me.lciKFMAHNST3.Control = Me.lblKFMAHNST3
        Me.lciKFMAHNST3.Location = New System.Drawing.Point(0, 57)
        Me.lciKFMAHNST3.Name = "lciKFMAHNST3"
        Me.lciKFMAHNST3.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lciKFMAHNST3.Size = New System.Drawing.Size(275, 19)
        Me.lciKFMAHNST3.Text = "Mahnstufe 3+"
        Me.lciKFMAHNST3.TextSize = New System.Drawing.Size(74, 13)
        '
        'FibuSeparator
        '
        Me.FibuSeparator.AllowHotTrack = False
        Me.FibuSeparator.Location = New System.Drawing.Point(0, 114)
        Me.FibuSeparator.Name = "FibuSeparator"
        Me.FibuSeparator.Size = New System.Drawing.Size(275, 7)
        Me.FibuSeparator.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 1, 5)
        '
        'grpWKZ
        '
        Me.grpWKZ.Controls.Add(Me.dgWKZ)
        Me.grpWKZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpWKZ.Location = New System.Drawing.Point(3, 608)
        Me.grpWKZ.Name = "grpWKZ"
        Me.grpWKZ.Size = New System.Drawing.Size(390, 211)
        Me.grpWKZ.TabIndex = 0
        Me.grpWKZ.TabStop = False
        Me.grpWKZ.Text = "Werbekostenzuschuss"
        '
        'dgWKZ
        '
        Me.dgWKZ.DataMember = "Kunden_WKZ"
        Me.dgWKZ.DataSource = Me.DsKundenstamm
        Me.dgWKZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgWKZ.Location = New System.Drawing.Point(3, 17)
        Me.dgWKZ.MainView = Me.vwWKZ
        Me.dgWKZ.Name = "dgWKZ"
        Me.dgWKZ.Size = New System.Drawing.Size(384, 191)
        Me.dgWKZ.TabIndex = 1
        Me.dgWKZ.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwWKZ})
        '
        'DsKundenstamm
        '
        Me.DsKundenstamm.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwWKZ
        '
        Me.vwWKZ.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRKRCHDAT, Me.colPGBEZ, Me.colRPSAI, Me.colRPWAE, Me.colRKWAEKZ})
        Me.vwWKZ.GridControl = Me.dgWKZ
        Me.vwWKZ.Name = "vwWKZ"
        Me.vwWKZ.OptionsBehavior.Editable = False
        Me.vwWKZ.OptionsView.ShowFooter = True
        Me.vwWKZ.OptionsView.ShowGroupPanel = False
        Me.vwWKZ.OptionsView.ShowIndicator = False
        '
        'colRKRCHDAT
        '
        Me.colRKRCHDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colRKRCHDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKRCHDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKRCHDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKRCHDAT.Caption = "Datum"
        Me.colRKRCHDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colRKRCHDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRKRCHDAT.FieldName = "RKRCHDAT"
        Me.colRKRCHDAT.Name = "colRKRCHDAT"
        Me.colRKRCHDAT.Visible = True
        Me.colRKRCHDAT.VisibleIndex = 0
        Me.colRKRCHDAT.Width = 76
        '
        'colPGBEZ
        '
        Me.colPGBEZ.Caption = "WKZ"
        Me.colPGBEZ.FieldName = "PGBEZ"
        Me.colPGBEZ.Name = "colPGBEZ"
        Me.colPGBEZ.Visible = True
        Me.colPGBEZ.VisibleIndex = 1
        Me.colPGBEZ.Width = 144
        '
        'colRPSAI
        '
        Me.colRPSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colRPSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRPSAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colRPSAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRPSAI.Caption = "Saison"
        Me.colRPSAI.FieldName = "RPSAI"
        Me.colRPSAI.Name = "colRPSAI"
        Me.colRPSAI.Visible = True
        Me.colRPSAI.VisibleIndex = 2
        Me.colRPSAI.Width = 50
        '
        'colRPWAE
        '
        Me.colRPWAE.AppearanceHeader.Options.UseTextOptions = True
        Me.colRPWAE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRPWAE.Caption = "Wert"
        Me.colRPWAE.DisplayFormat.FormatString = "####,##0"
        Me.colRPWAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRPWAE.FieldName = "RPWAE"
        Me.colRPWAE.Name = "colRPWAE"
        Me.colRPWAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RPWAE", "{0:n0}")})
        Me.colRPWAE.Visible = True
        Me.colRPWAE.VisibleIndex = 3
        Me.colRPWAE.Width = 72
        '
        'colRKWAEKZ
        '
        Me.colRKWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colRKWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRKWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRKWAEKZ.Caption = "Wae"
        Me.colRKWAEKZ.FieldName = "RKWAEKZ"
        Me.colRKWAEKZ.Name = "colRKWAEKZ"
        Me.colRKWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, "RKWAEKZ", "{0}")})
        Me.colRKWAEKZ.Visible = True
        Me.colRKWAEKZ.VisibleIndex = 4
        Me.colRKWAEKZ.Width = 40
        '
        'tabKD_Allgemein
        '
        Me.tabKD_Allgemein.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabKD_Allgemein.Controls.Add(Me.tabKD_Uebersicht)
        Me.tabKD_Allgemein.Controls.Add(Me.tabKD_MyInfo)
        Me.tabKD_Allgemein.Controls.Add(Me.tabKD_Bemerkung)
        Me.tabKD_Allgemein.Location = New System.Drawing.Point(0, 222)
        Me.tabKD_Allgemein.Name = "tabKD_Allgemein"
        Me.tabKD_Allgemein.Size = New System.Drawing.Size(1392, 595)
        Me.tabKD_Allgemein.TabIndex = 1
        Me.tabKD_Allgemein.TabsSpacing = 5
        Me.tabKD_Allgemein.VisualStyle = C1.Win.C1Command.VisualStyle.Office2016White
        Me.tabKD_Allgemein.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2016White
        '
        'tabKD_Uebersicht
        '
        Me.tabKD_Uebersicht.Controls.Add(Me.grpUebersicht)
        Me.tabKD_Uebersicht.Controls.Add(Me.grpMarken)
        Me.tabKD_Uebersicht.Controls.Add(Me.grpSOPO)
        Me.tabKD_Uebersicht.Location = New System.Drawing.Point(1, 25)
        Me.tabKD_Uebersicht.Name = "tabKD_Uebersicht"
        Me.tabKD_Uebersicht.Size = New System.Drawing.Size(1390, 569)
        Me.tabKD_Uebersicht.TabIndex = 0
        Me.tabKD_Uebersicht.Text = "Übersicht"
        '
        'grpUebersicht
        '
        Me.grpUebersicht.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpUebersicht.Controls.Add(Me.grpEinheit)
        Me.grpUebersicht.Controls.Add(Me.grpArtSelect)
        Me.grpUebersicht.Controls.Add(Me.dgKD_Uebersicht)
        Me.grpUebersicht.Location = New System.Drawing.Point(1, 3)
        Me.grpUebersicht.Name = "grpUebersicht"
        Me.grpUebersicht.Size = New System.Drawing.Size(1388, 300)
        Me.grpUebersicht.TabIndex = 2
        Me.grpUebersicht.TabStop = False
        '
        'grpEinheit
        '
        Me.grpEinheit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEinheit.BackColor = System.Drawing.Color.White
        Me.grpEinheit.Controls.Add(Me.radMNG)
        Me.grpEinheit.Controls.Add(Me.radWRT)
        Me.grpEinheit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEinheit.Location = New System.Drawing.Point(1267, -7)
        Me.grpEinheit.Name = "grpEinheit"
        Me.grpEinheit.Size = New System.Drawing.Size(121, 26)
        Me.grpEinheit.TabIndex = 5
        Me.grpEinheit.TabStop = False
        '
        'radMNG
        '
        Me.radMNG.AutoSize = True
        Me.radMNG.BackColor = System.Drawing.Color.Transparent
        Me.radMNG.Location = New System.Drawing.Point(65, 6)
        Me.radMNG.Name = "radMNG"
        Me.radMNG.Size = New System.Drawing.Size(55, 19)
        Me.radMNG.TabIndex = 4
        Me.radMNG.Text = "Stück"
        Me.radMNG.UseVisualStyleBackColor = False
        '
        'radWRT
        '
        Me.radWRT.AutoSize = True
        Me.radWRT.BackColor = System.Drawing.Color.Transparent
        Me.radWRT.Checked = True
        Me.radWRT.Location = New System.Drawing.Point(5, 6)
        Me.radWRT.Name = "radWRT"
        Me.radWRT.Size = New System.Drawing.Size(51, 19)
        Me.radWRT.TabIndex = 3
        Me.radWRT.TabStop = True
        Me.radWRT.Text = "Euro"
        Me.radWRT.UseVisualStyleBackColor = False
        '
        'grpArtSelect
        '
        Me.grpArtSelect.BackColor = System.Drawing.Color.White
        Me.grpArtSelect.Controls.Add(Me.radART_AIS)
        Me.grpArtSelect.Controls.Add(Me.radART_EDI)
        Me.grpArtSelect.Controls.Add(Me.radART_B2B)
        Me.grpArtSelect.Controls.Add(Me.radART_SOPO)
        Me.grpArtSelect.Controls.Add(Me.radART_Flyer)
        Me.grpArtSelect.Controls.Add(Me.radART_CUYL)
        Me.grpArtSelect.Controls.Add(Me.radART_WEI)
        Me.grpArtSelect.Controls.Add(Me.radART_NOS)
        Me.grpArtSelect.Controls.Add(Me.radART_MuM)
        Me.grpArtSelect.Controls.Add(Me.radART_Herren)
        Me.grpArtSelect.Controls.Add(Me.radART_Strand)
        Me.grpArtSelect.Controls.Add(Me.radART_Tankini)
        Me.grpArtSelect.Controls.Add(Me.radART_Badeanzug)
        Me.grpArtSelect.Controls.Add(Me.radART_Bikini)
        Me.grpArtSelect.Controls.Add(Me.radART_Alle)
        Me.grpArtSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpArtSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpArtSelect.Location = New System.Drawing.Point(6, -7)
        Me.grpArtSelect.Name = "grpArtSelect"
        Me.grpArtSelect.Size = New System.Drawing.Size(980, 26)
        Me.grpArtSelect.TabIndex = 2
        Me.grpArtSelect.TabStop = False
        '
        'radART_B2B
        '
        Me.radART_B2B.AutoSize = True
        Me.radART_B2B.BackColor = System.Drawing.Color.Transparent
        Me.radART_B2B.Location = New System.Drawing.Point(816, 6)
        Me.radART_B2B.Name = "radART_B2B"
        Me.radART_B2B.Size = New System.Drawing.Size(48, 19)
        Me.radART_B2B.TabIndex = 10
        Me.radART_B2B.Text = "B2B"
        Me.radART_B2B.UseVisualStyleBackColor = False
        '
        'radART_SOPO
        '
        Me.radART_SOPO.AutoSize = True
        Me.radART_SOPO.BackColor = System.Drawing.Color.Transparent
        Me.radART_SOPO.Location = New System.Drawing.Point(918, 6)
        Me.radART_SOPO.Name = "radART_SOPO"
        Me.radART_SOPO.Size = New System.Drawing.Size(59, 19)
        Me.radART_SOPO.TabIndex = 11
        Me.radART_SOPO.Text = "SOPO"
        Me.radART_SOPO.UseVisualStyleBackColor = False
        '
        'radART_Flyer
        '
        Me.radART_Flyer.AutoSize = True
        Me.radART_Flyer.BackColor = System.Drawing.Color.Transparent
        Me.radART_Flyer.Location = New System.Drawing.Point(762, 6)
        Me.radART_Flyer.Name = "radART_Flyer"
        Me.radART_Flyer.Size = New System.Drawing.Size(51, 19)
        Me.radART_Flyer.TabIndex = 9
        Me.radART_Flyer.Text = "Flyer"
        Me.radART_Flyer.UseVisualStyleBackColor = False
        '
        'radART_NOS
        '
        Me.radART_NOS.AutoSize = True
        Me.radART_NOS.BackColor = System.Drawing.Color.Transparent
        Me.radART_NOS.Location = New System.Drawing.Point(501, 6)
        Me.radART_NOS.Name = "radART_NOS"
        Me.radART_NOS.Size = New System.Drawing.Size(51, 19)
        Me.radART_NOS.TabIndex = 8
        Me.radART_NOS.Text = "NOS"
        Me.radART_NOS.UseVisualStyleBackColor = False
        '
        'radART_MuM
        '
        Me.radART_MuM.AutoSize = True
        Me.radART_MuM.BackColor = System.Drawing.Color.Transparent
        Me.radART_MuM.Location = New System.Drawing.Point(613, 6)
        Me.radART_MuM.Name = "radART_MuM"
        Me.radART_MuM.Size = New System.Drawing.Size(51, 19)
        Me.radART_MuM.TabIndex = 7
        Me.radART_MuM.Text = "M&&M"
        Me.radART_MuM.UseVisualStyleBackColor = False
        '
        'radART_Herren
        '
        Me.radART_Herren.AutoSize = True
        Me.radART_Herren.BackColor = System.Drawing.Color.Transparent
        Me.radART_Herren.Location = New System.Drawing.Point(267, 6)
        Me.radART_Herren.Name = "radART_Herren"
        Me.radART_Herren.Size = New System.Drawing.Size(63, 19)
        Me.radART_Herren.TabIndex = 6
        Me.radART_Herren.Text = "Herren"
        Me.radART_Herren.UseVisualStyleBackColor = False
        '
        'radART_Strand
        '
        Me.radART_Strand.AutoSize = True
        Me.radART_Strand.BackColor = System.Drawing.Color.Transparent
        Me.radART_Strand.Location = New System.Drawing.Point(331, 6)
        Me.radART_Strand.Name = "radART_Strand"
        Me.radART_Strand.Size = New System.Drawing.Size(61, 19)
        Me.radART_Strand.TabIndex = 5
        Me.radART_Strand.Text = "Strand"
        Me.radART_Strand.UseVisualStyleBackColor = False
        '
        'radART_Tankini
        '
        Me.radART_Tankini.AutoSize = True
        Me.radART_Tankini.BackColor = System.Drawing.Color.Transparent
        Me.radART_Tankini.Location = New System.Drawing.Point(199, 6)
        Me.radART_Tankini.Name = "radART_Tankini"
        Me.radART_Tankini.Size = New System.Drawing.Size(64, 19)
        Me.radART_Tankini.TabIndex = 4
        Me.radART_Tankini.Text = "Tankini"
        Me.radART_Tankini.UseVisualStyleBackColor = False
        '
        'radART_Badeanzug
        '
        Me.radART_Badeanzug.AutoSize = True
        Me.radART_Badeanzug.BackColor = System.Drawing.Color.Transparent
        Me.radART_Badeanzug.Location = New System.Drawing.Point(111, 6)
        Me.radART_Badeanzug.Name = "radART_Badeanzug"
        Me.radART_Badeanzug.Size = New System.Drawing.Size(87, 19)
        Me.radART_Badeanzug.TabIndex = 3
        Me.radART_Badeanzug.Text = "Badeanzug"
        Me.radART_Badeanzug.UseVisualStyleBackColor = False
        '
        'radART_Bikini
        '
        Me.radART_Bikini.AutoSize = True
        Me.radART_Bikini.BackColor = System.Drawing.Color.Transparent
        Me.radART_Bikini.Location = New System.Drawing.Point(52, 6)
        Me.radART_Bikini.Name = "radART_Bikini"
        Me.radART_Bikini.Size = New System.Drawing.Size(55, 19)
        Me.radART_Bikini.TabIndex = 2
        Me.radART_Bikini.Text = "Bikini"
        Me.radART_Bikini.UseVisualStyleBackColor = False
        '
        'radART_Alle
        '
        Me.radART_Alle.AutoSize = True
        Me.radART_Alle.BackColor = System.Drawing.Color.Transparent
        Me.radART_Alle.Checked = True
        Me.radART_Alle.Location = New System.Drawing.Point(5, 6)
        Me.radART_Alle.Name = "radART_Alle"
        Me.radART_Alle.Size = New System.Drawing.Size(45, 19)
        Me.radART_Alle.TabIndex = 1
        Me.radART_Alle.TabStop = True
        Me.radART_Alle.Text = "Alle"
        Me.radART_Alle.UseVisualStyleBackColor = False
        '
        'dgKD_Uebersicht
        '
        Me.dgKD_Uebersicht.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.dgKD_Uebersicht.AllowEditing = False
        Me.dgKD_Uebersicht.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.dgKD_Uebersicht.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgKD_Uebersicht.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.dgKD_Uebersicht.ColumnInfo = "10,1,0,0,0,105,Columns:0{Width:215;}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:85;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:85;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:85;}" & Global.Microsoft.VisualBasic.ChrW(9) & "4{Width:85" &
    ";}" & Global.Microsoft.VisualBasic.ChrW(9) & "5{Width:85;}" & Global.Microsoft.VisualBasic.ChrW(9) & "6{Width:85;}" & Global.Microsoft.VisualBasic.ChrW(9) & "7{Width:85;}" & Global.Microsoft.VisualBasic.ChrW(9) & "8{Width:85;}" & Global.Microsoft.VisualBasic.ChrW(9) & "9{Width:85;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.dgKD_Uebersicht.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.dgKD_Uebersicht.Location = New System.Drawing.Point(3, 20)
        Me.dgKD_Uebersicht.Name = "dgKD_Uebersicht"
        Me.dgKD_Uebersicht.Rows.Count = 12
        Me.dgKD_Uebersicht.Rows.DefaultSize = 21
        Me.dgKD_Uebersicht.Size = New System.Drawing.Size(1383, 275)
        Me.dgKD_Uebersicht.StyleInfo = resources.GetString("dgKD_Uebersicht.StyleInfo")
        Me.dgKD_Uebersicht.TabIndex = 1
        Me.dgKD_Uebersicht.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2016DarkGray
        '
        'grpMarken
        '
        Me.grpMarken.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMarken.Controls.Add(Me.pbxMarke5)
        Me.grpMarken.Controls.Add(Me.pbxMarke4)
        Me.grpMarken.Controls.Add(Me.pbxMarke3)
        Me.grpMarken.Controls.Add(Me.pbxMarke2)
        Me.grpMarken.Controls.Add(Me.pbxMarke1)
        Me.grpMarken.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpMarken.Location = New System.Drawing.Point(1, 302)
        Me.grpMarken.Name = "grpMarken"
        Me.grpMarken.Size = New System.Drawing.Size(1388, 56)
        Me.grpMarken.TabIndex = 3
        Me.grpMarken.TabStop = False
        Me.grpMarken.Text = "Marken"
        '
        'pbxMarke5
        '
        Me.pbxMarke5.BackgroundImage = Global.My.Resources.Resources.Wavebreaker
        Me.pbxMarke5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxMarke5.Location = New System.Drawing.Point(643, 14)
        Me.pbxMarke5.Name = "pbxMarke5"
        Me.pbxMarke5.Size = New System.Drawing.Size(142, 37)
        Me.pbxMarke5.TabIndex = 0
        Me.pbxMarke5.TabStop = False
        Me.pbxMarke5.Tag = "5"
        '
        'pbxMarke4
        '
        Me.pbxMarke4.BackgroundImage = Global.My.Resources.Resources.Opera
        Me.pbxMarke4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxMarke4.Location = New System.Drawing.Point(483, 14)
        Me.pbxMarke4.Name = "pbxMarke4"
        Me.pbxMarke4.Size = New System.Drawing.Size(142, 37)
        Me.pbxMarke4.TabIndex = 0
        Me.pbxMarke4.TabStop = False
        Me.pbxMarke4.Tag = "4"
        '
        'pbxMarke3
        '
        Me.pbxMarke3.BackgroundImage = Global.My.Resources.Resources.Olympia
        Me.pbxMarke3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxMarke3.Location = New System.Drawing.Point(325, 12)
        Me.pbxMarke3.Name = "pbxMarke3"
        Me.pbxMarke3.Size = New System.Drawing.Size(142, 37)
        Me.pbxMarke3.TabIndex = 0
        Me.pbxMarke3.TabStop = False
        Me.pbxMarke3.Tag = "3"
        '
        'pbxMarke2
        '
        Me.pbxMarke2.BackgroundImage = Global.My.Resources.Resources.Sunflair
        Me.pbxMarke2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxMarke2.Location = New System.Drawing.Point(167, 14)
        Me.pbxMarke2.Name = "pbxMarke2"
        Me.pbxMarke2.Size = New System.Drawing.Size(142, 37)
        Me.pbxMarke2.TabIndex = 0
        Me.pbxMarke2.TabStop = False
        Me.pbxMarke2.Tag = "2"
        '
        'pbxMarke1
        '
        Me.pbxMarke1.BackgroundImage = Global.My.Resources.Resources.Sunmarin
        Me.pbxMarke1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxMarke1.Location = New System.Drawing.Point(9, 14)
        Me.pbxMarke1.Name = "pbxMarke1"
        Me.pbxMarke1.Size = New System.Drawing.Size(142, 36)
        Me.pbxMarke1.TabIndex = 0
        Me.pbxMarke1.TabStop = False
        Me.pbxMarke1.Tag = "1"
        '
        'grpSOPO
        '
        Me.grpSOPO.Controls.Add(Me.dgSOPO)
        Me.grpSOPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSOPO.Location = New System.Drawing.Point(400, 360)
        Me.grpSOPO.Name = "grpSOPO"
        Me.grpSOPO.Size = New System.Drawing.Size(329, 211)
        Me.grpSOPO.TabIndex = 0
        Me.grpSOPO.TabStop = False
        Me.grpSOPO.Text = "Sonderposten"
        '
        'dgSOPO
        '
        Me.dgSOPO.DataMember = "Kunden_SOPO"
        Me.dgSOPO.DataSource = Me.DsKundenstamm
        Me.dgSOPO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSOPO.Location = New System.Drawing.Point(3, 17)
        Me.dgSOPO.MainView = Me.vwSOPO
        Me.dgSOPO.Name = "dgSOPO"
        Me.dgSOPO.Size = New System.Drawing.Size(323, 191)
        Me.dgSOPO.TabIndex = 1
        Me.dgSOPO.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwSOPO})
        '
        'vwSOPO
        '
        Me.vwSOPO.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAKBESTDAT, Me.colAPSAI, Me.colAPWAE, Me.colAKWAEKZ})
        Me.vwSOPO.GridControl = Me.dgSOPO
        Me.vwSOPO.Name = "vwSOPO"
        Me.vwSOPO.OptionsBehavior.Editable = False
        Me.vwSOPO.OptionsView.ShowFooter = True
        Me.vwSOPO.OptionsView.ShowGroupPanel = False
        Me.vwSOPO.OptionsView.ShowIndicator = False
        '
        'colAKBESTDAT
        '
        Me.colAKBESTDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colAKBESTDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKBESTDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKBESTDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKBESTDAT.Caption = "Datum"
        Me.colAKBESTDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAKBESTDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAKBESTDAT.FieldName = "AKBESTDAT"
        Me.colAKBESTDAT.Name = "colAKBESTDAT"
        Me.colAKBESTDAT.Visible = True
        Me.colAKBESTDAT.VisibleIndex = 0
        Me.colAKBESTDAT.Width = 79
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
        Me.colAPSAI.Visible = True
        Me.colAPSAI.VisibleIndex = 1
        Me.colAPSAI.Width = 53
        '
        'colAPWAE
        '
        Me.colAPWAE.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPWAE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPWAE.Caption = "Wert"
        Me.colAPWAE.DisplayFormat.FormatString = "####,##0"
        Me.colAPWAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPWAE.FieldName = "APWAE"
        Me.colAPWAE.Name = "colAPWAE"
        Me.colAPWAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APWAE", "{0:n0}")})
        Me.colAPWAE.Visible = True
        Me.colAPWAE.VisibleIndex = 2
        Me.colAPWAE.Width = 151
        '
        'colAKWAEKZ
        '
        Me.colAKWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAKWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAKWAEKZ.Caption = "Wae"
        Me.colAKWAEKZ.FieldName = "AKWAEKZ"
        Me.colAKWAEKZ.Name = "colAKWAEKZ"
        Me.colAKWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, "AKWAEKZ", "{0}")})
        Me.colAKWAEKZ.Visible = True
        Me.colAKWAEKZ.VisibleIndex = 3
        Me.colAKWAEKZ.Width = 38
        '
        'tabKD_MyInfo
        '
        Me.tabKD_MyInfo.Location = New System.Drawing.Point(1, 25)
        Me.tabKD_MyInfo.Name = "tabKD_MyInfo"
        Me.tabKD_MyInfo.Size = New System.Drawing.Size(1390, 569)
        Me.tabKD_MyInfo.TabIndex = 2
        Me.tabKD_MyInfo.Text = "Eigene Notizen"
        '
        'tabKD_Bemerkung
        '
        Me.tabKD_Bemerkung.CaptionText = "Bemerkung"
        Me.tabKD_Bemerkung.Controls.Add(Me.grpKundentexte)
        Me.tabKD_Bemerkung.Location = New System.Drawing.Point(1, 25)
        Me.tabKD_Bemerkung.Name = "tabKD_Bemerkung"
        Me.tabKD_Bemerkung.Size = New System.Drawing.Size(1390, 569)
        Me.tabKD_Bemerkung.TabIndex = 1
        Me.tabKD_Bemerkung.Text = "Bemerkung"
        '
        'grpKundentexte
        '
        Me.grpKundentexte.Controls.Add(Me.dgKundentext)
        Me.grpKundentexte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpKundentexte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpKundentexte.Location = New System.Drawing.Point(0, 0)
        Me.grpKundentexte.Name = "grpKundentexte"
        Me.grpKundentexte.Size = New System.Drawing.Size(1390, 569)
        Me.grpKundentexte.TabIndex = 0
        Me.grpKundentexte.TabStop = False
        Me.grpKundentexte.Text = "Interne Bemerkung"
        '
        'dgKundentext
        '
        Me.dgKundentext.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgKundentext.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.Flat
        Me.dgKundentext.ColumnInfo = resources.GetString("dgKundentext.ColumnInfo")
        Me.dgKundentext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgKundentext.Location = New System.Drawing.Point(5, 16)
        Me.dgKundentext.Name = "dgKundentext"
        Me.dgKundentext.Rows.Count = 25
        Me.dgKundentext.Rows.DefaultSize = 17
        Me.dgKundentext.Size = New System.Drawing.Size(1382, 546)
        Me.dgKundentext.StyleInfo = resources.GetString("dgKundentext.StyleInfo")
        Me.dgKundentext.TabIndex = 0
        Me.dgKundentext.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2016DarkGray
        '
        'grpAdresse
        '
        Me.grpAdresse.ContextMenuStrip = Me.menAdresse
        Me.grpAdresse.Controls.Add(Me.txtKDRCHEMAIL)
        Me.grpAdresse.Controls.Add(Me.btnKDNInfo)
        Me.grpAdresse.Controls.Add(Me.cbxDesign)
        Me.grpAdresse.Controls.Add(Me.btnStorno)
        Me.grpAdresse.Controls.Add(Me.txtKDMAIL)
        Me.grpAdresse.Controls.Add(Me.btnDrucken)
        Me.grpAdresse.Controls.Add(Me.btnKundendatenblatt)
        Me.grpAdresse.Controls.Add(Me.txtKDURL)
        Me.grpAdresse.Controls.Add(Me.lblWWW)
        Me.grpAdresse.Controls.Add(Me.lblRCHMail)
        Me.grpAdresse.Controls.Add(Me.lblMail)
        Me.grpAdresse.Controls.Add(Me.txtKDLndPlzOrt)
        Me.grpAdresse.Controls.Add(Me.txtKDNAM3)
        Me.grpAdresse.Controls.Add(Me.txtKDSTR)
        Me.grpAdresse.Controls.Add(Me.txtKDNAM)
        Me.grpAdresse.Controls.Add(Me.txtKDNAM2)
        Me.grpAdresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAdresse.Location = New System.Drawing.Point(3, 0)
        Me.grpAdresse.Name = "grpAdresse"
        Me.grpAdresse.Size = New System.Drawing.Size(349, 211)
        Me.grpAdresse.TabIndex = 0
        Me.grpAdresse.TabStop = False
        Me.grpAdresse.Text = "1234567"
        '
        'menAdresse
        '
        Me.menAdresse.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menAdresseCopy})
        Me.menAdresse.Name = "dgContextMenuStrip"
        Me.menAdresse.Size = New System.Drawing.Size(209, 26)
        '
        'menAdresseCopy
        '
        Me.menAdresseCopy.Name = "menAdresseCopy"
        Me.menAdresseCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.menAdresseCopy.Size = New System.Drawing.Size(208, 22)
        Me.menAdresseCopy.Text = "Adresse kopieren"
        '
        'txtKDRCHEMAIL
        '
        Me.txtKDRCHEMAIL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKDRCHEMAIL.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDRCHEMAIL.Location = New System.Drawing.Point(71, 144)
        Me.txtKDRCHEMAIL.Name = "txtKDRCHEMAIL"
        Me.txtKDRCHEMAIL.Size = New System.Drawing.Size(272, 17)
        Me.txtKDRCHEMAIL.TabIndex = 40
        '
        'btnKDNInfo
        '
        Me.btnKDNInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKDNInfo.AutoSize = True
        Me.btnKDNInfo.BackColor = System.Drawing.Color.Transparent
        Me.btnKDNInfo.BackgroundImage = Global.My.Resources.Resources.note
        Me.btnKDNInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnKDNInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnKDNInfo.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.btnKDNInfo.FlatAppearance.BorderSize = 0
        Me.btnKDNInfo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnKDNInfo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnKDNInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKDNInfo.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKDNInfo.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnKDNInfo.Location = New System.Drawing.Point(280, 146)
        Me.btnKDNInfo.Name = "btnKDNInfo"
        Me.btnKDNInfo.Size = New System.Drawing.Size(72, 71)
        Me.btnKDNInfo.TabIndex = 48
        Me.btnKDNInfo.Text = "Info"
        Me.btnKDNInfo.UseVisualStyleBackColor = False
        '
        'cbxDesign
        '
        Me.cbxDesign.AutoSize = True
        Me.cbxDesign.Location = New System.Drawing.Point(245, 182)
        Me.cbxDesign.Name = "cbxDesign"
        Me.cbxDesign.Size = New System.Drawing.Size(15, 14)
        Me.cbxDesign.TabIndex = 49
        Me.cbxDesign.UseVisualStyleBackColor = True
        '
        'txtKDMAIL
        '
        Me.txtKDMAIL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKDMAIL.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDMAIL.Location = New System.Drawing.Point(71, 126)
        Me.txtKDMAIL.Name = "txtKDMAIL"
        Me.txtKDMAIL.Size = New System.Drawing.Size(272, 17)
        Me.txtKDMAIL.TabIndex = 40
        '
        'btnDrucken
        '
        Me.btnDrucken.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDrucken.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDrucken.Location = New System.Drawing.Point(169, 178)
        Me.btnDrucken.Name = "btnDrucken"
        Me.btnDrucken.Size = New System.Drawing.Size(94, 28)
        Me.btnDrucken.TabIndex = 42
        Me.btnDrucken.Text = "Drucken"
        '
        'btnKundendatenblatt
        '
        Me.btnKundendatenblatt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnKundendatenblatt.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKundendatenblatt.Location = New System.Drawing.Point(69, 178)
        Me.btnKundendatenblatt.Name = "btnKundendatenblatt"
        Me.btnKundendatenblatt.Size = New System.Drawing.Size(94, 28)
        Me.btnKundendatenblatt.TabIndex = 42
        Me.btnKundendatenblatt.Text = "Stammblatt"
        '
        'txtKDURL
        '
        Me.txtKDURL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKDURL.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDURL.Location = New System.Drawing.Point(71, 108)
        Me.txtKDURL.Name = "txtKDURL"
        Me.txtKDURL.Size = New System.Drawing.Size(272, 17)
        Me.txtKDURL.TabIndex = 41
        '
        'lblWWW
        '
        Me.lblWWW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWWW.Location = New System.Drawing.Point(2, 110)
        Me.lblWWW.Name = "lblWWW"
        Me.lblWWW.Size = New System.Drawing.Size(64, 15)
        Me.lblWWW.TabIndex = 34
        Me.lblWWW.Text = "Http:\\"
        Me.lblWWW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRCHMail
        '
        Me.lblRCHMail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCHMail.Location = New System.Drawing.Point(2, 146)
        Me.lblRCHMail.Name = "lblRCHMail"
        Me.lblRCHMail.Size = New System.Drawing.Size(64, 15)
        Me.lblRCHMail.TabIndex = 36
        Me.lblRCHMail.Text = "Rechnung"
        Me.lblRCHMail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMail
        '
        Me.lblMail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMail.Location = New System.Drawing.Point(2, 127)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(64, 15)
        Me.lblMail.TabIndex = 36
        Me.lblMail.Text = "E-Mail"
        Me.lblMail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKDLndPlzOrt
        '
        Me.txtKDLndPlzOrt.BackColor = System.Drawing.Color.White
        Me.txtKDLndPlzOrt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKDLndPlzOrt.ContextMenuStrip = Me.menAdresse
        Me.txtKDLndPlzOrt.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDLndPlzOrt.Location = New System.Drawing.Point(12, 89)
        Me.txtKDLndPlzOrt.Name = "txtKDLndPlzOrt"
        Me.txtKDLndPlzOrt.ReadOnly = True
        Me.txtKDLndPlzOrt.Size = New System.Drawing.Size(317, 18)
        Me.txtKDLndPlzOrt.TabIndex = 8
        '
        'txtKDNAM3
        '
        Me.txtKDNAM3.BackColor = System.Drawing.Color.White
        Me.txtKDNAM3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKDNAM3.ContextMenuStrip = Me.menAdresse
        Me.txtKDNAM3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDNAM3.Location = New System.Drawing.Point(12, 55)
        Me.txtKDNAM3.Name = "txtKDNAM3"
        Me.txtKDNAM3.ReadOnly = True
        Me.txtKDNAM3.Size = New System.Drawing.Size(317, 18)
        Me.txtKDNAM3.TabIndex = 7
        '
        'txtKDSTR
        '
        Me.txtKDSTR.BackColor = System.Drawing.Color.White
        Me.txtKDSTR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKDSTR.ContextMenuStrip = Me.menAdresse
        Me.txtKDSTR.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDSTR.Location = New System.Drawing.Point(12, 72)
        Me.txtKDSTR.Name = "txtKDSTR"
        Me.txtKDSTR.ReadOnly = True
        Me.txtKDSTR.Size = New System.Drawing.Size(317, 18)
        Me.txtKDSTR.TabIndex = 7
        '
        'txtKDNAM
        '
        Me.txtKDNAM.BackColor = System.Drawing.Color.White
        Me.txtKDNAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKDNAM.ContextMenuStrip = Me.menAdresse
        Me.txtKDNAM.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDNAM.Location = New System.Drawing.Point(12, 21)
        Me.txtKDNAM.Name = "txtKDNAM"
        Me.txtKDNAM.ReadOnly = True
        Me.txtKDNAM.Size = New System.Drawing.Size(317, 18)
        Me.txtKDNAM.TabIndex = 7
        '
        'txtKDNAM2
        '
        Me.txtKDNAM2.BackColor = System.Drawing.Color.White
        Me.txtKDNAM2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKDNAM2.ContextMenuStrip = Me.menAdresse
        Me.txtKDNAM2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDNAM2.Location = New System.Drawing.Point(12, 38)
        Me.txtKDNAM2.Name = "txtKDNAM2"
        Me.txtKDNAM2.ReadOnly = True
        Me.txtKDNAM2.Size = New System.Drawing.Size(317, 18)
        Me.txtKDNAM2.TabIndex = 7
        '
        'tabB2B
        '
        Me.tabB2B.Location = New System.Drawing.Point(4, 26)
        Me.tabB2B.Name = "tabB2B"
        Me.tabB2B.Size = New System.Drawing.Size(1392, 820)
        Me.tabB2B.TabIndex = 19
        Me.tabB2B.Text = "B2B"
        Me.tabB2B.UseVisualStyleBackColor = True
        '
        'tabPRL
        '
        Me.tabPRL.Location = New System.Drawing.Point(4, 26)
        Me.tabPRL.Name = "tabPRL"
        Me.tabPRL.Size = New System.Drawing.Size(1392, 820)
        Me.tabPRL.TabIndex = 20
        Me.tabPRL.Text = "Preislisten"
        Me.tabPRL.UseVisualStyleBackColor = True
        '
        'tabCDH
        '
        Me.tabCDH.Location = New System.Drawing.Point(4, 26)
        Me.tabCDH.Name = "tabCDH"
        Me.tabCDH.Size = New System.Drawing.Size(1392, 820)
        Me.tabCDH.TabIndex = 13
        Me.tabCDH.Text = "CDH"
        Me.tabCDH.UseVisualStyleBackColor = True
        '
        'tabWWW
        '
        Me.tabWWW.Location = New System.Drawing.Point(4, 26)
        Me.tabWWW.Name = "tabWWW"
        Me.tabWWW.Size = New System.Drawing.Size(1392, 820)
        Me.tabWWW.TabIndex = 15
        Me.tabWWW.Text = "www"
        Me.tabWWW.UseVisualStyleBackColor = True
        '
        'tabGoogle
        '
        Me.tabGoogle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.tabGoogle.Location = New System.Drawing.Point(4, 26)
        Me.tabGoogle.Name = "tabGoogle"
        Me.tabGoogle.Size = New System.Drawing.Size(1392, 820)
        Me.tabGoogle.TabIndex = 14
        Me.tabGoogle.Text = "Google"
        Me.tabGoogle.UseVisualStyleBackColor = True
        '
        'tabAuftrag
        '
        Me.tabAuftrag.Location = New System.Drawing.Point(4, 26)
        Me.tabAuftrag.Name = "tabAuftrag"
        Me.tabAuftrag.Size = New System.Drawing.Size(1392, 820)
        Me.tabAuftrag.TabIndex = 0
        Me.tabAuftrag.Text = "Aufträge"
        Me.tabAuftrag.UseVisualStyleBackColor = True
        '
        'tabLieferung
        '
        Me.tabLieferung.Location = New System.Drawing.Point(4, 26)
        Me.tabLieferung.Name = "tabLieferung"
        Me.tabLieferung.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLieferung.Size = New System.Drawing.Size(1392, 820)
        Me.tabLieferung.TabIndex = 18
        Me.tabLieferung.Text = "Lieferung"
        Me.tabLieferung.UseVisualStyleBackColor = True
        '
        'tabRechnung
        '
        Me.tabRechnung.Location = New System.Drawing.Point(4, 26)
        Me.tabRechnung.Name = "tabRechnung"
        Me.tabRechnung.Size = New System.Drawing.Size(1392, 820)
        Me.tabRechnung.TabIndex = 1
        Me.tabRechnung.Text = "Rechnungen"
        Me.tabRechnung.UseVisualStyleBackColor = True
        '
        'tabOffeneAufPos
        '
        Me.tabOffeneAufPos.Location = New System.Drawing.Point(4, 26)
        Me.tabOffeneAufPos.Name = "tabOffeneAufPos"
        Me.tabOffeneAufPos.Size = New System.Drawing.Size(1392, 820)
        Me.tabOffeneAufPos.TabIndex = 8
        Me.tabOffeneAufPos.Text = "Offene Aufträge"
        Me.tabOffeneAufPos.UseVisualStyleBackColor = True
        '
        'tabAufPosDel
        '
        Me.tabAufPosDel.Location = New System.Drawing.Point(4, 26)
        Me.tabAufPosDel.Name = "tabAufPosDel"
        Me.tabAufPosDel.Size = New System.Drawing.Size(1392, 820)
        Me.tabAufPosDel.TabIndex = 21
        Me.tabAufPosDel.Text = "Gelöschte Aufträge"
        Me.tabAufPosDel.UseVisualStyleBackColor = True
        '
        'tabWerbung
        '
        Me.tabWerbung.Location = New System.Drawing.Point(4, 26)
        Me.tabWerbung.Name = "tabWerbung"
        Me.tabWerbung.Size = New System.Drawing.Size(1392, 820)
        Me.tabWerbung.TabIndex = 16
        Me.tabWerbung.Text = "Werbung"
        Me.tabWerbung.UseVisualStyleBackColor = True
        '
        'tabFibu
        '
        Me.tabFibu.Location = New System.Drawing.Point(4, 26)
        Me.tabFibu.Name = "tabFibu"
        Me.tabFibu.Size = New System.Drawing.Size(1392, 820)
        Me.tabFibu.TabIndex = 17
        Me.tabFibu.Text = "Offene Posten"
        Me.tabFibu.UseVisualStyleBackColor = True
        '
        'tabRetouren
        '
        Me.tabRetouren.Location = New System.Drawing.Point(4, 26)
        Me.tabRetouren.Name = "tabRetouren"
        Me.tabRetouren.Size = New System.Drawing.Size(1392, 820)
        Me.tabRetouren.TabIndex = 2
        Me.tabRetouren.Text = "Retouren"
        Me.tabRetouren.UseVisualStyleBackColor = True
        '
        'tabCharts
        '
        Me.tabCharts.Location = New System.Drawing.Point(4, 26)
        Me.tabCharts.Name = "tabCharts"
        Me.tabCharts.Size = New System.Drawing.Size(1392, 820)
        Me.tabCharts.TabIndex = 12
        Me.tabCharts.Text = "Charts"
        Me.tabCharts.UseVisualStyleBackColor = True
        '
        'LL
        '
        Me.LL.AutoPrinterSettingsStream = Nothing
        Me.LL.AutoProjectStream = Nothing
        Me.LL.DataBindingMode = combit.Reporting.DataBindingMode.UnboundIdapi
        Me.LL.DrilldownAvailable = True
        Me.LL.EMFResolution = 100
        Me.LL.FileRepository = Nothing
        Me.LL.GenericMaximumRecordCount = -1
        Me.LL.LockNextChar = 8288
        Me.LL.MaxRTFVersion = 65280
        Me.LL.PhantomSpace = 8203
        Me.LL.PreviewControl = Nothing
        Me.LL.Printerless = False
        Me.LL.Unit = combit.Reporting.LlUnits.Pixels
        Me.LL.UseHardwareCopiesForLabels = False
        Me.LL.UseTableSchemaForDesignMode = False
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(350, 193)
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(74, 13)
        '
        'radART_AIS
        '
        Me.radART_AIS.AutoSize = True
        Me.radART_AIS.BackColor = System.Drawing.Color.Transparent
        Me.radART_AIS.Location = New System.Drawing.Point(715, 6)
        Me.radART_AIS.Name = "radART_AIS"
        Me.radART_AIS.Size = New System.Drawing.Size(43, 19)
        Me.radART_AIS.TabIndex = 10
        Me.radART_AIS.Text = "AIS"
        Me.radART_AIS.UseVisualStyleBackColor = False
        '
        'radART_EDI
        '
        Me.radART_EDI.AutoSize = True
        Me.radART_EDI.BackColor = System.Drawing.Color.Transparent
        Me.radART_EDI.Location = New System.Drawing.Point(868, 6)
        Me.radART_EDI.Name = "radART_EDI"
        Me.radART_EDI.Size = New System.Drawing.Size(45, 19)
        Me.radART_EDI.TabIndex = 10
        Me.radART_EDI.Text = "EDI"
        Me.radART_EDI.UseVisualStyleBackColor = False
        '
        'radART_CUYL
        '
        Me.radART_CUYL.AutoSize = True
        Me.radART_CUYL.BackColor = System.Drawing.Color.Transparent
        Me.radART_CUYL.Location = New System.Drawing.Point(554, 6)
        Me.radART_CUYL.Name = "radART_CUYL"
        Me.radART_CUYL.Size = New System.Drawing.Size(57, 19)
        Me.radART_CUYL.TabIndex = 8
        Me.radART_CUYL.Text = "CUYL"
        Me.radART_CUYL.UseVisualStyleBackColor = False
        '
        'radART_WEI
        '
        Me.radART_WEI.AutoSize = True
        Me.radART_WEI.BackColor = System.Drawing.Color.Transparent
        Me.radART_WEI.Location = New System.Drawing.Point(444, 6)
        Me.radART_WEI.Name = "radART_WEI"
        Me.radART_WEI.Size = New System.Drawing.Size(56, 19)
        Me.radART_WEI.TabIndex = 8
        Me.radART_WEI.Text = "Basic"
        Me.radART_WEI.UseVisualStyleBackColor = False
        '
        'ctlKD_Kunde
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.tabKD)
        Me.Name = "ctlKD_Kunde"
        Me.Size = New System.Drawing.Size(1400, 850)
        Me.menMenu.ResumeLayout(False)
        Me.tabKD.ResumeLayout(False)
        Me.tabAllgemein.ResumeLayout(False)
        CType(Me.lcAllgemein, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcAllgemein.ResumeLayout(False)
        CType(Me.lcgAllgemein, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKPANSPR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTelefon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKundengruppe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciVerband, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSonderposten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRabatt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciZahlungsbedingung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciValuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcFinanzstatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcFinanzstatus.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKFOFFEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKFMAHNST1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKFMAHNST2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKFGUTHABEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKFLMAHNDAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSTATUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKPUID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKFMAHNST3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FibuSeparator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWKZ.ResumeLayout(False)
        CType(Me.dgWKZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwWKZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabKD_Allgemein, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKD_Allgemein.ResumeLayout(False)
        Me.tabKD_Uebersicht.ResumeLayout(False)
        Me.grpUebersicht.ResumeLayout(False)
        Me.grpEinheit.ResumeLayout(False)
        Me.grpEinheit.PerformLayout()
        Me.grpArtSelect.ResumeLayout(False)
        Me.grpArtSelect.PerformLayout()
        CType(Me.dgKD_Uebersicht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMarken.ResumeLayout(False)
        CType(Me.pbxMarke5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMarke4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMarke3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMarke2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMarke1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSOPO.ResumeLayout(False)
        CType(Me.dgSOPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwSOPO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKD_Bemerkung.ResumeLayout(False)
        Me.grpKundentexte.ResumeLayout(False)
        CType(Me.dgKundentext, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAdresse.ResumeLayout(False)
        Me.grpAdresse.PerformLayout()
        Me.menAdresse.ResumeLayout(False)
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
