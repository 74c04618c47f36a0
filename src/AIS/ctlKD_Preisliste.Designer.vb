Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_Preisliste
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
        Me.dgPreisliste = New DevExpress.XtraGrid.GridControl
        Me.DsKundenstamm = New AIS.dsKundenstamm
        Me.vwPreisliste = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPLSAI = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSABEZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMABEZ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPLWAE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRL_PDF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.hylPreisliste = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.colKATALOG_PDF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.hylKatalog = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        CType(Me.dgPreisliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwPreisliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hylPreisliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hylKatalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgPreisliste
        '
        Me.dgPreisliste.DataMember = "Kunden_PRL"
        Me.dgPreisliste.DataSource = Me.DsKundenstamm
        Me.dgPreisliste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgPreisliste.Location = New System.Drawing.Point(0, 0)
        Me.dgPreisliste.MainView = Me.vwPreisliste
        Me.dgPreisliste.Name = "dgPreisliste"
        Me.dgPreisliste.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.hylPreisliste, Me.hylKatalog})
        Me.dgPreisliste.Size = New System.Drawing.Size(1514, 770)
        Me.dgPreisliste.TabIndex = 0
        Me.dgPreisliste.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwPreisliste})
        '
        'DsKundenstamm
        '
        Me.DsKundenstamm.DataSetName = "dsKundenstamm"
        Me.DsKundenstamm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwPreisliste
        '
        Me.vwPreisliste.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLSAI, Me.colSABEZ, Me.colMABEZ, Me.colPLWAE, Me.colPRL_PDF, Me.colKATALOG_PDF})
        Me.vwPreisliste.GridControl = Me.dgPreisliste
        Me.vwPreisliste.Name = "vwPreisliste"
        Me.vwPreisliste.OptionsBehavior.ReadOnly = True
        Me.vwPreisliste.OptionsView.EnableAppearanceEvenRow = True
        Me.vwPreisliste.OptionsView.ShowFooter = True
        Me.vwPreisliste.OptionsView.ShowGroupPanel = False
        Me.vwPreisliste.OptionsView.ShowIndicator = False
        '
        'colPLSAI
        '
        Me.colPLSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colPLSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLSAI.Caption = "Saison"
        Me.colPLSAI.FieldName = "PLSAI"
        Me.colPLSAI.Name = "colPLSAI"
        Me.colPLSAI.OptionsColumn.AllowEdit = False
        Me.colPLSAI.Visible = True
        Me.colPLSAI.VisibleIndex = 0
        Me.colPLSAI.Width = 40
        '
        'colSABEZ
        '
        Me.colSABEZ.Caption = "Bezeichnung"
        Me.colSABEZ.FieldName = "SABEZ"
        Me.colSABEZ.Name = "colSABEZ"
        Me.colSABEZ.Visible = True
        Me.colSABEZ.VisibleIndex = 1
        Me.colSABEZ.Width = 214
        '
        'colMABEZ
        '
        Me.colMABEZ.Caption = "Marke"
        Me.colMABEZ.FieldName = "MABEZ"
        Me.colMABEZ.Name = "colMABEZ"
        Me.colMABEZ.OptionsColumn.AllowEdit = False
        Me.colMABEZ.Visible = True
        Me.colMABEZ.VisibleIndex = 2
        Me.colMABEZ.Width = 214
        '
        'colPLWAE
        '
        Me.colPLWAE.AppearanceCell.Options.UseTextOptions = True
        Me.colPLWAE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLWAE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLWAE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLWAE.Caption = "Währung"
        Me.colPLWAE.FieldName = "PLWAE"
        Me.colPLWAE.Name = "colPLWAE"
        Me.colPLWAE.OptionsColumn.AllowEdit = False
        Me.colPLWAE.Visible = True
        Me.colPLWAE.VisibleIndex = 3
        Me.colPLWAE.Width = 51
        '
        'colPRL_PDF
        '
        Me.colPRL_PDF.Caption = "Preisliste"
        Me.colPRL_PDF.ColumnEdit = Me.hylPreisliste
        Me.colPRL_PDF.FieldName = "PRL_PDF"
        Me.colPRL_PDF.Name = "colPRL_PDF"
        Me.colPRL_PDF.Visible = True
        Me.colPRL_PDF.VisibleIndex = 4
        Me.colPRL_PDF.Width = 294
        '
        'hylPreisliste
        '
        Me.hylPreisliste.AutoHeight = False
        Me.hylPreisliste.Name = "hylPreisliste"
        Me.hylPreisliste.SingleClick = True
        '
        'colKATALOG_PDF
        '
        Me.colKATALOG_PDF.Caption = "Katalog"
        Me.colKATALOG_PDF.ColumnEdit = Me.hylKatalog
        Me.colKATALOG_PDF.CustomizationCaption = "Solrinia Katalog"
        Me.colKATALOG_PDF.FieldName = "KATALOG_PDF"
        Me.colKATALOG_PDF.Name = "colKATALOG_PDF"
        Me.colKATALOG_PDF.Visible = True
        Me.colKATALOG_PDF.VisibleIndex = 5
        Me.colKATALOG_PDF.Width = 310
        '
        'hylKatalog
        '
        Me.hylKatalog.AutoHeight = False
        Me.hylKatalog.Name = "hylKatalog"
        Me.hylKatalog.SingleClick = True
        '
        'ctlKD_Preisliste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgPreisliste)
        Me.Name = "ctlKD_Preisliste"
        Me.Size = New System.Drawing.Size(1514, 770)
        CType(Me.dgPreisliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundenstamm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwPreisliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hylPreisliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hylKatalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgPreisliste As DevExpress.XtraGrid.GridControl
    Friend WithEvents DsKundenstamm As AIS.dsKundenstamm
    Friend WithEvents vwPreisliste As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPLSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLWAE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRL_PDF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hylPreisliste As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents colSABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKATALOG_PDF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hylKatalog As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit

End Class
End Namespace
