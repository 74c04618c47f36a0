Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlS_AufPosDel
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
        Me.dgS_AufPosDel = New DevExpress.XtraGrid.GridControl()
        Me.DsKundenstamm1 = New AIS.dsKundenstamm()
        Me.vwS_AufPosDel = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colADDELDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDLND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELMNG_AIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELMNG_B2B = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELMNG_EDI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELMNG_SON = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADDELEUR = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgS_AufPosDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwS_AufPosDel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgS_AufPosDel
        '
        Me.dgS_AufPosDel.DataMember = "AufPosDel"
        Me.dgS_AufPosDel.DataSource = Me.DsKundenstamm1
        Me.dgS_AufPosDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgS_AufPosDel.Location = New System.Drawing.Point(0, 0)
        Me.dgS_AufPosDel.MainView = Me.vwS_AufPosDel
        Me.dgS_AufPosDel.Name = "dgS_AufPosDel"
        Me.dgS_AufPosDel.Size = New System.Drawing.Size(1464, 910)
        Me.dgS_AufPosDel.TabIndex = 0
        Me.dgS_AufPosDel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwS_AufPosDel})
        '
        'DsKundenstamm1
        '
        Me.DsKundenstamm1.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwS_AufPosDel
        '
        Me.vwS_AufPosDel.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colADDELDAT, Me.colADKDN, Me.colKDNAM, Me.colKDLND, Me.colKDPLZ, Me.colKDORT, Me.colDELMNG_AIS, Me.colDELMNG_B2B, Me.colDELMNG_EDI, Me.colDELMNG_SON, Me.colADDELEUR})
        Me.vwS_AufPosDel.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.vwS_AufPosDel.GridControl = Me.dgS_AufPosDel
        Me.vwS_AufPosDel.Name = "vwS_AufPosDel"
        Me.vwS_AufPosDel.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwS_AufPosDel.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwS_AufPosDel.OptionsBehavior.Editable = False
        Me.vwS_AufPosDel.OptionsView.ColumnAutoWidth = False
        Me.vwS_AufPosDel.OptionsView.EnableAppearanceEvenRow = True
        Me.vwS_AufPosDel.OptionsView.RowAutoHeight = True
        Me.vwS_AufPosDel.OptionsView.ShowAutoFilterRow = True
        Me.vwS_AufPosDel.OptionsView.ShowFooter = True
        Me.vwS_AufPosDel.OptionsView.ShowGroupPanel = False
        Me.vwS_AufPosDel.OptionsView.ShowIndicator = False
        '
        'colADDELDAT
        '
        Me.colADDELDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colADDELDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADDELDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colADDELDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADDELDAT.Caption = "Gelöscht am"
        Me.colADDELDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colADDELDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colADDELDAT.FieldName = "ADDELDAT"
        Me.colADDELDAT.Name = "colADDELDAT"
        Me.colADDELDAT.Visible = True
        Me.colADDELDAT.VisibleIndex = 0
        Me.colADDELDAT.Width = 84
        '
        'colADKDN
        '
        Me.colADKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colADKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colADKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADKDN.Caption = "Kunde"
        Me.colADKDN.FieldName = "ADKDN"
        Me.colADKDN.Name = "colADKDN"
        Me.colADKDN.Visible = True
        Me.colADKDN.VisibleIndex = 1
        Me.colADKDN.Width = 67
        '
        'colKDNAM
        '
        Me.colKDNAM.Caption = "Name"
        Me.colKDNAM.FieldName = "KDNAM"
        Me.colKDNAM.Name = "colKDNAM"
        Me.colKDNAM.Visible = True
        Me.colKDNAM.VisibleIndex = 2
        Me.colKDNAM.Width = 260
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
        Me.colKDLND.Width = 45
        '
        'colKDPLZ
        '
        Me.colKDPLZ.AppearanceCell.Options.UseTextOptions = True
        Me.colKDPLZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDPLZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colKDPLZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDPLZ.Caption = "Plz"
        Me.colKDPLZ.FieldName = "KDPLZ"
        Me.colKDPLZ.Name = "colKDPLZ"
        Me.colKDPLZ.Visible = True
        Me.colKDPLZ.VisibleIndex = 4
        Me.colKDPLZ.Width = 63
        '
        'colKDORT
        '
        Me.colKDORT.Caption = "Ort"
        Me.colKDORT.FieldName = "KDORT"
        Me.colKDORT.Name = "colKDORT"
        Me.colKDORT.Visible = True
        Me.colKDORT.VisibleIndex = 5
        Me.colKDORT.Width = 149
        '
        'colDELMNG_AIS
        '
        Me.colDELMNG_AIS.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELMNG_AIS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELMNG_AIS.Caption = "AIS Menge"
        Me.colDELMNG_AIS.DisplayFormat.FormatString = "###,###"
        Me.colDELMNG_AIS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDELMNG_AIS.FieldName = "DELMNG_AIS"
        Me.colDELMNG_AIS.Name = "colDELMNG_AIS"
        Me.colDELMNG_AIS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DELMNG_AIS", "{0:0.##}")})
        Me.colDELMNG_AIS.Visible = True
        Me.colDELMNG_AIS.VisibleIndex = 6
        Me.colDELMNG_AIS.Width = 100
        '
        'colDELMNG_B2B
        '
        Me.colDELMNG_B2B.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELMNG_B2B.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELMNG_B2B.Caption = "B2B Menge"
        Me.colDELMNG_B2B.DisplayFormat.FormatString = "###,###"
        Me.colDELMNG_B2B.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDELMNG_B2B.FieldName = "DELMNG_B2B"
        Me.colDELMNG_B2B.Name = "colDELMNG_B2B"
        Me.colDELMNG_B2B.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DELMNG_B2B", "{0:0.##}")})
        Me.colDELMNG_B2B.Visible = True
        Me.colDELMNG_B2B.VisibleIndex = 7
        Me.colDELMNG_B2B.Width = 100
        '
        'colDELMNG_EDI
        '
        Me.colDELMNG_EDI.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELMNG_EDI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELMNG_EDI.Caption = "EDI Menge"
        Me.colDELMNG_EDI.DisplayFormat.FormatString = "###,###"
        Me.colDELMNG_EDI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDELMNG_EDI.FieldName = "DELMNG_EDI"
        Me.colDELMNG_EDI.Name = "colDELMNG_EDI"
        Me.colDELMNG_EDI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DELMNG_EDI", "{0:0.##}")})
        Me.colDELMNG_EDI.Visible = True
        Me.colDELMNG_EDI.VisibleIndex = 8
        Me.colDELMNG_EDI.Width = 100
        '
        'colDELMNG_SON
        '
        Me.colDELMNG_SON.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELMNG_SON.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELMNG_SON.Caption = "Sonstige Menge"
        Me.colDELMNG_SON.DisplayFormat.FormatString = "###,###"
        Me.colDELMNG_SON.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDELMNG_SON.FieldName = "DELMNG_SON"
        Me.colDELMNG_SON.Name = "colDELMNG_SON"
        Me.colDELMNG_SON.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DELMNG_SON", "{0:0.##}")})
        Me.colDELMNG_SON.Visible = True
        Me.colDELMNG_SON.VisibleIndex = 9
        Me.colDELMNG_SON.Width = 100
        '
        'colADDELEUR
        '
        Me.colADDELEUR.AppearanceHeader.Options.UseTextOptions = True
        Me.colADDELEUR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colADDELEUR.Caption = "Wert"
        Me.colADDELEUR.DisplayFormat.FormatString = "{0:n0}€"
        Me.colADDELEUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colADDELEUR.FieldName = "ADDELEUR"
        Me.colADDELEUR.Name = "colADDELEUR"
        Me.colADDELEUR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ADDELEUR", "{0:n0}€")})
        Me.colADDELEUR.Visible = True
        Me.colADDELEUR.VisibleIndex = 10
        Me.colADDELEUR.Width = 100
        '
        'ctlS_AufPosDel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgS_AufPosDel)
        Me.Name = "ctlS_AufPosDel"
        Me.Size = New System.Drawing.Size(1464, 910)
        CType(Me.dgS_AufPosDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwS_AufPosDel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgS_AufPosDel As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwS_AufPosDel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsKundenstamm1 As AIS.dsKundenstamm
    Friend WithEvents colADDELDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDLND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELMNG_AIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELMNG_B2B As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELMNG_EDI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELMNG_SON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADDELEUR As DevExpress.XtraGrid.Columns.GridColumn

End Class
End Namespace
