Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_Fibu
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
        Me.DsKundenstamm = New AIS.dsKundenstamm()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.dgFibu = New DevExpress.XtraGrid.GridControl()
        Me.vwFibu = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOPYFLG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPYRCH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPBLNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPZTXT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPWAER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPWESL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPZABD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPMSTF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPYMAN = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFibu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwFibu, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dgFibu
        '
        Me.dgFibu.DataMember = "Kunden_Fibu"
        Me.dgFibu.DataSource = Me.DsKundenstamm
        Me.dgFibu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgFibu.Location = New System.Drawing.Point(0, 0)
        Me.dgFibu.MainView = Me.vwFibu
        Me.dgFibu.Name = "dgFibu"
        Me.dgFibu.Size = New System.Drawing.Size(1514, 770)
        Me.dgFibu.TabIndex = 4
        Me.dgFibu.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwFibu})
        '
        'vwFibu
        '
        Me.vwFibu.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOPYFLG, Me.colOPYRCH, Me.colOPBLNR, Me.colOPZTXT, Me.colOPWAER, Me.colOPWESL, Me.colOPZABD, Me.colOPMSTF, Me.colOPYMAN})
        Me.vwFibu.GridControl = Me.dgFibu
        Me.vwFibu.Name = "vwFibu"
        Me.vwFibu.OptionsBehavior.Editable = False
        Me.vwFibu.OptionsCustomization.AllowRowSizing = True
        Me.vwFibu.OptionsSelection.MultiSelect = True
        Me.vwFibu.OptionsView.EnableAppearanceEvenRow = True
        Me.vwFibu.OptionsView.ShowAutoFilterRow = True
        Me.vwFibu.OptionsView.ShowFooter = True
        Me.vwFibu.OptionsView.ShowGroupPanel = False
        Me.vwFibu.OptionsView.ShowIndicator = False
        Me.vwFibu.RowHeight = 10
        '
        'colOPYFLG
        '
        Me.colOPYFLG.AppearanceCell.Options.UseTextOptions = True
        Me.colOPYFLG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPYFLG.Caption = "Fällig am"
        Me.colOPYFLG.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colOPYFLG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colOPYFLG.FieldName = "OPYFLG"
        Me.colOPYFLG.Name = "colOPYFLG"
        Me.colOPYFLG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "OPYFLG", "{0}")})
        Me.colOPYFLG.Visible = True
        Me.colOPYFLG.VisibleIndex = 0
        Me.colOPYFLG.Width = 93
        '
        'colOPYRCH
        '
        Me.colOPYRCH.AppearanceCell.Options.UseTextOptions = True
        Me.colOPYRCH.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPYRCH.AppearanceHeader.Options.UseTextOptions = True
        Me.colOPYRCH.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPYRCH.Caption = "Belegdatum"
        Me.colOPYRCH.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colOPYRCH.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colOPYRCH.FieldName = "OPYRCH"
        Me.colOPYRCH.Name = "colOPYRCH"
        Me.colOPYRCH.Visible = True
        Me.colOPYRCH.VisibleIndex = 1
        Me.colOPYRCH.Width = 108
        '
        'colOPBLNR
        '
        Me.colOPBLNR.AppearanceCell.Options.UseTextOptions = True
        Me.colOPBLNR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPBLNR.AppearanceHeader.Options.UseTextOptions = True
        Me.colOPBLNR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPBLNR.Caption = "Beleg-Nr"
        Me.colOPBLNR.FieldName = "OPBLNR"
        Me.colOPBLNR.Name = "colOPBLNR"
        Me.colOPBLNR.Visible = True
        Me.colOPBLNR.VisibleIndex = 2
        Me.colOPBLNR.Width = 117
        '
        'colOPZTXT
        '
        Me.colOPZTXT.Caption = "Buchungstext"
        Me.colOPZTXT.FieldName = "OPZTXT"
        Me.colOPZTXT.Name = "colOPZTXT"
        Me.colOPZTXT.Visible = True
        Me.colOPZTXT.VisibleIndex = 4
        Me.colOPZTXT.Width = 405
        '
        'colOPWAER
        '
        Me.colOPWAER.AppearanceHeader.Options.UseTextOptions = True
        Me.colOPWAER.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPWAER.Caption = "Offene Posten"
        Me.colOPWAER.DisplayFormat.FormatString = "####,##0.00"
        Me.colOPWAER.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colOPWAER.FieldName = "OPWAER"
        Me.colOPWAER.Name = "colOPWAER"
        Me.colOPWAER.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OPWAER", "{0:n}")})
        Me.colOPWAER.Visible = True
        Me.colOPWAER.VisibleIndex = 7
        Me.colOPWAER.Width = 347
        '
        'colOPWESL
        '
        Me.colOPWESL.AppearanceCell.Options.UseTextOptions = True
        Me.colOPWESL.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPWESL.AppearanceHeader.Options.UseTextOptions = True
        Me.colOPWESL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPWESL.Caption = "Währung"
        Me.colOPWESL.FieldName = "OPWESL"
        Me.colOPWESL.Name = "colOPWESL"
        Me.colOPWESL.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max)})
        Me.colOPWESL.Visible = True
        Me.colOPWESL.VisibleIndex = 8
        Me.colOPWESL.Width = 76
        '
        'colOPZABD
        '
        Me.colOPZABD.Caption = "Zahlungsbedingung"
        Me.colOPZABD.FieldName = "OPZABD"
        Me.colOPZABD.Name = "colOPZABD"
        Me.colOPZABD.Visible = True
        Me.colOPZABD.VisibleIndex = 3
        Me.colOPZABD.Width = 321
        '
        'colOPMSTF
        '
        Me.colOPMSTF.AppearanceCell.Options.UseTextOptions = True
        Me.colOPMSTF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPMSTF.AppearanceHeader.Options.UseTextOptions = True
        Me.colOPMSTF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPMSTF.Caption = "Mahnstufe"
        Me.colOPMSTF.DisplayFormat.FormatString = "#"
        Me.colOPMSTF.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOPMSTF.FieldName = "OPMSTF"
        Me.colOPMSTF.Name = "colOPMSTF"
        Me.colOPMSTF.Visible = True
        Me.colOPMSTF.VisibleIndex = 5
        Me.colOPMSTF.Width = 86
        '
        'colOPYMAN
        '
        Me.colOPYMAN.AppearanceCell.Options.UseTextOptions = True
        Me.colOPYMAN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPYMAN.AppearanceHeader.Options.UseTextOptions = True
        Me.colOPYMAN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOPYMAN.Caption = "Mahnung vom"
        Me.colOPYMAN.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colOPYMAN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colOPYMAN.FieldName = "OPYMAN"
        Me.colOPYMAN.Name = "colOPYMAN"
        Me.colOPYMAN.Visible = True
        Me.colOPYMAN.VisibleIndex = 6
        Me.colOPYMAN.Width = 115
        '
        'ctlKD_Fibu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.dgFibu)
        Me.Name = "ctlKD_Fibu"
        Me.Size = New System.Drawing.Size(1514, 770)
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFibu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwFibu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents DsKundenstamm As AIS.dsKundenstamm
    Friend WithEvents dgFibu As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwFibu As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOPYFLG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPYRCH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPBLNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPZTXT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPWAER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPWESL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPZABD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPMSTF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPYMAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sqlcmd As System.Data.SqlClient.SqlCommand
    Friend WithEvents datenadapter As System.Data.SqlClient.SqlDataAdapter

End Class
End Namespace
