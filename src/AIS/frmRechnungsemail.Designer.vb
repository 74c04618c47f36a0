Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRechnungsemail
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRechnungsemail))
        Me.txtRCHEMAIL = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblRCHEMAIL = New System.Windows.Forms.Label()
        Me.lnkVorschlag = New System.Windows.Forms.LinkLabel()
        Me.lblVorschlag = New System.Windows.Forms.Label()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.SuspendLayout()
        '
        'txtRCHEMAIL
        '
        Me.txtRCHEMAIL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRCHEMAIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRCHEMAIL.Location = New System.Drawing.Point(12, 39)
        Me.txtRCHEMAIL.Name = "txtRCHEMAIL"
        Me.txtRCHEMAIL.Size = New System.Drawing.Size(380, 22)
        Me.txtRCHEMAIL.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(283, 113)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(109, 33)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Abbrechen"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(155, 113)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(109, 33)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Speichern"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblRCHEMAIL
        '
        Me.lblRCHEMAIL.AutoSize = True
        Me.lblRCHEMAIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCHEMAIL.Location = New System.Drawing.Point(12, 15)
        Me.lblRCHEMAIL.Name = "lblRCHEMAIL"
        Me.lblRCHEMAIL.Size = New System.Drawing.Size(276, 16)
        Me.lblRCHEMAIL.TabIndex = 2
        Me.lblRCHEMAIL.Text = "Mailadresse für den PDF Rechnungsversand"
        '
        'lnkVorschlag
        '
        Me.lnkVorschlag.AutoSize = True
        Me.lnkVorschlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkVorschlag.Location = New System.Drawing.Point(83, 69)
        Me.lnkVorschlag.Name = "lnkVorschlag"
        Me.lnkVorschlag.Size = New System.Drawing.Size(150, 16)
        Me.lnkVorschlag.TabIndex = 3
        Me.lnkVorschlag.TabStop = True
        Me.lnkVorschlag.Text = "buchhaltung@beispiel.example"
        Me.C1SuperTooltip1.SetToolTip(Me.lnkVorschlag, resources.GetString("lnkVorschlag.ToolTip"))
        '
        'lblVorschlag
        '
        Me.lblVorschlag.AutoSize = True
        Me.lblVorschlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVorschlag.Location = New System.Drawing.Point(10, 69)
        Me.lblVorschlag.Name = "lblVorschlag"
        Me.lblVorschlag.Size = New System.Drawing.Size(72, 16)
        Me.lblVorschlag.TabIndex = 4
        Me.lblVorschlag.Text = "Vorschlag:"
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.Images.Add(New C1.Win.C1SuperTooltip.ImageEntry("PRIDALIN.ico", CType(resources.GetObject("C1SuperTooltip1.Images"), System.Drawing.Image)))
        '
        'frmRechnungsemail
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(405, 159)
        Me.Controls.Add(Me.lblVorschlag)
        Me.Controls.Add(Me.lnkVorschlag)
        Me.Controls.Add(Me.lblRCHEMAIL)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtRCHEMAIL)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRechnungsemail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rechnungsemail"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtRCHEMAIL As TextBox
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents lblRCHEMAIL As Label
    Friend WithEvents lnkVorschlag As LinkLabel
    Friend WithEvents lblVorschlag As Label
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
End Class
End Namespace
