Namespace AIS
Module Ships
    ''' <summary>
    ''' MMSI is a String here, as in Detail, so copying between the two needs no conversion.
    ''' </summary>
    Public Structure Kapals
        Dim No As Integer
        Dim Name_Ship() As String
        Dim MMSI() As String
        Dim IMO() As String
        Dim Call_Sign() As String
        Dim Type_Ship() As String
        Dim Code_Ship() As String
        Dim Year_Built() As String
        Dim Flag() As String
        Dim Web() As String
        Dim GT() As Double
        Dim length() As Double
        Dim Bredth() As Double
        Dim Draft() As Double
        Dim Deadweight() As Double
        Dim OpMode() As String
        Dim longs() As Double
        Dim lats() As Double
    End Structure

    ''' <summary>
    ''' A single shared instance for the whole program.
    ''' </summary>
    Public Database As Kapals
End Module
End Namespace
