' Shows a screen capture in a picture box at the placement saved in LayoutSettings. Clicking the
' picture stops frmAIS.timerScreenShot and hides the form.
Namespace AIS
Public Class frmScreenShot

  Public Sub frmScreenShot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ShowInTaskbar = False
    ControlBox = False
    TopMost = True

    Me.Location = New System.Drawing.Point(LayoutSettings().ExtSERPosX, LayoutSettings().ExtSERPosY)
    Me.Size = New System.Drawing.Size(LayoutSettings().ExtSERWidth, LayoutSettings().ExtSERHeight)
    Me.WindowState = LayoutSettings().ExtSERState
  End Sub

  Public Sub CaptureScreen(ByVal width As Integer, ByVal Height As Integer)

    Dim bit As Bitmap = New Bitmap(width, Height)
    Dim g As Graphics = Graphics.FromImage(bit)
    ' Copies the area from screen coordinate 0,0 at the bitmap's size. For example, 800 and 600
    ' capture the screen's top-left 800x600 pixels.
    g.CopyFromScreen(0, 0, 0, 0, bit.Size)
    g.Dispose()

    pbxScreen.Image = bit
  End Sub

  Public Sub pbxScreen_Click(sender As Object, e As EventArgs) Handles pbxScreen.Click

    frmAIS.timerScreenShot.Stop()
    frmAIS.timerScreenShot.Enabled = False

    Hide()
  End Sub
End Class
End Namespace
