' Draws axis lines with a caller's pen: XAxes runs horizontally from x 0 to s at height f, and
' YAxes runs vertically at x s.
Namespace AIS
Public Class MainAxes

    Sub XAxes(ByVal g As Drawing.Graphics, ByVal Pen As System.Drawing.Pen, ByVal s As Single, ByVal f As Single)
        g.DrawLine(Pen, 0, f, s, f)

    End Sub
    Sub YAxes(ByVal g As Drawing.Graphics, ByVal Pen As System.Drawing.Pen, ByVal s As Single, ByVal f As Single)
        g.DrawLine(Pen, s, 0, s, f)

    End Sub

End Class
End Namespace
