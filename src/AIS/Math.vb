' Numeric helpers: extreme values over 1-based Single arrays, a linear search for the first
' element meeting a comparison, a 3×3 matrix of angle sines and cosines written into FOC.RM, and
' hyperbolic functions built from Exp.
Imports System.Math
Namespace AIS
Public Class Math
    Public Function Max(ByVal Values() As Single, _
                        ByVal ND As Double) As Double

        Dim I As Integer
        ' Scans indices 1 through CInt(ND), so index 0 is ignored and ND must not exceed the
        ' array's upper bound; Min uses the same range.
        Max = Values(1)
        For I = 1 To CInt(ND)
            If Max < Values(I) Then
                Max = Values(I)
            End If
        Next I
    End Function
    Public Function Min(ByVal Values() As Single, _
                        ByVal ND As Double) As Double

        Dim I As Integer
        Min = Values(1)
        For I = 1 To CInt(ND)
            If Min > Values(I) Then
                Min = Values(I)
            End If
        Next I

    End Function

    Public Function Find(ByVal WLine() As Single, _
                         ByVal Str As String, _
                         ByVal WFM As Double) As Integer

        Dim NP As Integer

        Dim N As Integer
        ' N starts at 1, and reaching Length ends the scan before WLine(Length) is read, so Length
        ' is returned when no element matches.
        NP = WLine.Length
        N = 0
        Do While True
            N = N + 1
            If N = NP Then
                Exit Do
            End If
            ' Str selects the stop rule: lt stops at the first value above WFM, gt at the first
            ' below, and = at an exact match; any other Str returns 1.
            If Str = "lt" Then
                If WLine(N) > WFM Then
                    Exit Do
                End If
            ElseIf Str = "gt" Then
                If WLine(N) < WFM Then
                    Exit Do
                End If
            ElseIf Str = "=" Then
                If WLine(N) = WFM Then
                    Exit Do
                End If
            Else
                Exit Do
            End If

        Loop
        Find = N

    End Function

    ' mod nay dung de tinh toa do giao luc
    Public Sub MatrixBuild(ByVal X As Double, _
                        ByVal Y As Double, _
                        ByVal Z As Double)
        Dim R, J, T, CY, SZ, CZ As Object
        R = Sin(X)
        J = Cos(X)
        T = Sin(Y)
        CY = Cos(Y)
        SZ = Sin(Z)
        CZ = Cos(Z)
        ' Entries combine the sines and cosines of the three angles, in radians, into the shared
        ' FOC.RM array; the last row depends only on X and Y.
        FOC.RM(0, 0) = CZ * CY
        FOC.RM(0, 1) = CZ * -T * -R + SZ * J
        FOC.RM(0, 2) = CZ * -T * J + SZ * R
        FOC.RM(1, 0) = -SZ * CY
        FOC.RM(1, 1) = -SZ * -T * -R + CZ * J
        FOC.RM(1, 2) = -SZ * -T * J + CZ * R
        FOC.RM(2, 0) = T
        FOC.RM(2, 1) = CY * -R
        FOC.RM(2, 2) = CY * J
End Sub

Public Function atan(ByVal p As Double) As Double
    atan = System.Math.Atan(p)

End Function
Public Function sinh(ByVal p As Double) As Double
    sinh = (Exp(p) - Exp(-p)) / 2
End Function

Public Function cosh(ByVal p As Double) As Double
    cosh = (Exp(p) + Exp(-p)) / 2
End Function

Public Function tanh(ByVal p As Double) As Double
    Dim a As Double
    Dim b As Double
    ' Each exponential is computed once and reused in both the numerator and the denominator.
    a = Exp(p)
    b = Exp(-p)
    tanh = (a - b) / (a + b)
End Function
End Class
End Namespace
