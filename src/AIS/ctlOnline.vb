' Hosts web views that show online catalogues per season, one tab per catalogue, with a season
' picker that feeds the address. init fills the picker from the database and then selects a start
' tab. The page-change handler loads a tab's address only the first time that tab is shown. The
' picker handler reloads only the visible tab. Pop-up requests are sent to an outside browser
' instead of opening inside the control.
Imports DevExpress.XtraTab

Namespace AIS
Public Class ctlOnline

#Region "CONST"

    Public Titel As String

#End Region ' CONST

#Region "Initialisierung"

    Public Sub init()

        Me.Visible = False
        Me.Dock = DockStyle.Fill

        set_sprache()

        ' Takes each season from SAISON2 whose SASAI is not below the smallest SASAIVJ in SAISON,
        ' newest first, so the first item is the latest season.
        sqlcmd.CommandText = "select SASAI,SABEZ from SAISON2 " & _
                             "where SASAI>=(select min(SASAIVJ) from SAISON) " & _
                             "order by SASAI desc"
        reader = sqlcmd.ExecuteReader()
        cbxSAI.Items.Clear()
        While reader.Read
            ' Items read "SASAI - SABEZ", with two long label phrases shortened so the picker
            ' stays narrow.
            cbxSAI.Items.Add(Dbget("SASAI").ToString & " - " & Dbget("SABEZ").ToString.Trim.Replace("Trendkollektion", "Trend").Replace("Frühjahr/Sommer", "FS"))
        End While
        reader.Close()
        setLast_SAI(cbxSAI)

        ' When the setting is 62, FindString does a prefix match and selects the first item
        ' starting with "61". If nothing matches, the choice made by setLast_SAI stays.
        If AnwendungsSettings.SAI = 62 Then
            Try
                Dim i As Integer = cbxSAI.FindString("61")
                If i <> -1 Then
                    cbxSAI.SelectedIndex = i
                End If
            Catch
            End Try
        End If

        ' Formate auf Hauptpage übertragen
        ChangeColor()

        ' The start tab is chosen last, after the season is selected. A page change then builds
        ' its address from that season rather than from an empty picker.
        XtraTabControl1.SelectedTabPage = XtraTabPage2

    End Sub

    Public Sub set_sprache()

        Me.Titel = sprache("Online") & " " & sprache("Kataloge")

    End Sub

    Public Sub finish()

    End Sub


    Public Sub ChangeColor()

        Me.BackColor = _Backcolor

    End Sub

#End Region ' Initialisierung

    Public Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged

        ' Tabs are told apart by name, and each tab maps to one web view and one path segment. A
        ' view whose Url is already set keeps its page, so switching back to a tab does not reload
        ' it.
        If XtraTabControl1.SelectedTabPage.Name = XtraTabPage1.Name Then
            If WebView1.Url = "" Then _
                WebView1.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Elrolor/"
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage2.Name Then
            If WebView2.Url = "" Then _
                WebView2.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Solrinia/"
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage3.Name Then
            If WebView3.Url = "" Then _
                WebView3.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Olympia/"
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage5.Name Then
            If WebView5.Url = "" Then _
                WebView5.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Wavebreaker/"
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage6.Name Then
            If WebView6.Url = "" Then _
                WebView6.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Solrinia/CUYL/"
        End If

    End Sub

    Public Sub cbxSAI_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbxSAI.SelectedIndexChanged

        ' Only the visible tab follows a new season. Tabs loaded earlier keep their old season
        ' until the season is changed again while they are shown.
        If XtraTabControl1.SelectedTabPage.Name = XtraTabPage1.Name Then
            WebView1.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Elrolor/"
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage2.Name Then
            WebView2.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Solrinia/"
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage3.Name Then
            WebView3.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Olympia/"
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage5.Name Then
            WebView5.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Wavebreaker/"
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage6.Name Then
            WebView6.Url = get_URLOnlineKataloge() + Val(cbxSAI.Text).ToString + "/Solrinia/CUYL/"
        End If

    End Sub

    Public Sub btnBrowser_Click(sender As Object, e As EventArgs) Handles btnBrowser.Click

        Dim webLnk As String = ""

        ' If no listed tab is selected, webLnk stays empty and is still passed on.
        If XtraTabControl1.SelectedTabPage.Name = XtraTabPage1.Name Then
            webLnk = WebView1.Url
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage2.Name Then
            webLnk = WebView2.Url
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage3.Name Then
            webLnk = WebView3.Url
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage5.Name Then
            webLnk = WebView5.Url
        ElseIf XtraTabControl1.SelectedTabPage.Name = XtraTabPage6.Name Then
            webLnk = WebView6.Url
        End If

        Try
            start_Process(webLnk, Nothing)
        Catch ex As Exception
            MsgBox("Fehler beim Öffnen des Internet-Browsers aufgetreten!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, sprache("Fehler"))
        End Try

    End Sub

    Public Sub WebView_NewWindow(sender As Object, e As EO.WebBrowser.NewWindowEventArgs) Handles WebView1.NewWindow, WebView2.NewWindow, WebView3.NewWindow, WebView4.NewWindow, WebView5.NewWindow, WebView6.NewWindow

        Try
            Dim targetUri As Uri = Nothing
            ' Only absolute http or https targets reach start_Process; any other target is dropped
            ' silently.
            If Uri.TryCreate(e.TargetUrl, UriKind.Absolute, targetUri) AndAlso _
               (targetUri.Scheme = Uri.UriSchemeHttp OrElse targetUri.Scheme = Uri.UriSchemeHttps) Then
                start_Process(e.TargetUrl, Nothing)
            End If
        Catch ex As Exception
            MsgBox("Fehler beim Öffnen des Internet-Browsers aufgetreten!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, sprache("Fehler"))
        End Try
        ' The request is refused after the try block, so the pop-up never opens inside the
        ' control, even when starting the outside browser failed.
        e.Accepted = False

    End Sub

End Class
End Namespace
