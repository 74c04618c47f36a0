' AISUtils, the part the statistics need: the parcel tracking link (ctlS_Lieferungen, ctlKD_Lieferung).
' Written from the callers in the program's own files.
Namespace AIS

Partial Module AISUtils

    ''' <summary>
    ''' The carrier's online proof of delivery for a parcel (PAKET.PAVAN = carrier, PAPAK = parcel number);
    ''' "" when the carrier offers none.
    ''' </summary>
    Public Function get_Trackinglink(ByVal Versandart As Integer, ByVal PaketNr As String, ByVal Land As String, ByVal Plz As String) As String
        Select Case Versandart
            Case 1 ' DHL
                Return "https://www.dhl.de/de/privatkunden/pakete-empfangen/verfolgen.html?piececode=" & Uri.EscapeDataString(Trim(PaketNr))
            Case Else
                Return ""
        End Select
    End Function

End Module
End Namespace
