Namespace AIS
Partial Public Module AISUtils

    ''' <summary>
    ''' The address of the online catalogues (ctlOnline adds season and brand): the ini setting
    ''' URLOnlineKataloge of the Anwendung row when it is there and filled, else the catalogue
    ''' server's address.
    ''' </summary>
    Public Function get_URLOnlineKataloge() As String
        Dim url As String = ini_Text("URLOnlineKataloge", "http://www.catalogs.example/onlinekataloge/")
        If Not url.EndsWith("/") Then url &= "/"
        Return url
    End Function

End Module
End Namespace
