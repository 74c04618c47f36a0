Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVertretersuche
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVertretersuche))
        Me.dgVertreter = New DevExpress.XtraGrid.GridControl()
        Me.DsAIS1 = New AIS.dsAIS()
        Me.vwVertreter = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVTPBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTVTR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTSTR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTLND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTEMAIL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTTELEFONNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTREGION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTGEBIET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVTGEBNAM = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.dgVertreter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAIS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwVertreter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgVertreter
        '
        Me.dgVertreter.DataMember = "Vertreter"
        Me.dgVertreter.DataSource = Me.DsAIS1
        Me.dgVertreter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgVertreter.Location = New System.Drawing.Point(0, 0)
        Me.dgVertreter.MainView = Me.vwVertreter
        Me.dgVertreter.Name = "dgVertreter"
        Me.dgVertreter.Size = New System.Drawing.Size(1247, 561)
        Me.dgVertreter.TabIndex = 2
        Me.dgVertreter.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwVertreter})
        '
        'DsAIS1
        '
        Me.DsAIS1.DataSetName = "dsAIS"
        Me.DsAIS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwVertreter
        '
        Me.vwVertreter.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVTPBR, Me.colVTVTR, Me.colVTNAM, Me.colVTSTR, Me.colVTLND, Me.colVTPLZ, Me.colVTORT, Me.colVTEMAIL1, Me.colVTTELEFONNR, Me.colVTREGION, Me.colVTGEBIET, Me.colVTGEBNAM})
        Me.vwVertreter.GridControl = Me.dgVertreter
        Me.vwVertreter.Name = "vwVertreter"
        Me.vwVertreter.OptionsBehavior.Editable = False
        Me.vwVertreter.OptionsView.EnableAppearanceEvenRow = True
        Me.vwVertreter.OptionsView.ShowGroupPanel = False
        Me.vwVertreter.OptionsView.ShowIndicator = False
        '
        'colVTPBR
        '
        Me.colVTPBR.AppearanceCell.Options.UseTextOptions = True
        Me.colVTPBR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTPBR.Caption = "Marke"
        Me.colVTPBR.FieldName = "VTPBR"
        Me.colVTPBR.Name = "colVTPBR"
        Me.colVTPBR.Visible = True
        Me.colVTPBR.VisibleIndex = 0
        Me.colVTPBR.Width = 51
        '
        'colVTVTR
        '
        Me.colVTVTR.AppearanceCell.Options.UseTextOptions = True
        Me.colVTVTR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTVTR.AppearanceHeader.Options.UseTextOptions = True
        Me.colVTVTR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTVTR.Caption = "Nr."
        Me.colVTVTR.FieldName = "VTVTR"
        Me.colVTVTR.Name = "colVTVTR"
        Me.colVTVTR.Visible = True
        Me.colVTVTR.VisibleIndex = 1
        Me.colVTVTR.Width = 41
        '
        'colVTNAM
        '
        Me.colVTNAM.Caption = "Name"
        Me.colVTNAM.FieldName = "VTNAM"
        Me.colVTNAM.Name = "colVTNAM"
        Me.colVTNAM.Visible = True
        Me.colVTNAM.VisibleIndex = 2
        Me.colVTNAM.Width = 167
        '
        'colVTSTR
        '
        Me.colVTSTR.Caption = "Strasse"
        Me.colVTSTR.FieldName = "VTSTR"
        Me.colVTSTR.Name = "colVTSTR"
        Me.colVTSTR.Visible = True
        Me.colVTSTR.VisibleIndex = 3
        Me.colVTSTR.Width = 121
        '
        'colVTLND
        '
        Me.colVTLND.AppearanceCell.Options.UseTextOptions = True
        Me.colVTLND.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTLND.AppearanceHeader.Options.UseTextOptions = True
        Me.colVTLND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTLND.Caption = "Land"
        Me.colVTLND.FieldName = "VTLND"
        Me.colVTLND.Name = "colVTLND"
        Me.colVTLND.Visible = True
        Me.colVTLND.VisibleIndex = 4
        Me.colVTLND.Width = 38
        '
        'colVTPLZ
        '
        Me.colVTPLZ.Caption = "Plz"
        Me.colVTPLZ.FieldName = "VTPLZ"
        Me.colVTPLZ.Name = "colVTPLZ"
        Me.colVTPLZ.Visible = True
        Me.colVTPLZ.VisibleIndex = 5
        Me.colVTPLZ.Width = 51
        '
        'colVTORT
        '
        Me.colVTORT.Caption = "Ort"
        Me.colVTORT.FieldName = "VTORT"
        Me.colVTORT.Name = "colVTORT"
        Me.colVTORT.Visible = True
        Me.colVTORT.VisibleIndex = 6
        Me.colVTORT.Width = 166
        '
        'colVTEMAIL1
        '
        Me.colVTEMAIL1.Caption = "EMail"
        Me.colVTEMAIL1.FieldName = "VTEMAIL1"
        Me.colVTEMAIL1.Name = "colVTEMAIL1"
        Me.colVTEMAIL1.Visible = True
        Me.colVTEMAIL1.VisibleIndex = 7
        Me.colVTEMAIL1.Width = 179
        '
        'colVTTELEFONNR
        '
        Me.colVTTELEFONNR.Caption = "Telefon"
        Me.colVTTELEFONNR.FieldName = "VTTELEFONNR"
        Me.colVTTELEFONNR.Name = "colVTTELEFONNR"
        Me.colVTTELEFONNR.Visible = True
        Me.colVTTELEFONNR.VisibleIndex = 8
        Me.colVTTELEFONNR.Width = 161
        '
        'colVTREGION
        '
        Me.colVTREGION.AppearanceCell.Options.UseTextOptions = True
        Me.colVTREGION.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTREGION.AppearanceHeader.Options.UseTextOptions = True
        Me.colVTREGION.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTREGION.Caption = "Region"
        Me.colVTREGION.FieldName = "VTREGION"
        Me.colVTREGION.Name = "colVTREGION"
        Me.colVTREGION.Visible = True
        Me.colVTREGION.VisibleIndex = 9
        Me.colVTREGION.Width = 42
        '
        'colVTGEBIET
        '
        Me.colVTGEBIET.AppearanceCell.Options.UseTextOptions = True
        Me.colVTGEBIET.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTGEBIET.AppearanceHeader.Options.UseTextOptions = True
        Me.colVTGEBIET.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVTGEBIET.Caption = "Gebiet"
        Me.colVTGEBIET.FieldName = "VTGEBIET"
        Me.colVTGEBIET.Name = "colVTGEBIET"
        Me.colVTGEBIET.Visible = True
        Me.colVTGEBIET.VisibleIndex = 10
        Me.colVTGEBIET.Width = 47
        '
        'colVTGEBNAM
        '
        Me.colVTGEBNAM.Caption = "Bezeichnung"
        Me.colVTGEBNAM.FieldName = "VTGEBNAM"
        Me.colVTGEBNAM.Name = "colVTGEBNAM"
        Me.colVTGEBNAM.Visible = True
        Me.colVTGEBNAM.VisibleIndex = 11
        Me.colVTGEBNAM.Width = 181
        '
        'frmVertretersuche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1247, 561)
        Me.Controls.Add(Me.dgVertreter)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmVertretersuche"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vertretersuche"
        CType(Me.dgVertreter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAIS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwVertreter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgVertreter As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwVertreter As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsAIS1 As AIS.dsAIS
    Friend WithEvents colVTPBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTVTR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTNAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTSTR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTLND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTEMAIL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTTELEFONNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTREGION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTGEBIET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVTGEBNAM As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
