Namespace AIS
''' <summary>
''' Draws a connected line of N segments through the points (s(i), f(i)) on g, using a width-2 pen
''' in the given colour.
''' </summary>
Public Class DrawLine
    Public Sub DrawLine(ByVal g, ByVal p, ByVal Warna, ByVal N, ByVal s, ByVal f)
        Dim Pen As System.Drawing.Pen
        Dim SolidBrush1 As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(Warna)
        Pen = New System.Drawing.Pen(SolidBrush1)
        Pen.Width = 2
        ' s and f need at least N+1 entries, and N below 1 draws nothing; for example, N = 2 joins
        ' point 0 to 1 and point 1 to 2.
        For I = 1 To N
            g.DrawLine(Pen, s(I - 1), f(I - 1), s(I), f(I))

        Next
        Pen.Dispose()
        SolidBrush1.Dispose()
    End Sub

End Class
End Namespace
