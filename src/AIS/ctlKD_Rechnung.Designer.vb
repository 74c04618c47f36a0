Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_Rechnung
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
        Me.components = New System.ComponentModel.Container
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlKD_Rechnung))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.dgRechKopf = New DevExpress.XtraGrid.GridControl
        Me.DsKundenstamm = New AIS.dsKundenstamm
        Me.vwRechKopf = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colRKRCHDAT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKMARKE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKSAI = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKRCH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colAWBEZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKAUF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKKDAUFNR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKART = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKMNG950 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKMNG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKWAE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRKWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.splitKD_Rechnung = New DevExpress.XtraEditors.SplitContainerControl
        Me.dgBildPos = New DevExpress.XtraGrid.GridControl
        Me.vwBildPos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPOS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIMAGE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        Me.colMABEZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
        Me.colMNG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWAE = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.dgRechKopf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwRechKopf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitKD_Rechnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitKD_Rechnung.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitKD_Rechnung.Panel1.SuspendLayout()
        CType(Me.splitKD_Rechnung.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitKD_Rechnung.Panel2.SuspendLayout()
        Me.splitKD_Rechnung.SuspendLayout()
        CType(Me.dgBildPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwBildPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgRechKopf
        '
        Me.dgRechKopf.DataMember = "Rechkopf"
        Me.dgRechKopf.DataSource = Me.DsKundenstamm
        Me.dgRechKopf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgRechKopf.Location = New System.Drawing.Point(0, 0)
        Me.dgRechKopf.MainView = Me.vwRechKopf
        Me.dgRechKopf.Name = "dgRechKopf"
        Me.dgRechKopf.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.dgRechKopf.Size = New System.Drawing.Size(987, 770)
        Me.dgRechKopf.TabIndex = 4
        Me.dgRechKopf.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwRechKopf})
        '
        'DsKundenstamm
        '
        Me.DsKundenstamm.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwRechKopf
        '
        Me.vwRechKopf.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRKRCHDAT, Me.colRKMARKE, Me.colRKSAI, Me.colRKRCH, Me.colAWBEZ, Me.colRKAUF, Me.colRKKDAUFNR, Me.colRKART, Me.colRKMNG950, Me.colRKMNG, Me.colRKWAE, Me.colRKWAEKZ})
        Me.vwRechKopf.GridControl = Me.dgRechKopf
        Me.vwRechKopf.Name = "vwRechKopf"
        Me.vwRechKopf.OptionsCustomization.AllowRowSizing = True
        Me.vwRechKopf.OptionsSelection.MultiSelect = True
        Me.vwRechKopf.OptionsView.EnableAppearanceEvenRow = True
        Me.vwRechKopf.OptionsView.ShowAutoFilterRow = True
        Me.vwRechKopf.OptionsView.ShowFooter = True
        Me.vwRechKopf.OptionsView.ShowGroupPanel = False
        Me.vwRechKopf.OptionsView.ShowIndicator = False
        Me.vwRechKopf.RowHeight = 10
        '
        'colRKRCHDAT
        '
        Me.colRKRCHDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colRKRCHDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKRCHDAT.Caption = "Datum"
        Me.colRKRCHDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colRKRCHDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRKRCHDAT.FieldName = "RKRCHDAT"
        Me.colRKRCHDAT.Name = "colRKRCHDAT"
        Me.colRKRCHDAT.OptionsColumn.AllowEdit = False
        Me.colRKRCHDAT.Visible = True
        Me.colRKRCHDAT.VisibleIndex = 0
        Me.colRKRCHDAT.Width = 49
        '
        'colRKMARKE
        '
        Me.colRKMARKE.Caption = "Marke"
        Me.colRKMARKE.FieldName = "RKMARKE"
        Me.colRKMARKE.Name = "colRKMARKE"
        Me.colRKMARKE.OptionsColumn.AllowEdit = False
        Me.colRKMARKE.Visible = True
        Me.colRKMARKE.VisibleIndex = 1
        Me.colRKMARKE.Width = 93
        '
        'colRKSAI
        '
        Me.colRKSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colRKSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKSAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKSAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKSAI.Caption = "Sai"
        Me.colRKSAI.FieldName = "RKSAI"
        Me.colRKSAI.Name = "colRKSAI"
        Me.colRKSAI.OptionsColumn.AllowEdit = False
        Me.colRKSAI.Visible = True
        Me.colRKSAI.VisibleIndex = 2
        Me.colRKSAI.Width = 38
        '
        'colRKRCH
        '
        Me.colRKRCH.AppearanceCell.Options.UseTextOptions = True
        Me.colRKRCH.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKRCH.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKRCH.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKRCH.Caption = "Rechnung"
        Me.colRKRCH.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colRKRCH.FieldName = "RKRCH"
        Me.colRKRCH.Name = "colRKRCH"
        Me.colRKRCH.OptionsColumn.ReadOnly = True
        Me.colRKRCH.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.colRKRCH.Visible = True
        Me.colRKRCH.VisibleIndex = 3
        Me.colRKRCH.Width = 77
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        EditorButtonImageOptions1.SvgImage = CType(resources.GetObject("EditorButtonImageOptions8.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        EditorButtonImageOptions1.SvgImageSize = New System.Drawing.Size(10, 10)
        SerializableAppearanceObject1.Options.UseTextOptions = True
        SerializableAppearanceObject1.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemButtonEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'colAWBEZ
        '
        Me.colAWBEZ.Caption = "Eingangsweg"
        Me.colAWBEZ.FieldName = "AWBEZ"
        Me.colAWBEZ.Name = "colAWBEZ"
        Me.colAWBEZ.OptionsColumn.AllowEdit = False
        Me.colAWBEZ.Visible = True
        Me.colAWBEZ.VisibleIndex = 4
        Me.colAWBEZ.Width = 48
        '
        'colRKAUF
        '
        Me.colRKAUF.AppearanceCell.Options.UseTextOptions = True
        Me.colRKAUF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKAUF.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKAUF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKAUF.Caption = "Auftrag"
        Me.colRKAUF.FieldName = "RKAUF"
        Me.colRKAUF.Name = "colRKAUF"
        Me.colRKAUF.OptionsColumn.AllowEdit = False
        Me.colRKAUF.Visible = True
        Me.colRKAUF.VisibleIndex = 5
        Me.colRKAUF.Width = 48
        '
        'colRKKDAUFNR
        '
        Me.colRKKDAUFNR.Caption = "KD Auftrag Nr"
        Me.colRKKDAUFNR.FieldName = "RKKDAUFNR"
        Me.colRKKDAUFNR.Name = "colRKKDAUFNR"
        Me.colRKKDAUFNR.OptionsColumn.AllowEdit = False
        Me.colRKKDAUFNR.Visible = True
        Me.colRKKDAUFNR.VisibleIndex = 6
        Me.colRKKDAUFNR.Width = 137
        '
        'colRKART
        '
        Me.colRKART.Caption = "Artikel"
        Me.colRKART.FieldName = "RKART"
        Me.colRKART.Name = "colRKART"
        Me.colRKART.OptionsColumn.AllowEdit = False
        Me.colRKART.Visible = True
        Me.colRKART.VisibleIndex = 7
        Me.colRKART.Width = 128
        '
        'colRKMNG950
        '
        Me.colRKMNG950.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKMNG950.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKMNG950.Caption = "Werbung"
        Me.colRKMNG950.DisplayFormat.FormatString = "###,###"
        Me.colRKMNG950.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRKMNG950.FieldName = "RKMNG950"
        Me.colRKMNG950.Name = "colRKMNG950"
        Me.colRKMNG950.OptionsColumn.AllowEdit = False
        Me.colRKMNG950.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RKMNG950", "{0:n0}")})
        Me.colRKMNG950.Visible = True
        Me.colRKMNG950.VisibleIndex = 8
        Me.colRKMNG950.Width = 123
        '
        'colRKMNG
        '
        Me.colRKMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKMNG.Caption = "Menge"
        Me.colRKMNG.DisplayFormat.FormatString = "###,###"
        Me.colRKMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRKMNG.FieldName = "RKMNG"
        Me.colRKMNG.Name = "colRKMNG"
        Me.colRKMNG.OptionsColumn.AllowEdit = False
        Me.colRKMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RKMNG", "{0:n0}")})
        Me.colRKMNG.Visible = True
        Me.colRKMNG.VisibleIndex = 9
        Me.colRKMNG.Width = 123
        '
        'colRKWAE
        '
        Me.colRKWAE.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKWAE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKWAE.Caption = "Wert"
        Me.colRKWAE.DisplayFormat.FormatString = "####,##0.00"
        Me.colRKWAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRKWAE.FieldName = "RKWAE"
        Me.colRKWAE.Name = "colRKWAE"
        Me.colRKWAE.OptionsColumn.AllowEdit = False
        Me.colRKWAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RKWAE", "{0:n}")})
        Me.colRKWAE.Visible = True
        Me.colRKWAE.VisibleIndex = 10
        Me.colRKWAE.Width = 123
        '
        'colRKWAEKZ
        '
        Me.colRKWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colRKWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRKWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRKWAEKZ.Caption = "Wae"
        Me.colRKWAEKZ.FieldName = "RKWAEKZ"
        Me.colRKWAEKZ.Name = "colRKWAEKZ"
        Me.colRKWAEKZ.OptionsColumn.AllowEdit = False
        Me.colRKWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, "RKWAEKZ", "{0}   ")})
        Me.colRKWAEKZ.Visible = True
        Me.colRKWAEKZ.VisibleIndex = 11
        Me.colRKWAEKZ.Width = 40
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'splitKD_Rechnung
        '
        Me.splitKD_Rechnung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitKD_Rechnung.Location = New System.Drawing.Point(0, 0)
        Me.splitKD_Rechnung.Name = "splitKD_Rechnung"
        '
        'splitKD_Rechnung.Panel1
        '
        Me.splitKD_Rechnung.Panel1.Controls.Add(Me.dgRechKopf)
        Me.splitKD_Rechnung.Panel1.Text = "Panel1"
        '
        'splitKD_Rechnung.Panel2
        '
        Me.splitKD_Rechnung.Panel2.Controls.Add(Me.dgBildPos)
        Me.splitKD_Rechnung.Panel2.Text = "Panel2"
        Me.splitKD_Rechnung.Size = New System.Drawing.Size(1514, 770)
        Me.splitKD_Rechnung.SplitterPosition = 987
        Me.splitKD_Rechnung.TabIndex = 5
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
        Me.vwBildPos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOS, Me.colIMAGE, Me.colMABEZ, Me.colMNG, Me.colWAE})
        Me.vwBildPos.GridControl = Me.dgBildPos
        Me.vwBildPos.Name = "vwBildPos"
        Me.vwBildPos.OptionsBehavior.Editable = False
        Me.vwBildPos.OptionsCustomization.AllowRowSizing = True
        Me.vwBildPos.OptionsView.ShowFooter = True
        Me.vwBildPos.OptionsView.ShowGroupPanel = False
        Me.vwBildPos.OptionsView.ShowIndicator = False
        Me.vwBildPos.RowHeight = 150
        '
        'colPOS
        '
        Me.colPOS.AppearanceCell.Options.UseTextOptions = True
        Me.colPOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPOS.Caption = "Pos"
        Me.colPOS.FieldName = "POS"
        Me.colPOS.Name = "colPOS"
        Me.colPOS.Visible = True
        Me.colPOS.VisibleIndex = 0
        Me.colPOS.Width = 87
        '
        'colIMAGE
        '
        Me.colIMAGE.Caption = "Artikel"
        Me.colIMAGE.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colIMAGE.FieldName = "IMAGE"
        Me.colIMAGE.Name = "colIMAGE"
        Me.colIMAGE.Visible = True
        Me.colIMAGE.VisibleIndex = 1
        Me.colIMAGE.Width = 511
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
        Me.colMABEZ.VisibleIndex = 2
        Me.colMABEZ.Width = 430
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
        Me.colMNG.VisibleIndex = 3
        Me.colMNG.Width = 295
        '
        'colWAE
        '
        Me.colWAE.AppearanceHeader.Options.UseTextOptions = True
        Me.colWAE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWAE.Caption = "Wert"
        Me.colWAE.DisplayFormat.FormatString = "{0:n}"
        Me.colWAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWAE.FieldName = "WAE"
        Me.colWAE.Name = "colWAE"
        Me.colWAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "WAE", "{0:n}")})
        Me.colWAE.Visible = True
        Me.colWAE.VisibleIndex = 4
        Me.colWAE.Width = 345
        '
        'ctlKD_Rechnung
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.splitKD_Rechnung)
        Me.Name = "ctlKD_Rechnung"
        Me.Size = New System.Drawing.Size(1514, 770)
        CType(Me.dgRechKopf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwRechKopf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitKD_Rechnung.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_Rechnung.Panel1.ResumeLayout(False)
        CType(Me.splitKD_Rechnung.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_Rechnung.Panel2.ResumeLayout(False)
        CType(Me.splitKD_Rechnung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_Rechnung.ResumeLayout(False)
        CType(Me.dgBildPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwBildPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents dgRechKopf As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwRechKopf As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsKundenstamm As dsKundenstamm
    Friend WithEvents colRKRCHDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRKSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRKRCH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAWBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRKMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRKWAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents splitKD_Rechnung As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents dgBildPos As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwBildPos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMAGE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents colRKWAEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRKMARKE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRKART As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRKMNG950 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colRKAUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRKKDAUFNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sqlcmd As System.Data.SqlClient.SqlCommand
    Friend WithEvents datenadapter As System.Data.SqlClient.SqlDataAdapter

End Class
End Namespace
