Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlS_Mahnungen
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
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.dgS_Mahnungen = New DevExpress.XtraGrid.GridControl()
        Me.DsKunden1 = New AIS.dsKunden()
        Me.vwS_Mahnungen = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKDKDN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDLND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKFOFFEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKFMAHNST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKFMAHNST2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKFMAHNST3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKFLMAHNDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKPSPERRE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKZUTMNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKFAKTDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CtlKD_Fibu1 = New AIS.ctlKD_Fibu()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.colKFSTATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.dgS_Mahnungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKunden1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwS_Mahnungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.dgS_Mahnungen)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.CtlKD_Fibu1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1197, 717)
        Me.SplitContainerControl1.SplitterPosition = 456
        Me.SplitContainerControl1.TabIndex = 0
        '
        'dgS_Mahnungen
        '
        Me.dgS_Mahnungen.DataMember = "Mahnkunden"
        Me.dgS_Mahnungen.DataSource = Me.DsKunden1
        Me.dgS_Mahnungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgS_Mahnungen.Location = New System.Drawing.Point(0, 0)
        Me.dgS_Mahnungen.MainView = Me.vwS_Mahnungen
        Me.dgS_Mahnungen.Name = "dgS_Mahnungen"
        Me.dgS_Mahnungen.Size = New System.Drawing.Size(1197, 456)
        Me.dgS_Mahnungen.TabIndex = 1
        Me.dgS_Mahnungen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwS_Mahnungen})
        '
        'DsKunden1
        '
        Me.DsKunden1.DataSetName = "dsKunden"
        Me.DsKunden1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwS_Mahnungen
        '
        Me.vwS_Mahnungen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKDKDN, Me.colKDNAM, Me.colKDLND, Me.colKDPLZ, Me.colKDORT, Me.colKFOFFEN, Me.colKFMAHNST1, Me.colKFMAHNST2, Me.colKFMAHNST3, Me.colKFLMAHNDAT, Me.colKPSPERRE, Me.colAKZUTMNG, Me.colKFAKTDAT, Me.colKFSTATUS})
        Me.vwS_Mahnungen.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.vwS_Mahnungen.GridControl = Me.dgS_Mahnungen
        Me.vwS_Mahnungen.Name = "vwS_Mahnungen"
        Me.vwS_Mahnungen.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwS_Mahnungen.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwS_Mahnungen.OptionsBehavior.Editable = False
        Me.vwS_Mahnungen.OptionsView.ColumnAutoWidth = False
        Me.vwS_Mahnungen.OptionsView.EnableAppearanceEvenRow = True
        Me.vwS_Mahnungen.OptionsView.RowAutoHeight = True
        Me.vwS_Mahnungen.OptionsView.ShowAutoFilterRow = True
        Me.vwS_Mahnungen.OptionsView.ShowFooter = True
        Me.vwS_Mahnungen.OptionsView.ShowGroupPanel = False
        Me.vwS_Mahnungen.OptionsView.ShowIndicator = False
        '
        'colKDKDN
        '
        Me.colKDKDN.AppearanceCell.Options.UseTextOptions = True
        Me.colKDKDN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDKDN.AppearanceHeader.Options.UseTextOptions = True
        Me.colKDKDN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKDKDN.Caption = "Kunde"
        Me.colKDKDN.FieldName = "KDKDN"
        Me.colKDKDN.Name = "colKDKDN"
        Me.colKDKDN.Visible = True
        Me.colKDKDN.VisibleIndex = 0
        Me.colKDKDN.Width = 67
        '
        'colKDNAM
        '
        Me.colKDNAM.Caption = "Name"
        Me.colKDNAM.FieldName = "KDNAM"
        Me.colKDNAM.Name = "colKDNAM"
        Me.colKDNAM.Visible = True
        Me.colKDNAM.VisibleIndex = 1
        Me.colKDNAM.Width = 279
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
        Me.colKDLND.VisibleIndex = 2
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
        Me.colKDORT.Width = 149
        '
        'colKFOFFEN
        '
        Me.colKFOFFEN.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFOFFEN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFOFFEN.Caption = "Guthaben"
        Me.colKFOFFEN.DisplayFormat.FormatString = "{0:n0}€"
        Me.colKFOFFEN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colKFOFFEN.FieldName = "KFOFFEN"
        Me.colKFOFFEN.Name = "colKFOFFEN"
        Me.colKFOFFEN.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KFOFFEN", "{0:n0}€")})
        Me.colKFOFFEN.Visible = True
        Me.colKFOFFEN.VisibleIndex = 5
        Me.colKFOFFEN.Width = 100
        '
        'colKFMAHNST1
        '
        Me.colKFMAHNST1.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFMAHNST1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFMAHNST1.Caption = "MS 1"
        Me.colKFMAHNST1.DisplayFormat.FormatString = "{0:n0}€"
        Me.colKFMAHNST1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colKFMAHNST1.FieldName = "KFMAHNST1"
        Me.colKFMAHNST1.Name = "colKFMAHNST1"
        Me.colKFMAHNST1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KFMAHNST1", "{0:n0}€")})
        Me.colKFMAHNST1.Visible = True
        Me.colKFMAHNST1.VisibleIndex = 6
        Me.colKFMAHNST1.Width = 100
        '
        'colKFMAHNST2
        '
        Me.colKFMAHNST2.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFMAHNST2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFMAHNST2.Caption = "MS 2"
        Me.colKFMAHNST2.DisplayFormat.FormatString = "{0:n0}€"
        Me.colKFMAHNST2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colKFMAHNST2.FieldName = "KFMAHNST2"
        Me.colKFMAHNST2.Name = "colKFMAHNST2"
        Me.colKFMAHNST2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KFMAHNST2", "{0:n0}€")})
        Me.colKFMAHNST2.Visible = True
        Me.colKFMAHNST2.VisibleIndex = 7
        Me.colKFMAHNST2.Width = 100
        '
        'colKFMAHNST3
        '
        Me.colKFMAHNST3.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFMAHNST3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFMAHNST3.Caption = "MS 3"
        Me.colKFMAHNST3.DisplayFormat.FormatString = "{0:n0}€"
        Me.colKFMAHNST3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colKFMAHNST3.FieldName = "KFMAHNST3"
        Me.colKFMAHNST3.Name = "colKFMAHNST3"
        Me.colKFMAHNST3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KFMAHNST3", "{0:n0}€")})
        Me.colKFMAHNST3.Visible = True
        Me.colKFMAHNST3.VisibleIndex = 8
        Me.colKFMAHNST3.Width = 100
        '
        'colKFLMAHNDAT
        '
        Me.colKFLMAHNDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colKFLMAHNDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFLMAHNDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFLMAHNDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFLMAHNDAT.Caption = "Mahndatum"
        Me.colKFLMAHNDAT.DisplayFormat.FormatString = "dd.MM.yy"
        Me.colKFLMAHNDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colKFLMAHNDAT.FieldName = "KFLMAHNDAT"
        Me.colKFLMAHNDAT.Name = "colKFLMAHNDAT"
        Me.colKFLMAHNDAT.Visible = True
        Me.colKFLMAHNDAT.VisibleIndex = 9
        Me.colKFLMAHNDAT.Width = 107
        '
        'colKPSPERRE
        '
        Me.colKPSPERRE.AppearanceCell.Options.UseTextOptions = True
        Me.colKPSPERRE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKPSPERRE.AppearanceHeader.Options.UseTextOptions = True
        Me.colKPSPERRE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKPSPERRE.Caption = "Sperre"
        Me.colKPSPERRE.DisplayFormat.FormatString = "#"
        Me.colKPSPERRE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKPSPERRE.FieldName = "KPSPERRE"
        Me.colKPSPERRE.Name = "colKPSPERRE"
        Me.colKPSPERRE.Visible = True
        Me.colKPSPERRE.VisibleIndex = 10
        Me.colKPSPERRE.Width = 51
        '
        'colAKZUTMNG
        '
        Me.colAKZUTMNG.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKZUTMNG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKZUTMNG.Caption = "zugeteilte Menge"
        Me.colAKZUTMNG.DisplayFormat.FormatString = "###,###"
        Me.colAKZUTMNG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAKZUTMNG.FieldName = "AKZUTMNG"
        Me.colAKZUTMNG.Name = "colAKZUTMNG"
        Me.colAKZUTMNG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AKZUTMNG", "{0:n0}")})
        Me.colAKZUTMNG.Visible = True
        Me.colAKZUTMNG.VisibleIndex = 11
        Me.colAKZUTMNG.Width = 124
        '
        'colKFAKTDAT
        '
        Me.colKFAKTDAT.AppearanceCell.Options.UseTextOptions = True
        Me.colKFAKTDAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFAKTDAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFAKTDAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFAKTDAT.Caption = "Stand"
        Me.colKFAKTDAT.DisplayFormat.FormatString = "d.MM.yy"
        Me.colKFAKTDAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colKFAKTDAT.FieldName = "KFAKTDAT"
        Me.colKFAKTDAT.Name = "colKFAKTDAT"
        Me.colKFAKTDAT.Visible = True
        Me.colKFAKTDAT.VisibleIndex = 13
        '
        'CtlKD_Fibu1
        '
        Me.CtlKD_Fibu1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CtlKD_Fibu1.Location = New System.Drawing.Point(0, 0)
        Me.CtlKD_Fibu1.Name = "CtlKD_Fibu1"
        Me.CtlKD_Fibu1.Size = New System.Drawing.Size(1197, 251)
        Me.CtlKD_Fibu1.TabIndex = 0
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'colKFSTATUS
        '
        Me.colKFSTATUS.AppearanceCell.Options.UseTextOptions = True
        Me.colKFSTATUS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFSTATUS.AppearanceHeader.Options.UseTextOptions = True
        Me.colKFSTATUS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKFSTATUS.Caption = "Status"
        Me.colKFSTATUS.FieldName = "KFSTATUS"
        Me.colKFSTATUS.Name = "colKFSTATUS"
        Me.colKFSTATUS.Visible = True
        Me.colKFSTATUS.VisibleIndex = 12
        Me.colKFSTATUS.Width = 83
        '
        'ctlS_Mahnungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "ctlS_Mahnungen"
        Me.Size = New System.Drawing.Size(1197, 717)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.dgS_Mahnungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKunden1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwS_Mahnungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents dgS_Mahnungen As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwS_Mahnungen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKFLMAHNDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDKDN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDLND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKFOFFEN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKFMAHNST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKFMAHNST2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKFMAHNST3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsKunden1 As AIS.dsKunden
    Friend WithEvents CtlKD_Fibu1 As AIS.ctlKD_Fibu
    Friend WithEvents colKFAKTDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKPSPERRE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAKZUTMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents colKFSTATUS As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
