Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlS_Retouren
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
        Me.dgS_Retouren = New DevExpress.XtraGrid.GridControl()
        Me.DsKundenstamm1 = New AIS.dsKundenstamm()
        Me.vwS_Retouren = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRTKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDLND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTMNG_1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTMNG_2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTMNG_3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTMNG_4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTMNG_5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTRETDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgS_Retouren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwS_Retouren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgS_Retouren
        '
        Me.dgS_Retouren.DataMember = "Retouren"
        Me.dgS_Retouren.DataSource = Me.DsKundenstamm1
        Me.dgS_Retouren.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgS_Retouren.Location = New System.Drawing.Point(0, 0)
        Me.dgS_Retouren.MainView = Me.vwS_Retouren
        Me.dgS_Retouren.Name = "dgS_Retouren"
        Me.dgS_Retouren.Size = New System.Drawing.Size(1464, 910)
        Me.dgS_Retouren.TabIndex = 0
        Me.dgS_Retouren.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwS_Retouren})
        '
        'DsKundenstamm1
        '
        Me.DsKundenstamm1.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwS_Retouren
        '
        Me.vwS_Retouren.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRTRETDAT, Me.colRTKDN, Me.colKDNAM, Me.colKDLND, Me.colKDPLZ, Me.colKDORT, Me.colRTMNG_1, Me.colRTMNG_2, Me.colRTMNG_3, Me.colRTMNG_4, Me.colRTMNG_5, Me.colRTMNG})
        Me.vwS_Retouren.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.vwS_Retouren.GridControl = Me.dgS_Retouren
        Me.vwS_Retouren.Name = "vwS_Retouren"
        Me.vwS_Retouren.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwS_Retouren.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwS_Retouren.OptionsBehavior.Editable = False
        Me.vwS_Retouren.OptionsView.ColumnAutoWidth = False
        Me.vwS_Retouren.OptionsView.EnableAppearanceEvenRow = True
        Me.vwS_Retouren.OptionsView.RowAutoHeight = True
        Me.vwS_Retouren.OptionsView.ShowAutoFilterRow = True
        Me.vwS_Retouren.OptionsView.ShowFooter = True
        Me.vwS_Retouren.OptionsView.ShowGroupPanel = False
        Me.vwS_Retouren.OptionsView.ShowIndicator = False
        '
        'colRTKDN
        '
        Me.colRTKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colRTKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTKDN.Caption = "Kunde"
        Me.colRTKDN.FieldName = "RTKDN"
        Me.colRTKDN.Name = "colRTKDN"
        Me.colRTKDN.Visible = True
        Me.colRTKDN.VisibleIndex = 1
        Me.colRTKDN.Width = 67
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
        'colRTMNG_1
        '
        Me.colRTMNG_1.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTMNG_1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTMNG_1.Caption = "Sunmarin"
        Me.colRTMNG_1.DisplayFormat.FormatString = "###,###"
        Me.colRTMNG_1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRTMNG_1.FieldName = "RTMNG_1"
        Me.colRTMNG_1.Name = "colRTMNG_1"
        Me.colRTMNG_1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RTMNG_1", "{0:n0}")})
        Me.colRTMNG_1.Visible = True
        Me.colRTMNG_1.VisibleIndex = 6
        Me.colRTMNG_1.Width = 100
        '
        'colRTMNG_2
        '
        Me.colRTMNG_2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTMNG_2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTMNG_2.Caption = "Sunflair"
        Me.colRTMNG_2.DisplayFormat.FormatString = "###,###"
        Me.colRTMNG_2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRTMNG_2.FieldName = "RTMNG_2"
        Me.colRTMNG_2.Name = "colRTMNG_2"
        Me.colRTMNG_2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RTMNG_2", "{0:n0}")})
        Me.colRTMNG_2.Visible = True
        Me.colRTMNG_2.VisibleIndex = 7
        Me.colRTMNG_2.Width = 100
        '
        'colRTMNG_3
        '
        Me.colRTMNG_3.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTMNG_3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTMNG_3.Caption = "Olympia"
        Me.colRTMNG_3.DisplayFormat.FormatString = "###,###"
        Me.colRTMNG_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRTMNG_3.FieldName = "RTMNG_3"
        Me.colRTMNG_3.Name = "colRTMNG_3"
        Me.colRTMNG_3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RTMNG_3", "{0:n0}")})
        Me.colRTMNG_3.Visible = True
        Me.colRTMNG_3.VisibleIndex = 8
        Me.colRTMNG_3.Width = 100
        '
        'colRTMNG_4
        '
        Me.colRTMNG_4.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTMNG_4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTMNG_4.Caption = "Opera"
        Me.colRTMNG_4.DisplayFormat.FormatString = "###,###"
        Me.colRTMNG_4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRTMNG_4.FieldName = "RTMNG_4"
        Me.colRTMNG_4.Name = "colRTMNG_4"
        Me.colRTMNG_4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RTMNG_4", "{0:n0}")})
        Me.colRTMNG_4.Visible = True
        Me.colRTMNG_4.VisibleIndex = 9
        Me.colRTMNG_4.Width = 100
        '
        'colRTMNG_5
        '
        Me.colRTMNG_5.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTMNG_5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTMNG_5.Caption = "Wavebreaker"
        Me.colRTMNG_5.DisplayFormat.FormatString = "###,###"
        Me.colRTMNG_5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRTMNG_5.FieldName = "RTMNG_5"
        Me.colRTMNG_5.Name = "colRTMNG_5"
        Me.colRTMNG_5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RTMNG_5", "{0:n0}")})
        Me.colRTMNG_5.Visible = True
        Me.colRTMNG_5.VisibleIndex = 10
        Me.colRTMNG_5.Width = 108
        '
        'colRTMNG
        '
        Me.colRTMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTMNG.Caption = "Total"
        Me.colRTMNG.DisplayFormat.FormatString = "###,###"
        Me.colRTMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRTMNG.FieldName = "RTMNG"
        Me.colRTMNG.Name = "colRTMNG"
        Me.colRTMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RTMNG", "{0:n0}")})
        Me.colRTMNG.Visible = True
        Me.colRTMNG.VisibleIndex = 11
        Me.colRTMNG.Width = 100
        '
        'colRTRETDAT
        '
        Me.colRTRETDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colRTRETDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTRETDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colRTRETDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRTRETDAT.Caption = "letzte Retoure"
        Me.colRTRETDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colRTRETDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRTRETDAT.FieldName = "RTRETDAT"
        Me.colRTRETDAT.Name = "colRTRETDAT"
        Me.colRTRETDAT.Visible = True
        Me.colRTRETDAT.VisibleIndex = 0
        Me.colRTRETDAT.Width = 84
        '
        'ctlS_Retouren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgS_Retouren)
        Me.Name = "ctlS_Retouren"
        Me.Size = New System.Drawing.Size(1464, 910)
        CType(Me.dgS_Retouren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwS_Retouren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgS_Retouren As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwS_Retouren As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsKundenstamm1 As dsKundenstamm
    Friend WithEvents colRTRETDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDLND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTMNG_1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTMNG_2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTMNG_3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTMNG_4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRTMNG_5 As DevExpress.XtraGrid.Columns.GridColumn

End Class
End Namespace
