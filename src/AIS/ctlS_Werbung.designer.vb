Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlS_Werbung
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgS_Werbung = New DevExpress.XtraGrid.GridControl()
        Me.DsKunden1 = New AIS.dsKunden()
        Me.vwS_Werbung = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAKKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDLND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPAUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKBESTDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPKDWDATV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPKDWDATB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPART = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colARBEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgS_Werbung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKunden1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwS_Werbung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgS_Werbung
        '
        Me.dgS_Werbung.DataMember = "S_Werbung"
        Me.dgS_Werbung.DataSource = Me.DsKunden1
        Me.dgS_Werbung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgS_Werbung.Location = New System.Drawing.Point(0, 0)
        Me.dgS_Werbung.MainView = Me.vwS_Werbung
        Me.dgS_Werbung.Name = "dgS_Werbung"
        Me.dgS_Werbung.Size = New System.Drawing.Size(1464, 910)
        Me.dgS_Werbung.TabIndex = 0
        Me.dgS_Werbung.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwS_Werbung})
        '
        'DsKunden1
        '
        Me.DsKunden1.DataSetName = "dsKunden"
        Me.DsKunden1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwS_Werbung
        '
        Me.vwS_Werbung.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAKKDN, Me.colKDNAM, Me.colKDLND, Me.colKDPLZ, Me.colKDORT, Me.colAPAUF, Me.colAKBESTDAT, Me.colMABEZ, Me.colAPSAI, Me.colAPKDWDATV, Me.colAPKDWDATB, Me.colAPART, Me.colARBEZ, Me.colAPMNG})
        Me.vwS_Werbung.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.vwS_Werbung.GridControl = Me.dgS_Werbung
        Me.vwS_Werbung.Name = "vwS_Werbung"
        Me.vwS_Werbung.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwS_Werbung.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwS_Werbung.OptionsBehavior.Editable = False
        Me.vwS_Werbung.OptionsView.ColumnAutoWidth = False
        Me.vwS_Werbung.OptionsView.EnableAppearanceEvenRow = True
        Me.vwS_Werbung.OptionsView.RowAutoHeight = True
        Me.vwS_Werbung.OptionsView.ShowAutoFilterRow = True
        Me.vwS_Werbung.OptionsView.ShowFooter = True
        Me.vwS_Werbung.OptionsView.ShowGroupPanel = False
        Me.vwS_Werbung.OptionsView.ShowIndicator = False
        '
        'colAKKDN
        '
        Me.colAKKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colAKKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAKKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAKKDN.Caption = "Kunde"
        Me.colAKKDN.FieldName = "AKKDN"
        Me.colAKKDN.Name = "colAKKDN"
        Me.colAKKDN.Visible = True
        Me.colAKKDN.VisibleIndex = 0
        Me.colAKKDN.Width = 67
        '
        'colKDNAM
        '
        Me.colKDNAM.Caption = "Name"
        Me.colKDNAM.FieldName = "KDNAM"
        Me.colKDNAM.Name = "colKDNAM"
        Me.colKDNAM.Visible = True
        Me.colKDNAM.VisibleIndex = 1
        Me.colKDNAM.Width = 179
        '
        'colKDLND
        '
        Me.colKDLND.AppearanceCell.Options.UseTextOptions = True
        Me.colKDLND.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDLND.AppearanceHeader.Options.UseTextOptions = True
        Me.colKDLND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDLND.Caption = "Land"
        Me.colKDLND.FieldName = "KDLND"
        Me.colKDLND.Name = "colKDLND"
        Me.colKDLND.Visible = True
        Me.colKDLND.VisibleIndex = 2
        Me.colKDLND.Width = 45
        '
        'colKDPLZ
        '
        Me.colKDPLZ.AppearanceCell.Options.UseTextOptions = True
        Me.colKDPLZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDPLZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colKDPLZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKDPLZ.Caption = "Plz"
        Me.colKDPLZ.FieldName = "KDPLZ"
        Me.colKDPLZ.Name = "colKDPLZ"
        Me.colKDPLZ.Visible = True
        Me.colKDPLZ.VisibleIndex = 3
        Me.colKDPLZ.Width = 63
        '
        'colKDORT
        '
        Me.colKDORT.Caption = "Ort"
        Me.colKDORT.FieldName = "KDORT"
        Me.colKDORT.Name = "colKDORT"
        Me.colKDORT.Visible = True
        Me.colKDORT.VisibleIndex = 4
        Me.colKDORT.Width = 191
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
        Me.colAPAUF.Visible = True
        Me.colAPAUF.VisibleIndex = 5
        Me.colAPAUF.Width = 59
        '
        'colAKBESTDAT
        '
        Me.colAKBESTDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colAKBESTDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAKBESTDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKBESTDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAKBESTDAT.Caption = "Bestellt am"
        Me.colAKBESTDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colAKBESTDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAKBESTDAT.FieldName = "AKBESTDAT"
        Me.colAKBESTDAT.Name = "colAKBESTDAT"
        Me.colAKBESTDAT.Visible = True
        Me.colAKBESTDAT.VisibleIndex = 6
        '
        'colMABEZ
        '
        Me.colMABEZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colMABEZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMABEZ.Caption = "Marke"
        Me.colMABEZ.FieldName = "MABEZ"
        Me.colMABEZ.Name = "colMABEZ"
        Me.colMABEZ.Visible = True
        Me.colMABEZ.VisibleIndex = 7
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
        Me.colAPSAI.VisibleIndex = 8
        Me.colAPSAI.Width = 44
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
        Me.colAPKDWDATV.VisibleIndex = 9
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
        Me.colAPKDWDATB.VisibleIndex = 10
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
        Me.colAPART.VisibleIndex = 11
        Me.colAPART.Width = 60
        '
        'colARBEZ
        '
        Me.colARBEZ.Caption = "Bezeichnung"
        Me.colARBEZ.FieldName = "ARBEZ"
        Me.colARBEZ.Name = "colARBEZ"
        Me.colARBEZ.Visible = True
        Me.colARBEZ.VisibleIndex = 12
        Me.colARBEZ.Width = 160
        '
        'colAPMNG
        '
        Me.colAPMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAPMNG.Caption = "Menge"
        Me.colAPMNG.DisplayFormat.FormatString = "###,###"
        Me.colAPMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPMNG.FieldName = "APMNG"
        Me.colAPMNG.Name = "colAPMNG"
        Me.colAPMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.[Sum], "APMNG", "{0:n0}")})
        Me.colAPMNG.Visible = True
        Me.colAPMNG.VisibleIndex = 13
        Me.colAPMNG.Width = 78
        '
        'ctlS_Werbung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgS_Werbung)
        Me.Name = "ctlS_Werbung"
        Me.Size = New System.Drawing.Size(1464, 910)
        CType(Me.dgS_Werbung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKunden1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwS_Werbung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgS_Werbung As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwS_Werbung As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAKKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDLND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsKunden1 As AIS.dsKunden
    Friend WithEvents colAPAUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAKBESTDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPKDWDATV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPKDWDATB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPART As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colARBEZ As DevExpress.XtraGrid.Columns.GridColumn

End Class
End Namespace
