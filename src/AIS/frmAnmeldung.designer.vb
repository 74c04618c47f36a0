Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnmeldung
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnmeldung))
        Me.txtBenutzer = New System.Windows.Forms.TextBox()
        Me.txtKennwort = New System.Windows.Forms.TextBox()
        Me.btnAnmelden = New System.Windows.Forms.Button()
        Me.cbxUmgebung = New System.Windows.Forms.ComboBox()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.C1SuperTooltip = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.menAnmeldebild = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menSunmarin = New System.Windows.Forms.ToolStripMenuItem()
        Me.menSunflair = New System.Windows.Forms.ToolStripMenuItem()
        Me.menOlympia = New System.Windows.Forms.ToolStripMenuItem()
        Me.menOpera = New System.Windows.Forms.ToolStripMenuItem()
        Me.menWavebreaker = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menOriginal = New System.Windows.Forms.ToolStripMenuItem()
        Me.menSpecials = New System.Windows.Forms.ToolStripMenuItem()
        Me.menAnmeldebild.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtBenutzer
        '
        Me.txtBenutzer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBenutzer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBenutzer.Location = New System.Drawing.Point(314, 508)
        Me.txtBenutzer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBenutzer.Name = "txtBenutzer"
        Me.txtBenutzer.Size = New System.Drawing.Size(96, 22)
        Me.txtBenutzer.TabIndex = 9
        Me.C1SuperTooltip.SetToolTip(Me.txtBenutzer, "Benutzer")
        '
        'txtKennwort
        '
        Me.txtKennwort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKennwort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKennwort.Location = New System.Drawing.Point(314, 530)
        Me.txtKennwort.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKennwort.Name = "txtKennwort"
        Me.txtKennwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtKennwort.Size = New System.Drawing.Size(96, 22)
        Me.txtKennwort.TabIndex = 10
        Me.C1SuperTooltip.SetToolTip(Me.txtKennwort, "Kennwort")
        '
        'btnAnmelden
        '
        Me.btnAnmelden.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnmelden.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAnmelden.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAnmelden.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnmelden.Location = New System.Drawing.Point(312, 474)
        Me.btnAnmelden.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAnmelden.Name = "btnAnmelden"
        Me.btnAnmelden.Size = New System.Drawing.Size(99, 34)
        Me.btnAnmelden.TabIndex = 14
        Me.btnAnmelden.Text = "Anmelden"
        Me.btnAnmelden.UseVisualStyleBackColor = False
        '
        'cbxUmgebung
        '
        Me.cbxUmgebung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxUmgebung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxUmgebung.Location = New System.Drawing.Point(314, 552)
        Me.cbxUmgebung.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbxUmgebung.Name = "cbxUmgebung"
        Me.cbxUmgebung.Size = New System.Drawing.Size(96, 24)
        Me.cbxUmgebung.TabIndex = 11
        Me.cbxUmgebung.Text = "Umgebung..."
        '
        'btnDownload
        '
        Me.btnDownload.BackColor = System.Drawing.Color.Transparent
        Me.btnDownload.BackgroundImage = Global.My.Resources.Resources.Update
        Me.btnDownload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDownload.FlatAppearance.BorderSize = 0
        Me.btnDownload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDownload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDownload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDownload.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.Location = New System.Drawing.Point(3, 6)
        Me.btnDownload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(43, 36)
        Me.btnDownload.TabIndex = 13
        Me.C1SuperTooltip.SetToolTip(Me.btnDownload, "Daten Download")
        Me.btnDownload.UseVisualStyleBackColor = False
        '
        'C1SuperTooltip
        '
        Me.C1SuperTooltip.BackColor = System.Drawing.Color.Transparent
        Me.C1SuperTooltip.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip.InitialDelay = 100
        Me.C1SuperTooltip.IsBalloon = True
        Me.C1SuperTooltip.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip.RoundedCorners = True
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(1, 561)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(255, 17)
        Me.lblStatus.TabIndex = 17
        Me.lblStatus.Text = "Status"
        '
        'menAnmeldebild
        '
        Me.menAnmeldebild.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menSunmarin, Me.menSunflair, Me.menOlympia, Me.menOpera, Me.menWavebreaker, Me.ToolStripSeparator1, Me.menOriginal, Me.menSpecials})
        Me.menAnmeldebild.Name = "menToolsStripAIS"
        Me.menAnmeldebild.ShowImageMargin = False
        Me.menAnmeldebild.Size = New System.Drawing.Size(118, 164)
        Me.menAnmeldebild.Text = "Anmeldebild"
        '
        'menSunmarin
        '
        Me.menSunmarin.Name = "menSunmarin"
        Me.menSunmarin.Size = New System.Drawing.Size(117, 22)
        Me.menSunmarin.Tag = "1"
        Me.menSunmarin.Text = "Sunmarin"
        '
        'menSunflair
        '
        Me.menSunflair.Name = "menSunflair"
        Me.menSunflair.Size = New System.Drawing.Size(117, 22)
        Me.menSunflair.Tag = "2"
        Me.menSunflair.Text = "Sunflair"
        '
        'menOlympia
        '
        Me.menOlympia.Name = "menOlympia"
        Me.menOlympia.Size = New System.Drawing.Size(117, 22)
        Me.menOlympia.Tag = "3"
        Me.menOlympia.Text = "Olympia"
        '
        'menOpera
        '
        Me.menOpera.Name = "menOpera"
        Me.menOpera.Size = New System.Drawing.Size(117, 22)
        Me.menOpera.Tag = "4"
        Me.menOpera.Text = "Opera"
        '
        'menWavebreaker
        '
        Me.menWavebreaker.Name = "menWavebreaker"
        Me.menWavebreaker.Size = New System.Drawing.Size(117, 22)
        Me.menWavebreaker.Tag = "5"
        Me.menWavebreaker.Text = "Wavebreaker"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(114, 6)
        '
        'menOriginal
        '
        Me.menOriginal.Name = "menOriginal"
        Me.menOriginal.Size = New System.Drawing.Size(117, 22)
        Me.menOriginal.Text = "Originalbild"
        '
        'menSpecials
        '
        Me.menSpecials.Name = "menSpecials"
        Me.menSpecials.Size = New System.Drawing.Size(117, 22)
        Me.menSpecials.Text = "Specials"
        '
        'frmAnmeldung
        '
        Me.AcceptButton = Me.btnAnmelden
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(413, 578)
        Me.ContextMenuStrip = Me.menAnmeldebild
        Me.Controls.Add(Me.txtBenutzer)
        Me.Controls.Add(Me.txtKennwort)
        Me.Controls.Add(Me.btnAnmelden)
        Me.Controls.Add(Me.cbxUmgebung)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.lblStatus)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(429, 617)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(429, 617)
        Me.Name = "frmAnmeldung"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AIS Version X"
        Me.menAnmeldebild.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBenutzer As System.Windows.Forms.TextBox
    Friend WithEvents txtKennwort As System.Windows.Forms.TextBox
    Friend WithEvents btnAnmelden As System.Windows.Forms.Button
    Friend WithEvents cbxUmgebung As System.Windows.Forms.ComboBox
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents C1SuperTooltip As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents menAnmeldebild As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menSunmarin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menSunflair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menOlympia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menOpera As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menOriginal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menSpecials As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menWavebreaker As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
