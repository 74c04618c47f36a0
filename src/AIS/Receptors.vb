' Declares Distributions, String arrays NO and Areas plus Double Longitude and Latitude arrays,
' shared as Receptor.
Namespace AIS
Module Receptors
    Public Structure Distributions
        Dim NO() As String
        Dim Areas() As String
        Dim Longitude() As Double
        Dim Latitude() As Double
    End Structure

    Public Receptor As Distributions
End Module
End Namespace
