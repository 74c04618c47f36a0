Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAIS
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tsModule = New System.Windows.Forms.ToolStrip()
        Me.tabModule = New System.Windows.Forms.TabControl()
        Me.btnSprache = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnBestellung = New System.Windows.Forms.ToolStripButton()
        Me.btnBestellungVW = New System.Windows.Forms.ToolStripButton()
        Me.btnKundenstamm = New System.Windows.Forms.ToolStripButton()
        Me.btnLagerbestand = New System.Windows.Forms.ToolStripButton()
        Me.btnStatistik = New System.Windows.Forms.ToolStripButton()
        Me.btnProvision = New System.Windows.Forms.ToolStripButton()
        Me.btnOnline = New System.Windows.Forms.ToolStripButton()
        Me.btnAuftragskontrolle = New System.Windows.Forms.ToolStripButton()
        Me.btnVertretersuche = New System.Windows.Forms.ToolStripButton()
        Me.btnBildschirm = New System.Windows.Forms.ToolStripButton()
        Me.btnFarbe = New System.Windows.Forms.ToolStripButton()
        Me.btnInfo = New System.Windows.Forms.ToolStripButton()
        Me.btnEnde = New System.Windows.Forms.ToolStripButton()
        Me.btnDE = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnEN = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFR = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnIT = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnNL = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnES = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDK = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSE = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFI = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnPL = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsModule.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsModule
        '
        Me.tsModule.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBestellung, Me.btnBestellungVW, Me.btnKundenstamm, Me.btnLagerbestand, Me.btnStatistik, Me.btnProvision, Me.btnOnline, Me.btnAuftragskontrolle, Me.btnVertretersuche, Me.btnBildschirm, Me.btnFarbe, Me.btnSprache, Me.btnInfo, Me.btnEnde})
        Me.tsModule.Location = New System.Drawing.Point(0, 0)
        Me.tsModule.Name = "tsModule"
        Me.tsModule.Size = New System.Drawing.Size(1280, 70)
        Me.tsModule.TabIndex = 0
        '
        'btnSprache
        '
        Me.btnSprache.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDE, Me.btnEN, Me.btnFR, Me.btnIT, Me.btnNL, Me.btnES, Me.btnDK, Me.btnSE, Me.btnFI, Me.btnPL, Me.btnCZ})
        Me.btnSprache.Image = Global.My.Resources.Resources.de
        Me.btnSprache.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSprache.Name = "btnSprache"
        Me.btnSprache.Text = "Sprache"
        Me.btnSprache.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnBestellung
        '
        Me.btnBestellung.Image = Global.My.Resources.Resources.Bestellung
        Me.btnBestellung.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnBestellung.Name = "btnBestellung"
        Me.btnBestellung.Text = "Neue Bestellung"
        Me.btnBestellung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnBestellung.Tag = "BST"
        '
        'btnBestellungVW
        '
        Me.btnBestellungVW.Image = Global.My.Resources.Resources.Tabelle
        Me.btnBestellungVW.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnBestellungVW.Name = "btnBestellungVW"
        Me.btnBestellungVW.Text = "Bestellverwaltung"
        Me.btnBestellungVW.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnBestellungVW.Tag = "BVW"
        '
        'btnKundenstamm
        '
        Me.btnKundenstamm.Image = Global.My.Resources.Resources.Personen
        Me.btnKundenstamm.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnKundenstamm.Name = "btnKundenstamm"
        Me.btnKundenstamm.Text = "Kundenstamm"
        Me.btnKundenstamm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKundenstamm.Tag = "KD"
        '
        'btnLagerbestand
        '
        Me.btnLagerbestand.Image = Global.My.Resources.Resources.Lagerbestand
        Me.btnLagerbestand.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnLagerbestand.Name = "btnLagerbestand"
        Me.btnLagerbestand.Text = "Lagerbestand"
        Me.btnLagerbestand.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnLagerbestand.Tag = "LAG"
        '
        'btnStatistik
        '
        Me.btnStatistik.Image = Global.My.Resources.Resources.statistiken
        Me.btnStatistik.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnStatistik.Name = "btnStatistik"
        Me.btnStatistik.Text = "Statistiken"
        Me.btnStatistik.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnStatistik.Tag = "STA"
        '
        'btnProvision
        '
        Me.btnProvision.Image = Global.My.Resources.Resources.Prozent
        Me.btnProvision.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnProvision.Name = "btnProvision"
        Me.btnProvision.Text = "Provision"
        Me.btnProvision.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnProvision.Tag = "PRO"
        '
        'btnOnline
        '
        Me.btnOnline.Image = Global.My.Resources.Resources.web
        Me.btnOnline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOnline.Name = "btnOnline"
        Me.btnOnline.Text = "Online-Kataloge"
        Me.btnOnline.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOnline.Tag = "ONL"
        '
        'btnAuftragskontrolle
        '
        Me.btnAuftragskontrolle.Image = Global.My.Resources.Resources.computer
        Me.btnAuftragskontrolle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAuftragskontrolle.Name = "btnAuftragskontrolle"
        Me.btnAuftragskontrolle.Text = "Auftragskontrolle"
        Me.btnAuftragskontrolle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAuftragskontrolle.Tag = "AKO"
        '
        'btnVertretersuche
        '
        Me.btnVertretersuche.Image = Global.My.Resources.Resources.Person
        Me.btnVertretersuche.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnVertretersuche.Name = "btnVertretersuche"
        Me.btnVertretersuche.Text = "Vertretersuche"
        Me.btnVertretersuche.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnVertretersuche.Tag = "VTR"
        '
        'btnBildschirm
        '
        Me.btnBildschirm.Image = Global.My.Resources.Resources.Movie
        Me.btnBildschirm.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnBildschirm.Name = "btnBildschirm"
        Me.btnBildschirm.Text = "Kundenbildschirm"
        Me.btnBildschirm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnFarbe
        '
        Me.btnFarbe.Image = Global.My.Resources.Resources.Colors
        Me.btnFarbe.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnFarbe.Name = "btnFarbe"
        Me.btnFarbe.Text = "Farbe"
        Me.btnFarbe.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnInfo
        '
        Me.btnInfo.Image = Global.My.Resources.Resources.info2
        Me.btnInfo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Text = "Info"
        Me.btnInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnEnde
        '
        Me.btnEnde.Image = Global.My.Resources.Resources._exit
        Me.btnEnde.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Text = "Beenden"
        Me.btnEnde.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnDE
        '
        Me.btnDE.Image = Global.My.Resources.Resources.de
        Me.btnDE.Name = "btnDE"
        Me.btnDE.Tag = "DE"
        Me.btnDE.Text = "DE"
        '
        'btnEN
        '
        Me.btnEN.Image = Global.My.Resources.Resources.en
        Me.btnEN.Name = "btnEN"
        Me.btnEN.Tag = "EN"
        Me.btnEN.Text = "EN"
        '
        'btnFR
        '
        Me.btnFR.Image = Global.My.Resources.Resources.fr
        Me.btnFR.Name = "btnFR"
        Me.btnFR.Tag = "FR"
        Me.btnFR.Text = "FR"
        '
        'btnIT
        '
        Me.btnIT.Image = Global.My.Resources.Resources.it
        Me.btnIT.Name = "btnIT"
        Me.btnIT.Tag = "IT"
        Me.btnIT.Text = "IT"
        '
        'btnNL
        '
        Me.btnNL.Image = Global.My.Resources.Resources.nl
        Me.btnNL.Name = "btnNL"
        Me.btnNL.Tag = "NL"
        Me.btnNL.Text = "NL"
        '
        'btnES
        '
        Me.btnES.Image = Global.My.Resources.Resources.es
        Me.btnES.Name = "btnES"
        Me.btnES.Tag = "ES"
        Me.btnES.Text = "ES"
        '
        'btnDK
        '
        Me.btnDK.Image = Global.My.Resources.Resources.dk.ToBitmap()
        Me.btnDK.Name = "btnDK"
        Me.btnDK.Tag = "DK"
        Me.btnDK.Text = "DK"
        '
        'btnSE
        '
        Me.btnSE.Image = Global.My.Resources.Resources.se
        Me.btnSE.Name = "btnSE"
        Me.btnSE.Tag = "SE"
        Me.btnSE.Text = "SE"
        '
        'btnFI
        '
        Me.btnFI.Image = Global.My.Resources.Resources.fi
        Me.btnFI.Name = "btnFI"
        Me.btnFI.Tag = "FI"
        Me.btnFI.Text = "FI"
        '
        'btnPL
        '
        Me.btnPL.Image = Global.My.Resources.Resources.pl.ToBitmap()
        Me.btnPL.Name = "btnPL"
        Me.btnPL.Tag = "PL"
        Me.btnPL.Text = "PL"
        '
        'btnCZ
        '
        Me.btnCZ.Image = Global.My.Resources.Resources.cz.ToBitmap()
        Me.btnCZ.Name = "btnCZ"
        Me.btnCZ.Tag = "CZ"
        Me.btnCZ.Text = "CZ"
        '
        'tabModule
        '
        Me.tabModule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabModule.Location = New System.Drawing.Point(0, 70)
        Me.tabModule.Name = "tabModule"
        Me.tabModule.SelectedIndex = 0
        Me.tabModule.Size = New System.Drawing.Size(1280, 730)
        Me.tabModule.TabIndex = 1
        '
        'frmAIS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 800)
        Me.Controls.Add(Me.tabModule)
        Me.Controls.Add(Me.tsModule)
        Me.Name = "frmAIS"
        Me.Text = "AIS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tsModule.ResumeLayout(False)
        Me.tsModule.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsModule As System.Windows.Forms.ToolStrip
    Friend WithEvents tabModule As System.Windows.Forms.TabControl
    Friend WithEvents btnSprache As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnBestellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnBestellungVW As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKundenstamm As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLagerbestand As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnStatistik As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnProvision As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOnline As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAuftragskontrolle As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnVertretersuche As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnBildschirm As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFarbe As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnInfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEnde As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnEN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnFR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnIT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnNL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnES As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnFI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCZ As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
