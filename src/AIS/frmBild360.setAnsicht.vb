Namespace AIS
Partial Public Class frmBild360

    ''' <summary>Turns the 360° view of the shown article: the viewer page gets the view as its anchor (Front, Left, Right, Rear, Side, Rotate, ZoomIn, ZoomOut).</summary>
    Public Sub setAnsicht(ByVal Ansicht As String)
        If String.IsNullOrEmpty(WebView1.Url) Then Exit Sub
        Dim url As String = WebView1.Url
        If url.Contains("#") Then url = url.Substring(0, url.IndexOf("#"))
        WebView1.Url = url & "#" & Ansicht.ToLower
    End Sub

End Class
End Namespace
