' The engineering program's shared data module FOC, written from its callers: the rotation matrix that
' AIS.Math.MatrixBuild fills and RotatePoint reads, the 3-D points of the pipe (or hull) drawing, and the
' hull sizes the B_Spline resamplers read and write. It stands in the global namespace so that both the
' form (namespace PRIDALIN) and the helper classes (namespace AIS) see it.
Public Module FOC

    ''' <summary>A rotated point.</summary>
    Public Structure TDPoint
        Public X As Double
        Public Y As Double
        Public Z As Double
    End Structure

    ''' <summary>Points indexed (type, layer or section, station or line, point); sized by ReDim.</summary>
    Public Structure Points
        Public x(,,,) As Single
        Public y(,,,) As Single
        Public z(,,,) As Single
    End Structure

    Public Structure Dimensions
        Public LPP As Single
        Public Beam As Single
    End Structure

    ''' <summary>Rotation (columns 0-2) and translation (column 3), rows X, Y, Z.</summary>
    Public RM(2, 3) As Double
    Public Point1 As Points
    Public Ship_Dimensions As Dimensions

    ''' <summary>Highest type index the drawing loops run to (the pipe drawing has the one type 0).</summary>
    Public No_Type As Integer
    Public Type_Section() As String
    Public No_Section() As Integer
    Public No_Lines(,) As Integer
    Public No_Points(,,) As Integer
    Public Y_Mesh As Integer

End Module
