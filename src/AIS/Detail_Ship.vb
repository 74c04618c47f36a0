' Declares Detail, an integer No plus arrays of ship particulars, dimensions, position, speed and
' web text, and shares one instance, Ships_Detail. Fields declared with Dim in a Structure are
' Public, so any code can read or resize them, and each array is Nothing until ReDim'd.
Imports System.Reflection
Imports System.Drawing.Imaging
Imports System.Reflection.Emit
Imports System.String
Imports System.Threading.Thread

Namespace AIS
Module Detail_Ship
    Public Structure Detail
        Dim No As Integer
        Dim No_Ship() As Integer
        Dim RevDate() As DateTime
        Dim RevTime() As TimeSpan
        Dim Name_Ship() As String
        Dim MMSI() As String
        Dim IMO() As String
        Dim Call_Sign() As String
        Dim Type_Ship() As String
        Dim Code_Ship() As String
        Dim Year_Built() As String
        Dim Flag() As String
        Dim GT() As Double
        Dim length() As Double
        Dim Bredth() As Double
        Dim Draft() As Double
        Dim Deadweight() As Double
        Dim OpMode() As String
        Dim longs() As Double
        Dim lats() As Double
        Dim SOG() As Double
        Dim Web() As String
    End Structure


    Public Ships_Detail As Detail
End Module
End Namespace
