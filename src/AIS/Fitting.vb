' Fits z = A + B·x + C·x² exactly through three points, with x in row 1 and z in row 2 of
' SelPoint, columns 1 to 3, and returns the coefficients ByRef.
Namespace AIS
Public Class Fitting
    Public Sub Broadening(ByVal SelPoint, ByRef A, ByRef B, ByRef C)
        Dim dX1, dX2, dX3, dsqX1, dsqX2, dsqX3, dX1Z1, dX2Z2, dX1Z1D3, dX2Z2D3 As Single
        '求背景点到逐线的多项式分量:Z<z>=A+BX^2+CX^4
        dX1 = SelPoint(1, 2) - SelPoint(1, 1)
        dX2 = SelPoint(1, 3) - SelPoint(1, 1)
        dsqX1 = SelPoint(1, 2) ^ 2 - SelPoint(1, 1) ^ 2
        dsqX2 = SelPoint(1, 3) ^ 2 - SelPoint(1, 1) ^ 2
        dX1Z1D3 = SelPoint(2, 2) - SelPoint(2, 1)
        dX2Z2D3 = SelPoint(2, 3) - SelPoint(2, 1)
        ' Eliminating B gives C, and the x values must differ; for example, (0,1), (1,2), (2,5)
        ' give C=1, B=0, A=1.
        C = (dX2Z2D3 - dX1Z1D3 * dX2 / dX1) / (dsqX2 - dsqX1 * dX2 / dX1)
        B = (dX1Z1D3 - C * dsqX1) / dX1
        A = SelPoint(2, 1) - B * SelPoint(1, 1) - C * SelPoint(1, 1) ^ 2
    End Sub
End Class
End Namespace
