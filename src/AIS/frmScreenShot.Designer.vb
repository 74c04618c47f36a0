Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmScreenShot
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
    Me.pbxScreen = New System.Windows.Forms.PictureBox()
    CType(Me.pbxScreen, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'pbxScreen
    '
    Me.pbxScreen.Dock = System.Windows.Forms.DockStyle.Fill
    Me.pbxScreen.Location = New System.Drawing.Point(0, 0)
    Me.pbxScreen.Name = "pbxScreen"
    Me.pbxScreen.Size = New System.Drawing.Size(800, 450)
    Me.pbxScreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.pbxScreen.TabIndex = 0
    Me.pbxScreen.TabStop = False
    '
    'frmScreenShot
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(800, 450)
    Me.ControlBox = False
    Me.Controls.Add(Me.pbxScreen)
    Me.Name = "frmScreenShot"
    Me.ShowInTaskbar = False
    Me.TopMost = True
    CType(Me.pbxScreen, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents pbxScreen As System.Windows.Forms.PictureBox
End Class
End Namespace
