Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD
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
        Dim c As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Me.menMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menKopieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.menExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menLayoutRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.menDrucken = New System.Windows.Forms.MenuItem()
        Me.C1SuperTooltip3 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.C1SuperTooltip2 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.pagKundenListe = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.menMenu.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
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
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'menDrucken
        '
        Me.menDrucken.Index = -1
        Me.menDrucken.Text = "Drucken"
        '
        'C1SuperTooltip3
        '
        Me.C1SuperTooltip3.BackgroundGradient = C1.Win.C1SuperTooltip.BackgroundGradient.DarkBlueAlpha
        Me.C1SuperTooltip3.Font = New System.Drawing.Font("Segoe Print", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1SuperTooltip3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1SuperTooltip3.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'C1SuperTooltip2
        '
        Me.C1SuperTooltip2.AutoPopDelay = 50000
        Me.C1SuperTooltip2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip2.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.pagKundenListe)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Location = New System.Drawing.Point(0, 0)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pagKundenListe})
        Me.TabPane1.RegularSize = New System.Drawing.Size(1280, 800)
        Me.TabPane1.SelectedPage = Me.pagKundenListe
        Me.TabPane1.Size = New System.Drawing.Size(1280, 800)
        Me.TabPane1.TabIndex = 53
        Me.TabPane1.Text = "TabPane1"
        Me.TabPane1.ToolTipController = Me.ToolTipController1
        '
        'pagKundenListe
        '
        Me.pagKundenListe.Caption = "Kundenliste"
        Me.pagKundenListe.Name = "pagKundenListe"
        Me.pagKundenListe.Size = New System.Drawing.Size(1280, 767)
        c.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        Me.pagKundenListe.SuperTip = c
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 50000
        '
        'ctlKD
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.TabPane1)
        Me.Name = "ctlKD"
        Me.Size = New System.Drawing.Size(1280, 800)
        Me.menMenu.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents menMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menKopieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menLayoutRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents menDrucken As System.Windows.Forms.MenuItem
    Friend WithEvents C1SuperTooltip3 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents C1SuperTooltip2 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents pagKundenListe As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController

End Class
End Namespace
