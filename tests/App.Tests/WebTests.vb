''' <summary>The web material search, served by .ci/test on 127.0.0.1:8089 against the SQL Server stand-in.</summary>
Public Class WebTests

    <Fact>
    Public Sub LaminatePageListsTheSeededLaminatesAPageAtATime()
        Using client As New System.Net.WebClient()
            Dim html As String = client.DownloadString("http://127.0.0.1:8089/laminate.aspx")
            ' 13 seeded laminates, 10 a page, highest part number first.
            Assert.Contains("LAM-0013", html)
            Assert.Contains("LAM-0004", html)
            Assert.DoesNotContain("LAM-0003", html)
            Assert.Contains("Page 1 of 2", html)
        End Using
    End Sub

End Class
