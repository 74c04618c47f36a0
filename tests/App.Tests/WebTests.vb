''' <summary>The web material search, served by .ci/test on 127.0.0.1:8089 against the SQL Server stand-in.</summary>
Public Class WebTests

    <Fact>
    Public Sub LaminatePageListsTheSeededLaminates()
        Using client As New System.Net.WebClient()
            Dim html As String = client.DownloadString("http://127.0.0.1:8089/laminate.aspx")
            Assert.Contains("LAM-0001", html)
            Assert.Contains("LAM-0003", html)
        End Using
    End Sub

End Class
