Namespace AIS
''' <summary>
''' Plain data holder with two integer fields and one string, and no logic.
''' </summary>
Public Class ClsArtikel
    Public Property ART As Integer
    Public Property PBR As Integer
    Public Property BEZ As String
End Class
End Namespace
