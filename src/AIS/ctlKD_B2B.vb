Namespace AIS
''' <summary>Customer tab "B2B": shows the customer's page in the B2B shop in the browser view.</summary>
Public Class ctlKD_B2B
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents WebControl1 As EO.WinForm.WebControl
    Friend WithEvents WebView1 As EO.WebBrowser.WebView

    Public Sub init()
        WebView1 = New EO.WebBrowser.WebView()
        WebControl1 = New EO.WinForm.WebControl()
        WebControl1.Dock = DockStyle.Fill
        WebControl1.WebView = WebView1
        Controls.Add(WebControl1)
    End Sub

    Public Sub fill(URL As String)
        WebView1.Url = URL
    End Sub
End Class
End Namespace
