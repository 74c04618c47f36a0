Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_Chart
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.gbxEinstellungen = New System.Windows.Forms.GroupBox()
        Me.cbxToolbar = New System.Windows.Forms.CheckBox()
        Me.rdbMNG = New System.Windows.Forms.RadioButton()
        Me.rdbWRT = New System.Windows.Forms.RadioButton()
        Me.cbxDesign = New System.Windows.Forms.CheckBox()
        Me.gbxAE = New System.Windows.Forms.GroupBox()
        Me.btnVKPreis = New System.Windows.Forms.Button()
        Me.btnBestellmonat = New System.Windows.Forms.Button()
        Me.btnAEW = New System.Windows.Forms.Button()
        Me.btnLiefermonat = New System.Windows.Forms.Button()
        Me.btnTOPArtikel = New System.Windows.Forms.Button()
        Me.btnNOS = New System.Windows.Forms.Button()
        Me.btnTOPKunden = New System.Windows.Forms.Button()
        Me.btnKundengruppe = New System.Windows.Forms.Button()
        Me.btnFarbe = New System.Windows.Forms.Button()
        Me.btnEinzelteil = New System.Windows.Forms.Button()
        Me.btnGroesse = New System.Windows.Forms.Button()
        Me.btnMarken = New System.Windows.Forms.Button()
        Me.btnProduktgruppe = New System.Windows.Forms.Button()
        Me.btnQualität = New System.Windows.Forms.Button()
        Me.btnVerband = New System.Windows.Forms.Button()
        Me.btnCUYL = New System.Windows.Forms.Button()
        Me.btnGroesseCup = New System.Windows.Forms.Button()
        Me.btnCup = New System.Windows.Forms.Button()
        Me.gbxFilter = New System.Windows.Forms.GroupBox()
        Me.cbxMAR = New System.Windows.Forms.ComboBox()
        Me.cbxSAI = New System.Windows.Forms.ComboBox()
        Me.llpvwChart = New combit.Reporting.ListLabelPreviewControl(Me.components)
        Me.LL = New combit.Reporting.ListLabel(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.gbxEinstellungen.SuspendLayout()
        Me.gbxAE.SuspendLayout()
        Me.gbxFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.gbxEinstellungen)
        Me.SplitContainer1.Panel1.Controls.Add(Me.gbxAE)
        Me.SplitContainer1.Panel1.Controls.Add(Me.gbxFilter)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.llpvwChart)
        Me.SplitContainer1.Size = New System.Drawing.Size(1280, 800)
        Me.SplitContainer1.SplitterDistance = 124
        Me.SplitContainer1.TabIndex = 0
        '
        'gbxEinstellungen
        '
        Me.gbxEinstellungen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxEinstellungen.BackColor = System.Drawing.SystemColors.Window
        Me.gbxEinstellungen.Controls.Add(Me.cbxToolbar)
        Me.gbxEinstellungen.Controls.Add(Me.rdbMNG)
        Me.gbxEinstellungen.Controls.Add(Me.rdbWRT)
        Me.gbxEinstellungen.Controls.Add(Me.cbxDesign)
        Me.gbxEinstellungen.Location = New System.Drawing.Point(1, 562)
        Me.gbxEinstellungen.Name = "gbxEinstellungen"
        Me.gbxEinstellungen.Size = New System.Drawing.Size(121, 77)
        Me.gbxEinstellungen.TabIndex = 58
        Me.gbxEinstellungen.TabStop = False
        Me.gbxEinstellungen.Text = "Einstellungen"
        '
        'cbxToolbar
        '
        Me.cbxToolbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxToolbar.AutoSize = True
        Me.cbxToolbar.Checked = True
        Me.cbxToolbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxToolbar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxToolbar.Location = New System.Drawing.Point(3, 55)
        Me.cbxToolbar.Name = "cbxToolbar"
        Me.cbxToolbar.Size = New System.Drawing.Size(117, 20)
        Me.cbxToolbar.TabIndex = 54
        Me.cbxToolbar.Text = "Werkzeugleiste"
        Me.cbxToolbar.UseVisualStyleBackColor = True
        '
        'rdbMNG
        '
        Me.rdbMNG.AutoSize = True
        Me.rdbMNG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbMNG.Location = New System.Drawing.Point(59, 16)
        Me.rdbMNG.Name = "rdbMNG"
        Me.rdbMNG.Size = New System.Drawing.Size(60, 20)
        Me.rdbMNG.TabIndex = 52
        Me.rdbMNG.Text = "Stück"
        Me.rdbMNG.UseVisualStyleBackColor = True
        '
        'rdbWRT
        '
        Me.rdbWRT.AutoSize = True
        Me.rdbWRT.Checked = True
        Me.rdbWRT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbWRT.Location = New System.Drawing.Point(3, 16)
        Me.rdbWRT.Name = "rdbWRT"
        Me.rdbWRT.Size = New System.Drawing.Size(53, 20)
        Me.rdbWRT.TabIndex = 51
        Me.rdbWRT.TabStop = True
        Me.rdbWRT.Text = "EUR"
        Me.rdbWRT.UseVisualStyleBackColor = True
        '
        'cbxDesign
        '
        Me.cbxDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxDesign.AutoSize = True
        Me.cbxDesign.Location = New System.Drawing.Point(3, 36)
        Me.cbxDesign.Name = "cbxDesign"
        Me.cbxDesign.Size = New System.Drawing.Size(78, 20)
        Me.cbxDesign.TabIndex = 56
        Me.cbxDesign.Text = "Designer"
        Me.cbxDesign.UseVisualStyleBackColor = True
        '
        'gbxAE
        '
        Me.gbxAE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxAE.BackColor = System.Drawing.SystemColors.Window
        Me.gbxAE.Controls.Add(Me.btnVKPreis)
        Me.gbxAE.Controls.Add(Me.btnBestellmonat)
        Me.gbxAE.Controls.Add(Me.btnAEW)
        Me.gbxAE.Controls.Add(Me.btnLiefermonat)
        Me.gbxAE.Controls.Add(Me.btnTOPArtikel)
        Me.gbxAE.Controls.Add(Me.btnNOS)
        Me.gbxAE.Controls.Add(Me.btnTOPKunden)
        Me.gbxAE.Controls.Add(Me.btnKundengruppe)
        Me.gbxAE.Controls.Add(Me.btnFarbe)
        Me.gbxAE.Controls.Add(Me.btnEinzelteil)
        Me.gbxAE.Controls.Add(Me.btnGroesse)
        Me.gbxAE.Controls.Add(Me.btnMarken)
        Me.gbxAE.Controls.Add(Me.btnProduktgruppe)
        Me.gbxAE.Controls.Add(Me.btnQualität)
        Me.gbxAE.Controls.Add(Me.btnVerband)
        Me.gbxAE.Controls.Add(Me.btnCUYL)
        Me.gbxAE.Controls.Add(Me.btnGroesseCup)
        Me.gbxAE.Controls.Add(Me.btnCup)
        Me.gbxAE.Location = New System.Drawing.Point(1, 0)
        Me.gbxAE.Name = "gbxAE"
        Me.gbxAE.Size = New System.Drawing.Size(121, 481)
        Me.gbxAE.TabIndex = 57
        Me.gbxAE.TabStop = False
        '
        'btnVKPreis
        '
        Me.btnVKPreis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVKPreis.Location = New System.Drawing.Point(2, 270)
        Me.btnVKPreis.Name = "btnVKPreis"
        Me.btnVKPreis.Size = New System.Drawing.Size(117, 25)
        Me.btnVKPreis.TabIndex = 52
        Me.btnVKPreis.Text = "Preis"
        Me.btnVKPreis.UseVisualStyleBackColor = True
        '
        'btnBestellmonat
        '
        Me.btnBestellmonat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBestellmonat.Location = New System.Drawing.Point(2, 348)
        Me.btnBestellmonat.Name = "btnBestellmonat"
        Me.btnBestellmonat.Size = New System.Drawing.Size(117, 25)
        Me.btnBestellmonat.TabIndex = 52
        Me.btnBestellmonat.Text = "Bestellmonat"
        Me.btnBestellmonat.UseVisualStyleBackColor = True
        '
        'btnAEW
        '
        Me.btnAEW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAEW.Location = New System.Drawing.Point(2, 166)
        Me.btnAEW.Name = "btnAEW"
        Me.btnAEW.Size = New System.Drawing.Size(117, 25)
        Me.btnAEW.TabIndex = 52
        Me.btnAEW.Text = "Eingangsweg"
        Me.btnAEW.UseVisualStyleBackColor = True
        '
        'btnLiefermonat
        '
        Me.btnLiefermonat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLiefermonat.Location = New System.Drawing.Point(2, 374)
        Me.btnLiefermonat.Name = "btnLiefermonat"
        Me.btnLiefermonat.Size = New System.Drawing.Size(117, 25)
        Me.btnLiefermonat.TabIndex = 52
        Me.btnLiefermonat.Text = "Liefermonat"
        Me.btnLiefermonat.UseVisualStyleBackColor = True
        '
        'btnTOPArtikel
        '
        Me.btnTOPArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTOPArtikel.Location = New System.Drawing.Point(2, 322)
        Me.btnTOPArtikel.Name = "btnTOPArtikel"
        Me.btnTOPArtikel.Size = New System.Drawing.Size(117, 25)
        Me.btnTOPArtikel.TabIndex = 52
        Me.btnTOPArtikel.Text = "Top 10 Artikel"
        Me.btnTOPArtikel.UseVisualStyleBackColor = True
        '
        'btnNOS
        '
        Me.btnNOS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNOS.Location = New System.Drawing.Point(2, 192)
        Me.btnNOS.Name = "btnNOS"
        Me.btnNOS.Size = New System.Drawing.Size(117, 25)
        Me.btnNOS.TabIndex = 52
        Me.btnNOS.Text = "NOS"
        Me.btnNOS.UseVisualStyleBackColor = True
        '
        'btnTOPKunden
        '
        Me.btnTOPKunden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTOPKunden.Location = New System.Drawing.Point(2, 452)
        Me.btnTOPKunden.Name = "btnTOPKunden"
        Me.btnTOPKunden.Size = New System.Drawing.Size(117, 25)
        Me.btnTOPKunden.TabIndex = 52
        Me.btnTOPKunden.Text = "Top 10 Kunden"
        Me.btnTOPKunden.UseVisualStyleBackColor = True
        '
        'btnKundengruppe
        '
        Me.btnKundengruppe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKundengruppe.Location = New System.Drawing.Point(2, 400)
        Me.btnKundengruppe.Name = "btnKundengruppe"
        Me.btnKundengruppe.Size = New System.Drawing.Size(117, 25)
        Me.btnKundengruppe.TabIndex = 52
        Me.btnKundengruppe.Text = "Kundengruppe"
        Me.btnKundengruppe.UseVisualStyleBackColor = True
        '
        'btnFarbe
        '
        Me.btnFarbe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFarbe.Location = New System.Drawing.Point(2, 140)
        Me.btnFarbe.Name = "btnFarbe"
        Me.btnFarbe.Size = New System.Drawing.Size(117, 25)
        Me.btnFarbe.TabIndex = 52
        Me.btnFarbe.Text = "Farbe"
        Me.btnFarbe.UseVisualStyleBackColor = True
        '
        'btnEinzelteil
        '
        Me.btnEinzelteil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEinzelteil.Location = New System.Drawing.Point(2, 218)
        Me.btnEinzelteil.Name = "btnEinzelteil"
        Me.btnEinzelteil.Size = New System.Drawing.Size(117, 25)
        Me.btnEinzelteil.TabIndex = 52
        Me.btnEinzelteil.Text = "Einzelteil"
        Me.btnEinzelteil.UseVisualStyleBackColor = True
        '
        'btnGroesse
        '
        Me.btnGroesse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGroesse.Location = New System.Drawing.Point(2, 88)
        Me.btnGroesse.Name = "btnGroesse"
        Me.btnGroesse.Size = New System.Drawing.Size(117, 25)
        Me.btnGroesse.TabIndex = 52
        Me.btnGroesse.Text = "Größe"
        Me.btnGroesse.UseVisualStyleBackColor = True
        '
        'btnMarken
        '
        Me.btnMarken.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMarken.Location = New System.Drawing.Point(2, 10)
        Me.btnMarken.Name = "btnMarken"
        Me.btnMarken.Size = New System.Drawing.Size(117, 25)
        Me.btnMarken.TabIndex = 52
        Me.btnMarken.Text = "Marken"
        Me.btnMarken.UseVisualStyleBackColor = True
        '
        'btnProduktgruppe
        '
        Me.btnProduktgruppe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProduktgruppe.Location = New System.Drawing.Point(2, 36)
        Me.btnProduktgruppe.Name = "btnProduktgruppe"
        Me.btnProduktgruppe.Size = New System.Drawing.Size(117, 25)
        Me.btnProduktgruppe.TabIndex = 52
        Me.btnProduktgruppe.Text = "Produktgruppe"
        Me.btnProduktgruppe.UseVisualStyleBackColor = True
        '
        'btnQualität
        '
        Me.btnQualität.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQualität.Location = New System.Drawing.Point(2, 296)
        Me.btnQualität.Name = "btnQualität"
        Me.btnQualität.Size = New System.Drawing.Size(117, 25)
        Me.btnQualität.TabIndex = 52
        Me.btnQualität.Text = "Qualität"
        Me.btnQualität.UseVisualStyleBackColor = True
        '
        'btnVerband
        '
        Me.btnVerband.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVerband.Location = New System.Drawing.Point(2, 426)
        Me.btnVerband.Name = "btnVerband"
        Me.btnVerband.Size = New System.Drawing.Size(117, 25)
        Me.btnVerband.TabIndex = 52
        Me.btnVerband.Text = "Verband"
        Me.btnVerband.UseVisualStyleBackColor = True
        '
        'btnCUYL
        '
        Me.btnCUYL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCUYL.Location = New System.Drawing.Point(2, 244)
        Me.btnCUYL.Name = "btnCUYL"
        Me.btnCUYL.Size = New System.Drawing.Size(117, 25)
        Me.btnCUYL.TabIndex = 52
        Me.btnCUYL.Text = "ColorUpYourLife"
        Me.btnCUYL.UseVisualStyleBackColor = True
        '
        'btnGroesseCup
        '
        Me.btnGroesseCup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGroesseCup.Location = New System.Drawing.Point(2, 62)
        Me.btnGroesseCup.Name = "btnGroesseCup"
        Me.btnGroesseCup.Size = New System.Drawing.Size(117, 25)
        Me.btnGroesseCup.TabIndex = 52
        Me.btnGroesseCup.Text = "Größe-Cup"
        Me.btnGroesseCup.UseVisualStyleBackColor = True
        '
        'btnCup
        '
        Me.btnCup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCup.Location = New System.Drawing.Point(2, 114)
        Me.btnCup.Name = "btnCup"
        Me.btnCup.Size = New System.Drawing.Size(117, 25)
        Me.btnCup.TabIndex = 52
        Me.btnCup.Text = "Cup"
        Me.btnCup.UseVisualStyleBackColor = True
        '
        'gbxFilter
        '
        Me.gbxFilter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxFilter.BackColor = System.Drawing.SystemColors.Window
        Me.gbxFilter.Controls.Add(Me.cbxMAR)
        Me.gbxFilter.Controls.Add(Me.cbxSAI)
        Me.gbxFilter.Location = New System.Drawing.Point(1, 487)
        Me.gbxFilter.Name = "gbxFilter"
        Me.gbxFilter.Size = New System.Drawing.Size(121, 73)
        Me.gbxFilter.TabIndex = 51
        Me.gbxFilter.TabStop = False
        Me.gbxFilter.Text = "Filter"
        '
        'cbxMAR
        '
        Me.cbxMAR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxMAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMAR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMAR.FormattingEnabled = True
        Me.cbxMAR.Location = New System.Drawing.Point(3, 45)
        Me.cbxMAR.Name = "cbxMAR"
        Me.cbxMAR.Size = New System.Drawing.Size(116, 24)
        Me.cbxMAR.TabIndex = 55
        '
        'cbxSAI
        '
        Me.cbxSAI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxSAI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSAI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSAI.FormattingEnabled = True
        Me.cbxSAI.Location = New System.Drawing.Point(3, 17)
        Me.cbxSAI.Name = "cbxSAI"
        Me.cbxSAI.Size = New System.Drawing.Size(116, 24)
        Me.cbxSAI.TabIndex = 55
        '
        'llpvwChart
        '
        Me.llpvwChart.AllowRbuttonUsage = True
        Me.llpvwChart.BackColor = System.Drawing.SystemColors.Control
        Me.llpvwChart.CloseMode = CType(0, combit.Reporting.LlPreviewControlCloseMode)
        Me.llpvwChart.CurrentPage = 0
        Me.llpvwChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.llpvwChart.ForceReadOnly = False
        Me.llpvwChart.Location = New System.Drawing.Point(0, 0)
        Me.llpvwChart.Name = "llpvwChart"
        Me.llpvwChart.ShowThumbnails = False
        Me.llpvwChart.Size = New System.Drawing.Size(1152, 800)
        Me.llpvwChart.SlideshowMode = True
        Me.llpvwChart.TabIndex = 50
        Me.llpvwChart.Text = "ListLabelPreviewControl1"
        Me.llpvwChart.ToolbarButtons.Exit = combit.Reporting.LlButtonState.Hidden
        Me.llpvwChart.ToolbarButtons.GotoFirst = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.GotoLast = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.GotoNext = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.GotoPrev = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.MouseModeMove = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.MouseModeSelect = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.MouseModeZoom = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.NextFile = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.PageRange = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.PreviousFile = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.PrintAllPages = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.PrintCurrentPage = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.PrintToFax = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.SaveAs = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.SearchNext = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.SearchOptions = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.SearchStart = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.SearchText = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.SendTo = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.SlideshowMode = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.ZoomCombo = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.ZoomReset = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.ZoomRevert = combit.Reporting.LlButtonState.Enabled
        Me.llpvwChart.ToolbarButtons.ZoomTimes2 = combit.Reporting.LlButtonState.Enabled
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
        Me.LL.LockNextChar = Global.Microsoft.VisualBasic.ChrW(8288)
        Me.LL.MaxRTFVersion = 65280
        Me.LL.PhantomSpace = Global.Microsoft.VisualBasic.ChrW(8203)
        Me.LL.PreviewControl = Nothing
        Me.LL.Printerless = False
        Me.LL.Unit = CType(5, combit.Reporting.LlUnits)
        Me.LL.UseHardwareCopiesForLabels = False
        Me.LL.UseTableSchemaForDesignMode = False
        '
        'ctlKD_Chart
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ctlKD_Chart"
        Me.Size = New System.Drawing.Size(1280, 800)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.gbxEinstellungen.ResumeLayout(False)
        Me.gbxEinstellungen.PerformLayout()
        Me.gbxAE.ResumeLayout(False)
        Me.gbxFilter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents llpvwChart As combit.Reporting.ListLabelPreviewControl
    Friend WithEvents cbxToolbar As System.Windows.Forms.CheckBox
    Friend WithEvents rdbMNG As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWRT As System.Windows.Forms.RadioButton
    Friend WithEvents btnGroesse As System.Windows.Forms.Button
    Friend WithEvents btnGroesseCup As System.Windows.Forms.Button
    Friend WithEvents btnCup As System.Windows.Forms.Button
    Friend WithEvents btnEinzelteil As System.Windows.Forms.Button
    Friend WithEvents btnMarken As System.Windows.Forms.Button
    Friend WithEvents btnProduktgruppe As System.Windows.Forms.Button
    Friend WithEvents btnQualität As System.Windows.Forms.Button
    Friend WithEvents btnLiefermonat As System.Windows.Forms.Button
    Friend WithEvents btnKundengruppe As System.Windows.Forms.Button
    Friend WithEvents btnVerband As System.Windows.Forms.Button
    Friend WithEvents btnCUYL As System.Windows.Forms.Button
    Friend WithEvents btnVKPreis As System.Windows.Forms.Button
    Friend WithEvents btnTOPArtikel As System.Windows.Forms.Button
    Friend WithEvents btnTOPKunden As System.Windows.Forms.Button
    Friend WithEvents cbxMAR As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSAI As System.Windows.Forms.ComboBox
    Friend WithEvents LL As combit.Reporting.ListLabel
    Friend WithEvents cbxDesign As System.Windows.Forms.CheckBox
    Friend WithEvents gbxAE As System.Windows.Forms.GroupBox
    Friend WithEvents gbxFilter As System.Windows.Forms.GroupBox
    Friend WithEvents gbxEinstellungen As System.Windows.Forms.GroupBox
    Friend WithEvents btnFarbe As System.Windows.Forms.Button
    Friend WithEvents btnNOS As System.Windows.Forms.Button
    Friend WithEvents btnBestellmonat As System.Windows.Forms.Button
    Friend WithEvents btnAEW As System.Windows.Forms.Button

End Class
End Namespace
