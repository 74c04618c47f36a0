Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_Retouren
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Me.dgKD_Retouren = New DevExpress.XtraGrid.GridControl
        Me.DsKundenstamm = New AIS.dsKundenstamm
        Me.vwKD_Retouren = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colRTRETDAT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRTRET = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRTPOS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMABEZ1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRTSAI = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRTART = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRTFARBE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFBBEZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRTGROCUP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRTMNG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRGBEZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREBEZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.splitKD_Retouren = New DevExpress.XtraEditors.SplitContainerControl
        Me.dgBildPos = New DevExpress.XtraGrid.GridControl
        Me.vwBildPos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colIMAGE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        Me.colMABEZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
        Me.colMNG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWAE = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.dgKD_Retouren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwKD_Retouren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitKD_Retouren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitKD_Retouren.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitKD_Retouren.Panel1.SuspendLayout()
        CType(Me.splitKD_Retouren.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitKD_Retouren.Panel2.SuspendLayout()
        Me.splitKD_Retouren.SuspendLayout()
        CType(Me.dgBildPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwBildPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgKD_Retouren
        '
        Me.dgKD_Retouren.DataMember = "Retouren"
        Me.dgKD_Retouren.DataSource = Me.DsKundenstamm
        Me.dgKD_Retouren.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgKD_Retouren.Location = New System.Drawing.Point(0, 0)
        Me.dgKD_Retouren.MainView = Me.vwKD_Retouren
        Me.dgKD_Retouren.Name = "dgKD_Retouren"
        Me.dgKD_Retouren.Size = New System.Drawing.Size(987, 770)
        Me.dgKD_Retouren.TabIndex = 4
        Me.dgKD_Retouren.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwKD_Retouren})
        '
        'DsKundenstamm
        '
        Me.DsKundenstamm.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwKD_Retouren
        '
        Me.vwKD_Retouren.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRTRETDAT, Me.colRTRET, Me.colRTPOS, Me.colMABEZ1, Me.colRTSAI, Me.colRTART, Me.colRTFARBE, Me.colFBBEZ, Me.colRTGROCUP, Me.colRTMNG, Me.colRGBEZ, Me.colREBEZ})
        Me.vwKD_Retouren.GridControl = Me.dgKD_Retouren
        Me.vwKD_Retouren.Name = "vwKD_Retouren"
        Me.vwKD_Retouren.OptionsBehavior.Editable = False
        Me.vwKD_Retouren.OptionsCustomization.AllowRowSizing = True
        Me.vwKD_Retouren.OptionsSelection.MultiSelect = True
        Me.vwKD_Retouren.OptionsView.EnableAppearanceEvenRow = True
        Me.vwKD_Retouren.OptionsView.ShowAutoFilterRow = True
        Me.vwKD_Retouren.OptionsView.ShowFooter = True
        Me.vwKD_Retouren.OptionsView.ShowGroupPanel = False
        Me.vwKD_Retouren.OptionsView.ShowIndicator = False
        Me.vwKD_Retouren.RowHeight = 10
        '
        'colRTRETDAT
        '
        Me.colRTRETDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colRTRETDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTRETDAT.Caption = "Datum"
        Me.colRTRETDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colRTRETDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRTRETDAT.FieldName = "RTRETDAT"
        Me.colRTRETDAT.Name = "colRTRETDAT"
        Me.colRTRETDAT.Visible = True
        Me.colRTRETDAT.VisibleIndex = 0
        Me.colRTRETDAT.Width = 54
        '
        'colRTRET
        '
        Me.colRTRET.AppearanceCell.Options.UseTextOptions = True
        Me.colRTRET.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTRET.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTRET.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTRET.Caption = "Retoure"
        Me.colRTRET.FieldName = "RTRET"
        Me.colRTRET.Name = "colRTRET"
        Me.colRTRET.Visible = True
        Me.colRTRET.VisibleIndex = 3
        Me.colRTRET.Width = 54
        '
        'colRTPOS
        '
        Me.colRTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTPOS.Caption = "Position"
        Me.colRTPOS.FieldName = "RTPOS"
        Me.colRTPOS.Name = "colRTPOS"
        Me.colRTPOS.Visible = True
        Me.colRTPOS.VisibleIndex = 2
        Me.colRTPOS.Width = 58
        '
        'colMABEZ1
        '
        Me.colMABEZ1.AppearanceHeader.Options.UseTextOptions = True
        Me.colMABEZ1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMABEZ1.Caption = "Marke"
        Me.colMABEZ1.FieldName = "MABEZ"
        Me.colMABEZ1.Name = "colMABEZ1"
        Me.colMABEZ1.Visible = True
        Me.colMABEZ1.VisibleIndex = 1
        Me.colMABEZ1.Width = 54
        '
        'colRTSAI
        '
        Me.colRTSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colRTSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTSAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTSAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTSAI.Caption = "Sai"
        Me.colRTSAI.FieldName = "RTSAI"
        Me.colRTSAI.Name = "colRTSAI"
        Me.colRTSAI.Visible = True
        Me.colRTSAI.VisibleIndex = 4
        Me.colRTSAI.Width = 42
        '
        'colRTART
        '
        Me.colRTART.AppearanceCell.Options.UseTextOptions = True
        Me.colRTART.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTART.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTART.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTART.Caption = "Artikel"
        Me.colRTART.FieldName = "RTART"
        Me.colRTART.Name = "colRTART"
        Me.colRTART.Visible = True
        Me.colRTART.VisibleIndex = 5
        Me.colRTART.Width = 52
        '
        'colRTFARBE
        '
        Me.colRTFARBE.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTFARBE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTFARBE.Caption = "Farbe"
        Me.colRTFARBE.FieldName = "RTFARBE"
        Me.colRTFARBE.Name = "colRTFARBE"
        Me.colRTFARBE.Visible = True
        Me.colRTFARBE.VisibleIndex = 6
        Me.colRTFARBE.Width = 54
        '
        'colFBBEZ
        '
        Me.colFBBEZ.Caption = "Bezeichnung"
        Me.colFBBEZ.FieldName = "FBBEZ"
        Me.colFBBEZ.Name = "colFBBEZ"
        Me.colFBBEZ.Visible = True
        Me.colFBBEZ.VisibleIndex = 7
        Me.colFBBEZ.Width = 71
        '
        'colRTGROCUP
        '
        Me.colRTGROCUP.AppearanceCell.Options.UseTextOptions = True
        Me.colRTGROCUP.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTGROCUP.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTGROCUP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTGROCUP.Caption = "Größe"
        Me.colRTGROCUP.FieldName = "RTGROCUP"
        Me.colRTGROCUP.Name = "colRTGROCUP"
        Me.colRTGROCUP.Visible = True
        Me.colRTGROCUP.VisibleIndex = 8
        Me.colRTGROCUP.Width = 58
        '
        'colRTMNG
        '
        Me.colRTMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTMNG.Caption = "Menge"
        Me.colRTMNG.DisplayFormat.FormatString = "###,###"
        Me.colRTMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRTMNG.FieldName = "RTMNG"
        Me.colRTMNG.Name = "colRTMNG"
        Me.colRTMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RTMNG", "{0:n0}")})
        Me.colRTMNG.Visible = True
        Me.colRTMNG.VisibleIndex = 11
        Me.colRTMNG.Width = 57
        '
        'colRGBEZ
        '
        Me.colRGBEZ.Caption = "Grund"
        Me.colRGBEZ.FieldName = "RGBEZ"
        Me.colRGBEZ.Name = "colRGBEZ"
        Me.colRGBEZ.Visible = True
        Me.colRGBEZ.VisibleIndex = 9
        Me.colRGBEZ.Width = 266
        '
        'colREBEZ
        '
        Me.colREBEZ.Caption = "Entscheid"
        Me.colREBEZ.FieldName = "REBEZ"
        Me.colREBEZ.Name = "colREBEZ"
        Me.colREBEZ.Visible = True
        Me.colREBEZ.VisibleIndex = 10
        Me.colREBEZ.Width = 165
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'splitKD_Retouren
        '
        Me.splitKD_Retouren.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitKD_Retouren.Location = New System.Drawing.Point(0, 0)
        Me.splitKD_Retouren.Name = "splitKD_Retouren"
        '
        'splitKD_Retouren.Panel1
        '
        Me.splitKD_Retouren.Panel1.Controls.Add(Me.dgKD_Retouren)
        Me.splitKD_Retouren.Panel1.Text = "Panel1"
        '
        'splitKD_Retouren.Panel2
        '
        Me.splitKD_Retouren.Panel2.Controls.Add(Me.dgBildPos)
        Me.splitKD_Retouren.Panel2.Text = "Panel2"
        Me.splitKD_Retouren.Size = New System.Drawing.Size(1514, 770)
        Me.splitKD_Retouren.SplitterPosition = 987
        Me.splitKD_Retouren.TabIndex = 5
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
        Me.vwBildPos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIMAGE, Me.colMABEZ, Me.colMNG, Me.colWAE})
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
        Me.colWAE.Width = 63
        '
        'ctlKD_Retouren
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.splitKD_Retouren)
        Me.Name = "ctlKD_Retouren"
        Me.Size = New System.Drawing.Size(1514, 770)
        CType(Me.dgKD_Retouren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwKD_Retouren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitKD_Retouren.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_Retouren.Panel1.ResumeLayout(False)
        CType(Me.splitKD_Retouren.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_Retouren.Panel2.ResumeLayout(False)
        CType(Me.splitKD_Retouren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitKD_Retouren.ResumeLayout(False)
        CType(Me.dgBildPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwBildPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents dgKD_Retouren As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwKD_Retouren As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsKundenstamm As AIS.dsKundenstamm
    Friend WithEvents colRTRETDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTRET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRGBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents splitKD_Retouren As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents dgBildPos As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwBildPos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIMAGE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents colWAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTART As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTFARBE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTGROCUP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFBBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sqlcmd As System.Data.SqlClient.SqlCommand
    Friend WithEvents datenadapter As System.Data.SqlClient.SqlDataAdapter
End Class
End Namespace
