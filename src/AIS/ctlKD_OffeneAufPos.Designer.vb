Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_OffeneAufPos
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
        Me.dgOffeneAufPos = New DevExpress.XtraGrid.GridControl()
        Me.DsKundenstamm = New AIS.dsKundenstamm()
        Me.vwOffeneAufPos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAKBESTDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2SAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2AUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2KDWDATV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2KDWDATB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMABEZ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2POS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2ART = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPGBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2FARBE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFBBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2AUFMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2RCHMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2OFFMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAP2WAE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.splitKD_OffeneAUfPos = New DevExpress.XtraEditors.SplitContainerControl()
        Me.dgBildPos = New DevExpress.XtraGrid.GridControl()
        Me.vwBildPos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIMAGE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.colMABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.colMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgOffeneAufPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwOffeneAufPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitKD_OffeneAUfPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitKD_OffeneAUfPos.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitKD_OffeneAUfPos.Panel1.SuspendLayout()
        CType(Me.splitKD_OffeneAUfPos.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitKD_OffeneAUfPos.Panel2.SuspendLayout()
        Me.splitKD_OffeneAUfPos.SuspendLayout()
        CType(Me.dgBildPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwBildPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgOffeneAufPos
        '
        Me.dgOffeneAufPos.DataMember = "OffeneAufpos"
        Me.dgOffeneAufPos.DataSource = Me.DsKundenstamm
        Me.dgOffeneAufPos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgOffeneAufPos.Location = New System.Drawing.Point(0, 0)
        Me.dgOffeneAufPos.MainView = Me.vwOffeneAufPos
        Me.dgOffeneAufPos.Name = "dgOffeneAufPos"
        Me.dgOffeneAufPos.Size = New System.Drawing.Size(987, 770)
        Me.dgOffeneAufPos.TabIndex = 4
        Me.dgOffeneAufPos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwOffeneAufPos})
        '
        'DsKundenstamm
        '
        Me.DsKundenstamm.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwOffeneAufPos
        '
        Me.vwOffeneAufPos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAKBESTDAT, Me.colAP2SAI, Me.colAP2AUF, Me.colAP2KDWDATV, Me.colAP2KDWDATB, Me.colMABEZ1, Me.colAP2POS, Me.colAP2ART, Me.colPGBEZ, Me.colAP2FARBE, Me.colFBBEZ, Me.colAP2AUFMNG, Me.colAP2RCHMNG, Me.colAP2OFFMNG, Me.colAP2WAE, Me.colAKWAEKZ})
        Me.vwOffeneAufPos.GridControl = Me.dgOffeneAufPos
        Me.vwOffeneAufPos.Name = "vwOffeneAufPos"
        Me.vwOffeneAufPos.OptionsBehavior.Editable = False
        Me.vwOffeneAufPos.OptionsCustomization.AllowRowSizing = True
        Me.vwOffeneAufPos.OptionsSelection.MultiSelect = True
        Me.vwOffeneAufPos.OptionsView.EnableAppearanceEvenRow = True
        Me.vwOffeneAufPos.OptionsView.ShowAutoFilterRow = True
        Me.vwOffeneAufPos.OptionsView.ShowFooter = True
        Me.vwOffeneAufPos.OptionsView.ShowGroupPanel = False
        Me.vwOffeneAufPos.OptionsView.ShowIndicator = False
        Me.vwOffeneAufPos.RowHeight = 10
        '
        'colAKBESTDAT
        '
        Me.colAKBESTDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colAKBESTDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKBESTDAT.Caption = "Bestellt am"
        Me.colAKBESTDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAKBESTDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAKBESTDAT.FieldName = "AKBESTDAT"
        Me.colAKBESTDAT.Name = "colAKBESTDAT"
        Me.colAKBESTDAT.Visible = True
        Me.colAKBESTDAT.VisibleIndex = 0
        Me.colAKBESTDAT.Width = 68
        '
        'colAP2SAI
        '
        Me.colAP2SAI.AppearanceCell.Options.UseTextOptions = True
        Me.colAP2SAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2SAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colAP2SAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2SAI.Caption = "Sai"
        Me.colAP2SAI.FieldName = "AP2SAI"
        Me.colAP2SAI.Name = "colAP2SAI"
        Me.colAP2SAI.Visible = True
        Me.colAP2SAI.VisibleIndex = 1
        Me.colAP2SAI.Width = 43
        '
        'colAP2AUF
        '
        Me.colAP2AUF.AppearanceCell.Options.UseTextOptions = True
        Me.colAP2AUF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2AUF.AppearanceHeader.Options.UseTextOptions = True
        Me.colAP2AUF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2AUF.Caption = "Auftrag"
        Me.colAP2AUF.FieldName = "AP2AUF"
        Me.colAP2AUF.Name = "colAP2AUF"
        Me.colAP2AUF.Visible = True
        Me.colAP2AUF.VisibleIndex = 2
        Me.colAP2AUF.Width = 49
        '
        'colAP2KDWDATV
        '
        Me.colAP2KDWDATV.AppearanceCell.Options.UseTextOptions = True
        Me.colAP2KDWDATV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2KDWDATV.AppearanceHeader.Options.UseTextOptions = True
        Me.colAP2KDWDATV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2KDWDATV.Caption = "Liefern von"
        Me.colAP2KDWDATV.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAP2KDWDATV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAP2KDWDATV.FieldName = "AP2KDWDATV"
        Me.colAP2KDWDATV.Name = "colAP2KDWDATV"
        Me.colAP2KDWDATV.Visible = True
        Me.colAP2KDWDATV.VisibleIndex = 3
        Me.colAP2KDWDATV.Width = 57
        '
        'colAP2KDWDATB
        '
        Me.colAP2KDWDATB.AppearanceCell.Options.UseTextOptions = True
        Me.colAP2KDWDATB.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2KDWDATB.AppearanceHeader.Options.UseTextOptions = True
        Me.colAP2KDWDATB.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2KDWDATB.Caption = "Liefern bis"
        Me.colAP2KDWDATB.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAP2KDWDATB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAP2KDWDATB.FieldName = "AP2KDWDATB"
        Me.colAP2KDWDATB.Name = "colAP2KDWDATB"
        Me.colAP2KDWDATB.Visible = True
        Me.colAP2KDWDATB.VisibleIndex = 4
        Me.colAP2KDWDATB.Width = 57
        '
        'colMABEZ1
        '
        Me.colMABEZ1.AppearanceHeader.Options.UseTextOptions = True
        Me.colMABEZ1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMABEZ1.Caption = "Marke"
        Me.colMABEZ1.FieldName = "MABEZ"
        Me.colMABEZ1.Name = "colMABEZ1"
        Me.colMABEZ1.Visible = True
        Me.colMABEZ1.VisibleIndex = 6
        Me.colMABEZ1.Width = 68
        '
        'colAP2POS
        '
        Me.colAP2POS.Caption = "Position"
        Me.colAP2POS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAP2POS.FieldName = "AP2POS"
        Me.colAP2POS.Name = "colAP2POS"
        Me.colAP2POS.Visible = True
        Me.colAP2POS.VisibleIndex = 5
        Me.colAP2POS.Width = 57
        '
        'colAP2ART
        '
        Me.colAP2ART.AppearanceCell.Options.UseTextOptions = True
        Me.colAP2ART.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2ART.AppearanceHeader.Options.UseTextOptions = True
        Me.colAP2ART.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2ART.Caption = "Artikel"
        Me.colAP2ART.FieldName = "AP2ART"
        Me.colAP2ART.Name = "colAP2ART"
        Me.colAP2ART.Visible = True
        Me.colAP2ART.VisibleIndex = 8
        Me.colAP2ART.Width = 62
        '
        'colPGBEZ
        '
        Me.colPGBEZ.Caption = "Produktgruppe"
        Me.colPGBEZ.FieldName = "PGBEZ"
        Me.colPGBEZ.Name = "colPGBEZ"
        Me.colPGBEZ.Visible = True
        Me.colPGBEZ.VisibleIndex = 7
        Me.colPGBEZ.Width = 126
        '
        'colAP2FARBE
        '
        Me.colAP2FARBE.AppearanceCell.Options.UseTextOptions = True
        Me.colAP2FARBE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2FARBE.AppearanceHeader.Options.UseTextOptions = True
        Me.colAP2FARBE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2FARBE.Caption = "Farbe"
        Me.colAP2FARBE.FieldName = "AP2FARBE"
        Me.colAP2FARBE.Name = "colAP2FARBE"
        Me.colAP2FARBE.Visible = True
        Me.colAP2FARBE.VisibleIndex = 9
        Me.colAP2FARBE.Width = 48
        '
        'colFBBEZ
        '
        Me.colFBBEZ.Caption = "Bezeichnung"
        Me.colFBBEZ.FieldName = "FBBEZ"
        Me.colFBBEZ.Name = "colFBBEZ"
        Me.colFBBEZ.Visible = True
        Me.colFBBEZ.VisibleIndex = 10
        Me.colFBBEZ.Width = 96
        '
        'colAP2AUFMNG
        '
        Me.colAP2AUFMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colAP2AUFMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2AUFMNG.Caption = "Bestellmenge"
        Me.colAP2AUFMNG.DisplayFormat.FormatString = "###,###"
        Me.colAP2AUFMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAP2AUFMNG.FieldName = "AP2AUFMNG"
        Me.colAP2AUFMNG.Name = "colAP2AUFMNG"
        Me.colAP2AUFMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AP2AUFMNG", "{0:n0}")})
        Me.colAP2AUFMNG.Visible = True
        Me.colAP2AUFMNG.VisibleIndex = 11
        Me.colAP2AUFMNG.Width = 65
        '
        'colAP2RCHMNG
        '
        Me.colAP2RCHMNG.Caption = "Liefermenge"
        Me.colAP2RCHMNG.DisplayFormat.FormatString = "###,###"
        Me.colAP2RCHMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAP2RCHMNG.FieldName = "AP2RCHMNG"
        Me.colAP2RCHMNG.Name = "colAP2RCHMNG"
        Me.colAP2RCHMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AP2RCHMNG", "{0:n0}")})
        Me.colAP2RCHMNG.Visible = True
        Me.colAP2RCHMNG.VisibleIndex = 12
        Me.colAP2RCHMNG.Width = 91
        '
        'colAP2OFFMNG
        '
        Me.colAP2OFFMNG.Caption = "Offene Mng"
        Me.colAP2OFFMNG.DisplayFormat.FormatString = "###,###"
        Me.colAP2OFFMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAP2OFFMNG.FieldName = "AP2OFFMNG"
        Me.colAP2OFFMNG.Name = "colAP2OFFMNG"
        Me.colAP2OFFMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AP2OFFMNG", "{0:n0}")})
        Me.colAP2OFFMNG.Visible = True
        Me.colAP2OFFMNG.VisibleIndex = 13
        Me.colAP2OFFMNG.Width = 110
        '
        'colAP2WAE
        '
        Me.colAP2WAE.AppearanceHeader.Options.UseTextOptions = True
        Me.colAP2WAE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAP2WAE.Caption = "Preis"
        Me.colAP2WAE.DisplayFormat.FormatString = "####,##0.00"
        Me.colAP2WAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAP2WAE.FieldName = "AP2WAE"
        Me.colAP2WAE.Name = "colAP2WAE"
        Me.colAP2WAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AP2WAE", "{0:n}")})
        Me.colAP2WAE.Visible = True
        Me.colAP2WAE.VisibleIndex = 14
        Me.colAP2WAE.Width = 88
        '
        'colAKWAEKZ
        '
        Me.colAKWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKWAEKZ.Caption = "Wae"
        Me.colAKWAEKZ.FieldName = "AKWAEKZ"
        Me.colAKWAEKZ.Name = "colAKWAEKZ"
        Me.colAKWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max)})
        Me.colAKWAEKZ.Visible = True
        Me.colAKWAEKZ.VisibleIndex = 15
        Me.colAKWAEKZ.Width = 52
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'splitKD_OffeneAUfPos
        '
        Me.splitKD_OffeneAUfPos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitKD_OffeneAUfPos.Location = New System.Drawing.Point(0, 0)
        Me.splitKD_OffeneAUfPos.Name = "splitKD_OffeneAUfPos"
        '
        'splitKD_OffeneAUfPos.Panel1
        '
        Me.splitKD_OffeneAUfPos.Panel1.Controls.Add(Me.dgOffeneAufPos)
        Me.splitKD_OffeneAUfPos.Panel1.Text = "Panel1"
        '
        'splitKD_OffeneAUfPos.Panel2
        '
        Me.splitKD_OffeneAUfPos.Panel2.Controls.Add(Me.dgBildPos)
        Me.splitKD_OffeneAUfPos.Panel2.Text = "Panel2"
        Me.splitKD_OffeneAUfPos.Size = New System.Drawing.Size(1514, 770)
        Me.splitKD_OffeneAUfPos.SplitterPosition = 987
        Me.splitKD_OffeneAUfPos.TabIndex = 5
        '
        'dgBildPos
        '
        Me.dgBildPos.DataMember = "BildPos"
        Me.dgBildPos.DataSource = Me.DsKundenstamm
        Me.dgBildPos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBildPos.Location = New System.Drawing.Point(0, 0)
        Me.dgBildPos.MainView = Me.vwBildPos
        Me.dgBildPos.Name = "dgBildPos"
        Me.dgBildPos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemHypertextLabel1})
        Me.dgBildPos.Size = New System.Drawing.Size(517, 770)
        Me.dgBildPos.TabIndex = 0
        Me.dgBildPos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwBildPos})
        '
        'vwBildPos
        '
        Me.vwBildPos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIMAGE, Me.colMABEZ, Me.colMNG})
        Me.vwBildPos.GridControl = Me.dgBildPos
        Me.vwBildPos.Name = "vwBildPos"
        Me.vwBildPos.OptionsBehavior.Editable = False
        Me.vwBildPos.OptionsCustomization.AllowRowSizing = True
        Me.vwBildPos.OptionsView.ShowFooter = True
        Me.vwBildPos.OptionsView.ShowGroupPanel = False
        Me.vwBildPos.OptionsView.ShowIndicator = False
        Me.vwBildPos.RowHeight = 300
        '
        'colIMAGE
        '
        Me.colIMAGE.Caption = "Artikel"
        Me.colIMAGE.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colIMAGE.FieldName = "IMAGE"
        Me.colIMAGE.Name = "colIMAGE"
        Me.colIMAGE.Visible = True
        Me.colIMAGE.VisibleIndex = 0
        Me.colIMAGE.Width = 125
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'colMABEZ
        '
        Me.colMABEZ.AppearanceCell.Options.UseTextOptions = True
        Me.colMABEZ.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colMABEZ.Caption = "Bez"
        Me.colMABEZ.ColumnEdit = Me.RepositoryItemHypertextLabel1
        Me.colMABEZ.FieldName = "MABEZ"
        Me.colMABEZ.Name = "colMABEZ"
        Me.colMABEZ.Visible = True
        Me.colMABEZ.VisibleIndex = 1
        Me.colMABEZ.Width = 110
        '
        'RepositoryItemHypertextLabel1
        '
        Me.RepositoryItemHypertextLabel1.Name = "RepositoryItemHypertextLabel1"
        '
        'colMNG
        '
        Me.colMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMNG.Caption = "Menge"
        Me.colMNG.DisplayFormat.FormatString = "{0:n0}"
        Me.colMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colMNG.FieldName = "MNG"
        Me.colMNG.Name = "colMNG"
        Me.colMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MNG", "{0:n0}")})
        Me.colMNG.Visible = True
        Me.colMNG.VisibleIndex = 2
        Me.colMNG.Width = 54
        '
        'ctlKD_OffeneAufPos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.splitKD_OffeneAUfPos)
        Me.Name = "ctlKD_OffeneAufPos"
        Me.Size = New System.Drawing.Size(1514, 770)
        CType(Me.dgOffeneAufPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwOffeneAufPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitKD_OffeneAUfPos.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_OffeneAUfPos.Panel1.ResumeLayout(False)
        CType(Me.splitKD_OffeneAUfPos.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_OffeneAUfPos.Panel2.ResumeLayout(False)
        CType(Me.splitKD_OffeneAUfPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_OffeneAUfPos.ResumeLayout(False)
        CType(Me.dgBildPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwBildPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents dgOffeneAufPos As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwOffeneAufPos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsKundenstamm As dsKundenstamm
    Friend WithEvents colAKBESTDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2SAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2AUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2AUFMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents splitKD_OffeneAUfPos As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents dgBildPos As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwBildPos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIMAGE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents colAP2ART As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2FARBE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFBBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPGBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2KDWDATV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2KDWDATB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2POS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2RCHMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2OFFMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAP2WAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAKWAEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sqlcmd As SqlClient.SqlCommand
    Friend WithEvents datenadapter As SqlClient.SqlDataAdapter
End Class
End Namespace
