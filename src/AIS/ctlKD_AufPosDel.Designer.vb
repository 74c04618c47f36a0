Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_AufPosDel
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
        Me.dgAufPosDel = New DevExpress.XtraGrid.GridControl()
        Me.DsKundenstamm1 = New AIS.dsKundenstamm()
        Me.vwAufPosDel = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colADDELDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKERFDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADSAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADAUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMABEZ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADART = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPGBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADFARBE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFBBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADAUFMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADDELMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADDELEUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.splitKD_AufPosDel = New DevExpress.XtraEditors.SplitContainerControl()
        Me.dgBildPos = New DevExpress.XtraGrid.GridControl()
        Me.vwBildPos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIMAGE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.colMABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.colMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAWBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgAufPosDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwAufPosDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitKD_AufPosDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitKD_AufPosDel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitKD_AufPosDel.Panel1.SuspendLayout()
        CType(Me.splitKD_AufPosDel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitKD_AufPosDel.Panel2.SuspendLayout()
        Me.splitKD_AufPosDel.SuspendLayout()
        CType(Me.dgBildPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwBildPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgAufPosDel
        '
        Me.dgAufPosDel.DataMember = "KD_AufPosDel"
        Me.dgAufPosDel.DataSource = Me.DsKundenstamm1
        Me.dgAufPosDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAufPosDel.Location = New System.Drawing.Point(0, 0)
        Me.dgAufPosDel.MainView = Me.vwAufPosDel
        Me.dgAufPosDel.Name = "dgAufPosDel"
        Me.dgAufPosDel.Size = New System.Drawing.Size(987, 770)
        Me.dgAufPosDel.TabIndex = 4
        Me.dgAufPosDel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwAufPosDel})
        '
        'DsKundenstamm1
        '
        Me.DsKundenstamm1.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwAufPosDel
        '
        Me.vwAufPosDel.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colADDELDAT, Me.colAKERFDAT, Me.colADSAI, Me.colADAUF, Me.colAWBEZ, Me.colMABEZ1, Me.colADPOS, Me.colADART, Me.colPGBEZ, Me.colADFARBE, Me.colFBBEZ, Me.colADAUFMNG, Me.colADDELMNG, Me.colADDELEUR, Me.colADWAEKZ})
        Me.vwAufPosDel.GridControl = Me.dgAufPosDel
        Me.vwAufPosDel.Name = "vwAufPosDel"
        Me.vwAufPosDel.OptionsBehavior.Editable = False
        Me.vwAufPosDel.OptionsCustomization.AllowRowSizing = True
        Me.vwAufPosDel.OptionsSelection.MultiSelect = True
        Me.vwAufPosDel.OptionsView.EnableAppearanceEvenRow = True
        Me.vwAufPosDel.OptionsView.ShowAutoFilterRow = True
        Me.vwAufPosDel.OptionsView.ShowFooter = True
        Me.vwAufPosDel.OptionsView.ShowGroupPanel = False
        Me.vwAufPosDel.OptionsView.ShowIndicator = False
        Me.vwAufPosDel.RowHeight = 10
        '
        'colADDELDAT
        '
        Me.colADDELDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colADDELDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADDELDAT.Caption = "Gelöscht am"
        Me.colADDELDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colADDELDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colADDELDAT.FieldName = "ADDELDAT"
        Me.colADDELDAT.Name = "colADDELDAT"
        Me.colADDELDAT.Visible = True
        Me.colADDELDAT.VisibleIndex = 0
        Me.colADDELDAT.Width = 81
        '
        'colAKERFDAT
        '
        Me.colAKERFDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colAKERFDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKERFDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKERFDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKERFDAT.Caption = "Erfasst am"
        Me.colAKERFDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAKERFDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAKERFDAT.FieldName = "AKERFDAT"
        Me.colAKERFDAT.Name = "colAKERFDAT"
        Me.colAKERFDAT.Visible = True
        Me.colAKERFDAT.VisibleIndex = 3
        Me.colAKERFDAT.Width = 58
        '
        'colADSAI
        '
        Me.colADSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colADSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADSAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colADSAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADSAI.Caption = "Sai"
        Me.colADSAI.FieldName = "ADSAI"
        Me.colADSAI.Name = "colADSAI"
        Me.colADSAI.Visible = True
        Me.colADSAI.VisibleIndex = 1
        Me.colADSAI.Width = 36
        '
        'colADAUF
        '
        Me.colADAUF.AppearanceCell.Options.UseTextOptions = True
        Me.colADAUF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADAUF.AppearanceHeader.Options.UseTextOptions = True
        Me.colADAUF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADAUF.Caption = "Auftrag"
        Me.colADAUF.FieldName = "ADAUF"
        Me.colADAUF.Name = "colADAUF"
        Me.colADAUF.Visible = True
        Me.colADAUF.VisibleIndex = 2
        Me.colADAUF.Width = 41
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
        Me.colMABEZ1.Width = 58
        '
        'colADPOS
        '
        Me.colADPOS.AppearanceCell.Options.UseTextOptions = True
        Me.colADPOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colADPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADPOS.Caption = "Position"
        Me.colADPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colADPOS.FieldName = "ADPOS"
        Me.colADPOS.Name = "colADPOS"
        Me.colADPOS.Visible = True
        Me.colADPOS.VisibleIndex = 5
        Me.colADPOS.Width = 49
        '
        'colADART
        '
        Me.colADART.AppearanceCell.Options.UseTextOptions = True
        Me.colADART.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADART.AppearanceHeader.Options.UseTextOptions = True
        Me.colADART.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADART.Caption = "Artikel"
        Me.colADART.FieldName = "ADART"
        Me.colADART.Name = "colADART"
        Me.colADART.Visible = True
        Me.colADART.VisibleIndex = 8
        Me.colADART.Width = 53
        '
        'colPGBEZ
        '
        Me.colPGBEZ.Caption = "Produktgruppe"
        Me.colPGBEZ.FieldName = "PGBEZ"
        Me.colPGBEZ.Name = "colPGBEZ"
        Me.colPGBEZ.Visible = True
        Me.colPGBEZ.VisibleIndex = 7
        Me.colPGBEZ.Width = 109
        '
        'colADFARBE
        '
        Me.colADFARBE.AppearanceCell.Options.UseTextOptions = True
        Me.colADFARBE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADFARBE.AppearanceHeader.Options.UseTextOptions = True
        Me.colADFARBE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADFARBE.Caption = "Farbe"
        Me.colADFARBE.FieldName = "ADFARBE"
        Me.colADFARBE.Name = "colADFARBE"
        Me.colADFARBE.Visible = True
        Me.colADFARBE.VisibleIndex = 9
        Me.colADFARBE.Width = 41
        '
        'colFBBEZ
        '
        Me.colFBBEZ.Caption = "Bezeichnung"
        Me.colFBBEZ.FieldName = "FBBEZ"
        Me.colFBBEZ.Name = "colFBBEZ"
        Me.colFBBEZ.Visible = True
        Me.colFBBEZ.VisibleIndex = 10
        Me.colFBBEZ.Width = 83
        '
        'colADAUFMNG
        '
        Me.colADAUFMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colADAUFMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADAUFMNG.Caption = "Bestellmenge"
        Me.colADAUFMNG.DisplayFormat.FormatString = "###,###"
        Me.colADAUFMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colADAUFMNG.FieldName = "ADAUFMNG"
        Me.colADAUFMNG.Name = "colADAUFMNG"
        Me.colADAUFMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ADAUFMNG", "{0:n0}")})
        Me.colADAUFMNG.Visible = True
        Me.colADAUFMNG.VisibleIndex = 11
        Me.colADAUFMNG.Width = 56
        '
        'colADDELMNG
        '
        Me.colADDELMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colADDELMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADDELMNG.Caption = "Gelöschte Menge"
        Me.colADDELMNG.DisplayFormat.FormatString = "###,###"
        Me.colADDELMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colADDELMNG.FieldName = "ADDELMNG"
        Me.colADDELMNG.Name = "colADDELMNG"
        Me.colADDELMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ADDELMNG", "{0:n0}")})
        Me.colADDELMNG.Visible = True
        Me.colADDELMNG.VisibleIndex = 12
        Me.colADDELMNG.Width = 79
        '
        'colADDELEUR
        '
        Me.colADDELEUR.AppearanceHeader.Options.UseTextOptions = True
        Me.colADDELEUR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADDELEUR.Caption = "Preis"
        Me.colADDELEUR.DisplayFormat.FormatString = "####,##0.00"
        Me.colADDELEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colADDELEUR.FieldName = "ADDELEUR"
        Me.colADDELEUR.Name = "colADDELEUR"
        Me.colADDELEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ADDELEUR", "{0:n}")})
        Me.colADDELEUR.Visible = True
        Me.colADDELEUR.VisibleIndex = 13
        Me.colADDELEUR.Width = 76
        '
        'colADWAEKZ
        '
        Me.colADWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colADWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colADWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADWAEKZ.Caption = "Wae"
        Me.colADWAEKZ.FieldName = "ADWAEKZ"
        Me.colADWAEKZ.Name = "colADWAEKZ"
        Me.colADWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max)})
        Me.colADWAEKZ.Visible = True
        Me.colADWAEKZ.VisibleIndex = 14
        Me.colADWAEKZ.Width = 70
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'splitKD_AufPosDel
        '
        Me.splitKD_AufPosDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitKD_AufPosDel.Location = New System.Drawing.Point(0, 0)
        Me.splitKD_AufPosDel.Name = "splitKD_AufPosDel"
        '
        'splitKD_AufPosDel.Panel1
        '
        Me.splitKD_AufPosDel.Panel1.Controls.Add(Me.dgAufPosDel)
        Me.splitKD_AufPosDel.Panel1.Text = "Panel1"
        '
        'splitKD_AufPosDel.Panel2
        '
        Me.splitKD_AufPosDel.Panel2.Controls.Add(Me.dgBildPos)
        Me.splitKD_AufPosDel.Panel2.Text = "Panel2"
        Me.splitKD_AufPosDel.Size = New System.Drawing.Size(1514, 770)
        Me.splitKD_AufPosDel.SplitterPosition = 987
        Me.splitKD_AufPosDel.TabIndex = 5
        '
        'dgBildPos
        '
        Me.dgBildPos.DataMember = "BildPos"
        Me.dgBildPos.DataSource = Me.DsKundenstamm1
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
        'colAWBEZ
        '
        Me.colAWBEZ.Caption = "Eingangsweg"
        Me.colAWBEZ.FieldName = "AWBEZ"
        Me.colAWBEZ.Name = "colAWBEZ"
        Me.colAWBEZ.Visible = True
        Me.colAWBEZ.VisibleIndex = 4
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
        'ctlKD_AufPosDel
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.splitKD_AufPosDel)
        Me.Name = "ctlKD_AufPosDel"
        Me.Size = New System.Drawing.Size(1514, 770)
        CType(Me.dgAufPosDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwAufPosDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitKD_AufPosDel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_AufPosDel.Panel1.ResumeLayout(False)
        CType(Me.splitKD_AufPosDel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_AufPosDel.Panel2.ResumeLayout(False)
        CType(Me.splitKD_AufPosDel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_AufPosDel.ResumeLayout(False)
        CType(Me.dgBildPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwBildPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents dgAufPosDel As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwAufPosDel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsKundenstamm1 As AIS.dsKundenstamm
    Friend WithEvents colAKERFDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADAUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADAUFMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents splitKD_AufPosDel As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents dgBildPos As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwBildPos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIMAGE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents colADART As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADFARBE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFBBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPGBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADDELMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADDELEUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADWAEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADDELDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAWBEZ As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
