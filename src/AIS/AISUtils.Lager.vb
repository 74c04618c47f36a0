Namespace AIS
Partial Public Module AISUtils

    ''' <summary>
    ''' The address of the online catalogues (ctlOnline adds season and brand): the ini setting
    ''' URLOnlineKataloge of the Anwendung row when it is there and filled, else the catalogue
    ''' server's address.
    ''' </summary>
    Public Function get_URLOnlineKataloge() As String
        Dim url As String = "http://www.catalogs.example/onlinekataloge/"
        If dsIniDaten.Anwendung.Columns.Contains("URLOnlineKataloge") Then
            Dim v As Object = AnwendungsSettings("URLOnlineKataloge")
            If Not IsDBNull(v) AndAlso CStr(v).Trim <> "" Then url = CStr(v).Trim
        End If
        If Not url.EndsWith("/") Then url &= "/"
        Return url
    End Function

End Module
End Namespace
