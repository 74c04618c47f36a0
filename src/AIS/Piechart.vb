' Draws a pie chart on a late-bound surface, where each percentage becomes a wedge that starts
' where the previous one ended.
Namespace AIS
Public Class Piechart
    Public Sub FillCircle(ByVal Percents As Object, ByVal Colors As Object, ByVal Surface As Object, ByVal Location As Object, ByVal Piesize As Object)

        Dim total As Integer = 0
        For Each element As Integer In Percents
            total += element
        Next

        Dim red As Integer = 0

        For i As Integer = 0 To Percents.Length - 1
            Using sliceBrush As New SolidBrush(Colors(i))
                ' Degrees are percent times 3.6, so {25, 75} gives wedges from 0 to 90 and from 90
                ' to 360.
                Surface.FillPie(sliceBrush, New Rectangle(Location, Piesize), CSng(red * 360 / 100), CSng(Percents(i) * 360 / 100))
            End Using
            red += Percents(i)
        Next

    End Sub
End Class
End Namespace
