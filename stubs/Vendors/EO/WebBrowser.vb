' Stand-in for EO.WebBrowser (the vendor's embedded browser can't be had here): only the members the program calls.
Namespace EO.WebBrowser
    Public NotInheritable Class Runtime
        Private Shared ReadOnly _licenses As New List(Of String)
        ''' <summary>Keeps the licence key the program hands over; the stand-in checks nothing.</summary>
        Public Shared Sub AddLicense(ByVal key As String)
            _licenses.Add(key)
        End Sub
    End Class
End Namespace
