Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_Werbung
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
        Me.dgKD_Werbung = New DevExpress.XtraGrid.GridControl()
        Me.vwKD_Werbung = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAKBESTDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPAUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPKDWDATV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPKDWDATB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPART = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colARBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPWAE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgKD_Werbung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwKD_Werbung, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dgKD_Werbung
        '
        Me.dgKD_Werbung.DataMember = "Werbung"
        Me.dgKD_Werbung.DataSource = Me.DsKundenstamm
        Me.dgKD_Werbung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgKD_Werbung.Location = New System.Drawing.Point(0, 0)
        Me.dgKD_Werbung.MainView = Me.vwKD_Werbung
        Me.dgKD_Werbung.Name = "dgKD_Werbung"
        Me.dgKD_Werbung.Size = New System.Drawing.Size(1514, 770)
        Me.dgKD_Werbung.TabIndex = 4
        Me.dgKD_Werbung.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwKD_Werbung})
        '
        'vwKD_Werbung
        '
        Me.vwKD_Werbung.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAKBESTDAT, Me.colMABEZ, Me.colAPSAI, Me.colAPAUF, Me.colAPKDWDATV, Me.colAPKDWDATB, Me.colAPART, Me.colARBEZ, Me.colAPMNG, Me.colAPWAE, Me.colAKWAEKZ})
        Me.vwKD_Werbung.GridControl = Me.dgKD_Werbung
        Me.vwKD_Werbung.Name = "vwKD_Werbung"
        Me.vwKD_Werbung.OptionsBehavior.Editable = False
        Me.vwKD_Werbung.OptionsCustomization.AllowRowSizing = True
        Me.vwKD_Werbung.OptionsSelection.MultiSelect = True
        Me.vwKD_Werbung.OptionsView.EnableAppearanceEvenRow = True
        Me.vwKD_Werbung.OptionsView.ShowAutoFilterRow = True
        Me.vwKD_Werbung.OptionsView.ShowFooter = True
        Me.vwKD_Werbung.OptionsView.ShowGroupPanel = False
        Me.vwKD_Werbung.OptionsView.ShowIndicator = False
        Me.vwKD_Werbung.RowHeight = 10
        '
        'colAKBESTDAT
        '
        Me.colAKBESTDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colAKBESTDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAKBESTDAT.Caption = "Bestellt am"
        Me.colAKBESTDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAKBESTDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAKBESTDAT.FieldName = "AKBESTDAT"
        Me.colAKBESTDAT.Name = "colAKBESTDAT"
        Me.colAKBESTDAT.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "AKBESTDAT", "{0}")})
        Me.colAKBESTDAT.Visible = True
        Me.colAKBESTDAT.VisibleIndex = 0
        Me.colAKBESTDAT.Width = 83
        '
        'colMABEZ
        '
        Me.colMABEZ.Caption = "Marke"
        Me.colMABEZ.FieldName = "MABEZ"
        Me.colMABEZ.Name = "colMABEZ"
        Me.colMABEZ.Visible = True
        Me.colMABEZ.VisibleIndex = 1
        Me.colMABEZ.Width = 91
        '
        'colAPSAI
        '
        Me.colAPSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colAPSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPSAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPSAI.Caption = "Saison"
        Me.colAPSAI.FieldName = "APSAI"
        Me.colAPSAI.Name = "colAPSAI"
        Me.colAPSAI.Visible = True
        Me.colAPSAI.VisibleIndex = 2
        Me.colAPSAI.Width = 64
        '
        'colAPAUF
        '
        Me.colAPAUF.AppearanceCell.Options.UseTextOptions = True
        Me.colAPAUF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPAUF.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPAUF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPAUF.Caption = "Auftrag"
        Me.colAPAUF.FieldName = "APAUF"
        Me.colAPAUF.Name = "colAPAUF"
        Me.colAPAUF.OptionsColumn.ReadOnly = True
        Me.colAPAUF.Visible = True
        Me.colAPAUF.VisibleIndex = 3
        '
        'colAPKDWDATV
        '
        Me.colAPKDWDATV.AppearanceCell.Options.UseTextOptions = True
        Me.colAPKDWDATV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPKDWDATV.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPKDWDATV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPKDWDATV.Caption = "Liefern von"
        Me.colAPKDWDATV.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAPKDWDATV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAPKDWDATV.FieldName = "APKDWDATV"
        Me.colAPKDWDATV.Name = "colAPKDWDATV"
        Me.colAPKDWDATV.Visible = True
        Me.colAPKDWDATV.VisibleIndex = 4
        Me.colAPKDWDATV.Width = 91
        '
        'colAPKDWDATB
        '
        Me.colAPKDWDATB.AppearanceCell.Options.UseTextOptions = True
        Me.colAPKDWDATB.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPKDWDATB.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPKDWDATB.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPKDWDATB.Caption = "Liefern bis"
        Me.colAPKDWDATB.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAPKDWDATB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAPKDWDATB.FieldName = "APKDWDATB"
        Me.colAPKDWDATB.Name = "colAPKDWDATB"
        Me.colAPKDWDATB.Visible = True
        Me.colAPKDWDATB.VisibleIndex = 5
        Me.colAPKDWDATB.Width = 87
        '
        'colAPART
        '
        Me.colAPART.AppearanceCell.Options.UseTextOptions = True
        Me.colAPART.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPART.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPART.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPART.Caption = "Artikel"
        Me.colAPART.FieldName = "APART"
        Me.colAPART.Name = "colAPART"
        Me.colAPART.Visible = True
        Me.colAPART.VisibleIndex = 6
        Me.colAPART.Width = 106
        '
        'colARBEZ
        '
        Me.colARBEZ.Caption = "Bezeichnung"
        Me.colARBEZ.FieldName = "ARBEZ"
        Me.colARBEZ.Name = "colARBEZ"
        Me.colARBEZ.Visible = True
        Me.colARBEZ.VisibleIndex = 7
        Me.colARBEZ.Width = 293
        '
        'colAPMNG
        '
        Me.colAPMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPMNG.Caption = "Menge"
        Me.colAPMNG.DisplayFormat.FormatString = "###,###"
        Me.colAPMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAPMNG.FieldName = "APMNG"
        Me.colAPMNG.Name = "colAPMNG"
        Me.colAPMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APMNG", "{0:n0}")})
        Me.colAPMNG.Visible = True
        Me.colAPMNG.VisibleIndex = 8
        Me.colAPMNG.Width = 286
        '
        'colAPWAE
        '
        Me.colAPWAE.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPWAE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPWAE.Caption = "Wert"
        Me.colAPWAE.DisplayFormat.FormatString = "####,##0.00"
        Me.colAPWAE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAPWAE.FieldName = "APWAE"
        Me.colAPWAE.Name = "colAPWAE"
        Me.colAPWAE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APWAE", "{0:n}")})
        Me.colAPWAE.Visible = True
        Me.colAPWAE.VisibleIndex = 9
        Me.colAPWAE.Width = 261
        '
        'colAKWAEKZ
        '
        Me.colAKWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAKWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAKWAEKZ.Caption = "Wae"
        Me.colAKWAEKZ.FieldName = "AKWAEKZ"
        Me.colAKWAEKZ.Name = "colAKWAEKZ"
        Me.colAKWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max, "", "")})
        Me.colAKWAEKZ.Visible = True
        Me.colAKWAEKZ.VisibleIndex = 10
        '
        'ctlKD_Werbung
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.dgKD_Werbung)
        Me.Name = "ctlKD_Werbung"
        Me.Size = New System.Drawing.Size(1514, 770)
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgKD_Werbung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwKD_Werbung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents DsKundenstamm As AIS.dsKundenstamm
    Friend WithEvents dgKD_Werbung As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwKD_Werbung As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAKBESTDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPAUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPKDWDATV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPKDWDATB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPART As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colARBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPWAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAKWAEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sqlcmd As System.Data.SqlClient.SqlCommand
    Friend WithEvents datenadapter As System.Data.SqlClient.SqlDataAdapter

End Class
End Namespace
