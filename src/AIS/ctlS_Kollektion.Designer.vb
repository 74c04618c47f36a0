Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlS_Kollektion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlS_Kollektion))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.gbxSortierung = New System.Windows.Forms.GroupBox()
        Me.rdbRang = New System.Windows.Forms.RadioButton()
        Me.rdbTop = New System.Windows.Forms.RadioButton()
        Me.rdbArtikel = New System.Windows.Forms.RadioButton()
        Me.txtArtikel = New System.Windows.Forms.TextBox()
        Me.tvwArtikel = New System.Windows.Forms.TreeView()
        Me.lblArtikel = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.dgGroesseCup = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.gbxFilter = New System.Windows.Forms.GroupBox()
        Me.cbxMAR = New System.Windows.Forms.ComboBox()
        Me.cbxSAI = New System.Windows.Forms.ComboBox()
        Me.cbxPGR = New System.Windows.Forms.ComboBox()
        Me.lblSAI = New System.Windows.Forms.Label()
        Me.lblPGR = New System.Windows.Forms.Label()
        Me.lblPBR = New System.Windows.Forms.Label()
        Me.dgGroesse = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.dgCup = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.dgKunde = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.dgFarbe = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.lblRang = New System.Windows.Forms.Label()
        Me.pbxBild = New System.Windows.Forms.PictureBox()
        Me.lblArtikelBeschreibung = New System.Windows.Forms.Label()
        Me.C1SuperTooltip = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.gbxSortierung.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.dgGroesseCup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxFilter.SuspendLayout()
        CType(Me.dgGroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgKunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxBild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.gbxSortierung)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtArtikel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.tvwArtikel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblArtikel)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer1.SplitterDistance = 160
        Me.SplitContainer1.TabIndex = 0
        '
        'gbxSortierung
        '
        Me.gbxSortierung.Controls.Add(Me.rdbRang)
        Me.gbxSortierung.Controls.Add(Me.rdbTop)
        Me.gbxSortierung.Controls.Add(Me.rdbArtikel)
        Me.gbxSortierung.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxSortierung.Location = New System.Drawing.Point(3, -1)
        Me.gbxSortierung.Name = "gbxSortierung"
        Me.gbxSortierung.Size = New System.Drawing.Size(151, 89)
        Me.gbxSortierung.TabIndex = 21
        Me.gbxSortierung.TabStop = False
        Me.gbxSortierung.Text = "Sortierung"
        '
        'rdbRang
        '
        Me.rdbRang.AutoSize = True
        Me.rdbRang.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRang.Location = New System.Drawing.Point(11, 57)
        Me.rdbRang.Name = "rdbRang"
        Me.rdbRang.Size = New System.Drawing.Size(55, 20)
        Me.rdbRang.TabIndex = 20
        Me.rdbRang.Text = "Rang"
        Me.rdbRang.UseVisualStyleBackColor = True
        '
        'rdbTop
        '
        Me.rdbTop.AutoSize = True
        Me.rdbTop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbTop.Location = New System.Drawing.Point(11, 15)
        Me.rdbTop.Name = "rdbTop"
        Me.rdbTop.Size = New System.Drawing.Size(45, 20)
        Me.rdbTop.TabIndex = 20
        Me.rdbTop.Text = "Top"
        Me.rdbTop.UseVisualStyleBackColor = True
        '
        'rdbArtikel
        '
        Me.rdbArtikel.AutoSize = True
        Me.rdbArtikel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbArtikel.Location = New System.Drawing.Point(11, 36)
        Me.rdbArtikel.Name = "rdbArtikel"
        Me.rdbArtikel.Size = New System.Drawing.Size(62, 20)
        Me.rdbArtikel.TabIndex = 20
        Me.rdbArtikel.Text = "Artikel"
        Me.rdbArtikel.UseVisualStyleBackColor = True
        '
        'txtArtikel
        '
        Me.txtArtikel.Location = New System.Drawing.Point(52, 92)
        Me.txtArtikel.Name = "txtArtikel"
        Me.txtArtikel.Size = New System.Drawing.Size(102, 22)
        Me.txtArtikel.TabIndex = 8
        '
        'tvwArtikel
        '
        Me.tvwArtikel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvwArtikel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwArtikel.HideSelection = False
        Me.tvwArtikel.Location = New System.Drawing.Point(3, 117)
        Me.tvwArtikel.Name = "tvwArtikel"
        Me.tvwArtikel.Size = New System.Drawing.Size(153, 681)
        Me.tvwArtikel.TabIndex = 4
        '
        'lblArtikel
        '
        Me.lblArtikel.Location = New System.Drawing.Point(5, 91)
        Me.lblArtikel.Name = "lblArtikel"
        Me.lblArtikel.Size = New System.Drawing.Size(48, 23)
        Me.lblArtikel.TabIndex = 19
        Me.lblArtikel.Text = "Artikel"
        Me.lblArtikel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgGroesseCup)
        Me.SplitContainer2.Panel1.Controls.Add(Me.gbxFilter)
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgGroesse)
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgCup)
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgKunde)
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgFarbe)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblRang)
        Me.SplitContainer2.Panel2.Controls.Add(Me.pbxBild)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblArtikelBeschreibung)
        Me.SplitContainer2.Size = New System.Drawing.Size(1036, 800)
        Me.SplitContainer2.SplitterDistance = 395
        Me.SplitContainer2.TabIndex = 62
        '
        'dgGroesseCup
        '
        Me.dgGroesseCup.AllowColMove = False
        Me.dgGroesseCup.AllowColSelect = False
        Me.dgGroesseCup.AllowFilter = False
        Me.dgGroesseCup.AllowRowSelect = False
        Me.dgGroesseCup.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.dgGroesseCup.AllowUpdate = False
        Me.dgGroesseCup.AllowUpdateOnBlur = False
        Me.dgGroesseCup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgGroesseCup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgGroesseCup.CaptionHeight = 17
        Me.dgGroesseCup.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgGroesseCup.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgGroesseCup.Images.Add(CType(resources.GetObject("dgGroesseCup.Images"), System.Drawing.Image))
        Me.dgGroesseCup.LinesPerRow = 1
        Me.dgGroesseCup.Location = New System.Drawing.Point(91, 91)
        Me.dgGroesseCup.Name = "dgGroesseCup"
        Me.dgGroesseCup.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgGroesseCup.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgGroesseCup.PreviewInfo.ZoomFactor = 75.0R
        Me.dgGroesseCup.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Screen
        Me.dgGroesseCup.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgGroesseCup.RecordSelectors = False
        Me.dgGroesseCup.RowHeight = 20
        Me.dgGroesseCup.Size = New System.Drawing.Size(101, 708)
        Me.dgGroesseCup.TabIndex = 58
        Me.dgGroesseCup.Text = "dgGroesseCup"
        Me.dgGroesseCup.UseCompatibleTextRendering = False
        Me.dgGroesseCup.PropBag = resources.GetString("dgGroesseCup.PropBag")
        '
        'gbxFilter
        '
        Me.gbxFilter.Controls.Add(Me.cbxMAR)
        Me.gbxFilter.Controls.Add(Me.cbxSAI)
        Me.gbxFilter.Controls.Add(Me.cbxPGR)
        Me.gbxFilter.Controls.Add(Me.lblSAI)
        Me.gbxFilter.Controls.Add(Me.lblPGR)
        Me.gbxFilter.Controls.Add(Me.lblPBR)
        Me.gbxFilter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxFilter.Location = New System.Drawing.Point(3, -1)
        Me.gbxFilter.Name = "gbxFilter"
        Me.gbxFilter.Size = New System.Drawing.Size(389, 89)
        Me.gbxFilter.TabIndex = 59
        Me.gbxFilter.TabStop = False
        Me.gbxFilter.Text = "Filter"
        '
        'cbxMAR
        '
        Me.cbxMAR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxMAR.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxMAR.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxMAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMAR.Location = New System.Drawing.Point(77, 35)
        Me.cbxMAR.Name = "cbxMAR"
        Me.cbxMAR.Size = New System.Drawing.Size(307, 24)
        Me.cbxMAR.TabIndex = 30
        '
        'cbxSAI
        '
        Me.cbxSAI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxSAI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSAI.Location = New System.Drawing.Point(77, 10)
        Me.cbxSAI.Name = "cbxSAI"
        Me.cbxSAI.Size = New System.Drawing.Size(307, 24)
        Me.cbxSAI.TabIndex = 29
        '
        'cbxPGR
        '
        Me.cbxPGR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxPGR.DropDownHeight = 500
        Me.cbxPGR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPGR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxPGR.IntegralHeight = False
        Me.cbxPGR.Location = New System.Drawing.Point(77, 60)
        Me.cbxPGR.Name = "cbxPGR"
        Me.cbxPGR.Size = New System.Drawing.Size(307, 24)
        Me.cbxPGR.Sorted = True
        Me.cbxPGR.TabIndex = 31
        '
        'lblSAI
        '
        Me.lblSAI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSAI.Location = New System.Drawing.Point(2, 11)
        Me.lblSAI.Name = "lblSAI"
        Me.lblSAI.Size = New System.Drawing.Size(81, 23)
        Me.lblSAI.TabIndex = 37
        Me.lblSAI.Text = "Saison"
        Me.lblSAI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPGR
        '
        Me.lblPGR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPGR.Location = New System.Drawing.Point(2, 60)
        Me.lblPGR.Name = "lblPGR"
        Me.lblPGR.Size = New System.Drawing.Size(81, 23)
        Me.lblPGR.TabIndex = 36
        Me.lblPGR.Text = "Gruppe"
        Me.lblPGR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPBR
        '
        Me.lblPBR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPBR.Location = New System.Drawing.Point(2, 35)
        Me.lblPBR.Name = "lblPBR"
        Me.lblPBR.Size = New System.Drawing.Size(81, 23)
        Me.lblPBR.TabIndex = 38
        Me.lblPBR.Text = "Marke"
        Me.lblPBR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgGroesse
        '
        Me.dgGroesse.AllowColMove = False
        Me.dgGroesse.AllowColSelect = False
        Me.dgGroesse.AllowFilter = False
        Me.dgGroesse.AllowRowSelect = False
        Me.dgGroesse.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.dgGroesse.AllowUpdate = False
        Me.dgGroesse.AllowUpdateOnBlur = False
        Me.dgGroesse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgGroesse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgGroesse.CaptionHeight = 17
        Me.dgGroesse.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgGroesse.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgGroesse.Images.Add(CType(resources.GetObject("dgGroesse.Images"), System.Drawing.Image))
        Me.dgGroesse.LinesPerRow = 1
        Me.dgGroesse.Location = New System.Drawing.Point(3, 359)
        Me.dgGroesse.Name = "dgGroesse"
        Me.dgGroesse.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgGroesse.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgGroesse.PreviewInfo.ZoomFactor = 75.0R
        Me.dgGroesse.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Screen
        Me.dgGroesse.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgGroesse.RecordSelectors = False
        Me.dgGroesse.RowHeight = 20
        Me.dgGroesse.Size = New System.Drawing.Size(86, 440)
        Me.dgGroesse.TabIndex = 53
        Me.dgGroesse.Text = "tdbGroesse"
        Me.dgGroesse.UseCompatibleTextRendering = False
        Me.dgGroesse.PropBag = resources.GetString("dgGroesse.PropBag")
        '
        'dgCup
        '
        Me.dgCup.AllowColMove = False
        Me.dgCup.AllowColSelect = False
        Me.dgCup.AllowFilter = False
        Me.dgCup.AllowRowSelect = False
        Me.dgCup.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.dgCup.AllowUpdate = False
        Me.dgCup.AllowUpdateOnBlur = False
        Me.dgCup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgCup.CaptionHeight = 17
        Me.dgCup.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgCup.Images.Add(CType(resources.GetObject("dgCup.Images"), System.Drawing.Image))
        Me.dgCup.LinesPerRow = 1
        Me.dgCup.Location = New System.Drawing.Point(3, 90)
        Me.dgCup.Name = "dgCup"
        Me.dgCup.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgCup.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgCup.PreviewInfo.ZoomFactor = 75.0R
        Me.dgCup.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Screen
        Me.dgCup.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgCup.RecordSelectors = False
        Me.dgCup.RowHeight = 20
        Me.dgCup.Size = New System.Drawing.Size(86, 266)
        Me.dgCup.TabIndex = 54
        Me.dgCup.Text = "dgCup"
        Me.dgCup.UseCompatibleTextRendering = False
        Me.dgCup.PropBag = resources.GetString("dgCup.PropBag")
        '
        'dgKunde
        '
        Me.dgKunde.AllowColMove = False
        Me.dgKunde.AllowColSelect = False
        Me.dgKunde.AllowFilter = False
        Me.dgKunde.AllowRowSelect = False
        Me.dgKunde.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.dgKunde.AllowUpdate = False
        Me.dgKunde.AllowUpdateOnBlur = False
        Me.dgKunde.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgKunde.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgKunde.CaptionHeight = 17
        Me.dgKunde.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgKunde.Images.Add(CType(resources.GetObject("dgKunde.Images"), System.Drawing.Image))
        Me.dgKunde.LinesPerRow = 1
        Me.dgKunde.Location = New System.Drawing.Point(194, 359)
        Me.dgKunde.Name = "dgKunde"
        Me.dgKunde.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgKunde.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgKunde.PreviewInfo.ZoomFactor = 75.0R
        Me.dgKunde.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Screen
        Me.dgKunde.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgKunde.RecordSelectors = False
        Me.dgKunde.RowHeight = 20
        Me.dgKunde.Size = New System.Drawing.Size(198, 439)
        Me.dgKunde.TabIndex = 57
        Me.dgKunde.Text = "dgKunde"
        Me.dgKunde.UseCompatibleTextRendering = False
        Me.dgKunde.PropBag = resources.GetString("dgKunde.PropBag")
        '
        'dgFarbe
        '
        Me.dgFarbe.AllowColMove = False
        Me.dgFarbe.AllowColSelect = False
        Me.dgFarbe.AllowFilter = False
        Me.dgFarbe.AllowRowSelect = False
        Me.dgFarbe.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.dgFarbe.AllowUpdate = False
        Me.dgFarbe.AllowUpdateOnBlur = False
        Me.dgFarbe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgFarbe.CaptionHeight = 17
        Me.dgFarbe.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgFarbe.Images.Add(CType(resources.GetObject("dgFarbe.Images"), System.Drawing.Image))
        Me.dgFarbe.LinesPerRow = 1
        Me.dgFarbe.Location = New System.Drawing.Point(194, 90)
        Me.dgFarbe.Name = "dgFarbe"
        Me.dgFarbe.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgFarbe.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgFarbe.PreviewInfo.ZoomFactor = 75.0R
        Me.dgFarbe.PrintInfo.MeasurementDevice = C1.Win.C1TrueDBGrid.PrintInfo.MeasurementDeviceEnum.Screen
        Me.dgFarbe.PrintInfo.MeasurementPrinterName = Nothing
        Me.dgFarbe.RecordSelectors = False
        Me.dgFarbe.RowHeight = 20
        Me.dgFarbe.Size = New System.Drawing.Size(198, 266)
        Me.dgFarbe.TabIndex = 55
        Me.dgFarbe.Text = "tdbFarbe"
        Me.dgFarbe.UseCompatibleTextRendering = False
        Me.dgFarbe.PropBag = resources.GetString("dgFarbe.PropBag")
        '
        'lblRang
        '
        Me.lblRang.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRang.AutoSize = True
        Me.lblRang.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblRang.ForeColor = System.Drawing.Color.Gray
        Me.lblRang.Location = New System.Drawing.Point(580, -2)
        Me.lblRang.Name = "lblRang"
        Me.lblRang.Size = New System.Drawing.Size(53, 38)
        Me.lblRang.TabIndex = 61
        Me.lblRang.Text = "25"
        Me.lblRang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip.SetToolTip(Me.lblRang, "Verkaufsrang")
        '
        'pbxBild
        '
        Me.pbxBild.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxBild.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbxBild.Location = New System.Drawing.Point(3, 105)
        Me.pbxBild.Name = "pbxBild"
        Me.pbxBild.Size = New System.Drawing.Size(631, 697)
        Me.pbxBild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxBild.TabIndex = 52
        Me.pbxBild.TabStop = False
        '
        'lblArtikelBeschreibung
        '
        Me.lblArtikelBeschreibung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblArtikelBeschreibung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArtikelBeschreibung.Location = New System.Drawing.Point(3, 1)
        Me.lblArtikelBeschreibung.Name = "lblArtikelBeschreibung"
        Me.lblArtikelBeschreibung.Size = New System.Drawing.Size(631, 101)
        Me.lblArtikelBeschreibung.TabIndex = 49
        '
        'C1SuperTooltip
        '
        Me.C1SuperTooltip.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip.IsBalloon = True
        Me.C1SuperTooltip.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'ctlS_Kollektion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ctlS_Kollektion"
        Me.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.gbxSortierung.ResumeLayout(False)
        Me.gbxSortierung.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.dgGroesseCup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxFilter.ResumeLayout(False)
        CType(Me.dgGroesse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgKunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxBild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tvwArtikel As System.Windows.Forms.TreeView
    Friend WithEvents txtArtikel As System.Windows.Forms.TextBox
    Friend WithEvents lblArtikel As System.Windows.Forms.Label
    Friend WithEvents pbxBild As System.Windows.Forms.PictureBox
    Friend WithEvents gbxFilter As System.Windows.Forms.GroupBox
    Friend WithEvents cbxMAR As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbxPGR As System.Windows.Forms.ComboBox
    Friend WithEvents lblSAI As System.Windows.Forms.Label
    Friend WithEvents lblPGR As System.Windows.Forms.Label
    Friend WithEvents lblPBR As System.Windows.Forms.Label
    Friend WithEvents dgCup As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents dgGroesseCup As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents dgFarbe As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents dgKunde As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents dgGroesse As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents lblArtikelBeschreibung As System.Windows.Forms.Label
    Friend WithEvents C1SuperTooltip As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents rdbTop As System.Windows.Forms.RadioButton
    Friend WithEvents rdbArtikel As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRang As System.Windows.Forms.RadioButton
    Friend WithEvents gbxSortierung As System.Windows.Forms.GroupBox
    Friend WithEvents lblRang As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ds As dsKollektion
End Class
End Namespace
