Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmProgress
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProgress))
    Me.ctlProgress = New DevExpress.XtraEditors.ProgressBarControl()
    Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
    Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
    CType(Me.ctlProgress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'ctlProgress
    '
    Me.ctlProgress.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ctlProgress.Location = New System.Drawing.Point(0, 0)
    Me.ctlProgress.Name = "ctlProgress"
    Me.ctlProgress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ctlProgress.Properties.ShowTitle = True
    Me.ctlProgress.Size = New System.Drawing.Size(484, 64)
    Me.ctlProgress.TabIndex = 0
    '
    'btnCancel
    '
    Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.btnCancel.ImageOptions.Image = CType(resources.GetObject("btnCancel.ImageOptions.Image"), System.Drawing.Image)
    Me.btnCancel.Location = New System.Drawing.Point(462, 0)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(22, 20)
    Me.btnCancel.TabIndex = 1
    '
    'lblStatus
    '
    Me.lblStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblStatus.Location = New System.Drawing.Point(12, 5)
    Me.lblStatus.Name = "lblStatus"
    Me.lblStatus.Size = New System.Drawing.Size(443, 54)
    Me.lblStatus.TabIndex = 2
    Me.lblStatus.Text = "Status"
    '
    'frmProgress
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(484, 64)
    Me.ControlBox = False
    Me.Controls.Add(Me.lblStatus)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.ctlProgress)
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(500, 80)
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(500, 80)
    Me.Name = "frmProgress"
    Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.TopMost = True
    CType(Me.ctlProgress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents ctlProgress As DevExpress.XtraEditors.ProgressBarControl
  Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
