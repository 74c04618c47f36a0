Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBestellStatistik
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBestellStatistik))
        Me.menDrucken = New System.Windows.Forms.MenuItem()
        Me.dgStatistik = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.menDrucken2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menKopieren = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.dgStatistik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'menDrucken
        '
        Me.menDrucken.Index = -1
        Me.menDrucken.Text = "Drucken"
        '
        'dgStatistik
        '
        Me.dgStatistik.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.dgStatistik.AllowEditing = False
        Me.dgStatistik.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.dgStatistik.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgStatistik.AutoResize = True
        Me.dgStatistik.ColumnInfo = "10,1,0,0,0,95,Columns:"
        Me.dgStatistik.ContextMenu = Me.ContextMenu
        Me.dgStatistik.ContextMenuStrip = Me.ContextMenuStrip
        Me.dgStatistik.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.dgStatistik.Location = New System.Drawing.Point(-1, -1)
        Me.dgStatistik.Name = "dgStatistik"
        Me.dgStatistik.Rows.DefaultSize = 21
        Me.dgStatistik.Size = New System.Drawing.Size(976, 768)
        Me.dgStatistik.StyleInfo = resources.GetString("dgStatistik.StyleInfo")
        Me.dgStatistik.TabIndex = 1
        Me.dgStatistik.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'menDrucken2
        '
        Me.menDrucken2.Name = "menDrucken2"
        Me.menDrucken2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.menDrucken2.Size = New System.Drawing.Size(165, 22)
        Me.menDrucken2.Text = "Drucken"
        '
        'menMenu
        '
        Me.menMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menKopieren, Me.menDrucken2})
        Me.menMenu.Name = "ContextMenuStrip"
        Me.menMenu.Size = New System.Drawing.Size(166, 48)
        '
        'menKopieren
        '
        Me.menKopieren.Name = "menKopieren"
        Me.menKopieren.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.menKopieren.Size = New System.Drawing.Size(165, 22)
        Me.menKopieren.Text = "Kopieren"
        '
        'frmBestellStatistik
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(974, 766)
        Me.ContextMenuStrip = Me.menMenu
        Me.Controls.Add(Me.dgStatistik)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmBestellStatistik"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Größenspiegel"
        CType(Me.dgStatistik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents menDrucken As System.Windows.Forms.MenuItem
    Friend WithEvents dgStatistik As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents menDrucken2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menKopieren As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
