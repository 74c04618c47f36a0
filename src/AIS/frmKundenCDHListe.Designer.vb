Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKundenCDHListe
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKundenCDHListe))
        Me.dgCDHKunde = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        CType(Me.dgCDHKunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgCDHKunde
        '
        Me.dgCDHKunde.AllowUpdate = False
        Me.dgCDHKunde.AlternatingRows = True
        Me.dgCDHKunde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgCDHKunde.FilterBar = True
        Me.dgCDHKunde.GroupByCaption = "Drag a column header here to group by that column"
        Me.dgCDHKunde.Images.Add(CType(resources.GetObject("dgCDHKunde.Images"), System.Drawing.Image))
        Me.dgCDHKunde.Location = New System.Drawing.Point(0, 0)
        Me.dgCDHKunde.Name = "dgCDHKunde"
        Me.dgCDHKunde.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgCDHKunde.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.dgCDHKunde.PreviewInfo.ZoomFactor = 75
        Me.dgCDHKunde.PrintInfo.PageSettings = CType(resources.GetObject("dgCDHKunde.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.dgCDHKunde.RecordSelectorWidth = 8
        Me.dgCDHKunde.Size = New System.Drawing.Size(891, 577)
        Me.dgCDHKunde.TabIndex = 0
        Me.dgCDHKunde.Text = "C1TrueDBGrid1"
        Me.dgCDHKunde.VisualStyle = C1.Win.C1TrueDBGrid.VisualStyle.Office2010Blue
        Me.dgCDHKunde.PropBag = resources.GetString("dgCDHKunde.PropBag")
        '
        'frmKundenCDHListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 577)
        Me.Controls.Add(Me.dgCDHKunde)
        Me.Name = "frmKundenCDHListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CDH Winner Info"
        CType(Me.dgCDHKunde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgCDHKunde As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents dsKundenstamm As AIS.dsKundenstamm
End Class
End Namespace
