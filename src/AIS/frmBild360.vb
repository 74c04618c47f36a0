' Shows an article's view in an embedded browser and restores and saves the window's placement
' through LayoutSettings. showArtikel picks a local index.html under _Pfad360 when that folder
' exists, otherwise a remote address, and also stores the article's jpg path in strPfadBild. When
' loading finishes with HTTP 404, WebView1_LoadCompleted loads that jpg instead, so showArtikel
' must have run before the load completes.
Imports EO.WebBrowser

Namespace AIS
Public Class frmBild360

    Public BildSAI, BildPBR, BildART As String
    Private strPfadBild As String

    Public Sub btSchliessen_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Public Sub frmBild_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowInTaskbar = False
        ControlBox = True
        TopMost = True

        Me.Location = New System.Drawing.Point(LayoutSettings().Ext360PosX, LayoutSettings().Ext360PosY)
        Me.Size = New System.Drawing.Size(LayoutSettings().Ext360Width, LayoutSettings().Ext360Height)
        Me.WindowState = LayoutSettings().Ext360State
    End Sub

    Public Sub frmBild360_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' When the window is maximized or minimized, RestoreBounds is saved so that the next Load
        ' restores the normal size and position, not the maximized or minimized ones.
        Dim rcBounds As System.Drawing.Rectangle = If(Me.WindowState = System.Windows.Forms.FormWindowState.Normal, Me.Bounds, Me.RestoreBounds)
        LayoutSettings().Ext360PosX = rcBounds.X
        LayoutSettings().Ext360PosY = rcBounds.Y
        LayoutSettings().Ext360Height = rcBounds.Height
        LayoutSettings().Ext360Width = rcBounds.Width
        LayoutSettings().Ext360State = Me.WindowState
    End Sub

    Public Sub showArtikel(ByVal SAI As Integer, ByVal PBR As Integer, ByVal ART As Integer)
        Me.lblART.Text = ART.ToString
        

        ' For SAI=12, PBR=3, ART=456 this gives _PfadBilder + "12\3\456.jpg".
        strPfadBild = _PfadBilder + SAI.ToString + "\" + PBR.ToString + "\" + ART.ToString + ".jpg"

        Dim strURL360 As String
        ' The local folder is keyed only by SAI and ART, so PBR plays no part in this choice.
        If My.Computer.FileSystem.DirectoryExists(_Pfad360 + SAI.ToString + "/" + ART.ToString) Then
            strURL360 = "file:///" + _Pfad360 + SAI.ToString + "/" + ART.ToString + "/index.html"
        Else
            strURL360 = "https://360.bildserver.example/" + SAI.ToString + "/" + ART.ToString
        End If

        WebView1.Url = strURL360

    End Sub

    Public Sub WebView1_LoadCompleted(sender As Object, e As LoadCompletedEventArgs) Handles WebView1.LoadCompleted
        ' Only a 404 triggers the fallback to the local jpg; other failures leave the page as it
        ' loaded.
        If e.HttpStatusCode = 404 Then
            WebView1.LoadUrl("file:///" + strPfadBild)
        End If
    End Sub
End Class
End Namespace
