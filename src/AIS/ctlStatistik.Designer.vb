Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlStatistik
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.menMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menKopieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.menExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menLayoutRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabCharts = New System.Windows.Forms.TabPage()
        Me.tabRetouren = New System.Windows.Forms.TabPage()
        Me.TabStatistiken = New System.Windows.Forms.TabControl()
        Me.tabKundenstatistiken = New System.Windows.Forms.TabPage()
        Me.tabKollektion = New System.Windows.Forms.TabPage()
        Me.tabAufPosDel = New System.Windows.Forms.TabPage()
        Me.tabLieferungen = New System.Windows.Forms.TabPage()
        Me.tabWerbung = New System.Windows.Forms.TabPage()
        Me.tabMahnungen = New System.Windows.Forms.TabPage()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.menMenu.SuspendLayout()
        Me.TabStatistiken.SuspendLayout()
        Me.SuspendLayout()
        '
        'menMenu
        '
        Me.menMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menKopieren, Me.menExcel, Me.ToolStripSeparator1, Me.menLayoutRestore})
        Me.menMenu.Name = "dgContextMenuStrip"
        Me.menMenu.Size = New System.Drawing.Size(267, 76)
        '
        'menKopieren
        '
        Me.menKopieren.Name = "menKopieren"
        Me.menKopieren.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.menKopieren.Size = New System.Drawing.Size(266, 22)
        Me.menKopieren.Text = "Kopieren in Zwischenablage"
        '
        'menExcel
        '
        Me.menExcel.Name = "menExcel"
        Me.menExcel.Size = New System.Drawing.Size(266, 22)
        Me.menExcel.Text = "Kopieren in Excel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(263, 6)
        '
        'menLayoutRestore
        '
        Me.menLayoutRestore.Name = "menLayoutRestore"
        Me.menLayoutRestore.Size = New System.Drawing.Size(266, 22)
        Me.menLayoutRestore.Text = "Wiederherstellen original Layout"
        '
        'tabCharts
        '
        Me.tabCharts.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabCharts.Location = New System.Drawing.Point(4, 22)
        Me.tabCharts.Name = "tabCharts"
        Me.tabCharts.Size = New System.Drawing.Size(1272, 774)
        Me.tabCharts.TabIndex = 5
        Me.tabCharts.Text = "Charts"
        Me.tabCharts.UseVisualStyleBackColor = True
        '
        'tabRetouren
        '
        Me.tabRetouren.Location = New System.Drawing.Point(4, 22)
        Me.tabRetouren.Name = "tabRetouren"
        Me.tabRetouren.Size = New System.Drawing.Size(1272, 774)
        Me.tabRetouren.TabIndex = 2
        Me.tabRetouren.Text = "Retouren"
        Me.tabRetouren.UseVisualStyleBackColor = True
        '
        'TabStatistiken
        '
        Me.TabStatistiken.Controls.Add(Me.tabKundenstatistiken)
        Me.TabStatistiken.Controls.Add(Me.tabCharts)
        Me.TabStatistiken.Controls.Add(Me.tabKollektion)
        Me.TabStatistiken.Controls.Add(Me.tabAufPosDel)
        Me.TabStatistiken.Controls.Add(Me.tabLieferungen)
        Me.TabStatistiken.Controls.Add(Me.tabWerbung)
        Me.TabStatistiken.Controls.Add(Me.tabMahnungen)
        Me.TabStatistiken.Controls.Add(Me.tabRetouren)
        Me.TabStatistiken.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabStatistiken.Location = New System.Drawing.Point(0, 0)
        Me.TabStatistiken.Name = "TabStatistiken"
        Me.TabStatistiken.SelectedIndex = 0
        Me.TabStatistiken.Size = New System.Drawing.Size(1280, 800)
        Me.TabStatistiken.TabIndex = 38
        '
        'tabKundenstatistiken
        '
        Me.tabKundenstatistiken.Location = New System.Drawing.Point(4, 22)
        Me.tabKundenstatistiken.Name = "tabKundenstatistiken"
        Me.tabKundenstatistiken.Size = New System.Drawing.Size(1272, 774)
        Me.tabKundenstatistiken.TabIndex = 9
        Me.tabKundenstatistiken.Text = "Kundenstatistiken"
        Me.tabKundenstatistiken.UseVisualStyleBackColor = True
        '
        'tabKollektion
        '
        Me.tabKollektion.Location = New System.Drawing.Point(4, 22)
        Me.tabKollektion.Name = "tabKollektion"
        Me.tabKollektion.Size = New System.Drawing.Size(1272, 774)
        Me.tabKollektion.TabIndex = 6
        Me.tabKollektion.Text = "Kollektion"
        Me.tabKollektion.UseVisualStyleBackColor = True
        '
        'tabAufPosDel
        '
        Me.tabAufPosDel.Location = New System.Drawing.Point(4, 22)
        Me.tabAufPosDel.Name = "tabAufPosDel"
        Me.tabAufPosDel.Size = New System.Drawing.Size(1272, 774)
        Me.tabAufPosDel.TabIndex = 11
        Me.tabAufPosDel.Text = "Gelöschte Auftragspositionen"
        Me.tabAufPosDel.UseVisualStyleBackColor = True
        '
        'tabLieferungen
        '
        Me.tabLieferungen.Location = New System.Drawing.Point(4, 22)
        Me.tabLieferungen.Name = "tabLieferungen"
        Me.tabLieferungen.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLieferungen.Size = New System.Drawing.Size(1272, 774)
        Me.tabLieferungen.TabIndex = 10
        Me.tabLieferungen.Text = "Lieferungen"
        Me.tabLieferungen.UseVisualStyleBackColor = True
        '
        'tabWerbung
        '
        Me.tabWerbung.Location = New System.Drawing.Point(4, 22)
        Me.tabWerbung.Name = "tabWerbung"
        Me.tabWerbung.Size = New System.Drawing.Size(1272, 774)
        Me.tabWerbung.TabIndex = 7
        Me.tabWerbung.Text = "Werbung"
        Me.tabWerbung.UseVisualStyleBackColor = True
        '
        'tabMahnungen
        '
        Me.tabMahnungen.Location = New System.Drawing.Point(4, 22)
        Me.tabMahnungen.Name = "tabMahnungen"
        Me.tabMahnungen.Size = New System.Drawing.Size(1272, 774)
        Me.tabMahnungen.TabIndex = 1
        Me.tabMahnungen.Text = "Mahnungen"
        Me.tabMahnungen.UseVisualStyleBackColor = True
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.AutoPopDelay = 50000
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'ctlStatistik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabStatistiken)
        Me.Name = "ctlStatistik"
        Me.Size = New System.Drawing.Size(1280, 800)
        Me.menMenu.ResumeLayout(False)
        Me.TabStatistiken.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents menMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menKopieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menLayoutRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabCharts As System.Windows.Forms.TabPage
    Friend WithEvents tabRetouren As System.Windows.Forms.TabPage
    Friend WithEvents TabStatistiken As System.Windows.Forms.TabControl
    Friend WithEvents tabMahnungen As System.Windows.Forms.TabPage
    Friend WithEvents tabWerbung As System.Windows.Forms.TabPage
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents tabKollektion As System.Windows.Forms.TabPage
    Friend WithEvents tabKundenstatistiken As System.Windows.Forms.TabPage
    Friend WithEvents tabLieferungen As System.Windows.Forms.TabPage
    Friend WithEvents tabAufPosDel As System.Windows.Forms.TabPage

End Class
End Namespace
