Namespace AIS
Partial Class ctlBestellungVW
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlBestellungVW))
        Me.tabVerarbeitet = New System.Windows.Forms.TabPage()
        Me.dgVerarbeitet = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.menMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menBestellinfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.menAnzeigen = New System.Windows.Forms.ToolStripMenuItem()
        Me.menAendern = New System.Windows.Forms.ToolStripMenuItem()
        Me.menKopieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.menLoeschen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menDrucken = New System.Windows.Forms.ToolStripMenuItem()
        Me.menVoransicht = New System.Windows.Forms.ToolStripMenuItem()
        Me.menPDF = New System.Windows.Forms.ToolStripMenuItem()
        Me.menMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menDruckenListe = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.menKundenstamm = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.menSofortSenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.menMarkieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.menManuellesSenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.menKopierenZA = New System.Windows.Forms.ToolStripMenuItem()
        Me.menExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.menLayoutRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabBestellung = New System.Windows.Forms.TabControl()
        Me.tabErfasst = New System.Windows.Forms.TabPage()
        Me.dgErfasst = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.tabKundendatenblatt = New System.Windows.Forms.TabPage()
        Me.dgAISKunden = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.tabDirektAuftraege = New System.Windows.Forms.TabPage()
        Me.dgDirektauftraege = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.cbxBestellung = New System.Windows.Forms.ComboBox()
        Me.btnSenden = New System.Windows.Forms.Button()
        Me.btnAktualisieren = New System.Windows.Forms.Button()
        Me.cbxDesign = New System.Windows.Forms.CheckBox()
        Me.LL = New combit.Reporting.ListLabel(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnSplitter = New System.Windows.Forms.Button()
        Me.btnLetzterKD = New System.Windows.Forms.Button()
        Me.dgPosBilder = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.btnHeute = New System.Windows.Forms.Button()
        Me.tabVerarbeitet.SuspendLayout()
        CType(Me.dgVerarbeitet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menMenu.SuspendLayout()
        Me.tabBestellung.SuspendLayout()
        Me.tabErfasst.SuspendLayout()
        CType(Me.dgErfasst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKundendatenblatt.SuspendLayout()
        CType(Me.dgAISKunden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDirektAuftraege.SuspendLayout()
        CType(Me.dgDirektauftraege, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgPosBilder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabVerarbeitet
        '
        Me.tabVerarbeitet.Controls.Add(Me.dgVerarbeitet)
        Me.tabVerarbeitet.Location = New System.Drawing.Point(4, 22)
        Me.tabVerarbeitet.Name = "tabVerarbeitet"
        Me.tabVerarbeitet.Size = New System.Drawing.Size(930, 738)
        Me.tabVerarbeitet.TabIndex = 1
        Me.tabVerarbeitet.Text = "Verarbeitet"
        Me.tabVerarbeitet.UseVisualStyleBackColor = True
        '
        'dgVerarbeitet
        '
        Me.dgVerarbeitet.AllowColSelect = False
        Me.dgVerarbeitet.AllowUpdateOnBlur = False
        Me.dgVerarbeitet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgVerarbeitet.CaptionHeight = 17
        Me.dgVerarbeitet.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.dgVerarbeitet.ColumnFooters = True
        Me.dgVerarbeitet.ContextMenuStrip = Me.menMenu
        Me.dgVerarbeitet.DirectionAfterEnter = C1.Win.C1TrueDBGrid.DirectionAfterEnterEnum.MoveDown
        Me.dgVerarbeitet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgVerarbeitet.FilterBar = True
        Me.dgVerarbeitet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgVerarbeitet.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgVerarbeitet.Images.Add(CType(resources.GetObject("dgVerarbeitet.Images"), System.Drawing.Image))
        Me.dgVerarbeitet.Location = New System.Drawing.Point(0, 0)
        Me.dgVerarbeitet.MaintainRowCurrency = True
        Me.dgVerarbeitet.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.dgVerarbeitet.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.dgVerarbeitet.Name = "dgVerarbeitet"
        Me.dgVerarbeitet.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgVerarbeitet.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgVerarbeitet.PreviewInfo.ZoomFactor = 75.0R
        Me.dgVerarbeitet.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Printer
        Me.dgVerarbeitet.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgVerarbeitet.RowHeight = 21
        Me.dgVerarbeitet.Size = New System.Drawing.Size(930, 738)
        Me.dgVerarbeitet.TabIndex = 4
        Me.dgVerarbeitet.UseCompatibleTextRendering = False
        Me.dgVerarbeitet.VisualStyle = C1.Win.C1TrueDBGrid.VisualStyle.Office2010Blue
        Me.dgVerarbeitet.PropBag = resources.GetString("dgVerarbeitet.PropBag")
        '
        'menMenu
        '
        Me.menMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menBestellinfo, Me.ToolStripSeparator6, Me.menAnzeigen, Me.menAendern, Me.menKopieren, Me.menLoeschen, Me.ToolStripSeparator1, Me.menDrucken, Me.menVoransicht, Me.menPDF, Me.menMail, Me.ToolStripSeparator2, Me.menDruckenListe, Me.ToolStripSeparator5, Me.menKundenstamm, Me.ToolStripSeparator3, Me.menSofortSenden, Me.menMarkieren, Me.menManuellesSenden, Me.ToolStripSeparator4, Me.menKopierenZA, Me.menExcel, Me.menLayoutRestore})
        Me.menMenu.Name = "ContextMenuStrip1"
        Me.menMenu.Size = New System.Drawing.Size(245, 414)
        Me.menMenu.Text = "Menu"
        '
        'menBestellinfo
        '
        Me.menBestellinfo.Name = "menBestellinfo"
        Me.menBestellinfo.Size = New System.Drawing.Size(244, 22)
        Me.menBestellinfo.Text = "INFO Bestellstatistik"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(241, 6)
        '
        'menAnzeigen
        '
        Me.menAnzeigen.Name = "menAnzeigen"
        Me.menAnzeigen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.menAnzeigen.Size = New System.Drawing.Size(244, 22)
        Me.menAnzeigen.Text = "Anzeigen"
        '
        'menAendern
        '
        Me.menAendern.Name = "menAendern"
        Me.menAendern.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.menAendern.Size = New System.Drawing.Size(244, 22)
        Me.menAendern.Text = "Ändern"
        '
        'menKopieren
        '
        Me.menKopieren.Name = "menKopieren"
        Me.menKopieren.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.menKopieren.Size = New System.Drawing.Size(244, 22)
        Me.menKopieren.Text = "Kopieren"
        '
        'menLoeschen
        '
        Me.menLoeschen.Name = "menLoeschen"
        Me.menLoeschen.ShowShortcutKeys = False
        Me.menLoeschen.Size = New System.Drawing.Size(244, 22)
        Me.menLoeschen.Text = "Löschen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(241, 6)
        '
        'menDrucken
        '
        Me.menDrucken.Name = "menDrucken"
        Me.menDrucken.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.menDrucken.Size = New System.Drawing.Size(244, 22)
        Me.menDrucken.Text = "Drucken"
        '
        'menVoransicht
        '
        Me.menVoransicht.Name = "menVoransicht"
        Me.menVoransicht.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.menVoransicht.Size = New System.Drawing.Size(244, 22)
        Me.menVoransicht.Text = "Voransicht"
        '
        'menPDF
        '
        Me.menPDF.Name = "menPDF"
        Me.menPDF.Size = New System.Drawing.Size(244, 22)
        Me.menPDF.Text = "PDF"
        '
        'menMail
        '
        Me.menMail.Enabled = False
        Me.menMail.Name = "menMail"
        Me.menMail.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.menMail.Size = New System.Drawing.Size(244, 22)
        Me.menMail.Text = "eMail"
        Me.menMail.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(241, 6)
        '
        'menDruckenListe
        '
        Me.menDruckenListe.Name = "menDruckenListe"
        Me.menDruckenListe.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.menDruckenListe.Size = New System.Drawing.Size(244, 22)
        Me.menDruckenListe.Text = "Liste drucken"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(241, 6)
        '
        'menKundenstamm
        '
        Me.menKundenstamm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.menKundenstamm.Name = "menKundenstamm"
        Me.menKundenstamm.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.menKundenstamm.Size = New System.Drawing.Size(244, 22)
        Me.menKundenstamm.Text = "Kundenstamm"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(241, 6)
        '
        'menSofortSenden
        '
        Me.menSofortSenden.Name = "menSofortSenden"
        Me.menSofortSenden.ShowShortcutKeys = False
        Me.menSofortSenden.Size = New System.Drawing.Size(244, 22)
        Me.menSofortSenden.Text = "Sofort Senden"
        '
        'menMarkieren
        '
        Me.menMarkieren.Name = "menMarkieren"
        Me.menMarkieren.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.menMarkieren.Size = New System.Drawing.Size(244, 22)
        Me.menMarkieren.Text = "Markieren für Senden"
        '
        'menManuellesSenden
        '
        Me.menManuellesSenden.Name = "menManuellesSenden"
        Me.menManuellesSenden.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.menManuellesSenden.Size = New System.Drawing.Size(244, 22)
        Me.menManuellesSenden.Text = "Manuelles Senden"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(241, 6)
        '
        'menKopierenZA
        '
        Me.menKopierenZA.Name = "menKopierenZA"
        Me.menKopierenZA.Size = New System.Drawing.Size(244, 22)
        Me.menKopierenZA.Text = "Kopieren in Zwischenablage"
        '
        'menExcel
        '
        Me.menExcel.Name = "menExcel"
        Me.menExcel.Size = New System.Drawing.Size(244, 22)
        Me.menExcel.Text = "Kopieren in Excel"
        '
        'menLayoutRestore
        '
        Me.menLayoutRestore.Name = "menLayoutRestore"
        Me.menLayoutRestore.Size = New System.Drawing.Size(244, 22)
        Me.menLayoutRestore.Text = "Wiederherstellen original Layout"
        '
        'tabBestellung
        '
        Me.tabBestellung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabBestellung.ContextMenuStrip = Me.menMenu
        Me.tabBestellung.Controls.Add(Me.tabErfasst)
        Me.tabBestellung.Controls.Add(Me.tabVerarbeitet)
        Me.tabBestellung.Controls.Add(Me.tabKundendatenblatt)
        Me.tabBestellung.Controls.Add(Me.tabDirektAuftraege)
        Me.tabBestellung.Location = New System.Drawing.Point(0, 0)
        Me.tabBestellung.Name = "tabBestellung"
        Me.tabBestellung.SelectedIndex = 0
        Me.tabBestellung.Size = New System.Drawing.Size(941, 764)
        Me.tabBestellung.TabIndex = 1
        '
        'tabErfasst
        '
        Me.tabErfasst.Controls.Add(Me.dgErfasst)
        Me.tabErfasst.Location = New System.Drawing.Point(4, 24)
        Me.tabErfasst.Name = "tabErfasst"
        Me.tabErfasst.Size = New System.Drawing.Size(933, 736)
        Me.tabErfasst.TabIndex = 0
        Me.tabErfasst.Text = "Erfasst"
        Me.tabErfasst.UseVisualStyleBackColor = True
        '
        'dgErfasst
        '
        Me.dgErfasst.AllowColSelect = False
        Me.dgErfasst.AllowUpdateOnBlur = False
        Me.dgErfasst.CaptionHeight = 17
        Me.dgErfasst.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.dgErfasst.ColumnFooters = True
        Me.dgErfasst.ContextMenuStrip = Me.menMenu
        Me.dgErfasst.DirectionAfterEnter = C1.Win.C1TrueDBGrid.DirectionAfterEnterEnum.MoveDown
        Me.dgErfasst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgErfasst.FilterBar = True
        Me.dgErfasst.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgErfasst.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgErfasst.Images.Add(CType(resources.GetObject("dgErfasst.Images"), System.Drawing.Image))
        Me.dgErfasst.Location = New System.Drawing.Point(0, 0)
        Me.dgErfasst.MaintainRowCurrency = True
        Me.dgErfasst.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.dgErfasst.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.dgErfasst.Name = "dgErfasst"
        Me.dgErfasst.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgErfasst.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgErfasst.PreviewInfo.ZoomFactor = 75.0R
        Me.dgErfasst.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Printer
        Me.dgErfasst.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgErfasst.RecordSelectorWidth = 8
        Me.dgErfasst.RowHeight = 19
        Me.dgErfasst.Size = New System.Drawing.Size(933, 736)
        Me.dgErfasst.TabIndex = 0
        Me.dgErfasst.UseCompatibleTextRendering = False
        Me.dgErfasst.VisualStyle = C1.Win.C1TrueDBGrid.VisualStyle.Office2010Blue
        Me.dgErfasst.PropBag = resources.GetString("dgErfasst.PropBag")
        '
        'tabKundendatenblatt
        '
        Me.tabKundendatenblatt.Controls.Add(Me.dgAISKunden)
        Me.tabKundendatenblatt.Location = New System.Drawing.Point(4, 22)
        Me.tabKundendatenblatt.Name = "tabKundendatenblatt"
        Me.tabKundendatenblatt.Size = New System.Drawing.Size(930, 738)
        Me.tabKundendatenblatt.TabIndex = 3
        Me.tabKundendatenblatt.Text = "Kundendatenblatt"
        Me.tabKundendatenblatt.UseVisualStyleBackColor = True
        '
        'dgAISKunden
        '
        Me.dgAISKunden.AllowColSelect = False
        Me.dgAISKunden.AllowRowSelect = False
        Me.dgAISKunden.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.dgAISKunden.AllowUpdate = False
        Me.dgAISKunden.AllowUpdateOnBlur = False
        Me.dgAISKunden.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgAISKunden.CaptionHeight = 17
        Me.dgAISKunden.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.dgAISKunden.ContextMenuStrip = Me.menMenu
        Me.dgAISKunden.DirectionAfterEnter = C1.Win.C1TrueDBGrid.DirectionAfterEnterEnum.MoveDown
        Me.dgAISKunden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAISKunden.FilterBar = True
        Me.dgAISKunden.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgAISKunden.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgAISKunden.Images.Add(CType(resources.GetObject("dgAISKunden.Images"), System.Drawing.Image))
        Me.dgAISKunden.Location = New System.Drawing.Point(0, 0)
        Me.dgAISKunden.MaintainRowCurrency = True
        Me.dgAISKunden.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.dgAISKunden.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.dgAISKunden.Name = "dgAISKunden"
        Me.dgAISKunden.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgAISKunden.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgAISKunden.PreviewInfo.ZoomFactor = 75.0R
        Me.dgAISKunden.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Printer
        Me.dgAISKunden.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgAISKunden.RecordSelectorWidth = 8
        Me.dgAISKunden.RowHeight = 19
        Me.dgAISKunden.Size = New System.Drawing.Size(930, 738)
        Me.dgAISKunden.TabIndex = 3
        Me.dgAISKunden.UseCompatibleTextRendering = False
        Me.dgAISKunden.VisualStyle = C1.Win.C1TrueDBGrid.VisualStyle.Office2010Blue
        Me.dgAISKunden.PropBag = resources.GetString("dgAISKunden.PropBag")
        '
        'tabDirektAuftraege
        '
        Me.tabDirektAuftraege.Controls.Add(Me.dgDirektauftraege)
        Me.tabDirektAuftraege.Location = New System.Drawing.Point(4, 22)
        Me.tabDirektAuftraege.Name = "tabDirektAuftraege"
        Me.tabDirektAuftraege.Size = New System.Drawing.Size(930, 738)
        Me.tabDirektAuftraege.TabIndex = 4
        Me.tabDirektAuftraege.Text = "Direktaufträge"
        Me.tabDirektAuftraege.UseVisualStyleBackColor = True
        '
        'dgDirektauftraege
        '
        Me.dgDirektauftraege.AllowColSelect = False
        Me.dgDirektauftraege.AllowUpdate = False
        Me.dgDirektauftraege.BackColor = System.Drawing.SystemColors.Control
        Me.dgDirektauftraege.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgDirektauftraege.CaptionHeight = 17
        Me.dgDirektauftraege.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.dgDirektauftraege.ColumnFooters = True
        Me.dgDirektauftraege.ContextMenuStrip = Me.menMenu
        Me.dgDirektauftraege.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDirektauftraege.FilterBar = True
        Me.dgDirektauftraege.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDirektauftraege.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgDirektauftraege.Images.Add(CType(resources.GetObject("dgDirektauftraege.Images"), System.Drawing.Image))
        Me.dgDirektauftraege.Location = New System.Drawing.Point(0, 0)
        Me.dgDirektauftraege.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.dgDirektauftraege.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.dgDirektauftraege.Name = "dgDirektauftraege"
        Me.dgDirektauftraege.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgDirektauftraege.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgDirektauftraege.PreviewInfo.ZoomFactor = 75.0R
        Me.dgDirektauftraege.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Printer
        Me.dgDirektauftraege.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgDirektauftraege.RecordSelectorWidth = 8
        Me.dgDirektauftraege.RowHeight = 18
        Me.dgDirektauftraege.Size = New System.Drawing.Size(930, 738)
        Me.dgDirektauftraege.TabIndex = 2
        Me.dgDirektauftraege.TabStop = False
        Me.dgDirektauftraege.Text = "dgDirektauftraege"
        Me.dgDirektauftraege.UseCompatibleTextRendering = False
        Me.dgDirektauftraege.VisualStyle = C1.Win.C1TrueDBGrid.VisualStyle.Office2010Blue
        Me.dgDirektauftraege.PropBag = resources.GetString("dgDirektauftraege.PropBag")
        '
        'cbxBestellung
        '
        Me.cbxBestellung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxBestellung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxBestellung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBestellung.Items.AddRange(New Object() {"Alle Bestellungen", "Gelöschte Bestellungen"})
        Me.cbxBestellung.Location = New System.Drawing.Point(346, 768)
        Me.cbxBestellung.Name = "cbxBestellung"
        Me.cbxBestellung.Size = New System.Drawing.Size(165, 24)
        Me.cbxBestellung.TabIndex = 50
        '
        'btnSenden
        '
        Me.btnSenden.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSenden.BackColor = System.Drawing.SystemColors.Control
        Me.btnSenden.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSenden.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSenden.Location = New System.Drawing.Point(15, 764)
        Me.btnSenden.Name = "btnSenden"
        Me.btnSenden.Size = New System.Drawing.Size(126, 30)
        Me.btnSenden.TabIndex = 49
        Me.btnSenden.Text = "Senden"
        Me.btnSenden.UseVisualStyleBackColor = False
        '
        'btnAktualisieren
        '
        Me.btnAktualisieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAktualisieren.BackColor = System.Drawing.SystemColors.Control
        Me.btnAktualisieren.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAktualisieren.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAktualisieren.Location = New System.Drawing.Point(1068, 764)
        Me.btnAktualisieren.Name = "btnAktualisieren"
        Me.btnAktualisieren.Size = New System.Drawing.Size(126, 30)
        Me.btnAktualisieren.TabIndex = 1
        Me.btnAktualisieren.Text = "Aktualisieren"
        Me.btnAktualisieren.UseVisualStyleBackColor = False
        '
        'cbxDesign
        '
        Me.cbxDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxDesign.AutoSize = True
        Me.cbxDesign.BackColor = System.Drawing.Color.Transparent
        Me.cbxDesign.Location = New System.Drawing.Point(0, 765)
        Me.cbxDesign.Name = "cbxDesign"
        Me.cbxDesign.Size = New System.Drawing.Size(15, 14)
        Me.cbxDesign.TabIndex = 51
        Me.cbxDesign.UseVisualStyleBackColor = False
        '
        'LL
        '
        Me.LL.AutoPrinterSettingsStream = Nothing
        Me.LL.AutoProjectStream = Nothing
        Me.LL.DataBindingMode = combit.Reporting.DataBindingMode.ADONetObjects
        Me.LL.DrilldownAvailable = True
        Me.LL.EMFResolution = 100
        Me.LL.FileRepository = Nothing
        Me.LL.GenericMaximumRecordCount = -1
        Me.LL.LockNextChar = Global.Microsoft.VisualBasic.ChrW(8288)
        Me.LL.MaxRTFVersion = 65280
        Me.LL.PhantomSpace = Global.Microsoft.VisualBasic.ChrW(8203)
        Me.LL.PreviewControl = Nothing
        Me.LL.Printerless = False
        Me.LL.Unit = combit.Reporting.LlUnits.Centimeter
        Me.LL.UseHardwareCopiesForLabels = False
        Me.LL.UseTableSchemaForDesignMode = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnSplitter)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnLetzterKD)
        Me.SplitContainer1.Panel1.Controls.Add(Me.tabBestellung)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgPosBilder)
        Me.SplitContainer1.Size = New System.Drawing.Size(1197, 762)
        Me.SplitContainer1.SplitterDistance = 954
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 52
        '
        'btnSplitter
        '
        Me.btnSplitter.Cursor = System.Windows.Forms.Cursors.PanEast
        Me.btnSplitter.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSplitter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSplitter.Location = New System.Drawing.Point(937, 0)
        Me.btnSplitter.Name = "btnSplitter"
        Me.btnSplitter.Size = New System.Drawing.Size(17, 762)
        Me.btnSplitter.TabIndex = 7
        Me.btnSplitter.Text = "»»»"
        Me.btnSplitter.UseVisualStyleBackColor = True
        '
        'btnLetzterKD
        '
        Me.btnLetzterKD.Location = New System.Drawing.Point(398, 0)
        Me.btnLetzterKD.Name = "btnLetzterKD"
        Me.btnLetzterKD.Size = New System.Drawing.Size(96, 22)
        Me.btnLetzterKD.TabIndex = 3
        Me.btnLetzterKD.Text = "letzter Kunde"
        Me.btnLetzterKD.UseVisualStyleBackColor = True
        '
        'dgPosBilder
        '
        Me.dgPosBilder.AllowColSelect = False
        Me.dgPosBilder.AllowRowSelect = False
        Me.dgPosBilder.AllowUpdate = False
        Me.dgPosBilder.BackColor = System.Drawing.SystemColors.Control
        Me.dgPosBilder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgPosBilder.CaptionHeight = 17
        Me.dgPosBilder.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.dgPosBilder.ColumnFooters = True
        Me.dgPosBilder.ContextMenuStrip = Me.menMenu
        Me.dgPosBilder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgPosBilder.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgPosBilder.Images.Add(CType(resources.GetObject("dgPosBilder.Images"), System.Drawing.Image))
        Me.dgPosBilder.Location = New System.Drawing.Point(0, 0)
        Me.dgPosBilder.Name = "dgPosBilder"
        Me.dgPosBilder.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgPosBilder.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgPosBilder.PreviewInfo.ZoomFactor = 75.0R
        Me.dgPosBilder.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Printer
        Me.dgPosBilder.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgPosBilder.RecordSelectorWidth = 8
        Me.dgPosBilder.RowHeight = 126
        Me.dgPosBilder.Size = New System.Drawing.Size(242, 762)
        Me.dgPosBilder.TabIndex = 6
        Me.dgPosBilder.TabStop = False
        Me.dgPosBilder.Text = "dgPosBilder"
        Me.dgPosBilder.UseCompatibleTextRendering = False
        Me.dgPosBilder.VisualStyle = C1.Win.C1TrueDBGrid.VisualStyle.Office2010Blue
        Me.dgPosBilder.PropBag = resources.GetString("dgPosBilder.PropBag")
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'btnHeute
        '
        Me.btnHeute.Location = New System.Drawing.Point(500, 0)
        Me.btnHeute.Name = "btnHeute"
        Me.btnHeute.Size = New System.Drawing.Size(96, 22)
        Me.btnHeute.TabIndex = 3
        Me.btnHeute.Text = "heute"
        Me.btnHeute.UseVisualStyleBackColor = True
        '
        'ctlBestellungVW
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.btnHeute)
        Me.Controls.Add(Me.cbxBestellung)
        Me.Controls.Add(Me.btnAktualisieren)
        Me.Controls.Add(Me.btnSenden)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.cbxDesign)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ctlBestellungVW"
        Me.Size = New System.Drawing.Size(1200, 800)
        Me.tabVerarbeitet.ResumeLayout(False)
        CType(Me.dgVerarbeitet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menMenu.ResumeLayout(False)
        Me.tabBestellung.ResumeLayout(False)
        Me.tabErfasst.ResumeLayout(False)
        CType(Me.dgErfasst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKundendatenblatt.ResumeLayout(False)
        CType(Me.dgAISKunden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDirektAuftraege.ResumeLayout(False)
        CType(Me.dgDirektauftraege, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgPosBilder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
