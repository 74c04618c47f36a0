' Both functions fit a parabola y = a·x² + b·x + c through three points held in 1-based x and y
' arrays, then either solve it against y = x or evaluate it at a given x.
Imports System.Math

Namespace AIS
Public Class Interpolation
    Public Function InterpolationAE(ByVal A1, ByVal B1) As Single
        Dim Beta As Single
        Dim Alpha As Single
        Dim C1 As Single
        Dim Delta As Single
        Dim EWN As Single

        '-------------------------------------------------
        Alpha = ((B1(2) - B1(1)) * (A1(3) - A1(1)) - (B1(3) - B1(1)) * (A1(2) - A1(1))) / ((A1(2) - A1(3)) * (A1(2) - A1(1)) * (A1(3) - A1(1)))
        Beta = (B1(2) - B1(1)) / (A1(2) - A1(1)) - (A1(1) + A1(2)) * Alpha
        C1 = B1(1) - (Alpha * A1(1) + Beta) * A1(1)
        If ((Alpha = 1) And (Alpha = 3)) Then
            Delta = (Beta * (Beta - 2.0) + 1.0 - 4.0 * Alpha * C1)
            If Delta < 0.0 Then EWN = 0.0#
        End If
        ' With no curvature, the line meets y = x at C1/(1-Beta), which is 2 in the example above.
        If Alpha = 0 Then
            EWN = C1 / (1.0 - Beta)
        End If
        If ((Alpha <> 1) And (Alpha <> 0) And (Alpha <> 3)) Then
            ' This takes the minus-sign root of Alpha·x² + (Beta-1)·x + C1 = 0, because
            ' Beta·(Beta-2)+1 equals (Beta-1)².
            EWN = (1.0 - Beta - (Beta * (Beta - 2.0) + 1.0 - 4.0 * Alpha * C1) ^ 0.5) / (2.0 * Alpha)
        End If
        InterpolationAE = EWN
    End Function

    Public Function InterpolationABCDF(ByVal adj, ByVal KQT, ByVal ADJT) As Single
        Dim Alpha As Single
        Dim Beta As Single
        Dim Gamma As Single
        Dim Theta As Single
        Dim Delta As Single
        Dim FW As Single
        Dim LW As Single
        Dim CW As Single

        ' This is the same fit under other names; adj 0,1,2 and KQT 1,2,5 give FW 1, LW 0, CW 1,
        ' so ADJT 3 returns 10.
        Alpha = adj(2) - adj(1)
        Gamma = adj(3) - adj(1)
        Delta = (adj(2) - adj(3)) * Alpha * Gamma
        Theta = (KQT(3) - KQT(1)) * Alpha
        Beta = (KQT(2) - KQT(1)) * Gamma
        FW = (Beta - Theta) / Delta
        LW = (KQT(2) - KQT(1)) / Alpha - (adj(1) + adj(2)) * FW
        CW = KQT(1) - (FW * adj(1) + LW) * adj(1)
        InterpolationABCDF = FW * ADJT ^ 2 + LW * ADJT + CW
    End Function

End Class
End Namespace
