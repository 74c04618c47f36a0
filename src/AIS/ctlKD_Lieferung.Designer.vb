Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_Lieferung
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
        Me.DsKundenstamm = New AIS.dsKundenstamm()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.dgPaket = New DevExpress.XtraGrid.GridControl()
        Me.vwPaket = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPATIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPALSN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAPAK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hylPAKPAK = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.colPAMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAGEW = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAVER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPANAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPANAM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPANAM3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPASTR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPALND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAORT = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPaket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwPaket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hylPAKPAK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsKundenstamm
        '
        Me.DsKundenstamm.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'dgPaket
        '
        Me.dgPaket.DataMember = "Paket"
        Me.dgPaket.DataSource = Me.DsKundenstamm
        Me.dgPaket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgPaket.Location = New System.Drawing.Point(0, 0)
        Me.dgPaket.MainView = Me.vwPaket
        Me.dgPaket.Name = "dgPaket"
        Me.dgPaket.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.hylPAKPAK})
        Me.dgPaket.Size = New System.Drawing.Size(1514, 770)
        Me.dgPaket.TabIndex = 4
        Me.dgPaket.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwPaket})
        '
        'vwPaket
        '
        Me.vwPaket.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPATIM, Me.colPALSN, Me.colPAPAK, Me.colPAMNG, Me.colPAGEW, Me.colPAVER, Me.colPAKDN, Me.colPANAM, Me.colPANAM2, Me.colPANAM3, Me.colPASTR, Me.colPALND, Me.colPAPLZ, Me.colPAORT})
        Me.vwPaket.GridControl = Me.dgPaket
        Me.vwPaket.Name = "vwPaket"
        Me.vwPaket.OptionsCustomization.AllowRowSizing = True
        Me.vwPaket.OptionsSelection.MultiSelect = True
        Me.vwPaket.OptionsView.EnableAppearanceEvenRow = True
        Me.vwPaket.OptionsView.ShowAutoFilterRow = True
        Me.vwPaket.OptionsView.ShowFooter = True
        Me.vwPaket.OptionsView.ShowGroupPanel = False
        Me.vwPaket.OptionsView.ShowIndicator = False
        Me.vwPaket.RowHeight = 10
        '
        'colPATIM
        '
        Me.colPATIM.AppearanceCell.Options.UseTextOptions = True
        Me.colPATIM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPATIM.Caption = "Versendet"
        Me.colPATIM.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colPATIM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPATIM.FieldName = "PATIM"
        Me.colPATIM.Name = "colPATIM"
        Me.colPATIM.OptionsColumn.AllowEdit = False
        Me.colPATIM.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "PATIM", "{0}")})
        Me.colPATIM.Visible = True
        Me.colPATIM.VisibleIndex = 0
        Me.colPATIM.Width = 81
        '
        'colPALSN
        '
        Me.colPALSN.AppearanceCell.Options.UseTextOptions = True
        Me.colPALSN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPALSN.AppearanceHeader.Options.UseTextOptions = True
        Me.colPALSN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPALSN.Caption = "Lieferschein"
        Me.colPALSN.FieldName = "PALSN"
        Me.colPALSN.Name = "colPALSN"
        Me.colPALSN.OptionsColumn.ReadOnly = True
        Me.colPALSN.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.colPALSN.Visible = True
        Me.colPALSN.VisibleIndex = 1
        Me.colPALSN.Width = 106
        '
        'colPAPAK
        '
        Me.colPAPAK.AppearanceCell.Options.UseTextOptions = True
        Me.colPAPAK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPAPAK.AppearanceHeader.Options.UseTextOptions = True
        Me.colPAPAK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPAPAK.Caption = "Paketnummer"
        Me.colPAPAK.ColumnEdit = Me.hylPAKPAK
        Me.colPAPAK.FieldName = "PAPAK"
        Me.colPAPAK.Name = "colPAPAK"
        Me.colPAPAK.OptionsColumn.ReadOnly = True
        Me.colPAPAK.Visible = True
        Me.colPAPAK.VisibleIndex = 2
        Me.colPAPAK.Width = 120
        '
        'hylPAKPAK
        '
        Me.hylPAKPAK.AutoHeight = False
        Me.hylPAKPAK.Name = "hylPAKPAK"
        Me.hylPAKPAK.SingleClick = True
        '
        'colPAMNG
        '
        Me.colPAMNG.AppearanceCell.Options.UseTextOptions = True
        Me.colPAMNG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPAMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colPAMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPAMNG.Caption = "Anzahl"
        Me.colPAMNG.DisplayFormat.FormatString = "###,###"
        Me.colPAMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPAMNG.FieldName = "PAMNG"
        Me.colPAMNG.Name = "colPAMNG"
        Me.colPAMNG.OptionsColumn.AllowEdit = False
        Me.colPAMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PAMNG", "{0:n0}")})
        Me.colPAMNG.Visible = True
        Me.colPAMNG.VisibleIndex = 4
        Me.colPAMNG.Width = 55
        '
        'colPAGEW
        '
        Me.colPAGEW.AppearanceHeader.Options.UseTextOptions = True
        Me.colPAGEW.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPAGEW.Caption = "Gewicht"
        Me.colPAGEW.DisplayFormat.FormatString = "##,##0.00 kg"
        Me.colPAGEW.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPAGEW.FieldName = "PAGEW"
        Me.colPAGEW.Name = "colPAGEW"
        Me.colPAGEW.OptionsColumn.AllowEdit = False
        Me.colPAGEW.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PAGEW", "{0:n} kg")})
        Me.colPAGEW.Visible = True
        Me.colPAGEW.VisibleIndex = 5
        Me.colPAGEW.Width = 94
        '
        'colPAVER
        '
        Me.colPAVER.Caption = "Versandart"
        Me.colPAVER.FieldName = "PAVER"
        Me.colPAVER.Name = "colPAVER"
        Me.colPAVER.OptionsColumn.AllowEdit = False
        Me.colPAVER.Visible = True
        Me.colPAVER.VisibleIndex = 3
        Me.colPAVER.Width = 164
        '
        'colPAKDN
        '
        Me.colPAKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colPAKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPAKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colPAKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPAKDN.Caption = "KD-Nr"
        Me.colPAKDN.FieldName = "PAKDN"
        Me.colPAKDN.Name = "colPAKDN"
        Me.colPAKDN.OptionsColumn.AllowEdit = False
        Me.colPAKDN.Visible = True
        Me.colPAKDN.VisibleIndex = 6
        Me.colPAKDN.Width = 79
        '
        'colPANAM
        '
        Me.colPANAM.Caption = "Lieferadresse Name"
        Me.colPANAM.FieldName = "PANAM"
        Me.colPANAM.Name = "colPANAM"
        Me.colPANAM.OptionsColumn.AllowEdit = False
        Me.colPANAM.Visible = True
        Me.colPANAM.VisibleIndex = 7
        Me.colPANAM.Width = 158
        '
        'colPANAM2
        '
        Me.colPANAM2.Caption = "Name 2"
        Me.colPANAM2.FieldName = "PANAM2"
        Me.colPANAM2.Name = "colPANAM2"
        Me.colPANAM2.OptionsColumn.AllowEdit = False
        Me.colPANAM2.Visible = True
        Me.colPANAM2.VisibleIndex = 8
        Me.colPANAM2.Width = 114
        '
        'colPANAM3
        '
        Me.colPANAM3.Caption = "Name 3"
        Me.colPANAM3.FieldName = "PANAM3"
        Me.colPANAM3.Name = "colPANAM3"
        Me.colPANAM3.OptionsColumn.AllowEdit = False
        Me.colPANAM3.Visible = True
        Me.colPANAM3.VisibleIndex = 9
        Me.colPANAM3.Width = 62
        '
        'colPASTR
        '
        Me.colPASTR.Caption = "Strasse"
        Me.colPASTR.FieldName = "PASTR"
        Me.colPASTR.Name = "colPASTR"
        Me.colPASTR.OptionsColumn.AllowEdit = False
        Me.colPASTR.Visible = True
        Me.colPASTR.VisibleIndex = 10
        Me.colPASTR.Width = 150
        '
        'colPALND
        '
        Me.colPALND.AppearanceCell.Options.UseTextOptions = True
        Me.colPALND.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPALND.AppearanceHeader.Options.UseTextOptions = True
        Me.colPALND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPALND.Caption = "Land"
        Me.colPALND.FieldName = "PALND"
        Me.colPALND.Name = "colPALND"
        Me.colPALND.OptionsColumn.AllowEdit = False
        Me.colPALND.Visible = True
        Me.colPALND.VisibleIndex = 11
        Me.colPALND.Width = 42
        '
        'colPAPLZ
        '
        Me.colPAPLZ.Caption = "Plz"
        Me.colPAPLZ.FieldName = "PAPLZ"
        Me.colPAPLZ.Name = "colPAPLZ"
        Me.colPAPLZ.OptionsColumn.AllowEdit = False
        Me.colPAPLZ.Visible = True
        Me.colPAPLZ.VisibleIndex = 12
        Me.colPAPLZ.Width = 56
        '
        'colPAORT
        '
        Me.colPAORT.Caption = "Ort"
        Me.colPAORT.FieldName = "PAORT"
        Me.colPAORT.Name = "colPAORT"
        Me.colPAORT.OptionsColumn.AllowEdit = False
        Me.colPAORT.Visible = True
        Me.colPAORT.VisibleIndex = 13
        Me.colPAORT.Width = 219
        '
        'ctlKD_Lieferung
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.dgPaket)
        Me.Name = "ctlKD_Lieferung"
        Me.Size = New System.Drawing.Size(1514, 770)
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPaket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwPaket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hylPAKPAK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents DsKundenstamm As AIS.dsKundenstamm
    Friend WithEvents dgPaket As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwPaket As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPATIM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALSN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAVER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAPAK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAGEW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPANAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPANAM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPANAM3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPASTR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hylPAKPAK As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents sqlcmd As System.Data.SqlClient.SqlCommand
    Friend WithEvents datenadapter As System.Data.SqlClient.SqlDataAdapter

End Class
End Namespace
