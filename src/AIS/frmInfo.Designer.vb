Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfo))
        Me.lblprogramm = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblcopyright = New System.Windows.Forms.Label()
        Me.btnSysInfo = New System.Windows.Forms.Button()
        Me.pbxAIS = New System.Windows.Forms.PictureBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnRemote = New System.Windows.Forms.Button()
        CType(Me.pbxAIS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblprogramm
        '
        Me.lblprogramm.Location = New System.Drawing.Point(9, 53)
        Me.lblprogramm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblprogramm.Name = "lblprogramm"
        Me.lblprogramm.Size = New System.Drawing.Size(319, 25)
        Me.lblprogramm.TabIndex = 11
        Me.lblprogramm.Text = "Aussendienst - Informations - System"
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(9, 113)
        Me.lblVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(319, 26)
        Me.lblVersion.TabIndex = 10
        Me.lblVersion.Text = "Version x.x"
        '
        'lblcopyright
        '
        Me.lblcopyright.Location = New System.Drawing.Point(9, 75)
        Me.lblcopyright.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcopyright.Name = "lblcopyright"
        Me.lblcopyright.Size = New System.Drawing.Size(319, 26)
        Me.lblcopyright.TabIndex = 9
        Me.lblcopyright.Text = "Copyright © 2002-20xx  Max Muster"
        '
        'btnSysInfo
        '
        Me.btnSysInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSysInfo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSysInfo.Location = New System.Drawing.Point(337, 53)
        Me.btnSysInfo.Name = "btnSysInfo"
        Me.btnSysInfo.Size = New System.Drawing.Size(106, 38)
        Me.btnSysInfo.TabIndex = 14
        Me.btnSysInfo.Text = "Systeminfo"
        '
        'pbxAIS
        '
        Me.pbxAIS.Image = CType(resources.GetObject("pbxAIS.Image"), System.Drawing.Image)
        Me.pbxAIS.Location = New System.Drawing.Point(12, 3)
        Me.pbxAIS.Name = "pbxAIS"
        Me.pbxAIS.Size = New System.Drawing.Size(38, 38)
        Me.pbxAIS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxAIS.TabIndex = 13
        Me.pbxAIS.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Location = New System.Drawing.Point(337, 114)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(106, 33)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "OK"
        '
        'btnRemote
        '
        Me.btnRemote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemote.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnRemote.Location = New System.Drawing.Point(337, 8)
        Me.btnRemote.Name = "btnRemote"
        Me.btnRemote.Size = New System.Drawing.Size(106, 38)
        Me.btnRemote.TabIndex = 14
        Me.btnRemote.Text = "Unterstützung"
        '
        'frmInfo
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(455, 156)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnRemote)
        Me.Controls.Add(Me.btnSysInfo)
        Me.Controls.Add(Me.pbxAIS)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblprogramm)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblcopyright)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmInfo"
        Me.Opacity = 0.85R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        CType(Me.pbxAIS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblprogramm As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblcopyright As System.Windows.Forms.Label
    Friend WithEvents btnSysInfo As System.Windows.Forms.Button
    Friend WithEvents pbxAIS As System.Windows.Forms.PictureBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnRemote As Button
End Class
End Namespace
