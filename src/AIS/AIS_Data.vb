' Holds AIS_System, an integer No plus arrays of receive dates and times, MMSI strings and Single
' values, as one shared module-level instance, AIS; each array is Nothing until ReDim'd.
Namespace AIS
Module AIS_Data
    Public Structure AIS_System
        Dim No As Integer
        Dim RevDate() As DateTime
        Dim RevTime() As TimeSpan
        Dim ID() As Single
        Dim MMSI() As String
        Dim NS() As Single
        Dim TOR() As Single
        Dim SOG() As Single
        Dim PA() As Single
        Dim Latitude() As Single
        Dim Longitude() As Single
        Dim COG() As Single
        Dim Heading() As Single
        Dim TStamp() As Single
    End Structure

    Public AIS As AIS_System
End Module
End Namespace
