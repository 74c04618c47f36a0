' Plain data holder with no logic: two integers, several text fields and the two Decimal values
' LAT and LNG, which stay zero until set.
Namespace AIS
Public Class ClsKunde
    Public Property KDN As Integer
    Public Property PBR As Integer
    Public Property NAM As String
    Public Property NAM2 As String
    Public Property NAM3 As String
    Public Property STR As String
    Public Property LND As String
    Public Property PLZ As String
    Public Property ORT As String
    Public Property LAT As decimal
    Public Property LNG As decimal
End Class
End Namespace
