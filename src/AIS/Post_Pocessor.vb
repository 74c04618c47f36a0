' Declares Diff_Post_Process, grouping Double and Complex arrays of three or fewer dimensions, a
' Double array and a mode string, shared as the single instance Diff_PP.
Imports System.Numerics

Namespace AIS
Module Post_Pocessor
    Public Structure Diff_Post_Process
        Dim AddMass(,,) As Double
        Dim DampCoef(,,) As Double
        Dim ForceTot(,) As Complex
        Dim MotRAO(,) As Complex
        Dim PresDist(,,) As Complex
        Dim WaveLgt() As Double
        Dim MODETYPE As String
    End Structure

    Public Diff_PP As Diff_Post_Process
End Module
End Namespace
