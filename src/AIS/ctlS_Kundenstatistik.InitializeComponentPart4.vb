Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports GMap.NET.WindowsForms

Namespace AIS
Partial Public Class ctlS_Kundenstatistik
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlS_Kundenstatistik))
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        '
        'rpgPBR
        '
        Me.rpgPBR.ItemLinks.Add(Me.btnMAR_5)
        Me.rpgPBR.Name = "rpgPBR"
        Me.rpgPBR.Tag = "NOCOUNT"
        Me.rpgPBR.Text = "Marke"
        '
        'rpgEAN
        '
        Me.rpgEAN.AllowTextClipping = False
        Me.rpgEAN.ItemLinks.Add(Me.txtEAN)
        Me.rpgEAN.Name = "rpgEAN"
        Me.rpgEAN.Text = "Artikel"
        '
        'rpgLND
        '
        Me.rpgLND.ItemLinks.Add(Me.btnLND_DE)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_Ausland)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_AT)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_CH)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_NL)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_BE)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_IT)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_FR)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_ES)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_CA)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_AU)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_FI)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_SE)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_DK)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_NO)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_GB)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_PL)
        Me.rpgLND.ItemLinks.Add(Me.btnLND_CZ)
        Me.rpgLND.Name = "rpgLND"
        Me.rpgLND.Tag = "NOCOUNT"
        Me.rpgLND.Text = "Länder"
        '
        'rpgUVTR
        '
        Me.rpgUVTR.AllowTextClipping = False
        Me.rpgUVTR.Name = "rpgUVTR"
        Me.rpgUVTR.Tag = "NOCOUNT"
        Me.rpgUVTR.Text = "Untervertreter"
        '
        'MainMap
        '
        Me.MainMap.Bearing = 0!
        Me.MainMap.CanDragMap = True
        Me.MainMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.MainMap.GrayScaleMode = False
        Me.MainMap.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.MainMap.LevelsKeepInMemory = 5
        Me.MainMap.Location = New System.Drawing.Point(0, 0)
        Me.MainMap.MarkersEnabled = True
        Me.MainMap.MaxZoom = 2
        Me.MainMap.MinZoom = 2
        Me.MainMap.MouseWheelZoomEnabled = True
        Me.MainMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.MainMap.Name = "MainMap"
        Me.MainMap.NegativeMode = False
        Me.MainMap.PolygonsEnabled = True
        Me.MainMap.RetryLoadTile = 0
        Me.MainMap.RoutesEnabled = True
        Me.MainMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.[Integer]
        Me.MainMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MainMap.ShowTileGridLines = False
        Me.MainMap.Size = New System.Drawing.Size(1718, 546)
        Me.MainMap.TabIndex = 0
        Me.MainMap.Zoom = 0R
        '
        'dgKundenliste
        '
        Me.dgKundenliste.DataMember = "Kundenliste"
        Me.dgKundenliste.DataSource = Me.DsKunde1
        Me.dgKundenliste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgKundenliste.Location = New System.Drawing.Point(0, 0)
        Me.dgKundenliste.MainView = Me.vwKundenliste
        Me.dgKundenliste.MenuManager = Me.ribKundenliste
        Me.dgKundenliste.Name = "dgKundenliste"
        Me.dgKundenliste.Size = New System.Drawing.Size(1718, 546)
        Me.dgKundenliste.TabIndex = 0
        Me.dgKundenliste.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwKundenliste})
        '
        'DsKunde1
        '
        Me.DsKunde1.DataSetName = "dsKunde"
        Me.DsKunde1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwKundenliste
        '
        Me.vwKundenliste.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.vwKundenliste.Appearance.OddRow.Options.UseBackColor = True
        Me.vwKundenliste.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKDNAM, Me.colKDKDN, Me.colKDSTR, Me.colKDLND, Me.colKDSTATE, Me.colKDPLZ, Me.colKDORT, Me.colAKWAEKZ, Me.colSAI_1, Me.colSAI_2, Me.colSAI_3, Me.colSAI_4, Me.colSAI_5, Me.colLJOFFENMNG, Me.colLJOFFENEUR, Me.colLJ_ALQ, Me.colVJOFFENMNG, Me.colVJOFFENEUR, Me.colVJ_ALQ, Me.colNOS_ANT, Me.colCUL_ANT, Me.colKFOFFEN, Me.colKBANZ, Me.colKBLASTDAT, Me.colKFLMAHNDAT, Me.colKFMAHNST, Me.colPBR_1, Me.colPBR_2, Me.colPBR_3, Me.colPBR_4, Me.colPBR_5, Me.colKPANSPR, Me.colKPTEL, Me.colKDEMAIL, Me.colKDRCHEMAIL, Me.colKDWWW})
        Me.vwKundenliste.GridControl = Me.dgKundenliste
        Me.vwKundenliste.Name = "vwKundenliste"
        Me.vwKundenliste.OptionsBehavior.Editable = False
        Me.vwKundenliste.OptionsView.ColumnAutoWidth = False
        Me.vwKundenliste.OptionsView.EnableAppearanceEvenRow = True
        Me.vwKundenliste.OptionsView.ShowFooter = True
        Me.vwKundenliste.OptionsView.ShowGroupPanel = False
        Me.vwKundenliste.OptionsView.ShowIndicator = False
        '
        'colKDNAM
        '
        Me.colKDNAM.Caption = "Name"
        Me.colKDNAM.FieldName = "KDNAM"
        Me.colKDNAM.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colKDNAM.Name = "colKDNAM"
        Me.colKDNAM.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "KDNAM", "{0:n0}")})
        Me.colKDNAM.Visible = True
        Me.colKDNAM.VisibleIndex = 0
        Me.colKDNAM.Width = 130
        '
        'colKDKDN
        '
        Me.colKDKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colKDKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colKDKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDKDN.Caption = "KundenNr"
        Me.colKDKDN.FieldName = "KDKDN"
        Me.colKDKDN.Name = "colKDKDN"
        Me.colKDKDN.Visible = True
        Me.colKDKDN.VisibleIndex = 1
        Me.colKDKDN.Width = 68
        '
        'colKDSTR
        '
        Me.colKDSTR.Caption = "Straße"
        Me.colKDSTR.FieldName = "KDSTR"
        Me.colKDSTR.Name = "colKDSTR"
        Me.colKDSTR.Visible = True
        Me.colKDSTR.VisibleIndex = 2
        Me.colKDSTR.Width = 54
        '
        'colKDLND
        '
        Me.colKDLND.AppearanceCell.Options.UseTextOptions = True
        Me.colKDLND.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDLND.AppearanceHeader.Options.UseTextOptions = True
        Me.colKDLND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDLND.Caption = "Land"
        Me.colKDLND.FieldName = "KDLND"
        Me.colKDLND.Name = "colKDLND"
        Me.colKDLND.Visible = True
        Me.colKDLND.VisibleIndex = 3
        Me.colKDLND.Width = 35
        '
        'colKDSTATE
        '
        Me.colKDSTATE.Caption = "State"
        Me.colKDSTATE.FieldName = "KDSTATE"
        Me.colKDSTATE.Name = "colKDSTATE"
        Me.colKDSTATE.Visible = True
        Me.colKDSTATE.VisibleIndex = 4
        Me.colKDSTATE.Width = 62
        '
        'colKDPLZ
        '
        Me.colKDPLZ.Caption = "Plz"
        Me.colKDPLZ.FieldName = "KDPLZ"
        Me.colKDPLZ.Name = "colKDPLZ"
        Me.colKDPLZ.Visible = True
        Me.colKDPLZ.VisibleIndex = 5
        Me.colKDPLZ.Width = 53
        '
        'colKDORT
        '
        Me.colKDORT.Caption = "Ort"
        Me.colKDORT.FieldName = "KDORT"
        Me.colKDORT.Name = "colKDORT"
        Me.colKDORT.Visible = True
        Me.colKDORT.VisibleIndex = 6
        Me.colKDORT.Width = 107
        '
        'colAKWAEKZ
        '
        Me.colAKWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKWAEKZ.Caption = "Währung"
        Me.colAKWAEKZ.FieldName = "AKWAEKZ"
        Me.colAKWAEKZ.Name = "colAKWAEKZ"
        Me.colAKWAEKZ.Visible = True
        Me.colAKWAEKZ.VisibleIndex = 7
        Me.colAKWAEKZ.Width = 52
        '
        'colSAI_1
        '
        Me.colSAI_1.AppearanceHeader.Options.UseTextOptions = True
        Me.colSAI_1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSAI_1.DisplayFormat.FormatString = "{0:n0}€"
        Me.colSAI_1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colSAI_1.FieldName = "SAI_1"
        Me.colSAI_1.Name = "colSAI_1"
        Me.colSAI_1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SAI_1", "{0:n0}")})
        Me.colSAI_1.Visible = True
        Me.colSAI_1.VisibleIndex = 8
        '
        'colSAI_2
        '
        Me.colSAI_2.AppearanceHeader.Options.UseTextOptions = True
        Me.colSAI_2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSAI_2.DisplayFormat.FormatString = "{0:n0}€"
        Me.colSAI_2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colSAI_2.FieldName = "SAI_2"
        Me.colSAI_2.Name = "colSAI_2"
        Me.colSAI_2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SAI_2", "{0:n0}")})
        Me.colSAI_2.Visible = True
        Me.colSAI_2.VisibleIndex = 9
        '
        'colSAI_3
        '
        Me.colSAI_3.AppearanceHeader.Options.UseTextOptions = True
        Me.colSAI_3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSAI_3.DisplayFormat.FormatString = "{0:n0}€"
        Me.colSAI_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colSAI_3.FieldName = "SAI_3"
        Me.colSAI_3.Name = "colSAI_3"
        Me.colSAI_3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SAI_3", "{0:n0}")})
        Me.colSAI_3.Visible = True
        Me.colSAI_3.VisibleIndex = 10
        '
        'colSAI_4
        '
        Me.colSAI_4.AppearanceHeader.Options.UseTextOptions = True
        Me.colSAI_4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSAI_4.DisplayFormat.FormatString = "{0:n0}€"
        Me.colSAI_4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colSAI_4.FieldName = "SAI_4"
        Me.colSAI_4.Name = "colSAI_4"
        Me.colSAI_4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SAI_4", "{0:n0}")})
        Me.colSAI_4.Visible = True
        Me.colSAI_4.VisibleIndex = 11
        '
        'colSAI_5
        '
        Me.colSAI_5.AppearanceHeader.Options.UseTextOptions = True
        Me.colSAI_5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSAI_5.DisplayFormat.FormatString = "{0:n0}€"
        Me.colSAI_5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colSAI_5.FieldName = "SAI_5"
        Me.colSAI_5.Name = "colSAI_5"
        Me.colSAI_5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SAI_5", "{0:n0}")})
        Me.colSAI_5.Visible = True
        Me.colSAI_5.VisibleIndex = 12
        '
        'colLJOFFENMNG
        '
        Me.colLJOFFENMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colLJOFFENMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLJOFFENMNG.Caption = "LJ offene Mng"
        Me.colLJOFFENMNG.DisplayFormat.FormatString = "###,###"
        Me.colLJOFFENMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colLJOFFENMNG.FieldName = "LJOFFENMNG"
        Me.colLJOFFENMNG.Name = "colLJOFFENMNG"
        Me.colLJOFFENMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "LJOFFENMNG", "{0:n0}")})
        Me.colLJOFFENMNG.Visible = True
        Me.colLJOFFENMNG.VisibleIndex = 13
        Me.colLJOFFENMNG.Width = 91
        '
        'colLJOFFENEUR
        '
        Me.colLJOFFENEUR.AppearanceHeader.Options.UseTextOptions = True
        Me.colLJOFFENEUR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLJOFFENEUR.Caption = "LJ offen"
        Me.colLJOFFENEUR.DisplayFormat.FormatString = "{0:n0}€"
        Me.colLJOFFENEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colLJOFFENEUR.FieldName = "LJOFFENEUR"
        Me.colLJOFFENEUR.Name = "colLJOFFENEUR"
        Me.colLJOFFENEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "LJOFFENEUR", "{0:n0}")})
        Me.colLJOFFENEUR.Visible = True
        Me.colLJOFFENEUR.VisibleIndex = 14
        '
        'colLJ_ALQ
        '
        Me.colLJ_ALQ.AppearanceCell.Options.UseTextOptions = True
        Me.colLJ_ALQ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLJ_ALQ.AppearanceHeader.Options.UseTextOptions = True
        Me.colLJ_ALQ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLJ_ALQ.Caption = "LJ ALQ"
        Me.colLJ_ALQ.DisplayFormat.FormatString = "{0:n0} %"
        Me.colLJ_ALQ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colLJ_ALQ.FieldName = "colLJ_ALQ"
        Me.colLJ_ALQ.Name = "colLJ_ALQ"
        Me.colLJ_ALQ.UnboundDataType = GetType(Decimal)
        Me.colLJ_ALQ.UnboundExpression = "([SAI_1] - [LJOFFENEUR]) * 100 / [SAI_1]"
        Me.colLJ_ALQ.Visible = True
        Me.colLJ_ALQ.VisibleIndex = 15
        Me.colLJ_ALQ.Width = 55
        '
        'colVJOFFENMNG
        '
        Me.colVJOFFENMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colVJOFFENMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVJOFFENMNG.Caption = "VJ offene Mng"
        Me.colVJOFFENMNG.DisplayFormat.FormatString = "###,###"
        Me.colVJOFFENMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colVJOFFENMNG.FieldName = "VJOFFENMNG"
        Me.colVJOFFENMNG.Name = "colVJOFFENMNG"
        Me.colVJOFFENMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VJOFFENMNG", "{0:n0}")})
        Me.colVJOFFENMNG.Visible = True
        Me.colVJOFFENMNG.VisibleIndex = 16
        Me.colVJOFFENMNG.Width = 92
        '
        'colVJOFFENEUR
        '
        Me.colVJOFFENEUR.AppearanceHeader.Options.UseTextOptions = True
        Me.colVJOFFENEUR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVJOFFENEUR.Caption = "VJ offen"
        Me.colVJOFFENEUR.DisplayFormat.FormatString = "{0:n0}€"
        Me.colVJOFFENEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colVJOFFENEUR.FieldName = "VJOFFENEUR"
        Me.colVJOFFENEUR.Name = "colVJOFFENEUR"
        Me.colVJOFFENEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VJOFFENEUR", "{0:n0}")})
        Me.colVJOFFENEUR.Visible = True
        Me.colVJOFFENEUR.VisibleIndex = 17
        '
        'colVJ_ALQ
        '
        Me.colVJ_ALQ.AppearanceCell.Options.UseTextOptions = True
        Me.colVJ_ALQ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVJ_ALQ.AppearanceHeader.Options.UseTextOptions = True
        Me.colVJ_ALQ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVJ_ALQ.Caption = "VJ ALQ"
        Me.colVJ_ALQ.DisplayFormat.FormatString = "{0:n0} %"
        Me.colVJ_ALQ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colVJ_ALQ.FieldName = "colVJ_ALQ"
        Me.colVJ_ALQ.Name = "colVJ_ALQ"
        Me.colVJ_ALQ.UnboundDataType = GetType(Decimal)
        Me.colVJ_ALQ.UnboundExpression = "([SAI_2] - [VJOFFENEUR]) * 100 / [SAI_2]"
        Me.colVJ_ALQ.Visible = True
        Me.colVJ_ALQ.VisibleIndex = 18
        Me.colVJ_ALQ.Width = 55
        '
        'colNOS_ANT
        '
        Me.colNOS_ANT.AppearanceCell.Options.UseTextOptions = True
        Me.colNOS_ANT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNOS_ANT.AppearanceHeader.Options.UseTextOptions = True
        Me.colNOS_ANT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNOS_ANT.Caption = "NOS Anteil"
        Me.colNOS_ANT.DisplayFormat.FormatString = "{0:n0} %"
        Me.colNOS_ANT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colNOS_ANT.FieldName = "NOS_ANT"
        Me.colNOS_ANT.Name = "colNOS_ANT"
        Me.colNOS_ANT.Visible = True
        Me.colNOS_ANT.VisibleIndex = 19
        Me.colNOS_ANT.Width = 65
        '
        'colCUL_ANT
        '
        Me.colCUL_ANT.AppearanceCell.Options.UseTextOptions = True
        Me.colCUL_ANT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUL_ANT.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUL_ANT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUL_ANT.Caption = "CUYL Anteil"
        Me.colCUL_ANT.DisplayFormat.FormatString = "{0:n0} %"
        Me.colCUL_ANT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCUL_ANT.FieldName = "CUL_ANT"
        Me.colCUL_ANT.Name = "colCUL_ANT"
        Me.colCUL_ANT.Visible = True
        Me.colCUL_ANT.VisibleIndex = 20
        Me.colCUL_ANT.Width = 66
        '
        'colKFOFFEN
        '
        Me.colKFOFFEN.Caption = "offene Posten"
        Me.colKFOFFEN.DisplayFormat.FormatString = "{0:n0}€"
        Me.colKFOFFEN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colKFOFFEN.FieldName = "KFOFFEN"
        Me.colKFOFFEN.Name = "colKFOFFEN"
        Me.colKFOFFEN.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KFOFFEN", "{0:n0}€")})
        Me.colKFOFFEN.Visible = True
        Me.colKFOFFEN.VisibleIndex = 21
        '
        'colKBANZ
        '
        Me.colKBANZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colKBANZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKBANZ.Caption = "B2B Anzahl"
        Me.colKBANZ.DisplayFormat.FormatString = "###,###"
        Me.colKBANZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colKBANZ.FieldName = "KBANZ"
        Me.colKBANZ.Name = "colKBANZ"
        Me.colKBANZ.Visible = True
        Me.colKBANZ.VisibleIndex = 22
        Me.colKBANZ.Width = 65
        '
        'colKBLASTDAT
        '
        Me.colKBLASTDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colKBLASTDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKBLASTDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colKBLASTDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKBLASTDAT.Caption = "B2B Datum"
        Me.colKBLASTDAT.FieldName = "KBLASTDAT"
        Me.colKBLASTDAT.Name = "colKBLASTDAT"
        Me.colKBLASTDAT.Visible = True
        Me.colKBLASTDAT.VisibleIndex = 23
        Me.colKBLASTDAT.Width = 87
        '
        'colKFLMAHNDAT
        '
        Me.colKFLMAHNDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colKFLMAHNDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFLMAHNDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFLMAHNDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFLMAHNDAT.Caption = "Mahndatum"
        Me.colKFLMAHNDAT.FieldName = "KFLMAHNDAT"
        Me.colKFLMAHNDAT.Name = "colKFLMAHNDAT"
        Me.colKFLMAHNDAT.Visible = True
        Me.colKFLMAHNDAT.VisibleIndex = 24
        Me.colKFLMAHNDAT.Width = 85
        '
        'colKFMAHNST
        '
        Me.colKFMAHNST.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFMAHNST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFMAHNST.Caption = "Mahnbetrag"
        Me.colKFMAHNST.DisplayFormat.FormatString = "{0:n0}€"
        Me.colKFMAHNST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colKFMAHNST.FieldName = "KFMAHNST"
        Me.colKFMAHNST.Name = "colKFMAHNST"
        Me.colKFMAHNST.Visible = True
        Me.colKFMAHNST.VisibleIndex = 25
        Me.colKFMAHNST.Width = 64
        '
        'colPBR_1
        '
        Me.colPBR_1.AppearanceHeader.Options.UseTextOptions = True
        Me.colPBR_1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPBR_1.Caption = "SM"
        Me.colPBR_1.FieldName = "PBR_1"
        Me.colPBR_1.Name = "colPBR_1"
        Me.colPBR_1.Visible = True
        Me.colPBR_1.VisibleIndex = 26
        Me.colPBR_1.Width = 48
        '
        'colPBR_2
        '
        Me.colPBR_2.AppearanceHeader.Options.UseTextOptions = True
        Me.colPBR_2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPBR_2.Caption = "SF"
        Me.colPBR_2.FieldName = "PBR_2"
        Me.colPBR_2.Name = "colPBR_2"
        Me.colPBR_2.Visible = True
        Me.colPBR_2.VisibleIndex = 27
        Me.colPBR_2.Width = 47
        '
        'colPBR_3
        '
        Me.colPBR_3.AppearanceHeader.Options.UseTextOptions = True
        Me.colPBR_3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPBR_3.Caption = "OL"
        Me.colPBR_3.FieldName = "PBR_3"
        Me.colPBR_3.Name = "colPBR_3"
        Me.colPBR_3.Visible = True
        Me.colPBR_3.VisibleIndex = 28
        Me.colPBR_3.Width = 45
        '
        'colPBR_4
        '
        Me.colPBR_4.AppearanceHeader.Options.UseTextOptions = True
        Me.colPBR_4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPBR_4.Caption = "OP"
        Me.colPBR_4.FieldName = "PBR_4"
        Me.colPBR_4.Name = "colPBR_4"
        Me.colPBR_4.Visible = True
        Me.colPBR_4.VisibleIndex = 29
        Me.colPBR_4.Width = 48
        '
        'colPBR_5
        '
        Me.colPBR_5.AppearanceHeader.Options.UseTextOptions = True
        Me.colPBR_5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPBR_5.Caption = "WB"
        Me.colPBR_5.FieldName = "PBR_5"
        Me.colPBR_5.Name = "colPBR_5"
        Me.colPBR_5.Visible = True
        Me.colPBR_5.VisibleIndex = 30
        Me.colPBR_5.Width = 48
        '
        'colKPANSPR
        '
        Me.colKPANSPR.Caption = "Ansprechpartner"
        Me.colKPANSPR.FieldName = "KPANSPR"
        Me.colKPANSPR.Name = "colKPANSPR"
        Me.colKPANSPR.Visible = True
        Me.colKPANSPR.VisibleIndex = 31
        Me.colKPANSPR.Width = 111
        '
        'colKPTEL
        '
        Me.colKPTEL.Caption = "Telefon"
        Me.colKPTEL.FieldName = "KPTEL"
        Me.colKPTEL.Name = "colKPTEL"
        Me.colKPTEL.Visible = True
        Me.colKPTEL.VisibleIndex = 32
        Me.colKPTEL.Width = 101
        '
        'colKDEMAIL
        '
        Me.colKDEMAIL.Caption = "Kontakt-Email"
        Me.colKDEMAIL.FieldName = "KDEMAIL"
        Me.colKDEMAIL.Name = "colKDEMAIL"
        Me.colKDEMAIL.Visible = True
        Me.colKDEMAIL.VisibleIndex = 33
        Me.colKDEMAIL.Width = 103
        '
        'colKDRCHEMAIL
        '
        Me.colKDRCHEMAIL.Caption = "Rechnungversand"
        Me.colKDRCHEMAIL.FieldName = "KDRCHEMAIL"
        Me.colKDRCHEMAIL.Name = "colKDRCHEMAIL"
        Me.colKDRCHEMAIL.Visible = True
        Me.colKDRCHEMAIL.VisibleIndex = 34
        Me.colKDRCHEMAIL.Width = 109
        '
        'colKDWWW
        '
        Me.colKDWWW.Caption = "WWW"
        Me.colKDWWW.FieldName = "KDWWW"
        Me.colKDWWW.Name = "colKDWWW"
        Me.colKDWWW.Visible = True
        Me.colKDWWW.VisibleIndex = 35
        Me.colKDWWW.Width = 126
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.AutomaticDelay = 5000
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1SuperTooltip1.InitialDelay = 500
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.Opacity = 0.8R
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'tabKunde
        '
        Me.tabKunde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabKunde.Location = New System.Drawing.Point(0, 129)
        Me.tabKunde.Name = "tabKunde"
        Me.tabKunde.SelectedTabPage = Me.tabListe
        Me.tabKunde.Size = New System.Drawing.Size(1720, 571)
        Me.tabKunde.TabIndex = 2
        Me.tabKunde.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabListe, Me.tabMap})
        '
        'tabListe
        '
        Me.tabListe.Controls.Add(Me.dgKundenliste)
        Me.tabListe.Name = "tabListe"
        Me.tabListe.Size = New System.Drawing.Size(1718, 546)
        Me.tabListe.Text = "Liste"
        '
        'tabMap
        '
        Me.tabMap.Controls.Add(Me.MainMap)
        Me.tabMap.Name = "tabMap"
        Me.tabMap.Size = New System.Drawing.Size(1718, 546)
        Me.tabMap.Text = "Geo Map"
        '
        'btnOPT_Bild
        '
        Me.btnOPT_Bild.AllowAllUp = True
        Me.btnOPT_Bild.GroupIndex = 1
        Me.btnOPT_Bild.Id = 7
        Me.btnOPT_Bild.ImageOptions.Image = CType(resources.GetObject("btnOPT_Bild.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOPT_Bild.Name = "btnOPT_Bild"
        ToolTipTitleItem16.Appearance.Image = CType(resources.GetObject("resource.Image98"), System.Drawing.Image)
        ToolTipTitleItem16.Appearance.Options.UseImage = True
        ToolTipTitleItem16.ImageOptions.Image = CType(resources.GetObject("resource.Image99"), System.Drawing.Image)
        ToolTipTitleItem16.Text = "Bild" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ansicht"
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        Me.btnOPT_Bild.SuperTip = SuperToolTip16
        '
        'ctlS_Kundenstatistik
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.tabKunde)
        Me.Controls.Add(Me.ribKundenliste)
        Me.Name = "ctlS_Kundenstatistik"
        Me.Size = New System.Drawing.Size(1720, 700)
        CType(Me.DsPDM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribKundenliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgKundenliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKunde1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwKundenliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabKunde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKunde.ResumeLayout(False)
        Me.tabListe.ResumeLayout(False)
        Me.tabMap.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
