' Designer part of the order-entry control: creates and lays out every control its code uses.
Namespace AIS
Partial Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabBestellung = New System.Windows.Forms.TabControl()
        Me.tpBstKopf = New System.Windows.Forms.TabPage()
        Me.tpBstPos = New System.Windows.Forms.TabPage()
        Me.tpBstEnde = New System.Windows.Forms.TabPage()
        Me.lblBestellung = New System.Windows.Forms.Label()
        Me.lblSale = New System.Windows.Forms.Label()
        Me.lblSaison = New System.Windows.Forms.Label()
        Me.cbxSAI = New System.Windows.Forms.ComboBox()
        Me.lblPBR = New System.Windows.Forms.Label()
        Me.cbxPBR = New System.Windows.Forms.ComboBox()
        Me.lblKdn = New System.Windows.Forms.Label()
        Me.cbxKDNR = New C1.Win.C1List.C1Combo()
        Me.K_KDN = New System.Windows.Forms.Label()
        Me.lblB2B = New System.Windows.Forms.Label()
        Me.btnKunde = New System.Windows.Forms.Button()
        Me.btnKDNInfo = New System.Windows.Forms.Button()
        Me.btnKundeNEU = New System.Windows.Forms.Button()
        Me.btnLetzteKDN = New System.Windows.Forms.Button()
        Me.btnKundendatenblatt = New System.Windows.Forms.Button()
        Me.lblKDVerbund = New System.Windows.Forms.Label()
        Me.lblRechnungsanschrift = New System.Windows.Forms.Label()
        Me.K_rchnam = New System.Windows.Forms.Label()
        Me.K_rchnam2 = New System.Windows.Forms.Label()
        Me.K_rchnam3 = New System.Windows.Forms.Label()
        Me.K_rchstr = New System.Windows.Forms.Label()
        Me.K_rchlnd = New System.Windows.Forms.Label()
        Me.K_rchplz = New System.Windows.Forms.Label()
        Me.K_rchort = New System.Windows.Forms.Label()
        Me.lblVersandadresse = New System.Windows.Forms.Label()
        Me.K_VSA_Nam = New System.Windows.Forms.Label()
        Me.K_VSA_Nam2 = New System.Windows.Forms.Label()
        Me.K_VSA_Nam3 = New System.Windows.Forms.Label()
        Me.K_VSA_Str = New System.Windows.Forms.Label()
        Me.K_VSA_Lnd = New System.Windows.Forms.Label()
        Me.K_VSA_Plz = New System.Windows.Forms.Label()
        Me.K_VSA_Ort = New System.Windows.Forms.Label()
        Me.lblAnsprechpartner = New System.Windows.Forms.Label()
        Me.K_Ansprech = New System.Windows.Forms.Label()
        Me.lblTelefon = New System.Windows.Forms.Label()
        Me.K_Tel = New System.Windows.Forms.Label()
        Me.lblVbn = New System.Windows.Forms.Label()
        Me.K_VBN = New System.Windows.Forms.Label()
        Me.lblWWW = New System.Windows.Forms.Label()
        Me.K_www = New System.Windows.Forms.LinkLabel()
        Me.lblMail = New System.Windows.Forms.Label()
        Me.K_mail = New System.Windows.Forms.LinkLabel()
        Me.K_mail2 = New System.Windows.Forms.LinkLabel()
        Me.K_KDRCHEMAIL = New System.Windows.Forms.LinkLabel()
        Me.lblLiefertermin = New System.Windows.Forms.Label()
        Me.cbxLiefertermin = New System.Windows.Forms.ComboBox()
        Me.lblKDWTermin = New System.Windows.Forms.Label()
        Me.K_kdwdatvon = New System.Windows.Forms.DateTimePicker()
        Me.lblBISw = New System.Windows.Forms.Label()
        Me.K_kdwdatbis = New System.Windows.Forms.DateTimePicker()
        Me.cbxNachlif = New System.Windows.Forms.CheckBox()
        Me.cbxAuslifdat = New System.Windows.Forms.CheckBox()
        Me.K_auslifdat = New System.Windows.Forms.DateTimePicker()
        Me.grpHinweis = New System.Windows.Forms.GroupBox()
        Me.rtbHinweis = New System.Windows.Forms.RichTextBox()
        Me.SplitContainer = New System.Windows.Forms.SplitContainer()
        Me.btnArtikelsuche = New System.Windows.Forms.Button()
        Me.btnFlyer = New System.Windows.Forms.Button()
        Me.btnBSTInfo = New System.Windows.Forms.Button()
        Me.btnKunde2 = New System.Windows.Forms.Button()
        Me.txtScan = New System.Windows.Forms.TextBox()
        Me.cbxBSTSort = New System.Windows.Forms.ComboBox()
        Me.tvwArtikel = New System.Windows.Forms.TreeView()
        Me.PanelPosKopf = New System.Windows.Forms.Panel()
        Me.P_ART = New System.Windows.Forms.Label()
        Me.lnkName = New System.Windows.Forms.LinkLabel()
        Me.lnkHGR = New System.Windows.Forms.LinkLabel()
        Me.lnkPGR = New System.Windows.Forms.LinkLabel()
        Me.lnkEZT = New System.Windows.Forms.LinkLabel()
        Me.P_PRDEND = New System.Windows.Forms.Label()
        Me.lnkMAS = New System.Windows.Forms.LinkLabel()
        Me.lnkSER = New System.Windows.Forms.LinkLabel()
        Me.lnkALO = New System.Windows.Forms.LinkLabel()
        Me.lnkANI = New System.Windows.Forms.LinkLabel()
        Me.lnkBLU = New System.Windows.Forms.LinkLabel()
        Me.lnkBLW = New System.Windows.Forms.LinkLabel()
        Me.lnkBUN = New System.Windows.Forms.LinkLabel()
        Me.lnkETH = New System.Windows.Forms.LinkLabel()
        Me.lnkFOT = New System.Windows.Forms.LinkLabel()
        Me.lnkGRA = New System.Windows.Forms.LinkLabel()
        Me.lnkKAR = New System.Windows.Forms.LinkLabel()
        Me.lnkMARI = New System.Windows.Forms.LinkLabel()
        Me.lnkPAI = New System.Windows.Forms.LinkLabel()
        Me.lnkPLA = New System.Windows.Forms.LinkLabel()
        Me.lnkSTK = New System.Windows.Forms.LinkLabel()
        Me.lnkSTR = New System.Windows.Forms.LinkLabel()
        Me.lnkTUP = New System.Windows.Forms.LinkLabel()
        Me.lnkMAR = New System.Windows.Forms.LinkLabel()
        Me.lnkFLY = New System.Windows.Forms.LinkLabel()
        Me.lnkBEA = New System.Windows.Forms.LinkLabel()
        Me.lnkSCH = New System.Windows.Forms.LinkLabel()
        Me.lnkSCH2 = New System.Windows.Forms.LinkLabel()
        Me.lnkKatSeite = New System.Windows.Forms.LinkLabel()
        Me.lnkRang = New System.Windows.Forms.LinkLabel()
        Me.lnkBigSize = New System.Windows.Forms.LinkLabel()
        Me.lnkCupA = New System.Windows.Forms.LinkLabel()
        Me.lnkCupGH = New System.Windows.Forms.LinkLabel()
        Me.lnkUNI = New System.Windows.Forms.LinkLabel()
        Me.lnkNOS = New System.Windows.Forms.LinkLabel()
        Me.lnkCAB = New System.Windows.Forms.LinkLabel()
        Me.lnkCUL = New System.Windows.Forms.LinkLabel()
        Me.lnkLiefertermin = New System.Windows.Forms.LinkLabel()
        Me.lnkQual1 = New System.Windows.Forms.LinkLabel()
        Me.lnkQual2 = New System.Windows.Forms.LinkLabel()
        Me.lnkQual3 = New System.Windows.Forms.LinkLabel()
        Me.lnkMatZus = New System.Windows.Forms.LinkLabel()
        Me.lnkBAN = New System.Windows.Forms.LinkLabel()
        Me.lnkTRI = New System.Windows.Forms.LinkLabel()
        Me.lnkPUP = New System.Windows.Forms.LinkLabel()
        Me.lnkBUS = New System.Windows.Forms.LinkLabel()
        Me.lnkBLA = New System.Windows.Forms.LinkLabel()
        Me.lnkSCL = New System.Windows.Forms.LinkLabel()
        Me.lnkHSC = New System.Windows.Forms.LinkLabel()
        Me.lnkBUE = New System.Windows.Forms.LinkLabel()
        Me.lnkIBU = New System.Windows.Forms.LinkLabel()
        Me.lnkHUE = New System.Windows.Forms.LinkLabel()
        Me.lnkTSL = New System.Windows.Forms.LinkLabel()
        Me.lnkVSH = New System.Windows.Forms.LinkLabel()
        Me.lnkHBU = New System.Windows.Forms.LinkLabel()
        Me.lnkTRV = New System.Windows.Forms.LinkLabel()
        Me.lnkTAU = New System.Windows.Forms.LinkLabel()
        Me.lnkTAB = New System.Windows.Forms.LinkLabel()
        Me.lnkTWA = New System.Windows.Forms.LinkLabel()
        Me.lnkSPC = New System.Windows.Forms.LinkLabel()
        Me.lnkSUC = New System.Windows.Forms.LinkLabel()
        Me.lnkSTU = New System.Windows.Forms.LinkLabel()
        Me.lnkHST = New System.Windows.Forms.LinkLabel()
        Me.lnkHRU = New System.Windows.Forms.LinkLabel()
        Me.lnkTRU = New System.Windows.Forms.LinkLabel()
        Me.lnkKRU = New System.Windows.Forms.LinkLabel()
        Me.lnkSRU = New System.Windows.Forms.LinkLabel()
        Me.lnkKMV = New System.Windows.Forms.LinkLabel()
        Me.lblSET = New System.Windows.Forms.Label()
        Me.cbxSET = New System.Windows.Forms.ComboBox()
        Me.P_ArtBSTTxt = New System.Windows.Forms.TextBox()
        Me.btnARTInfo = New System.Windows.Forms.Button()
        Me.btnPOSLoeschen = New System.Windows.Forms.Button()
        Me.P_Artbez = New System.Windows.Forms.Label()
        Me.fgAuf = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.pbxBild = New System.Windows.Forms.PictureBox()
        Me.btn360 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSerie = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRotate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLBSofort = New System.Windows.Forms.Button()
        Me.btnLBTermin = New System.Windows.Forms.Button()
        Me.btnLBUpdate = New System.Windows.Forms.Button()
        Me.lvwArtikel = New System.Windows.Forms.ListView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.K_aew = New System.Windows.Forms.ComboBox()
        Me.lblKDAufNr = New System.Windows.Forms.Label()
        Me.K_kdaufnr = New System.Windows.Forms.TextBox()
        Me.lblBestelltext = New System.Windows.Forms.Label()
        Me.K_TXT1 = New System.Windows.Forms.TextBox()
        Me.K_TXT2 = New System.Windows.Forms.TextBox()
        Me.K_TXT3 = New System.Windows.Forms.TextBox()
        Me.K_Zusatz = New System.Windows.Forms.CheckBox()
        Me.K_gAuslieferung = New System.Windows.Forms.CheckBox()
        Me.cbxValdat = New System.Windows.Forms.RadioButton()
        Me.K_valdat = New System.Windows.Forms.DateTimePicker()
        Me.cbxValtage = New System.Windows.Forms.RadioButton()
        Me.K_valtage = New System.Windows.Forms.TextBox()
        Me.cbxManTfr = New System.Windows.Forms.CheckBox()
        Me.cbxManPrc = New System.Windows.Forms.CheckBox()
        Me.txtManPrc = New System.Windows.Forms.TextBox()
        Me.cbxNeulif = New System.Windows.Forms.CheckBox()
        Me.lblLieferanschrift = New System.Windows.Forms.Label()
        Me.cbxLieferadresse = New System.Windows.Forms.ComboBox()
        Me.K_lifnam = New System.Windows.Forms.TextBox()
        Me.K_lifnam2 = New System.Windows.Forms.TextBox()
        Me.K_lifstr = New System.Windows.Forms.TextBox()
        Me.K_liflnd = New System.Windows.Forms.TextBox()
        Me.K_lifplz = New System.Windows.Forms.TextBox()
        Me.K_lifort = New System.Windows.Forms.TextBox()
        Me.K_Werbung = New System.Windows.Forms.CheckBox()
        Me.dgWerbung = New DevExpress.XtraGrid.GridControl()
        Me.btnBSTInfo2 = New System.Windows.Forms.Button()
        Me.btnBSTStatistik = New System.Windows.Forms.Button()
        Me.btnSpeichern = New System.Windows.Forms.Button()
        Me.btnAbbrechen = New System.Windows.Forms.Button()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.C1SuperTooltip2 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.C1SuperTooltip3 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.imlArtikel = New System.Windows.Forms.ImageList(Me.components)
        Me.menListen = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menListeLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.menListeSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DsBestellung1 = New AIS.dsBestellung()
        Me.vwWerbung = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMAKUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colARMAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFARBE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLIEFDATVON = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager = New DevExpress.XtraBars.BarManager()
        Me.radMenu360 = New DevExpress.XtraBars.Ribbon.RadialMenu()
        Me.radMenuSerie = New DevExpress.XtraBars.Ribbon.RadialMenu()
        Me.btn360_Front = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_Left = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_Right = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_Rear = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_Side = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_Rotate = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_ZoomIn = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_ZoomOut = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_Next = New DevExpress.XtraBars.BarButtonItem()
        Me.btn360_Prev = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSerie_Next = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSerie_Prev = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKaufen = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgAuf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgWerbung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBestellung1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBestellung.SuspendLayout()
        Me.tpBstKopf.SuspendLayout()
        Me.tpBstPos.SuspendLayout()
        Me.tpBstEnde.SuspendLayout()
        Me.grpHinweis.SuspendLayout()
        Me.PanelPosKopf.SuspendLayout()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        Me.menListen.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabBestellung
        '
        Me.tabBestellung.Controls.Add(Me.tpBstKopf)
        Me.tabBestellung.Controls.Add(Me.tpBstPos)
        Me.tabBestellung.Controls.Add(Me.tpBstEnde)
        Me.tabBestellung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBestellung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.tabBestellung.Location = New System.Drawing.Point(0, 0)
        Me.tabBestellung.Name = "tabBestellung"
        Me.tabBestellung.Size = New System.Drawing.Size(1280, 760)
        Me.tabBestellung.TabIndex = 0
        '
        'tpBstKopf
        '
        Me.tpBstKopf.Controls.Add(Me.grpHinweis)
        Me.tpBstKopf.Controls.Add(Me.K_auslifdat)
        Me.tpBstKopf.Controls.Add(Me.cbxAuslifdat)
        Me.tpBstKopf.Controls.Add(Me.cbxNachlif)
        Me.tpBstKopf.Controls.Add(Me.K_kdwdatbis)
        Me.tpBstKopf.Controls.Add(Me.lblBISw)
        Me.tpBstKopf.Controls.Add(Me.K_kdwdatvon)
        Me.tpBstKopf.Controls.Add(Me.lblKDWTermin)
        Me.tpBstKopf.Controls.Add(Me.cbxLiefertermin)
        Me.tpBstKopf.Controls.Add(Me.lblLiefertermin)
        Me.tpBstKopf.Controls.Add(Me.K_KDRCHEMAIL)
        Me.tpBstKopf.Controls.Add(Me.K_mail2)
        Me.tpBstKopf.Controls.Add(Me.K_mail)
        Me.tpBstKopf.Controls.Add(Me.lblMail)
        Me.tpBstKopf.Controls.Add(Me.K_www)
        Me.tpBstKopf.Controls.Add(Me.lblWWW)
        Me.tpBstKopf.Controls.Add(Me.K_VBN)
        Me.tpBstKopf.Controls.Add(Me.lblVbn)
        Me.tpBstKopf.Controls.Add(Me.K_Tel)
        Me.tpBstKopf.Controls.Add(Me.lblTelefon)
        Me.tpBstKopf.Controls.Add(Me.K_Ansprech)
        Me.tpBstKopf.Controls.Add(Me.lblAnsprechpartner)
        Me.tpBstKopf.Controls.Add(Me.K_VSA_Ort)
        Me.tpBstKopf.Controls.Add(Me.K_VSA_Plz)
        Me.tpBstKopf.Controls.Add(Me.K_VSA_Lnd)
        Me.tpBstKopf.Controls.Add(Me.K_VSA_Str)
        Me.tpBstKopf.Controls.Add(Me.K_VSA_Nam3)
        Me.tpBstKopf.Controls.Add(Me.K_VSA_Nam2)
        Me.tpBstKopf.Controls.Add(Me.K_VSA_Nam)
        Me.tpBstKopf.Controls.Add(Me.lblVersandadresse)
        Me.tpBstKopf.Controls.Add(Me.K_rchort)
        Me.tpBstKopf.Controls.Add(Me.K_rchplz)
        Me.tpBstKopf.Controls.Add(Me.K_rchlnd)
        Me.tpBstKopf.Controls.Add(Me.K_rchstr)
        Me.tpBstKopf.Controls.Add(Me.K_rchnam3)
        Me.tpBstKopf.Controls.Add(Me.K_rchnam2)
        Me.tpBstKopf.Controls.Add(Me.K_rchnam)
        Me.tpBstKopf.Controls.Add(Me.lblRechnungsanschrift)
        Me.tpBstKopf.Controls.Add(Me.lblKDVerbund)
        Me.tpBstKopf.Controls.Add(Me.btnKundendatenblatt)
        Me.tpBstKopf.Controls.Add(Me.btnLetzteKDN)
        Me.tpBstKopf.Controls.Add(Me.btnKundeNEU)
        Me.tpBstKopf.Controls.Add(Me.btnKDNInfo)
        Me.tpBstKopf.Controls.Add(Me.btnKunde)
        Me.tpBstKopf.Controls.Add(Me.lblB2B)
        Me.tpBstKopf.Controls.Add(Me.K_KDN)
        Me.tpBstKopf.Controls.Add(Me.cbxKDNR)
        Me.tpBstKopf.Controls.Add(Me.lblKdn)
        Me.tpBstKopf.Controls.Add(Me.cbxPBR)
        Me.tpBstKopf.Controls.Add(Me.lblPBR)
        Me.tpBstKopf.Controls.Add(Me.cbxSAI)
        Me.tpBstKopf.Controls.Add(Me.lblSaison)
        Me.tpBstKopf.Controls.Add(Me.lblSale)
        Me.tpBstKopf.Controls.Add(Me.lblBestellung)
        Me.tpBstKopf.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBstKopf.UseVisualStyleBackColor = True
        Me.tpBstKopf.Location = New System.Drawing.Point(4, 25)
        Me.tpBstKopf.Name = "tpBstKopf"
        Me.tpBstKopf.Size = New System.Drawing.Size(1272, 731)
        Me.tpBstKopf.TabIndex = 1
        Me.tpBstKopf.Text = "Bestellung->"
        '
        'tpBstPos
        '
        Me.tpBstPos.Controls.Add(Me.SplitContainer)
        Me.tpBstPos.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBstPos.UseVisualStyleBackColor = True
        Me.tpBstPos.Location = New System.Drawing.Point(4, 25)
        Me.tpBstPos.Name = "tpBstPos"
        Me.tpBstPos.Size = New System.Drawing.Size(1272, 731)
        Me.tpBstPos.TabIndex = 2
        Me.tpBstPos.Text = "Positionen->"
        '
        'tpBstEnde
        '
        Me.tpBstEnde.Controls.Add(Me.btnAbbrechen)
        Me.tpBstEnde.Controls.Add(Me.btnSpeichern)
        Me.tpBstEnde.Controls.Add(Me.btnBSTStatistik)
        Me.tpBstEnde.Controls.Add(Me.btnBSTInfo2)
        Me.tpBstEnde.Controls.Add(Me.dgWerbung)
        Me.tpBstEnde.Controls.Add(Me.K_Werbung)
        Me.tpBstEnde.Controls.Add(Me.K_lifort)
        Me.tpBstEnde.Controls.Add(Me.K_lifplz)
        Me.tpBstEnde.Controls.Add(Me.K_liflnd)
        Me.tpBstEnde.Controls.Add(Me.K_lifstr)
        Me.tpBstEnde.Controls.Add(Me.K_lifnam2)
        Me.tpBstEnde.Controls.Add(Me.K_lifnam)
        Me.tpBstEnde.Controls.Add(Me.cbxLieferadresse)
        Me.tpBstEnde.Controls.Add(Me.lblLieferanschrift)
        Me.tpBstEnde.Controls.Add(Me.cbxNeulif)
        Me.tpBstEnde.Controls.Add(Me.txtManPrc)
        Me.tpBstEnde.Controls.Add(Me.cbxManPrc)
        Me.tpBstEnde.Controls.Add(Me.cbxManTfr)
        Me.tpBstEnde.Controls.Add(Me.K_valtage)
        Me.tpBstEnde.Controls.Add(Me.cbxValtage)
        Me.tpBstEnde.Controls.Add(Me.K_valdat)
        Me.tpBstEnde.Controls.Add(Me.cbxValdat)
        Me.tpBstEnde.Controls.Add(Me.K_gAuslieferung)
        Me.tpBstEnde.Controls.Add(Me.K_Zusatz)
        Me.tpBstEnde.Controls.Add(Me.K_TXT3)
        Me.tpBstEnde.Controls.Add(Me.K_TXT2)
        Me.tpBstEnde.Controls.Add(Me.K_TXT1)
        Me.tpBstEnde.Controls.Add(Me.lblBestelltext)
        Me.tpBstEnde.Controls.Add(Me.K_kdaufnr)
        Me.tpBstEnde.Controls.Add(Me.lblKDAufNr)
        Me.tpBstEnde.Controls.Add(Me.K_aew)
        Me.tpBstEnde.Controls.Add(Me.Label10)
        Me.tpBstEnde.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBstEnde.UseVisualStyleBackColor = True
        Me.tpBstEnde.Location = New System.Drawing.Point(4, 25)
        Me.tpBstEnde.Name = "tpBstEnde"
        Me.tpBstEnde.Size = New System.Drawing.Size(1272, 731)
        Me.tpBstEnde.TabIndex = 3
        Me.tpBstEnde.Text = "Fertig!"
        '
        'lblBestellung
        '
        Me.lblBestellung.AutoSize = False
        Me.lblBestellung.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblBestellung.Location = New System.Drawing.Point(20, 12)
        Me.lblBestellung.Name = "lblBestellung"
        Me.lblBestellung.Size = New System.Drawing.Size(250, 26)
        Me.lblBestellung.Text = "Bestellung"
        '
        'lblSale
        '
        Me.lblSale.AutoSize = False
        Me.lblSale.ForeColor = System.Drawing.Color.Red
        Me.lblSale.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblSale.Visible = False
        Me.lblSale.Location = New System.Drawing.Point(300, 12)
        Me.lblSale.Name = "lblSale"
        Me.lblSale.Size = New System.Drawing.Size(200, 26)
        Me.lblSale.Text = ""
        '
        'lblSaison
        '
        Me.lblSaison.AutoSize = False
        Me.lblSaison.Location = New System.Drawing.Point(20, 55)
        Me.lblSaison.Name = "lblSaison"
        Me.lblSaison.Size = New System.Drawing.Size(125, 17)
        Me.lblSaison.Text = "Saison"
        '
        'cbxSAI
        '
        Me.cbxSAI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSAI.FormattingEnabled = True
        Me.cbxSAI.Location = New System.Drawing.Point(150, 52)
        Me.cbxSAI.Name = "cbxSAI"
        Me.cbxSAI.Size = New System.Drawing.Size(300, 24)
        Me.cbxSAI.TabIndex = 1
        '
        'lblPBR
        '
        Me.lblPBR.AutoSize = False
        Me.lblPBR.Location = New System.Drawing.Point(20, 85)
        Me.lblPBR.Name = "lblPBR"
        Me.lblPBR.Size = New System.Drawing.Size(125, 17)
        Me.lblPBR.Text = "Marke"
        '
        'cbxPBR
        '
        Me.cbxPBR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPBR.FormattingEnabled = True
        Me.cbxPBR.Location = New System.Drawing.Point(150, 82)
        Me.cbxPBR.Name = "cbxPBR"
        Me.cbxPBR.Size = New System.Drawing.Size(300, 24)
        Me.cbxPBR.TabIndex = 2
        '
        'lblKdn
        '
        Me.lblKdn.AutoSize = False
        Me.lblKdn.Location = New System.Drawing.Point(20, 125)
        Me.lblKdn.Name = "lblKdn"
        Me.lblKdn.Size = New System.Drawing.Size(125, 17)
        Me.lblKdn.Text = "KundenNr"
        '
        'cbxKDNR
        '
        Me.cbxKDNR.Location = New System.Drawing.Point(150, 122)
        Me.cbxKDNR.Name = "cbxKDNR"
        Me.cbxKDNR.Size = New System.Drawing.Size(300, 24)
        Me.cbxKDNR.TabIndex = 3
        '
        'K_KDN
        '
        Me.K_KDN.AutoSize = False
        Me.K_KDN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.K_KDN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.K_KDN.Location = New System.Drawing.Point(460, 125)
        Me.K_KDN.Name = "K_KDN"
        Me.K_KDN.Size = New System.Drawing.Size(80, 17)
        Me.K_KDN.Text = ""
        '
        'lblB2B
        '
        Me.lblB2B.AutoSize = False
        Me.lblB2B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblB2B.Visible = False
        Me.lblB2B.Location = New System.Drawing.Point(545, 125)
        Me.lblB2B.Name = "lblB2B"
        Me.lblB2B.Size = New System.Drawing.Size(40, 17)
        Me.lblB2B.Text = "B2B"
        '
        'btnKunde
        '
        Me.btnKunde.BackgroundImage = Global.My.Resources.Resources.Person
        Me.btnKunde.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnKunde.UseVisualStyleBackColor = True
        Me.btnKunde.Location = New System.Drawing.Point(595, 116)
        Me.btnKunde.Name = "btnKunde"
        Me.btnKunde.Size = New System.Drawing.Size(36, 36)
        Me.btnKunde.Text = ""
        '
        'btnKDNInfo
        '
        Me.btnKDNInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnKDNInfo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnKDNInfo.UseVisualStyleBackColor = True
        Me.btnKDNInfo.Location = New System.Drawing.Point(636, 116)
        Me.btnKDNInfo.Name = "btnKDNInfo"
        Me.btnKDNInfo.Size = New System.Drawing.Size(70, 36)
        Me.btnKDNInfo.Text = ""
        '
        'btnKundeNEU
        '
        Me.btnKundeNEU.UseVisualStyleBackColor = True
        Me.btnKundeNEU.Location = New System.Drawing.Point(150, 152)
        Me.btnKundeNEU.Name = "btnKundeNEU"
        Me.btnKundeNEU.Size = New System.Drawing.Size(130, 26)
        Me.btnKundeNEU.TabIndex = 4
        Me.btnKundeNEU.Text = "neuer Kunde"
        '
        'btnLetzteKDN
        '
        Me.btnLetzteKDN.UseVisualStyleBackColor = True
        Me.btnLetzteKDN.Location = New System.Drawing.Point(285, 152)
        Me.btnLetzteKDN.Name = "btnLetzteKDN"
        Me.btnLetzteKDN.Size = New System.Drawing.Size(130, 26)
        Me.btnLetzteKDN.TabIndex = 5
        Me.btnLetzteKDN.Text = "letzter Kunde"
        '
        'btnKundendatenblatt
        '
        Me.btnKundendatenblatt.UseVisualStyleBackColor = True
        Me.btnKundendatenblatt.Location = New System.Drawing.Point(420, 152)
        Me.btnKundendatenblatt.Name = "btnKundendatenblatt"
        Me.btnKundendatenblatt.Size = New System.Drawing.Size(130, 26)
        Me.btnKundendatenblatt.TabIndex = 6
        Me.btnKundendatenblatt.Text = "Stammblatt"
        '
        'lblKDVerbund
        '
        Me.lblKDVerbund.AutoSize = False
        Me.lblKDVerbund.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblKDVerbund.Location = New System.Drawing.Point(150, 182)
        Me.lblKDVerbund.Name = "lblKDVerbund"
        Me.lblKDVerbund.Size = New System.Drawing.Size(600, 17)
        Me.lblKDVerbund.Text = ""
        '
        'lblRechnungsanschrift
        '
        Me.lblRechnungsanschrift.AutoSize = False
        Me.lblRechnungsanschrift.Location = New System.Drawing.Point(20, 210)
        Me.lblRechnungsanschrift.Name = "lblRechnungsanschrift"
        Me.lblRechnungsanschrift.Size = New System.Drawing.Size(125, 17)
        Me.lblRechnungsanschrift.Text = "Rechnungsanschrift"
        '
        'K_rchnam
        '
        Me.K_rchnam.AutoSize = False
        Me.K_rchnam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_rchnam.UseMnemonic = False
        Me.K_rchnam.Location = New System.Drawing.Point(150, 210)
        Me.K_rchnam.Name = "K_rchnam"
        Me.K_rchnam.Size = New System.Drawing.Size(350, 17)
        Me.K_rchnam.Text = ""
        '
        'K_rchnam2
        '
        Me.K_rchnam2.AutoSize = False
        Me.K_rchnam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_rchnam2.UseMnemonic = False
        Me.K_rchnam2.Location = New System.Drawing.Point(150, 228)
        Me.K_rchnam2.Name = "K_rchnam2"
        Me.K_rchnam2.Size = New System.Drawing.Size(350, 17)
        Me.K_rchnam2.Text = ""
        '
        'K_rchnam3
        '
        Me.K_rchnam3.AutoSize = False
        Me.K_rchnam3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_rchnam3.UseMnemonic = False
        Me.K_rchnam3.Location = New System.Drawing.Point(150, 246)
        Me.K_rchnam3.Name = "K_rchnam3"
        Me.K_rchnam3.Size = New System.Drawing.Size(350, 17)
        Me.K_rchnam3.Text = ""
        '
        'K_rchstr
        '
        Me.K_rchstr.AutoSize = False
        Me.K_rchstr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_rchstr.UseMnemonic = False
        Me.K_rchstr.Location = New System.Drawing.Point(150, 264)
        Me.K_rchstr.Name = "K_rchstr"
        Me.K_rchstr.Size = New System.Drawing.Size(350, 17)
        Me.K_rchstr.Text = ""
        '
        'K_rchlnd
        '
        Me.K_rchlnd.AutoSize = False
        Me.K_rchlnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_rchlnd.UseMnemonic = False
        Me.K_rchlnd.Location = New System.Drawing.Point(150, 282)
        Me.K_rchlnd.Name = "K_rchlnd"
        Me.K_rchlnd.Size = New System.Drawing.Size(30, 17)
        Me.K_rchlnd.Text = ""
        '
        'K_rchplz
        '
        Me.K_rchplz.AutoSize = False
        Me.K_rchplz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_rchplz.UseMnemonic = False
        Me.K_rchplz.Location = New System.Drawing.Point(185, 282)
        Me.K_rchplz.Name = "K_rchplz"
        Me.K_rchplz.Size = New System.Drawing.Size(60, 17)
        Me.K_rchplz.Text = ""
        '
        'K_rchort
        '
        Me.K_rchort.AutoSize = False
        Me.K_rchort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_rchort.UseMnemonic = False
        Me.K_rchort.Location = New System.Drawing.Point(250, 282)
        Me.K_rchort.Name = "K_rchort"
        Me.K_rchort.Size = New System.Drawing.Size(250, 17)
        Me.K_rchort.Text = ""
        '
        'lblVersandadresse
        '
        Me.lblVersandadresse.AutoSize = False
        Me.lblVersandadresse.Location = New System.Drawing.Point(520, 210)
        Me.lblVersandadresse.Name = "lblVersandadresse"
        Me.lblVersandadresse.Size = New System.Drawing.Size(125, 17)
        Me.lblVersandadresse.Text = "Versandadresse"
        '
        'K_VSA_Nam
        '
        Me.K_VSA_Nam.AutoSize = False
        Me.K_VSA_Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_VSA_Nam.UseMnemonic = False
        Me.K_VSA_Nam.Location = New System.Drawing.Point(650, 210)
        Me.K_VSA_Nam.Name = "K_VSA_Nam"
        Me.K_VSA_Nam.Size = New System.Drawing.Size(300, 17)
        Me.K_VSA_Nam.Text = ""
        '
        'K_VSA_Nam2
        '
        Me.K_VSA_Nam2.AutoSize = False
        Me.K_VSA_Nam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_VSA_Nam2.UseMnemonic = False
        Me.K_VSA_Nam2.Location = New System.Drawing.Point(650, 228)
        Me.K_VSA_Nam2.Name = "K_VSA_Nam2"
        Me.K_VSA_Nam2.Size = New System.Drawing.Size(300, 17)
        Me.K_VSA_Nam2.Text = ""
        '
        'K_VSA_Nam3
        '
        Me.K_VSA_Nam3.AutoSize = False
        Me.K_VSA_Nam3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_VSA_Nam3.UseMnemonic = False
        Me.K_VSA_Nam3.Location = New System.Drawing.Point(650, 246)
        Me.K_VSA_Nam3.Name = "K_VSA_Nam3"
        Me.K_VSA_Nam3.Size = New System.Drawing.Size(300, 17)
        Me.K_VSA_Nam3.Text = ""
        '
        'K_VSA_Str
        '
        Me.K_VSA_Str.AutoSize = False
        Me.K_VSA_Str.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_VSA_Str.UseMnemonic = False
        Me.K_VSA_Str.Location = New System.Drawing.Point(650, 264)
        Me.K_VSA_Str.Name = "K_VSA_Str"
        Me.K_VSA_Str.Size = New System.Drawing.Size(300, 17)
        Me.K_VSA_Str.Text = ""
        '
        'K_VSA_Lnd
        '
        Me.K_VSA_Lnd.AutoSize = False
        Me.K_VSA_Lnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_VSA_Lnd.UseMnemonic = False
        Me.K_VSA_Lnd.Location = New System.Drawing.Point(650, 282)
        Me.K_VSA_Lnd.Name = "K_VSA_Lnd"
        Me.K_VSA_Lnd.Size = New System.Drawing.Size(30, 17)
        Me.K_VSA_Lnd.Text = ""
        '
        'K_VSA_Plz
        '
        Me.K_VSA_Plz.AutoSize = False
        Me.K_VSA_Plz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_VSA_Plz.UseMnemonic = False
        Me.K_VSA_Plz.Location = New System.Drawing.Point(685, 282)
        Me.K_VSA_Plz.Name = "K_VSA_Plz"
        Me.K_VSA_Plz.Size = New System.Drawing.Size(60, 17)
        Me.K_VSA_Plz.Text = ""
        '
        'K_VSA_Ort
        '
        Me.K_VSA_Ort.AutoSize = False
        Me.K_VSA_Ort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_VSA_Ort.UseMnemonic = False
        Me.K_VSA_Ort.Location = New System.Drawing.Point(750, 282)
        Me.K_VSA_Ort.Name = "K_VSA_Ort"
        Me.K_VSA_Ort.Size = New System.Drawing.Size(200, 17)
        Me.K_VSA_Ort.Text = ""
        '
        'lblAnsprechpartner
        '
        Me.lblAnsprechpartner.AutoSize = False
        Me.lblAnsprechpartner.Location = New System.Drawing.Point(20, 310)
        Me.lblAnsprechpartner.Name = "lblAnsprechpartner"
        Me.lblAnsprechpartner.Size = New System.Drawing.Size(125, 17)
        Me.lblAnsprechpartner.Text = "Ansprechpartner"
        '
        'K_Ansprech
        '
        Me.K_Ansprech.AutoSize = False
        Me.K_Ansprech.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_Ansprech.UseMnemonic = False
        Me.K_Ansprech.Location = New System.Drawing.Point(150, 310)
        Me.K_Ansprech.Name = "K_Ansprech"
        Me.K_Ansprech.Size = New System.Drawing.Size(350, 17)
        Me.K_Ansprech.Text = ""
        '
        'lblTelefon
        '
        Me.lblTelefon.AutoSize = False
        Me.lblTelefon.Location = New System.Drawing.Point(20, 330)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.Size = New System.Drawing.Size(125, 17)
        Me.lblTelefon.Text = "Telefon"
        '
        'K_Tel
        '
        Me.K_Tel.AutoSize = False
        Me.K_Tel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_Tel.UseMnemonic = False
        Me.K_Tel.Location = New System.Drawing.Point(150, 330)
        Me.K_Tel.Name = "K_Tel"
        Me.K_Tel.Size = New System.Drawing.Size(350, 17)
        Me.K_Tel.Text = ""
        '
        'lblVbn
        '
        Me.lblVbn.AutoSize = False
        Me.lblVbn.Location = New System.Drawing.Point(20, 350)
        Me.lblVbn.Name = "lblVbn"
        Me.lblVbn.Size = New System.Drawing.Size(125, 17)
        Me.lblVbn.Text = "Verband / Mitglied"
        '
        'K_VBN
        '
        Me.K_VBN.AutoSize = False
        Me.K_VBN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.K_VBN.UseMnemonic = False
        Me.K_VBN.Location = New System.Drawing.Point(150, 350)
        Me.K_VBN.Name = "K_VBN"
        Me.K_VBN.Size = New System.Drawing.Size(350, 17)
        Me.K_VBN.Text = ""
        '
        'lblWWW
        '
        Me.lblWWW.AutoSize = False
        Me.lblWWW.Location = New System.Drawing.Point(20, 370)
        Me.lblWWW.Name = "lblWWW"
        Me.lblWWW.Size = New System.Drawing.Size(125, 17)
        Me.lblWWW.Text = "Internet"
        '
        'K_www
        '
        Me.K_www.AutoSize = False
        Me.K_www.Location = New System.Drawing.Point(150, 370)
        Me.K_www.Name = "K_www"
        Me.K_www.Size = New System.Drawing.Size(350, 17)
        Me.K_www.Text = ""
        '
        'lblMail
        '
        Me.lblMail.AutoSize = False
        Me.lblMail.Location = New System.Drawing.Point(20, 390)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(125, 17)
        Me.lblMail.Text = "E-Mail"
        '
        'K_mail
        '
        Me.K_mail.AutoSize = False
        Me.K_mail.Location = New System.Drawing.Point(150, 390)
        Me.K_mail.Name = "K_mail"
        Me.K_mail.Size = New System.Drawing.Size(350, 17)
        Me.K_mail.Text = ""
        '
        'K_mail2
        '
        Me.K_mail2.AutoSize = False
        Me.K_mail2.Location = New System.Drawing.Point(150, 408)
        Me.K_mail2.Name = "K_mail2"
        Me.K_mail2.Size = New System.Drawing.Size(350, 17)
        Me.K_mail2.Text = ""
        '
        'K_KDRCHEMAIL
        '
        Me.K_KDRCHEMAIL.AutoSize = False
        Me.K_KDRCHEMAIL.Location = New System.Drawing.Point(150, 426)
        Me.K_KDRCHEMAIL.Name = "K_KDRCHEMAIL"
        Me.K_KDRCHEMAIL.Size = New System.Drawing.Size(350, 17)
        Me.K_KDRCHEMAIL.Text = ""
        '
        'lblLiefertermin
        '
        Me.lblLiefertermin.AutoSize = False
        Me.lblLiefertermin.Location = New System.Drawing.Point(20, 465)
        Me.lblLiefertermin.Name = "lblLiefertermin"
        Me.lblLiefertermin.Size = New System.Drawing.Size(125, 17)
        Me.lblLiefertermin.Text = "Liefertermin"
        '
        'cbxLiefertermin
        '
        Me.cbxLiefertermin.FormattingEnabled = True
        Me.cbxLiefertermin.Location = New System.Drawing.Point(150, 462)
        Me.cbxLiefertermin.Name = "cbxLiefertermin"
        Me.cbxLiefertermin.Size = New System.Drawing.Size(350, 24)
        Me.cbxLiefertermin.TabIndex = 7
        Me.cbxLiefertermin.Text = "bitte auswählen..."
        '
        'lblKDWTermin
        '
        Me.lblKDWTermin.AutoSize = False
        Me.lblKDWTermin.Location = New System.Drawing.Point(20, 495)
        Me.lblKDWTermin.Name = "lblKDWTermin"
        Me.lblKDWTermin.Size = New System.Drawing.Size(125, 17)
        Me.lblKDWTermin.Text = "Kundenwunschtermin"
        '
        'K_kdwdatvon
        '
        Me.K_kdwdatvon.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.K_kdwdatvon.Location = New System.Drawing.Point(150, 492)
        Me.K_kdwdatvon.Name = "K_kdwdatvon"
        Me.K_kdwdatvon.Size = New System.Drawing.Size(120, 22)
        Me.K_kdwdatvon.TabIndex = 8
        '
        'lblBISw
        '
        Me.lblBISw.AutoSize = False
        Me.lblBISw.Location = New System.Drawing.Point(280, 495)
        Me.lblBISw.Name = "lblBISw"
        Me.lblBISw.Size = New System.Drawing.Size(28, 17)
        Me.lblBISw.Text = "bis"
        '
        'K_kdwdatbis
        '
        Me.K_kdwdatbis.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.K_kdwdatbis.Location = New System.Drawing.Point(310, 492)
        Me.K_kdwdatbis.Name = "K_kdwdatbis"
        Me.K_kdwdatbis.Size = New System.Drawing.Size(120, 22)
        Me.K_kdwdatbis.TabIndex = 9
        '
        'cbxNachlif
        '
        Me.cbxNachlif.UseVisualStyleBackColor = True
        Me.cbxNachlif.Location = New System.Drawing.Point(445, 494)
        Me.cbxNachlif.Name = "cbxNachlif"
        Me.cbxNachlif.Size = New System.Drawing.Size(300, 20)
        Me.cbxNachlif.TabIndex = 10
        Me.cbxNachlif.Text = "(+12 Tage Nachlieferfrist)"
        '
        'cbxAuslifdat
        '
        Me.cbxAuslifdat.UseVisualStyleBackColor = True
        Me.cbxAuslifdat.Location = New System.Drawing.Point(20, 524)
        Me.cbxAuslifdat.Name = "cbxAuslifdat"
        Me.cbxAuslifdat.Size = New System.Drawing.Size(128, 20)
        Me.cbxAuslifdat.TabIndex = 11
        Me.cbxAuslifdat.Text = "Auslieferung ab"
        '
        'K_auslifdat
        '
        Me.K_auslifdat.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.K_auslifdat.Location = New System.Drawing.Point(150, 522)
        Me.K_auslifdat.Name = "K_auslifdat"
        Me.K_auslifdat.Size = New System.Drawing.Size(120, 22)
        Me.K_auslifdat.TabIndex = 12
        '
        'grpHinweis
        '
        Me.grpHinweis.Controls.Add(Me.rtbHinweis)
        Me.grpHinweis.ForeColor = System.Drawing.Color.Red
        Me.grpHinweis.Visible = False
        Me.grpHinweis.Location = New System.Drawing.Point(650, 320)
        Me.grpHinweis.Name = "grpHinweis"
        Me.grpHinweis.Size = New System.Drawing.Size(420, 200)
        Me.grpHinweis.Text = "ACHTUNG"
        '
        'rtbHinweis
        '
        Me.rtbHinweis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbHinweis.ReadOnly = True
        Me.rtbHinweis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbHinweis.ForeColor = System.Drawing.Color.Red
        Me.rtbHinweis.Location = New System.Drawing.Point(3, 18)
        Me.rtbHinweis.Name = "rtbHinweis"
        Me.rtbHinweis.Size = New System.Drawing.Size(414, 179)
        Me.rtbHinweis.Text = ""
        '
        'SplitContainer
        '
        Me.SplitContainer.Panel1.Controls.Add(Me.tvwArtikel)
        Me.SplitContainer.Panel1.Controls.Add(Me.cbxBSTSort)
        Me.SplitContainer.Panel1.Controls.Add(Me.txtScan)
        Me.SplitContainer.Panel1.Controls.Add(Me.btnKunde2)
        Me.SplitContainer.Panel1.Controls.Add(Me.btnBSTInfo)
        Me.SplitContainer.Panel1.Controls.Add(Me.btnFlyer)
        Me.SplitContainer.Panel1.Controls.Add(Me.btnArtikelsuche)
        Me.SplitContainer.Panel2.Controls.Add(Me.lvwArtikel)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnLBUpdate)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnLBTermin)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnLBSofort)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnRotate)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnDown)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnUp)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnSerie)
        Me.SplitContainer.Panel2.Controls.Add(Me.btn360)
        Me.SplitContainer.Panel2.Controls.Add(Me.pbxBild)
        Me.SplitContainer.Panel2.Controls.Add(Me.fgAuf)
        Me.SplitContainer.Panel2.Controls.Add(Me.P_Artbez)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnPOSLoeschen)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnARTInfo)
        Me.SplitContainer.Panel2.Controls.Add(Me.P_ArtBSTTxt)
        Me.SplitContainer.Panel2.Controls.Add(Me.cbxSET)
        Me.SplitContainer.Panel2.Controls.Add(Me.lblSET)
        Me.SplitContainer.Panel2.Controls.Add(Me.PanelPosKopf)
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer.Name = "SplitContainer"
        Me.SplitContainer.Size = New System.Drawing.Size(1266, 725)
        Me.SplitContainer.TabIndex = 0
        Me.SplitContainer.SplitterDistance = 265
        '
        'btnArtikelsuche
        '
        Me.btnArtikelsuche.BackgroundImage = Global.My.Resources.Resources.Bikini_Anzug
        Me.btnArtikelsuche.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnArtikelsuche.UseVisualStyleBackColor = True
        Me.btnArtikelsuche.Location = New System.Drawing.Point(5, 5)
        Me.btnArtikelsuche.Name = "btnArtikelsuche"
        Me.btnArtikelsuche.Size = New System.Drawing.Size(40, 40)
        Me.btnArtikelsuche.TabIndex = 0
        Me.btnArtikelsuche.Text = ""
        '
        'btnFlyer
        '
        Me.btnFlyer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnFlyer.UseVisualStyleBackColor = True
        Me.btnFlyer.Location = New System.Drawing.Point(50, 5)
        Me.btnFlyer.Name = "btnFlyer"
        Me.btnFlyer.Size = New System.Drawing.Size(40, 40)
        Me.btnFlyer.TabIndex = 1
        Me.btnFlyer.Text = "F"
        '
        'btnBSTInfo
        '
        Me.btnBSTInfo.BackgroundImage = Global.My.Resources.Resources.Euro
        Me.btnBSTInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBSTInfo.UseVisualStyleBackColor = True
        Me.btnBSTInfo.Location = New System.Drawing.Point(95, 5)
        Me.btnBSTInfo.Name = "btnBSTInfo"
        Me.btnBSTInfo.Size = New System.Drawing.Size(40, 40)
        Me.btnBSTInfo.TabIndex = 2
        Me.btnBSTInfo.Text = ""
        '
        'btnKunde2
        '
        Me.btnKunde2.BackgroundImage = Global.My.Resources.Resources.Person
        Me.btnKunde2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnKunde2.UseVisualStyleBackColor = True
        Me.btnKunde2.Location = New System.Drawing.Point(140, 5)
        Me.btnKunde2.Name = "btnKunde2"
        Me.btnKunde2.Size = New System.Drawing.Size(40, 40)
        Me.btnKunde2.TabIndex = 3
        Me.btnKunde2.Text = ""
        '
        'txtScan
        '
        Me.txtScan.Location = New System.Drawing.Point(5, 50)
        Me.txtScan.Name = "txtScan"
        Me.txtScan.Size = New System.Drawing.Size(255, 22)
        Me.txtScan.TabIndex = 4
        '
        'cbxBSTSort
        '
        Me.cbxBSTSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxBSTSort.FormattingEnabled = True
        Me.cbxBSTSort.Location = New System.Drawing.Point(5, 76)
        Me.cbxBSTSort.Name = "cbxBSTSort"
        Me.cbxBSTSort.Size = New System.Drawing.Size(255, 24)
        Me.cbxBSTSort.TabIndex = 5
        '
        'tvwArtikel
        '
        Me.tvwArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tvwArtikel.ContextMenuStrip = Me.menListen
        Me.tvwArtikel.HideSelection = False
        Me.tvwArtikel.Location = New System.Drawing.Point(5, 104)
        Me.tvwArtikel.Name = "tvwArtikel"
        Me.tvwArtikel.Size = New System.Drawing.Size(255, 615)
        Me.tvwArtikel.TabIndex = 6
        '
        'PanelPosKopf
        '
        Me.PanelPosKopf.Controls.Add(Me.lnkKMV)
        Me.PanelPosKopf.Controls.Add(Me.lnkSRU)
        Me.PanelPosKopf.Controls.Add(Me.lnkKRU)
        Me.PanelPosKopf.Controls.Add(Me.lnkTRU)
        Me.PanelPosKopf.Controls.Add(Me.lnkHRU)
        Me.PanelPosKopf.Controls.Add(Me.lnkHST)
        Me.PanelPosKopf.Controls.Add(Me.lnkSTU)
        Me.PanelPosKopf.Controls.Add(Me.lnkSUC)
        Me.PanelPosKopf.Controls.Add(Me.lnkSPC)
        Me.PanelPosKopf.Controls.Add(Me.lnkTWA)
        Me.PanelPosKopf.Controls.Add(Me.lnkTAB)
        Me.PanelPosKopf.Controls.Add(Me.lnkTAU)
        Me.PanelPosKopf.Controls.Add(Me.lnkTRV)
        Me.PanelPosKopf.Controls.Add(Me.lnkHBU)
        Me.PanelPosKopf.Controls.Add(Me.lnkVSH)
        Me.PanelPosKopf.Controls.Add(Me.lnkTSL)
        Me.PanelPosKopf.Controls.Add(Me.lnkHUE)
        Me.PanelPosKopf.Controls.Add(Me.lnkIBU)
        Me.PanelPosKopf.Controls.Add(Me.lnkBUE)
        Me.PanelPosKopf.Controls.Add(Me.lnkHSC)
        Me.PanelPosKopf.Controls.Add(Me.lnkSCL)
        Me.PanelPosKopf.Controls.Add(Me.lnkBLA)
        Me.PanelPosKopf.Controls.Add(Me.lnkBUS)
        Me.PanelPosKopf.Controls.Add(Me.lnkPUP)
        Me.PanelPosKopf.Controls.Add(Me.lnkTRI)
        Me.PanelPosKopf.Controls.Add(Me.lnkBAN)
        Me.PanelPosKopf.Controls.Add(Me.lnkMatZus)
        Me.PanelPosKopf.Controls.Add(Me.lnkQual3)
        Me.PanelPosKopf.Controls.Add(Me.lnkQual2)
        Me.PanelPosKopf.Controls.Add(Me.lnkQual1)
        Me.PanelPosKopf.Controls.Add(Me.lnkLiefertermin)
        Me.PanelPosKopf.Controls.Add(Me.lnkCUL)
        Me.PanelPosKopf.Controls.Add(Me.lnkCAB)
        Me.PanelPosKopf.Controls.Add(Me.lnkNOS)
        Me.PanelPosKopf.Controls.Add(Me.lnkUNI)
        Me.PanelPosKopf.Controls.Add(Me.lnkCupGH)
        Me.PanelPosKopf.Controls.Add(Me.lnkCupA)
        Me.PanelPosKopf.Controls.Add(Me.lnkBigSize)
        Me.PanelPosKopf.Controls.Add(Me.lnkRang)
        Me.PanelPosKopf.Controls.Add(Me.lnkKatSeite)
        Me.PanelPosKopf.Controls.Add(Me.lnkSCH2)
        Me.PanelPosKopf.Controls.Add(Me.lnkSCH)
        Me.PanelPosKopf.Controls.Add(Me.lnkBEA)
        Me.PanelPosKopf.Controls.Add(Me.lnkFLY)
        Me.PanelPosKopf.Controls.Add(Me.lnkMAR)
        Me.PanelPosKopf.Controls.Add(Me.lnkTUP)
        Me.PanelPosKopf.Controls.Add(Me.lnkSTR)
        Me.PanelPosKopf.Controls.Add(Me.lnkSTK)
        Me.PanelPosKopf.Controls.Add(Me.lnkPLA)
        Me.PanelPosKopf.Controls.Add(Me.lnkPAI)
        Me.PanelPosKopf.Controls.Add(Me.lnkMARI)
        Me.PanelPosKopf.Controls.Add(Me.lnkKAR)
        Me.PanelPosKopf.Controls.Add(Me.lnkGRA)
        Me.PanelPosKopf.Controls.Add(Me.lnkFOT)
        Me.PanelPosKopf.Controls.Add(Me.lnkETH)
        Me.PanelPosKopf.Controls.Add(Me.lnkBUN)
        Me.PanelPosKopf.Controls.Add(Me.lnkBLW)
        Me.PanelPosKopf.Controls.Add(Me.lnkBLU)
        Me.PanelPosKopf.Controls.Add(Me.lnkANI)
        Me.PanelPosKopf.Controls.Add(Me.lnkALO)
        Me.PanelPosKopf.Controls.Add(Me.lnkSER)
        Me.PanelPosKopf.Controls.Add(Me.lnkMAS)
        Me.PanelPosKopf.Controls.Add(Me.P_PRDEND)
        Me.PanelPosKopf.Controls.Add(Me.lnkEZT)
        Me.PanelPosKopf.Controls.Add(Me.lnkPGR)
        Me.PanelPosKopf.Controls.Add(Me.lnkHGR)
        Me.PanelPosKopf.Controls.Add(Me.lnkName)
        Me.PanelPosKopf.Controls.Add(Me.P_ART)
        Me.PanelPosKopf.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelPosKopf.Location = New System.Drawing.Point(0, 0)
        Me.PanelPosKopf.Name = "PanelPosKopf"
        Me.PanelPosKopf.Size = New System.Drawing.Size(997, 172)
        Me.PanelPosKopf.TabIndex = 0
        '
        'P_ART
        '
        Me.P_ART.AutoSize = False
        Me.P_ART.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.P_ART.Location = New System.Drawing.Point(5, 6)
        Me.P_ART.Name = "P_ART"
        Me.P_ART.Size = New System.Drawing.Size(70, 20)
        Me.P_ART.Text = ""
        '
        'lnkName
        '
        Me.lnkName.AutoSize = True
        Me.lnkName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lnkName.Visible = False
        Me.lnkName.Location = New System.Drawing.Point(80, 8)
        Me.lnkName.Name = "lnkName"
        Me.lnkName.Text = "Name"
        '
        'lnkHGR
        '
        Me.lnkHGR.AutoSize = True
        Me.lnkHGR.Visible = False
        Me.lnkHGR.Location = New System.Drawing.Point(160, 8)
        Me.lnkHGR.Name = "lnkHGR"
        Me.lnkHGR.Text = "Hauptgruppe"
        '
        'lnkPGR
        '
        Me.lnkPGR.AutoSize = True
        Me.lnkPGR.Visible = False
        Me.lnkPGR.Location = New System.Drawing.Point(250, 8)
        Me.lnkPGR.Name = "lnkPGR"
        Me.lnkPGR.Text = "Gruppe"
        '
        'lnkEZT
        '
        Me.lnkEZT.AutoSize = True
        Me.lnkEZT.Visible = False
        Me.lnkEZT.Location = New System.Drawing.Point(330, 8)
        Me.lnkEZT.Name = "lnkEZT"
        Me.lnkEZT.Text = "Einzelteil"
        '
        'P_PRDEND
        '
        Me.P_PRDEND.AutoSize = True
        Me.P_PRDEND.ForeColor = System.Drawing.Color.Red
        Me.P_PRDEND.Visible = False
        Me.P_PRDEND.Location = New System.Drawing.Point(410, 8)
        Me.P_PRDEND.Name = "P_PRDEND"
        Me.P_PRDEND.Text = "Produktionsende"
        '
        'lnkMAS
        '
        Me.lnkMAS.AutoSize = True
        Me.lnkMAS.Visible = False
        Me.lnkMAS.Location = New System.Drawing.Point(80, 30)
        Me.lnkMAS.Name = "lnkMAS"
        Me.lnkMAS.Text = "Mix & Match"
        '
        'lnkSER
        '
        Me.lnkSER.AutoSize = True
        Me.lnkSER.Visible = False
        Me.lnkSER.Location = New System.Drawing.Point(80, 30)
        Me.lnkSER.Name = "lnkSER"
        Me.lnkSER.Text = "Serie"
        '
        'lnkALO
        '
        Me.lnkALO.AutoSize = True
        Me.lnkALO.Visible = False
        Me.lnkALO.Location = New System.Drawing.Point(80, 30)
        Me.lnkALO.Name = "lnkALO"
        Me.lnkALO.Text = "Allover"
        '
        'lnkANI
        '
        Me.lnkANI.AutoSize = True
        Me.lnkANI.Visible = False
        Me.lnkANI.Location = New System.Drawing.Point(80, 30)
        Me.lnkANI.Name = "lnkANI"
        Me.lnkANI.Text = "Animal"
        '
        'lnkBLU
        '
        Me.lnkBLU.AutoSize = True
        Me.lnkBLU.Visible = False
        Me.lnkBLU.Location = New System.Drawing.Point(80, 30)
        Me.lnkBLU.Name = "lnkBLU"
        Me.lnkBLU.Text = "Blumen"
        '
        'lnkBLW
        '
        Me.lnkBLW.AutoSize = True
        Me.lnkBLW.Visible = False
        Me.lnkBLW.Location = New System.Drawing.Point(80, 30)
        Me.lnkBLW.Name = "lnkBLW"
        Me.lnkBLW.Text = "schwarz/weiss"
        '
        'lnkBUN
        '
        Me.lnkBUN.AutoSize = True
        Me.lnkBUN.Visible = False
        Me.lnkBUN.Location = New System.Drawing.Point(80, 30)
        Me.lnkBUN.Name = "lnkBUN"
        Me.lnkBUN.Text = "Bunt"
        '
        'lnkETH
        '
        Me.lnkETH.AutoSize = True
        Me.lnkETH.Visible = False
        Me.lnkETH.Location = New System.Drawing.Point(80, 30)
        Me.lnkETH.Name = "lnkETH"
        Me.lnkETH.Text = "Ethno"
        '
        'lnkFOT
        '
        Me.lnkFOT.AutoSize = True
        Me.lnkFOT.Visible = False
        Me.lnkFOT.Location = New System.Drawing.Point(80, 30)
        Me.lnkFOT.Name = "lnkFOT"
        Me.lnkFOT.Text = "Foto"
        '
        'lnkGRA
        '
        Me.lnkGRA.AutoSize = True
        Me.lnkGRA.Visible = False
        Me.lnkGRA.Location = New System.Drawing.Point(80, 30)
        Me.lnkGRA.Name = "lnkGRA"
        Me.lnkGRA.Text = "Grafik"
        '
        'lnkKAR
        '
        Me.lnkKAR.AutoSize = True
        Me.lnkKAR.Visible = False
        Me.lnkKAR.Location = New System.Drawing.Point(80, 30)
        Me.lnkKAR.Name = "lnkKAR"
        Me.lnkKAR.Text = "Karo"
        '
        'lnkMARI
        '
        Me.lnkMARI.AutoSize = True
        Me.lnkMARI.Visible = False
        Me.lnkMARI.Location = New System.Drawing.Point(80, 30)
        Me.lnkMARI.Name = "lnkMARI"
        Me.lnkMARI.Text = "Maritim"
        '
        'lnkPAI
        '
        Me.lnkPAI.AutoSize = True
        Me.lnkPAI.Visible = False
        Me.lnkPAI.Location = New System.Drawing.Point(80, 30)
        Me.lnkPAI.Name = "lnkPAI"
        Me.lnkPAI.Text = "Paisley"
        '
        'lnkPLA
        '
        Me.lnkPLA.AutoSize = True
        Me.lnkPLA.Visible = False
        Me.lnkPLA.Location = New System.Drawing.Point(80, 30)
        Me.lnkPLA.Name = "lnkPLA"
        Me.lnkPLA.Text = "Platzierung"
        '
        'lnkSTK
        '
        Me.lnkSTK.AutoSize = True
        Me.lnkSTK.Visible = False
        Me.lnkSTK.Location = New System.Drawing.Point(80, 30)
        Me.lnkSTK.Name = "lnkSTK"
        Me.lnkSTK.Text = "Struktur"
        '
        'lnkSTR
        '
        Me.lnkSTR.AutoSize = True
        Me.lnkSTR.Visible = False
        Me.lnkSTR.Location = New System.Drawing.Point(80, 30)
        Me.lnkSTR.Name = "lnkSTR"
        Me.lnkSTR.Text = "Streifen"
        '
        'lnkTUP
        '
        Me.lnkTUP.AutoSize = True
        Me.lnkTUP.Visible = False
        Me.lnkTUP.Location = New System.Drawing.Point(80, 30)
        Me.lnkTUP.Name = "lnkTUP"
        Me.lnkTUP.Text = "Tupfen"
        '
        'lnkMAR
        '
        Me.lnkMAR.AutoSize = True
        Me.lnkMAR.Visible = False
        Me.lnkMAR.Location = New System.Drawing.Point(80, 30)
        Me.lnkMAR.Name = "lnkMAR"
        Me.lnkMAR.Text = "Marke"
        '
        'lnkFLY
        '
        Me.lnkFLY.AutoSize = True
        Me.lnkFLY.Visible = False
        Me.lnkFLY.Location = New System.Drawing.Point(80, 30)
        Me.lnkFLY.Name = "lnkFLY"
        Me.lnkFLY.Text = "Flyer"
        '
        'lnkBEA
        '
        Me.lnkBEA.AutoSize = True
        Me.lnkBEA.Visible = False
        Me.lnkBEA.Location = New System.Drawing.Point(80, 30)
        Me.lnkBEA.Name = "lnkBEA"
        Me.lnkBEA.Text = "Beautyform/Shape"
        '
        'lnkSCH
        '
        Me.lnkSCH.AutoSize = True
        Me.lnkSCH.Visible = False
        Me.lnkSCH.Location = New System.Drawing.Point(80, 30)
        Me.lnkSCH.Name = "lnkSCH"
        Me.lnkSCH.Text = "Schnitt"
        '
        'lnkSCH2
        '
        Me.lnkSCH2.AutoSize = True
        Me.lnkSCH2.Visible = False
        Me.lnkSCH2.Location = New System.Drawing.Point(80, 30)
        Me.lnkSCH2.Name = "lnkSCH2"
        Me.lnkSCH2.Text = "Schnitt 2"
        '
        'lnkKatSeite
        '
        Me.lnkKatSeite.AutoSize = True
        Me.lnkKatSeite.Visible = False
        Me.lnkKatSeite.Location = New System.Drawing.Point(80, 50)
        Me.lnkKatSeite.Name = "lnkKatSeite"
        Me.lnkKatSeite.Text = "Katalogseite"
        '
        'lnkRang
        '
        Me.lnkRang.AutoSize = True
        Me.lnkRang.Visible = False
        Me.lnkRang.Location = New System.Drawing.Point(180, 50)
        Me.lnkRang.Name = "lnkRang"
        Me.lnkRang.Text = "Verkaufsrang"
        '
        'lnkBigSize
        '
        Me.lnkBigSize.AutoSize = True
        Me.lnkBigSize.Visible = False
        Me.lnkBigSize.Location = New System.Drawing.Point(300, 50)
        Me.lnkBigSize.Name = "lnkBigSize"
        Me.lnkBigSize.Text = "Größe 48+"
        '
        'lnkCupA
        '
        Me.lnkCupA.AutoSize = True
        Me.lnkCupA.Visible = False
        Me.lnkCupA.Location = New System.Drawing.Point(380, 50)
        Me.lnkCupA.Name = "lnkCupA"
        Me.lnkCupA.Text = "A-Cup"
        '
        'lnkCupGH
        '
        Me.lnkCupGH.AutoSize = True
        Me.lnkCupGH.Visible = False
        Me.lnkCupGH.Location = New System.Drawing.Point(440, 50)
        Me.lnkCupGH.Name = "lnkCupGH"
        Me.lnkCupGH.Text = "G/H-Cup"
        '
        'lnkUNI
        '
        Me.lnkUNI.AutoSize = True
        Me.lnkUNI.Visible = False
        Me.lnkUNI.Location = New System.Drawing.Point(515, 50)
        Me.lnkUNI.Name = "lnkUNI"
        Me.lnkUNI.Text = "Uni"
        '
        'lnkNOS
        '
        Me.lnkNOS.AutoSize = True
        Me.lnkNOS.Visible = False
        Me.lnkNOS.Location = New System.Drawing.Point(515, 50)
        Me.lnkNOS.Name = "lnkNOS"
        Me.lnkNOS.Text = "NOS"
        '
        'lnkCAB
        '
        Me.lnkCAB.AutoSize = True
        Me.lnkCAB.Visible = False
        Me.lnkCAB.Location = New System.Drawing.Point(515, 50)
        Me.lnkCAB.Name = "lnkCAB"
        Me.lnkCAB.Text = "Cabrio"
        '
        'lnkCUL
        '
        Me.lnkCUL.AutoSize = True
        Me.lnkCUL.Visible = False
        Me.lnkCUL.Location = New System.Drawing.Point(515, 50)
        Me.lnkCUL.Name = "lnkCUL"
        Me.lnkCUL.Text = "Culotte"
        '
        'lnkLiefertermin
        '
        Me.lnkLiefertermin.AutoSize = True
        Me.lnkLiefertermin.Visible = False
        Me.lnkLiefertermin.Location = New System.Drawing.Point(80, 70)
        Me.lnkLiefertermin.Name = "lnkLiefertermin"
        Me.lnkLiefertermin.Text = "Liefertermin"
        '
        'lnkQual1
        '
        Me.lnkQual1.AutoSize = True
        Me.lnkQual1.Visible = False
        Me.lnkQual1.Location = New System.Drawing.Point(300, 70)
        Me.lnkQual1.Name = "lnkQual1"
        Me.lnkQual1.Text = "Qualität 1"
        '
        'lnkQual2
        '
        Me.lnkQual2.AutoSize = True
        Me.lnkQual2.Visible = False
        Me.lnkQual2.Location = New System.Drawing.Point(300, 70)
        Me.lnkQual2.Name = "lnkQual2"
        Me.lnkQual2.Text = "Qualität 2"
        '
        'lnkQual3
        '
        Me.lnkQual3.AutoSize = True
        Me.lnkQual3.Visible = False
        Me.lnkQual3.Location = New System.Drawing.Point(300, 70)
        Me.lnkQual3.Name = "lnkQual3"
        Me.lnkQual3.Text = "Qualität 3"
        '
        'lnkMatZus
        '
        Me.lnkMatZus.AutoSize = True
        Me.lnkMatZus.Visible = False
        Me.lnkMatZus.Location = New System.Drawing.Point(300, 70)
        Me.lnkMatZus.Name = "lnkMatZus"
        Me.lnkMatZus.Text = "Material"
        '
        'lnkBAN
        '
        Me.lnkBAN.AutoSize = True
        Me.lnkBAN.Visible = False
        Me.lnkBAN.Location = New System.Drawing.Point(80, 90)
        Me.lnkBAN.Name = "lnkBAN"
        Me.lnkBAN.Text = "Bandeau"
        '
        'lnkTRI
        '
        Me.lnkTRI.AutoSize = True
        Me.lnkTRI.Visible = False
        Me.lnkTRI.Location = New System.Drawing.Point(150, 90)
        Me.lnkTRI.Name = "lnkTRI"
        Me.lnkTRI.Text = "Triangel"
        '
        'lnkPUP
        '
        Me.lnkPUP.AutoSize = True
        Me.lnkPUP.Visible = False
        Me.lnkPUP.Location = New System.Drawing.Point(150, 90)
        Me.lnkPUP.Name = "lnkPUP"
        Me.lnkPUP.Text = "Push Up"
        '
        'lnkBUS
        '
        Me.lnkBUS.AutoSize = True
        Me.lnkBUS.Visible = False
        Me.lnkBUS.Location = New System.Drawing.Point(150, 90)
        Me.lnkBUS.Name = "lnkBUS"
        Me.lnkBUS.Text = "Bustier"
        '
        'lnkBLA
        '
        Me.lnkBLA.AutoSize = True
        Me.lnkBLA.Visible = False
        Me.lnkBLA.Location = New System.Drawing.Point(150, 90)
        Me.lnkBLA.Name = "lnkBLA"
        Me.lnkBLA.Text = "Blenden"
        '
        'lnkSCL
        '
        Me.lnkSCL.AutoSize = True
        Me.lnkSCL.Visible = False
        Me.lnkSCL.Location = New System.Drawing.Point(150, 90)
        Me.lnkSCL.Name = "lnkSCL"
        Me.lnkSCL.Text = "mit Schalen"
        '
        'lnkHSC
        '
        Me.lnkHSC.AutoSize = True
        Me.lnkHSC.Visible = False
        Me.lnkHSC.Location = New System.Drawing.Point(150, 90)
        Me.lnkHSC.Name = "lnkHSC"
        Me.lnkHSC.Text = "Schalen herausnehmbar"
        '
        'lnkBUE
        '
        Me.lnkBUE.AutoSize = True
        Me.lnkBUE.Visible = False
        Me.lnkBUE.Location = New System.Drawing.Point(150, 90)
        Me.lnkBUE.Name = "lnkBUE"
        Me.lnkBUE.Text = "mit Bügel"
        '
        'lnkIBU
        '
        Me.lnkIBU.AutoSize = True
        Me.lnkIBU.Visible = False
        Me.lnkIBU.Location = New System.Drawing.Point(150, 90)
        Me.lnkIBU.Name = "lnkIBU"
        Me.lnkIBU.Text = "Innenbügel"
        '
        'lnkHUE
        '
        Me.lnkHUE.AutoSize = True
        Me.lnkHUE.Visible = False
        Me.lnkHUE.Location = New System.Drawing.Point(80, 110)
        Me.lnkHUE.Name = "lnkHUE"
        Me.lnkHUE.Text = "Hüfthose"
        '
        'lnkTSL
        '
        Me.lnkTSL.AutoSize = True
        Me.lnkTSL.Visible = False
        Me.lnkTSL.Location = New System.Drawing.Point(150, 110)
        Me.lnkTSL.Name = "lnkTSL"
        Me.lnkTSL.Text = "Taillienslip"
        '
        'lnkVSH
        '
        Me.lnkVSH.AutoSize = True
        Me.lnkVSH.Visible = False
        Me.lnkVSH.Location = New System.Drawing.Point(150, 110)
        Me.lnkVSH.Name = "lnkVSH"
        Me.lnkVSH.Text = "Hose verstellbar"
        '
        'lnkHBU
        '
        Me.lnkHBU.AutoSize = True
        Me.lnkHBU.Visible = False
        Me.lnkHBU.Location = New System.Drawing.Point(150, 110)
        Me.lnkHBU.Name = "lnkHBU"
        Me.lnkHBU.Text = "Hosenbund"
        '
        'lnkTRV
        '
        Me.lnkTRV.AutoSize = True
        Me.lnkTRV.Visible = False
        Me.lnkTRV.Location = New System.Drawing.Point(150, 110)
        Me.lnkTRV.Name = "lnkTRV"
        Me.lnkTRV.Text = "Träger verstellbar"
        '
        'lnkTAU
        '
        Me.lnkTAU.AutoSize = True
        Me.lnkTAU.Visible = False
        Me.lnkTAU.Location = New System.Drawing.Point(150, 110)
        Me.lnkTAU.Name = "lnkTAU"
        Me.lnkTAU.Text = "Träger aushakbar"
        '
        'lnkTAB
        '
        Me.lnkTAB.AutoSize = True
        Me.lnkTAB.Visible = False
        Me.lnkTAB.Location = New System.Drawing.Point(150, 110)
        Me.lnkTAB.Name = "lnkTAB"
        Me.lnkTAB.Text = "Träger abnehmbar"
        '
        'lnkTWA
        '
        Me.lnkTWA.AutoSize = True
        Me.lnkTWA.Visible = False
        Me.lnkTWA.Location = New System.Drawing.Point(150, 110)
        Me.lnkTWA.Name = "lnkTWA"
        Me.lnkTWA.Text = "Träger mitwachsend"
        '
        'lnkSPC
        '
        Me.lnkSPC.AutoSize = True
        Me.lnkSPC.Visible = False
        Me.lnkSPC.Location = New System.Drawing.Point(80, 130)
        Me.lnkSPC.Name = "lnkSPC"
        Me.lnkSPC.Text = "Spacer"
        '
        'lnkSUC
        '
        Me.lnkSUC.AutoSize = True
        Me.lnkSUC.Visible = False
        Me.lnkSUC.Location = New System.Drawing.Point(150, 130)
        Me.lnkSUC.Name = "lnkSUC"
        Me.lnkSUC.Text = "Super Cup"
        '
        'lnkSTU
        '
        Me.lnkSTU.AutoSize = True
        Me.lnkSTU.Visible = False
        Me.lnkSTU.Location = New System.Drawing.Point(150, 130)
        Me.lnkSTU.Name = "lnkSTU"
        Me.lnkSTU.Text = "Futterstütze"
        '
        'lnkHST
        '
        Me.lnkHST.AutoSize = True
        Me.lnkHST.Visible = False
        Me.lnkHST.Location = New System.Drawing.Point(150, 130)
        Me.lnkHST.Name = "lnkHST"
        Me.lnkHST.Text = "Petticoat/Tüll"
        '
        'lnkHRU
        '
        Me.lnkHRU.AutoSize = True
        Me.lnkHRU.Visible = False
        Me.lnkHRU.Location = New System.Drawing.Point(150, 130)
        Me.lnkHRU.Name = "lnkHRU"
        Me.lnkHRU.Text = "Hoher Rücken"
        '
        'lnkTRU
        '
        Me.lnkTRU.AutoSize = True
        Me.lnkTRU.Visible = False
        Me.lnkTRU.Location = New System.Drawing.Point(150, 130)
        Me.lnkTRU.Name = "lnkTRU"
        Me.lnkTRU.Text = "Tiefer Rücken"
        '
        'lnkKRU
        '
        Me.lnkKRU.AutoSize = True
        Me.lnkKRU.Visible = False
        Me.lnkKRU.Location = New System.Drawing.Point(150, 130)
        Me.lnkKRU.Name = "lnkKRU"
        Me.lnkKRU.Text = "Kreuzrücken"
        '
        'lnkSRU
        '
        Me.lnkSRU.AutoSize = True
        Me.lnkSRU.Visible = False
        Me.lnkSRU.Location = New System.Drawing.Point(150, 130)
        Me.lnkSRU.Name = "lnkSRU"
        Me.lnkSRU.Text = "Sportrücken"
        '
        'lnkKMV
        '
        Me.lnkKMV.AutoSize = True
        Me.lnkKMV.Visible = False
        Me.lnkKMV.Location = New System.Drawing.Point(150, 130)
        Me.lnkKMV.Name = "lnkKMV"
        Me.lnkKMV.Text = "Komfort VS"
        '
        'lblSET
        '
        Me.lblSET.AutoSize = False
        Me.lblSET.Location = New System.Drawing.Point(5, 180)
        Me.lblSET.Name = "lblSET"
        Me.lblSET.Size = New System.Drawing.Size(55, 17)
        Me.lblSET.Text = "Lieferset"
        '
        'cbxSET
        '
        Me.cbxSET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSET.FormattingEnabled = True
        Me.cbxSET.Location = New System.Drawing.Point(62, 177)
        Me.cbxSET.Name = "cbxSET"
        Me.cbxSET.Size = New System.Drawing.Size(80, 24)
        Me.cbxSET.TabIndex = 1
        Me.cbxSET.Items.AddRange(New Object() {"", "Set 1", "Set 2", "Set 3", "Set 4", "Set 5", "Set 6", "Set 7", "Set 8", "Set 9"})
        '
        'P_ArtBSTTxt
        '
        Me.P_ArtBSTTxt.MaxLength = 80
        Me.P_ArtBSTTxt.Location = New System.Drawing.Point(150, 177)
        Me.P_ArtBSTTxt.Name = "P_ArtBSTTxt"
        Me.P_ArtBSTTxt.Size = New System.Drawing.Size(350, 22)
        Me.P_ArtBSTTxt.TabIndex = 2
        '
        'btnARTInfo
        '
        Me.btnARTInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnARTInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnARTInfo.UseVisualStyleBackColor = True
        Me.btnARTInfo.Location = New System.Drawing.Point(506, 175)
        Me.btnARTInfo.Name = "btnARTInfo"
        Me.btnARTInfo.Size = New System.Drawing.Size(55, 27)
        Me.btnARTInfo.TabIndex = 3
        Me.btnARTInfo.Text = ""
        '
        'btnPOSLoeschen
        '
        Me.btnPOSLoeschen.BackgroundImage = Global.My.Resources.Resources.delete
        Me.btnPOSLoeschen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPOSLoeschen.UseVisualStyleBackColor = True
        Me.btnPOSLoeschen.Location = New System.Drawing.Point(566, 175)
        Me.btnPOSLoeschen.Name = "btnPOSLoeschen"
        Me.btnPOSLoeschen.Size = New System.Drawing.Size(27, 27)
        Me.btnPOSLoeschen.TabIndex = 4
        Me.btnPOSLoeschen.Text = ""
        '
        'P_Artbez
        '
        Me.P_Artbez.AutoSize = False
        Me.P_Artbez.Location = New System.Drawing.Point(600, 180)
        Me.P_Artbez.Name = "P_Artbez"
        Me.P_Artbez.Size = New System.Drawing.Size(380, 17)
        Me.P_Artbez.Text = ""
        '
        'fgAuf
        '
        Me.fgAuf.Location = New System.Drawing.Point(5, 207)
        Me.fgAuf.Name = "fgAuf"
        Me.fgAuf.Size = New System.Drawing.Size(680, 200)
        Me.fgAuf.TabIndex = 5
        Me.fgAuf.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
        Me.fgAuf.Cols.Count = 35
        Me.fgAuf.Rows.Count = 2
        Me.fgAuf.Rows.Fixed = 2
        Me.fgAuf.Cols.Fixed = 4
        Me.fgAuf.Visible = False
        '
        'pbxBild
        '
        Me.pbxBild.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxBild.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxBild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxBild.TabStop = False
        Me.pbxBild.Location = New System.Drawing.Point(695, 207)
        Me.pbxBild.Name = "pbxBild"
        Me.pbxBild.Size = New System.Drawing.Size(297, 380)
        '
        'btn360
        '
        Me.btn360.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn360.Location = New System.Drawing.Point(695, 592)
        Me.btn360.Name = "btn360"
        Me.btn360.Size = New System.Drawing.Size(56, 30)
        Me.btn360.TabIndex = 6
        Me.btn360.Text = "360°"
        '
        'btnSerie
        '
        Me.btnSerie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSerie.Location = New System.Drawing.Point(755, 592)
        Me.btnSerie.Name = "btnSerie"
        Me.btnSerie.Size = New System.Drawing.Size(56, 30)
        Me.btnSerie.TabIndex = 7
        Me.btnSerie.Text = "Serie"
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.Location = New System.Drawing.Point(815, 592)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(56, 30)
        Me.btnUp.TabIndex = 8
        Me.btnUp.Text = "▲"
        '
        'btnDown
        '
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDown.Location = New System.Drawing.Point(875, 592)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(56, 30)
        Me.btnDown.TabIndex = 9
        Me.btnDown.Text = "▼"
        '
        'btnRotate
        '
        Me.btnRotate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRotate.Location = New System.Drawing.Point(935, 592)
        Me.btnRotate.Name = "btnRotate"
        Me.btnRotate.Size = New System.Drawing.Size(56, 30)
        Me.btnRotate.TabIndex = 10
        Me.btnRotate.Text = "↻"
        '
        'btnLBSofort
        '
        Me.btnLBSofort.UseVisualStyleBackColor = True
        Me.btnLBSofort.Location = New System.Drawing.Point(5, 412)
        Me.btnLBSofort.Name = "btnLBSofort"
        Me.btnLBSofort.Size = New System.Drawing.Size(100, 26)
        Me.btnLBSofort.TabIndex = 11
        Me.btnLBSofort.Text = "Sofort"
        '
        'btnLBTermin
        '
        Me.btnLBTermin.UseVisualStyleBackColor = True
        Me.btnLBTermin.Location = New System.Drawing.Point(110, 412)
        Me.btnLBTermin.Name = "btnLBTermin"
        Me.btnLBTermin.Size = New System.Drawing.Size(100, 26)
        Me.btnLBTermin.TabIndex = 12
        Me.btnLBTermin.Text = "Termin"
        '
        'btnLBUpdate
        '
        Me.btnLBUpdate.UseVisualStyleBackColor = True
        Me.btnLBUpdate.Location = New System.Drawing.Point(215, 412)
        Me.btnLBUpdate.Name = "btnLBUpdate"
        Me.btnLBUpdate.Size = New System.Drawing.Size(100, 26)
        Me.btnLBUpdate.TabIndex = 13
        Me.btnLBUpdate.Text = "Lagerbestand"
        '
        'lvwArtikel
        '
        Me.lvwArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvwArtikel.LargeImageList = Me.imlArtikel
        Me.lvwArtikel.HideSelection = False
        Me.lvwArtikel.UseCompatibleStateImageBehavior = False
        Me.lvwArtikel.View = System.Windows.Forms.View.LargeIcon
        Me.lvwArtikel.Location = New System.Drawing.Point(5, 445)
        Me.lvwArtikel.Name = "lvwArtikel"
        Me.lvwArtikel.Size = New System.Drawing.Size(680, 275)
        Me.lvwArtikel.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Location = New System.Drawing.Point(20, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 17)
        Me.Label10.Text = "Auftragseingang"
        '
        'K_aew
        '
        Me.K_aew.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.K_aew.FormattingEnabled = True
        Me.K_aew.Items.AddRange(New Object() {"001 - AIS", "050 - Telefon", "010 - Flyer", "051 - Direkt Fax", "052 - Direkt E-Mail"})
        Me.K_aew.Location = New System.Drawing.Point(180, 17)
        Me.K_aew.Name = "K_aew"
        Me.K_aew.Size = New System.Drawing.Size(250, 24)
        Me.K_aew.TabIndex = 0
        '
        'lblKDAufNr
        '
        Me.lblKDAufNr.AutoSize = False
        Me.lblKDAufNr.Location = New System.Drawing.Point(20, 50)
        Me.lblKDAufNr.Name = "lblKDAufNr"
        Me.lblKDAufNr.Size = New System.Drawing.Size(155, 17)
        Me.lblKDAufNr.Text = "Kundenauftragsnr."
        '
        'K_kdaufnr
        '
        Me.K_kdaufnr.MaxLength = 20
        Me.K_kdaufnr.Location = New System.Drawing.Point(180, 47)
        Me.K_kdaufnr.Name = "K_kdaufnr"
        Me.K_kdaufnr.Size = New System.Drawing.Size(250, 22)
        Me.K_kdaufnr.TabIndex = 1
        '
        'lblBestelltext
        '
        Me.lblBestelltext.AutoSize = False
        Me.lblBestelltext.Location = New System.Drawing.Point(20, 80)
        Me.lblBestelltext.Name = "lblBestelltext"
        Me.lblBestelltext.Size = New System.Drawing.Size(155, 17)
        Me.lblBestelltext.Text = "Bestelltext"
        '
        'K_TXT1
        '
        Me.K_TXT1.MaxLength = 160
        Me.K_TXT1.Location = New System.Drawing.Point(180, 77)
        Me.K_TXT1.Name = "K_TXT1"
        Me.K_TXT1.Size = New System.Drawing.Size(560, 22)
        Me.K_TXT1.TabIndex = 2
        '
        'K_TXT2
        '
        Me.K_TXT2.MaxLength = 160
        Me.K_TXT2.Location = New System.Drawing.Point(180, 102)
        Me.K_TXT2.Name = "K_TXT2"
        Me.K_TXT2.Size = New System.Drawing.Size(560, 22)
        Me.K_TXT2.TabIndex = 3
        '
        'K_TXT3
        '
        Me.K_TXT3.MaxLength = 160
        Me.K_TXT3.Location = New System.Drawing.Point(180, 127)
        Me.K_TXT3.Name = "K_TXT3"
        Me.K_TXT3.Size = New System.Drawing.Size(560, 22)
        Me.K_TXT3.TabIndex = 4
        '
        'K_Zusatz
        '
        Me.K_Zusatz.UseVisualStyleBackColor = True
        Me.K_Zusatz.Location = New System.Drawing.Point(20, 160)
        Me.K_Zusatz.Name = "K_Zusatz"
        Me.K_Zusatz.Size = New System.Drawing.Size(250, 20)
        Me.K_Zusatz.TabIndex = 5
        Me.K_Zusatz.Text = "Zusatzangaben"
        '
        'K_gAuslieferung
        '
        Me.K_gAuslieferung.UseVisualStyleBackColor = True
        Me.K_gAuslieferung.Location = New System.Drawing.Point(40, 185)
        Me.K_gAuslieferung.Name = "K_gAuslieferung"
        Me.K_gAuslieferung.Size = New System.Drawing.Size(300, 20)
        Me.K_gAuslieferung.TabIndex = 6
        Me.K_gAuslieferung.Text = "Geschlossene Auslieferung"
        '
        'cbxValdat
        '
        Me.cbxValdat.UseVisualStyleBackColor = True
        Me.cbxValdat.Location = New System.Drawing.Point(40, 210)
        Me.cbxValdat.Name = "cbxValdat"
        Me.cbxValdat.Size = New System.Drawing.Size(125, 20)
        Me.cbxValdat.TabIndex = 7
        Me.cbxValdat.Text = "Valutadatum:"
        '
        'K_valdat
        '
        Me.K_valdat.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.K_valdat.Location = New System.Drawing.Point(170, 208)
        Me.K_valdat.Name = "K_valdat"
        Me.K_valdat.Size = New System.Drawing.Size(120, 22)
        Me.K_valdat.TabIndex = 8
        '
        'cbxValtage
        '
        Me.cbxValtage.UseVisualStyleBackColor = True
        Me.cbxValtage.Location = New System.Drawing.Point(40, 235)
        Me.cbxValtage.Name = "cbxValtage"
        Me.cbxValtage.Size = New System.Drawing.Size(125, 20)
        Me.cbxValtage.TabIndex = 9
        Me.cbxValtage.Text = "Valutatage:"
        '
        'K_valtage
        '
        Me.K_valtage.MaxLength = 3
        Me.K_valtage.Location = New System.Drawing.Point(170, 233)
        Me.K_valtage.Name = "K_valtage"
        Me.K_valtage.Size = New System.Drawing.Size(50, 22)
        Me.K_valtage.TabIndex = 10
        Me.K_valtage.Text = "0"
        '
        'cbxManTfr
        '
        Me.cbxManTfr.UseVisualStyleBackColor = True
        Me.cbxManTfr.Location = New System.Drawing.Point(40, 260)
        Me.cbxManTfr.Name = "cbxManTfr"
        Me.cbxManTfr.Size = New System.Drawing.Size(400, 20)
        Me.cbxManTfr.TabIndex = 11
        Me.cbxManTfr.Text = "Bestellung manuell übertragen"
        '
        'cbxManPrc
        '
        Me.cbxManPrc.UseVisualStyleBackColor = True
        Me.cbxManPrc.Location = New System.Drawing.Point(40, 285)
        Me.cbxManPrc.Name = "cbxManPrc"
        Me.cbxManPrc.Size = New System.Drawing.Size(335, 20)
        Me.cbxManPrc.TabIndex = 12
        Me.cbxManPrc.Text = "Bestellung manuell bearbeiten, weil"
        '
        'txtManPrc
        '
        Me.txtManPrc.MaxLength = 80
        Me.txtManPrc.Location = New System.Drawing.Point(380, 283)
        Me.txtManPrc.Name = "txtManPrc"
        Me.txtManPrc.Size = New System.Drawing.Size(360, 22)
        Me.txtManPrc.TabIndex = 13
        '
        'cbxNeulif
        '
        Me.cbxNeulif.UseVisualStyleBackColor = True
        Me.cbxNeulif.Location = New System.Drawing.Point(20, 320)
        Me.cbxNeulif.Name = "cbxNeulif"
        Me.cbxNeulif.Size = New System.Drawing.Size(330, 20)
        Me.cbxNeulif.TabIndex = 14
        Me.cbxNeulif.Text = "Unterschiedliche Lieferanschrift"
        '
        'lblLieferanschrift
        '
        Me.lblLieferanschrift.AutoSize = False
        Me.lblLieferanschrift.Location = New System.Drawing.Point(20, 345)
        Me.lblLieferanschrift.Name = "lblLieferanschrift"
        Me.lblLieferanschrift.Size = New System.Drawing.Size(155, 17)
        Me.lblLieferanschrift.Text = "Lieferanschrift"
        '
        'cbxLieferadresse
        '
        Me.cbxLieferadresse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLieferadresse.FormattingEnabled = True
        Me.cbxLieferadresse.Location = New System.Drawing.Point(180, 342)
        Me.cbxLieferadresse.Name = "cbxLieferadresse"
        Me.cbxLieferadresse.Size = New System.Drawing.Size(400, 24)
        Me.cbxLieferadresse.TabIndex = 15
        '
        'K_lifnam
        '
        Me.K_lifnam.MaxLength = 80
        Me.K_lifnam.Location = New System.Drawing.Point(180, 370)
        Me.K_lifnam.Name = "K_lifnam"
        Me.K_lifnam.Size = New System.Drawing.Size(300, 22)
        Me.K_lifnam.TabIndex = 16
        '
        'K_lifnam2
        '
        Me.K_lifnam2.MaxLength = 80
        Me.K_lifnam2.Location = New System.Drawing.Point(180, 395)
        Me.K_lifnam2.Name = "K_lifnam2"
        Me.K_lifnam2.Size = New System.Drawing.Size(300, 22)
        Me.K_lifnam2.TabIndex = 17
        '
        'K_lifstr
        '
        Me.K_lifstr.MaxLength = 80
        Me.K_lifstr.Location = New System.Drawing.Point(180, 420)
        Me.K_lifstr.Name = "K_lifstr"
        Me.K_lifstr.Size = New System.Drawing.Size(300, 22)
        Me.K_lifstr.TabIndex = 18
        '
        'K_liflnd
        '
        Me.K_liflnd.MaxLength = 3
        Me.K_liflnd.Location = New System.Drawing.Point(180, 445)
        Me.K_liflnd.Name = "K_liflnd"
        Me.K_liflnd.Size = New System.Drawing.Size(40, 22)
        Me.K_liflnd.TabIndex = 19
        '
        'K_lifplz
        '
        Me.K_lifplz.MaxLength = 10
        Me.K_lifplz.Location = New System.Drawing.Point(225, 445)
        Me.K_lifplz.Name = "K_lifplz"
        Me.K_lifplz.Size = New System.Drawing.Size(70, 22)
        Me.K_lifplz.TabIndex = 20
        '
        'K_lifort
        '
        Me.K_lifort.MaxLength = 80
        Me.K_lifort.Location = New System.Drawing.Point(300, 445)
        Me.K_lifort.Name = "K_lifort"
        Me.K_lifort.Size = New System.Drawing.Size(180, 22)
        Me.K_lifort.TabIndex = 21
        '
        'K_Werbung
        '
        Me.K_Werbung.UseVisualStyleBackColor = True
        Me.K_Werbung.Location = New System.Drawing.Point(20, 480)
        Me.K_Werbung.Name = "K_Werbung"
        Me.K_Werbung.Size = New System.Drawing.Size(200, 20)
        Me.K_Werbung.TabIndex = 22
        Me.K_Werbung.Text = "Werbung"
        '
        'dgWerbung
        '
        Me.dgWerbung.Location = New System.Drawing.Point(20, 505)
        Me.dgWerbung.Name = "dgWerbung"
        Me.dgWerbung.Size = New System.Drawing.Size(720, 215)
        Me.dgWerbung.TabIndex = 23
        Me.dgWerbung.DataMember = "Werbung"
        Me.dgWerbung.DataSource = Me.DsBestellung1
        Me.dgWerbung.MainView = Me.vwWerbung
        Me.dgWerbung.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwWerbung})
        Me.dgWerbung.Visible = False
        '
        'btnBSTInfo2
        '
        Me.btnBSTInfo2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBSTInfo2.BackgroundImage = Global.My.Resources.Resources.Euro
        Me.btnBSTInfo2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBSTInfo2.UseVisualStyleBackColor = True
        Me.btnBSTInfo2.Location = New System.Drawing.Point(780, 17)
        Me.btnBSTInfo2.Name = "btnBSTInfo2"
        Me.btnBSTInfo2.Size = New System.Drawing.Size(40, 40)
        Me.btnBSTInfo2.TabIndex = 24
        Me.btnBSTInfo2.Text = ""
        '
        'btnBSTStatistik
        '
        Me.btnBSTStatistik.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBSTStatistik.UseVisualStyleBackColor = True
        Me.btnBSTStatistik.Location = New System.Drawing.Point(780, 70)
        Me.btnBSTStatistik.Name = "btnBSTStatistik"
        Me.btnBSTStatistik.Size = New System.Drawing.Size(220, 30)
        Me.btnBSTStatistik.TabIndex = 25
        Me.btnBSTStatistik.Text = "Größenspiegel"
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSpeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnSpeichern.UseVisualStyleBackColor = True
        Me.btnSpeichern.Location = New System.Drawing.Point(780, 630)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(220, 40)
        Me.btnSpeichern.TabIndex = 26
        Me.btnSpeichern.Text = "Speichern+Drucken"
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbbrechen.UseVisualStyleBackColor = True
        Me.btnAbbrechen.Location = New System.Drawing.Point(780, 680)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(220, 30)
        Me.btnAbbrechen.TabIndex = 27
        Me.btnAbbrechen.Text = "Abbrechen"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Name = "barDockControlTop"
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Name = "barDockControlBottom"
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Name = "barDockControlLeft"
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Name = "barDockControlRight"
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.IsBalloon = True
        '
        'C1SuperTooltip2
        '
        Me.C1SuperTooltip2.IsBalloon = True
        '
        'C1SuperTooltip3
        '
        Me.C1SuperTooltip3.IsBalloon = True
        '
        'imlArtikel
        '
        Me.imlArtikel.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imlArtikel.ImageSize = New System.Drawing.Size(80, 110)
        Me.imlArtikel.TransparentColor = System.Drawing.Color.Transparent
        '
        'menListen
        '
        Me.menListen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menListeLoad, Me.menListeSave})
        Me.menListen.Name = "menListen"
        Me.menListen.Size = New System.Drawing.Size(160, 48)
        '
        'menListeLoad
        '
        Me.menListeLoad.Name = "menListeLoad"
        Me.menListeLoad.Size = New System.Drawing.Size(159, 22)
        Me.menListeLoad.Text = "Liste laden"
        '
        'menListeSave
        '
        Me.menListeSave.Name = "menListeSave"
        Me.menListeSave.Size = New System.Drawing.Size(159, 22)
        Me.menListeSave.Text = "Liste speichern"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "txt"
        Me.OpenFileDialog1.Filter = "Artikelliste|*.txt"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.Filter = "Artikelliste|*.txt"
        '
        'DsBestellung1
        '
        Me.DsBestellung1.DataSetName = "dsBestellung"
        Me.DsBestellung1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwWerbung
        '
        Me.vwWerbung.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMAKUR, Me.colART, Me.colARMAC, Me.colBEZ, Me.colFARBE, Me.colLIEFDATVON, Me.colPRS, Me.colMNG})
        Me.vwWerbung.GridControl = Me.dgWerbung
        Me.vwWerbung.Name = "vwWerbung"
        Me.vwWerbung.OptionsView.ShowGroupPanel = False
        '
        'colMAKUR
        '
        Me.colMAKUR.Caption = "Marke"
        Me.colMAKUR.FieldName = "MAKUR"
        Me.colMAKUR.Name = "colMAKUR"
        Me.colMAKUR.OptionsColumn.AllowEdit = False
        Me.colMAKUR.Visible = True
        Me.colMAKUR.VisibleIndex = 0
        Me.colMAKUR.Width = 60
        '
        'colART
        '
        Me.colART.Caption = "Artikel"
        Me.colART.FieldName = "ART"
        Me.colART.Name = "colART"
        Me.colART.OptionsColumn.AllowEdit = False
        Me.colART.Visible = True
        Me.colART.VisibleIndex = 1
        Me.colART.Width = 60
        '
        'colARMAC
        '
        Me.colARMAC.Caption = "Kollektion"
        Me.colARMAC.FieldName = "ARMAC"
        Me.colARMAC.Name = "colARMAC"
        Me.colARMAC.OptionsColumn.AllowEdit = False
        Me.colARMAC.Visible = True
        Me.colARMAC.VisibleIndex = 2
        Me.colARMAC.Width = 60
        '
        'colBEZ
        '
        Me.colBEZ.Caption = "Werbemittel"
        Me.colBEZ.FieldName = "BEZ"
        Me.colBEZ.Name = "colBEZ"
        Me.colBEZ.OptionsColumn.AllowEdit = False
        Me.colBEZ.Visible = True
        Me.colBEZ.VisibleIndex = 3
        Me.colBEZ.Width = 200
        '
        'colFARBE
        '
        Me.colFARBE.Caption = "Farbe"
        Me.colFARBE.FieldName = "FARBE"
        Me.colFARBE.Name = "colFARBE"
        Me.colFARBE.OptionsColumn.AllowEdit = False
        Me.colFARBE.Visible = True
        Me.colFARBE.VisibleIndex = 4
        Me.colFARBE.Width = 50
        '
        'colLIEFDATVON
        '
        Me.colLIEFDATVON.Caption = "Liefertermin"
        Me.colLIEFDATVON.FieldName = "LIEFDATVON"
        Me.colLIEFDATVON.Name = "colLIEFDATVON"
        Me.colLIEFDATVON.OptionsColumn.AllowEdit = False
        Me.colLIEFDATVON.Visible = True
        Me.colLIEFDATVON.VisibleIndex = 5
        Me.colLIEFDATVON.Width = 80
        '
        'colPRS
        '
        Me.colPRS.Caption = "Preis"
        Me.colPRS.FieldName = "PRS"
        Me.colPRS.Name = "colPRS"
        Me.colPRS.OptionsColumn.AllowEdit = False
        Me.colPRS.Visible = True
        Me.colPRS.VisibleIndex = 6
        Me.colPRS.Width = 60
        '
        'colMNG
        '
        Me.colMNG.Caption = "Menge"
        Me.colMNG.FieldName = "MNG"
        Me.colMNG.Name = "colMNG"
        Me.colMNG.Visible = True
        Me.colMNG.VisibleIndex = 7
        Me.colMNG.Width = 60
        '
        'btn360_Front
        '
        Me.btn360_Front.Caption = "Vorne"
        Me.btn360_Front.Id = 0
        Me.btn360_Front.Name = "btn360_Front"
        '
        'btn360_Left
        '
        Me.btn360_Left.Caption = "Links"
        Me.btn360_Left.Id = 1
        Me.btn360_Left.Name = "btn360_Left"
        '
        'btn360_Right
        '
        Me.btn360_Right.Caption = "Rechts"
        Me.btn360_Right.Id = 2
        Me.btn360_Right.Name = "btn360_Right"
        '
        'btn360_Rear
        '
        Me.btn360_Rear.Caption = "Hinten"
        Me.btn360_Rear.Id = 3
        Me.btn360_Rear.Name = "btn360_Rear"
        '
        'btn360_Side
        '
        Me.btn360_Side.Caption = "Seite"
        Me.btn360_Side.Id = 4
        Me.btn360_Side.Name = "btn360_Side"
        '
        'btn360_Rotate
        '
        Me.btn360_Rotate.Caption = "Drehen"
        Me.btn360_Rotate.Id = 5
        Me.btn360_Rotate.Name = "btn360_Rotate"
        '
        'btn360_ZoomIn
        '
        Me.btn360_ZoomIn.Caption = "Vergrößern"
        Me.btn360_ZoomIn.Id = 6
        Me.btn360_ZoomIn.Name = "btn360_ZoomIn"
        '
        'btn360_ZoomOut
        '
        Me.btn360_ZoomOut.Caption = "Verkleinern"
        Me.btn360_ZoomOut.Id = 7
        Me.btn360_ZoomOut.Name = "btn360_ZoomOut"
        '
        'btn360_Next
        '
        Me.btn360_Next.Caption = "Nächster Artikel"
        Me.btn360_Next.Id = 8
        Me.btn360_Next.Name = "btn360_Next"
        '
        'btn360_Prev
        '
        Me.btn360_Prev.Caption = "Vorheriger Artikel"
        Me.btn360_Prev.Id = 9
        Me.btn360_Prev.Name = "btn360_Prev"
        '
        'btnSerie_Next
        '
        Me.btnSerie_Next.Caption = "Nächste Serie"
        Me.btnSerie_Next.Id = 10
        Me.btnSerie_Next.Name = "btnSerie_Next"
        '
        'btnSerie_Prev
        '
        Me.btnSerie_Prev.Caption = "Vorherige Serie"
        Me.btnSerie_Prev.Id = 11
        Me.btnSerie_Prev.Name = "btnSerie_Prev"
        '
        'btnKaufen
        '
        Me.btnKaufen.Caption = "Kaufen"
        Me.btnKaufen.Id = 12
        Me.btnKaufen.Name = "btnKaufen"
        '
        'ctlBestellung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.tabBestellung)
        Me.Name = "ctlBestellung"
        Me.Size = New System.Drawing.Size(1280, 760)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgAuf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgWerbung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBestellung1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menListen.ResumeLayout(False)
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel1.PerformLayout()
        Me.SplitContainer.Panel2.ResumeLayout(False)
        Me.SplitContainer.Panel2.PerformLayout()
        Me.SplitContainer.ResumeLayout(False)
        Me.PanelPosKopf.ResumeLayout(False)
        Me.PanelPosKopf.PerformLayout()
        Me.grpHinweis.ResumeLayout(False)
        Me.grpHinweis.PerformLayout()
        Me.tpBstEnde.ResumeLayout(False)
        Me.tpBstEnde.PerformLayout()
        Me.tpBstPos.ResumeLayout(False)
        Me.tpBstPos.PerformLayout()
        Me.tpBstKopf.ResumeLayout(False)
        Me.tpBstKopf.PerformLayout()
        Me.tabBestellung.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
