Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlS_Lieferungen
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
        Me.dgS_Lieferungen = New DevExpress.XtraGrid.GridControl()
        Me.DsKundenstamm1 = New AIS.dsKundenstamm()
        Me.vwS_Lieferungen = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPATIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPANAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPANAM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPASTR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPALND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPALSN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAPAK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAVAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAVER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAGEW = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgS_Lieferungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwS_Lieferungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgS_Lieferungen
        '
        Me.dgS_Lieferungen.DataMember = "Paket"
        Me.dgS_Lieferungen.DataSource = Me.DsKundenstamm1
        Me.dgS_Lieferungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgS_Lieferungen.Location = New System.Drawing.Point(0, 0)
        Me.dgS_Lieferungen.MainView = Me.vwS_Lieferungen
        Me.dgS_Lieferungen.Name = "dgS_Lieferungen"
        Me.dgS_Lieferungen.Size = New System.Drawing.Size(1464, 910)
        Me.dgS_Lieferungen.TabIndex = 0
        Me.dgS_Lieferungen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwS_Lieferungen})
        '
        'DsKundenstamm1
        '
        Me.DsKundenstamm1.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwS_Lieferungen
        '
        Me.vwS_Lieferungen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPATIM, Me.colPAKDN, Me.colPANAM, Me.colPANAM2, Me.colPASTR, Me.colPALND, Me.colPAPLZ, Me.colPAORT, Me.colPALSN, Me.colPAPAK, Me.colPAVAN, Me.colPAVER, Me.colPAGEW})
        Me.vwS_Lieferungen.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.vwS_Lieferungen.GridControl = Me.dgS_Lieferungen
        Me.vwS_Lieferungen.Name = "vwS_Lieferungen"
        Me.vwS_Lieferungen.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        Me.vwS_Lieferungen.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.True
        Me.vwS_Lieferungen.OptionsBehavior.Editable = False
        Me.vwS_Lieferungen.OptionsView.ColumnAutoWidth = False
        Me.vwS_Lieferungen.OptionsView.EnableAppearanceEvenRow = True
        Me.vwS_Lieferungen.OptionsView.RowAutoHeight = True
        Me.vwS_Lieferungen.OptionsView.ShowAutoFilterRow = True
        Me.vwS_Lieferungen.OptionsView.ShowFooter = True
        Me.vwS_Lieferungen.OptionsView.ShowGroupPanel = False
        '
        'colPATIM
        '
        Me.colPATIM.AppearanceCell.Options.UseTextOptions = True
        Me.colPATIM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPATIM.AppearanceHeader.Options.UseTextOptions = True
        Me.colPATIM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPATIM.Caption = "Versendet"
        Me.colPATIM.FieldName = "PATIM"
        Me.colPATIM.Name = "colPATIM"
        Me.colPATIM.Visible = True
        Me.colPATIM.VisibleIndex = 0
        Me.colPATIM.Width = 84
        '
        'colPAKDN
        '
        Me.colPAKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colPAKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPAKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colPAKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPAKDN.Caption = "Kunde"
        Me.colPAKDN.FieldName = "PAKDN"
        Me.colPAKDN.Name = "colPAKDN"
        Me.colPAKDN.Visible = True
        Me.colPAKDN.VisibleIndex = 1
        Me.colPAKDN.Width = 67
        '
        'colPANAM
        '
        Me.colPANAM.Caption = "Name"
        Me.colPANAM.FieldName = "PANAM"
        Me.colPANAM.Name = "colPANAM"
        Me.colPANAM.Visible = True
        Me.colPANAM.VisibleIndex = 2
        Me.colPANAM.Width = 145
        '
        'colPANAM2
        '
        Me.colPANAM2.Caption = "Name 2"
        Me.colPANAM2.FieldName = "PANAM2"
        Me.colPANAM2.Name = "colPANAM2"
        Me.colPANAM2.Visible = True
        Me.colPANAM2.VisibleIndex = 3
        Me.colPANAM2.Width = 124
        '
        'colPASTR
        '
        Me.colPASTR.Caption = "Strasse"
        Me.colPASTR.FieldName = "PASTR"
        Me.colPASTR.Name = "colPASTR"
        Me.colPASTR.Visible = True
        Me.colPASTR.VisibleIndex = 4
        Me.colPASTR.Width = 124
        '
        'colPALND
        '
        Me.colPALND.AppearanceCell.Options.UseTextOptions = True
        Me.colPALND.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPALND.AppearanceHeader.Options.UseTextOptions = True
        Me.colPALND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPALND.Caption = "Land"
        Me.colPALND.FieldName = "PALND"
        Me.colPALND.Name = "colPALND"
        Me.colPALND.Visible = True
        Me.colPALND.VisibleIndex = 5
        Me.colPALND.Width = 45
        '
        'colPAPLZ
        '
        Me.colPAPLZ.AppearanceCell.Options.UseTextOptions = True
        Me.colPAPLZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPAPLZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colPAPLZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPAPLZ.Caption = "Plz"
        Me.colPAPLZ.FieldName = "PAPLZ"
        Me.colPAPLZ.Name = "colPAPLZ"
        Me.colPAPLZ.Visible = True
        Me.colPAPLZ.VisibleIndex = 6
        Me.colPAPLZ.Width = 63
        '
        'colPAORT
        '
        Me.colPAORT.Caption = "Ort"
        Me.colPAORT.FieldName = "PAORT"
        Me.colPAORT.Name = "colPAORT"
        Me.colPAORT.Visible = True
        Me.colPAORT.VisibleIndex = 7
        Me.colPAORT.Width = 140
        '
        'colPALSN
        '
        Me.colPALSN.AppearanceCell.Options.UseTextOptions = True
        Me.colPALSN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPALSN.AppearanceHeader.Options.UseTextOptions = True
        Me.colPALSN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPALSN.Caption = "Lieferschein"
        Me.colPALSN.FieldName = "PALSN"
        Me.colPALSN.Name = "colPALSN"
        Me.colPALSN.Visible = True
        Me.colPALSN.VisibleIndex = 8
        Me.colPALSN.Width = 90
        '
        'colPAPAK
        '
        Me.colPAPAK.Caption = "Tracking-Nr"
        Me.colPAPAK.FieldName = "PAPAK"
        Me.colPAPAK.Name = "colPAPAK"
        Me.colPAPAK.Visible = True
        Me.colPAPAK.VisibleIndex = 9
        Me.colPAPAK.Width = 143
        '
        'colPAVAN
        '
        Me.colPAVAN.Caption = "VSA"
        Me.colPAVAN.FieldName = "PAVAN"
        Me.colPAVAN.Name = "colPAVAN"
        '
        'colPAVER
        '
        Me.colPAVER.Caption = "Versandart"
        Me.colPAVER.FieldName = "PAVER"
        Me.colPAVER.Name = "colPAVER"
        Me.colPAVER.Visible = True
        Me.colPAVER.VisibleIndex = 10
        Me.colPAVER.Width = 149
        '
        'colPAGEW
        '
        Me.colPAGEW.AppearanceHeader.Options.UseTextOptions = True
        Me.colPAGEW.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPAGEW.Caption = "Gewicht"
        Me.colPAGEW.DisplayFormat.FormatString = "{0:n0} kg"
        Me.colPAGEW.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPAGEW.FieldName = "PAGEW"
        Me.colPAGEW.Name = "colPAGEW"
        Me.colPAGEW.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PAGEW", "{0:n0} kg")})
        Me.colPAGEW.Visible = True
        Me.colPAGEW.VisibleIndex = 11
        Me.colPAGEW.Width = 58
        '
        'ctlS_Lieferungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgS_Lieferungen)
        Me.Name = "ctlS_Lieferungen"
        Me.Size = New System.Drawing.Size(1464, 910)
        CType(Me.dgS_Lieferungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwS_Lieferungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgS_Lieferungen As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwS_Lieferungen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPAKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPANAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPANAM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPASTR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALSN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAPAK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAGEW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAVER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPATIM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsKundenstamm1 As AIS.dsKundenstamm
    Friend WithEvents colPAVAN As DevExpress.XtraGrid.Columns.GridColumn

End Class
End Namespace
