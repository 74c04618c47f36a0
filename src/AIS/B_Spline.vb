' Resamples curves and ship hull grids with cubic splines. Each public routine copies coordinates
' into 1-based arrays and builds a parameter that rises from 0 to 1 along the points. That
' parameter is chord length, vertical or longitudinal travel, or a scaled x value. Each routine
' then calls splin1 once per coordinate with the same parameter, so every coordinate is sampled at
' matching places. splin1 runs csplin first to fill the coefficient matrix, then isplin to
' evaluate it. Water_lines and Station_lines rewrite the shared Point1 grid of hull sections and
' clip results to zero, half the beam and the ship length.
Namespace AIS
Public Class B_Spline
    ''' <summary>
    ''' Looks up the point where the curve through PS reaches x = Target; rows 1 and 2 of PS hold x
    ''' and y in columns 1 to nj_ps. Every entry of dy holds the same parameter, so all ni columns
    ''' of PSOut get the same point. The parameter s must rise strictly for csplin, so PXa must fall
    ''' strictly and PXa(1) must not be zero. PSOut is an array, so writes to its elements reach the
    ''' caller.
    ''' </summary>
    Public Sub BSpline1(ByVal nj_ps, ByVal PS, ByVal ni, ByVal Target, ByVal PSOut)
        Dim i, k
        Dim j, l, n As Integer
        Dim PXa(nj_ps), PYa(nj_ps), XO(ni), YO(ni) As Single
        Dim s(nj_ps), dy(ni) As Single

        j = 0
        For i = 1 To nj_ps
            j = j + 1
            PXa(j) = PS(1, i)
            PYa(j) = PS(2, i)
        Next i
        n = j
        ' Interpolation with respect to length along the B-SPLINE.
        For i = 1 To ni
            ' The Target's share of the drop from PXa(1), on the same scale as s below.
            dy(i) = (PXa(1) - Target) / PXa(1)
        Next i

        ' Example: x values 10, 8, 5 give s = 0, 0.2, 0.5, and Target 6 gives 0.4, inside the
        ' second interval. Because x is linear in s and the end slopes come from polynomials
        ' through the end points, the x spline returns 6 up to rounding.
        For l = 1 To n
            s(l) = (PXa(1) - PXa(l)) / (PXa(1))
        Next l

        ' Both calls share s and dy, so XO(k) and YO(k) are the same place on the curve; if splin1
        ' fails, they stay at the zeros of the fresh arrays.
        splin1(n, s, PXa, ni, dy, XO)
        splin1(n, s, PYa, ni, dy, YO)

        For k = 1 To ni
            PSOut(1, k) = XO(k)
            PSOut(2, k) = YO(k)
        Next k

    End Sub
    ''' <summary>
    ''' Same lookup as BSpline1 for three rows, but with s = x divided by the last x. PXa must
    ''' therefore rise strictly and PXa(n) must not be zero. A Target beyond PXa(n) gives a
    ''' parameter above 1, and isplin then returns the last point.
    ''' </summary>
    Public Sub BSpline2(ByVal nj_ps, ByVal PS, ByVal ni, ByVal Target, ByVal PSOut)
        Dim i, k
        Dim j, l, n As Integer
        Dim PXa(nj_ps), PYa(nj_ps), QXa(nj_ps), XO(ni), YO(ni), QO(ni) As Single
        Dim s(nj_ps), dy(ni) As Single

        j = 0
        For i = 1 To nj_ps
            j = j + 1
            PXa(j) = PS(1, i)
            PYa(j) = PS(2, i)
            QXa(j) = PS(3, i)
        Next i
        n = j
        ' Interpolation with respect to length along the B-SPLINE.
        For i = 1 To ni
            ' Example: x values 2, 4, 8 give s = 0.25, 0.5, 1, and Target 5 gives 0.625, inside
            ' the second interval.
            dy(i) = (Target) / (PXa(n))
        Next i

        For l = 1 To n
            s(l) = (PXa(l)) / (PXa(n))
        Next l


        splin1(n, s, PXa, ni, dy, XO)
        splin1(n, s, PYa, ni, dy, YO)
        splin1(n, s, QXa, ni, dy, QO)

        For k = 1 To ni
            PSOut(1, k) = XO(k)
            PSOut(2, k) = YO(k)
            PSOut(3, k) = QO(k)
        Next k

    End Sub
    ''' <summary>
    ''' Spreads the nj_ps points of PS evenly in the y-z plane, taking ni samples at equal steps of
    ''' the scaled chord length. Only rows 2 and 3, columns 1 to ni, are rewritten. Row 1 and any
    ''' columns past ni keep their old values. The local arrays limit nj_ps and ni to 1000, and ni
    ''' must be at least 2 because ni - 1 is a divisor.
    ''' </summary>
    Public Sub Inter3(ByVal nj_ps, ByVal PS, ByVal ni)
        ' Get Cubic B-SPLINE for a section.

        Dim PostX(1000), PostY(1000), PostZ(1000), d2ydx2(1000), HalfW(1000) As Single
        Dim vS(1000), d2zdx2(1000) As Single
        Dim i, j, l, l1 As Integer
        j = 0
        For i = 1 To nj_ps
            j = j + 1
            PostX(j) = PS(1, i)
            PostY(j) = PS(2, i)
            PostZ(j) = PS(3, i)
        Next i

        l1 = j
        ' Find the relative distance along the section.
        vS(1) = 0.0
        For i = 2 To l1
            ' Row 1 is left out, so points differing only in x add no length; repeated y-z points
            ' give equal parameters, which csplin rejects.
            vS(i) = vS(i - 1) + ((PostY(i) - PostY(i - 1)) ^ 2 + (PostZ(i) - PostZ(i - 1)) ^ 2) ^ 0.5
        Next i

        For i = 1 To l1
            ' vS(l1) is divided last, so every earlier entry uses the full total. If all points
            ' coincide the total is zero, csplin fails and PS receives zeros from the fresh output
            ' arrays.
            If vS(l1) = 0 Then vS(i) = 0
            If vS(l1) <> 0 Then vS(i) = vS(i) / vS(l1)
        Next i

        ' Interpolation with respect to length along the B-SPLINE.

        For i = 1 To ni
            ' Example: ni = 5 gives 0, 0.25, 0.5, 0.75, 1, so the first and last samples fall on
            ' the end points.
            HalfW(i) = (i - 1) / (ni - 1)
        Next i

        splin1(l1, vS, PostY, ni, HalfW, d2ydx2)
        splin1(l1, vS, PostZ, ni, HalfW, d2zdx2)

        For l = 1 To ni
            PS(2, l) = d2ydx2(l)
            PS(3, l) = d2zdx2(l)
        Next l

    End Sub
    ''' <summary>
    ''' Rebuilds each hull section of Point1 as a 30 by 30 grid in two passes. The first pass
    ''' resamples each line by its vertical travel and keeps x, y and z in QY, QZ and QZZ by line
    ''' and sample. The second pass runs across the lines at each sample and writes back to Point1.
    ''' Inputs may hold at most 100 points per line and 100 lines per section, and Point1 must have
    ''' room for 30 of each.
    ''' </summary>
    Public Sub Water_lines()
        Dim i, j, k, l, l1, n, ni As Integer
        Dim PostX(100), PostY(100), PostZ(100), d2ydx2(100), HalfW(100), vS(100), d2zdx2(100), d2zzdx2(100) As Single
        Dim QY(0 To 100, 0 To 100), QZ(0 To 100, 0 To 100), QZZ(0 To 100, 0 To 100) As Single

        ' FOR A WATER LINE OF GIVEN HEIGHT

        For i = 0 To No_Type - 1
            If Type_Section(i) = "Hull" Then
                For j = 0 To No_Section(i) - 1
                    ' K and k are the same variable, as names are not case sensitive.
                    For K = 0 To No_Lines(i, j)
                        ' Find the relative distance from the keel line
                        l = 0
                        For l1 = 0 To No_Points(i, j, K)
                            l = l + 1
                            PostX(l) = Point1.x(i, j, K, l1)
                            PostY(l) = Point1.y(i, j, K, l1)
                            PostZ(l) = Point1.z(i, j, K, l1)
                        Next l1
                        n = l
                        vS(1) = 0.0
                        For l1 = 2 To n
                            ' Only changes in z count. A line with constant z gives all-zero
                            ' parameters, csplin fails, and the three output arrays keep their
                            ' earlier contents.
                            vS(l1) = vS(l1 - 1) + ((PostZ(l1) - PostZ(l1 - 1)) ^ 2) ^ 0.5
                        Next l1
                        For l1 = 1 To n
                            If vS(n) = 0 Then vS(l1) = 0
                            If vS(n) <> 0 Then vS(l1) = vS(l1) / vS(n)
                        Next l1
                        ' Thirty samples at steps of 1/29, from 0 to 1.
                        ni = 30
                        For l1 = 1 To ni
                            HalfW(l1) = (l1 - 1) / (ni - 1)
                        Next l1
                        splin1(n, vS, PostX, ni, HalfW, d2ydx2)
                        splin1(n, vS, PostY, ni, HalfW, d2zdx2)
                        splin1(n, vS, PostZ, ni, HalfW, d2zzdx2)

                        ' We have interpolated the waterline

                        For l1 = 1 To ni
                            QY(K, l1) = d2ydx2(l1)
                            ' y is clamped to 0..Beam/2 and z is floored at 0; x is stored
                            ' unclipped in this pass.
                            If d2zdx2(l1) > Ship_Dimensions.Beam / 2 Then
                                QZ(K, l1) = Ship_Dimensions.Beam / 2
                            ElseIf d2zdx2(l1) < 0 Then
                                QZ(K, l1) = 0
                            Else
                                QZ(K, l1) = d2zdx2(l1)

                            End If

                            If d2zzdx2(l1) < 0 Then
                                QZZ(K, l1) = 0
                            Else
                                QZZ(K, l1) = d2zzdx2(l1)

                            End If
                        Next l1

                        ' After this every line has 29 as its last point index, which fixes the
                        ' range of the second pass.
                        No_Points(i, j, K) = ni - 1

                    Next K

                    ' Store the new points
                    For k = 0 To No_Points(i, j, 0)
                        ' This pass reads QY, QZ and QZZ, not Point1, so writing Point1 here
                        ' cannot disturb samples still to come; it needs every line already
                        ' resampled.
                        l = 0
                        For l1 = 0 To No_Lines(i, j)
                            l = l + 1
                            ' QY(l1, k + 1) is sample k + 1 of line l1, so the Post arrays collect
                            ' one point from each line, in line order.
                            PostX(l) = QY(l1, k + 1)
                            PostY(l) = QZ(l1, k + 1)
                            PostZ(l) = QZZ(l1, k + 1)
                        Next l1


                        ' Find the relative distance from a vertical line
                        n = l
                        vS(1) = 0.0
                        For l1 = 2 To n
                            ' The parameter is cumulative x travel across the lines; lines at the
                            ' same x give equal parameters and the fit fails.
                            vS(l1) = vS(l1 - 1) + ((PostX(l1) - PostX(l1 - 1)) ^ 2) ^ 0.5
                        Next l1


                        For l1 = 1 To n
                            If vS(n) = 0 Then vS(l1) = 0
                            If vS(n) <> 0 Then vS(l1) = vS(l1) / vS(n)
                        Next l1
                        ni = 30

                        For l1 = 1 To ni
                            HalfW(l1) = (l1 - 1) / (ni - 1)
                        Next l1
                        splin1(n, vS, PostX, ni, HalfW, d2ydx2)
                        splin1(n, vS, PostY, ni, HalfW, d2zdx2)
                        splin1(n, vS, PostZ, ni, HalfW, d2zzdx2)

                        ' Sample l1 becomes line l1 - 1 of point k, so the section ends with 30
                        ' lines whatever No_Lines held; x is clipped to LPP, y to 0..Beam/2, and z
                        ' to at least 0.
                        For l1 = 1 To ni
                            If d2ydx2(l1) > Ship_Dimensions.LPP Then
                                Point1.x(i, j, l1 - 1, k) = Ship_Dimensions.LPP
                            Else
                                Point1.x(i, j, l1 - 1, k) = d2ydx2(l1)
                            End If

                            If d2zdx2(l1) > Ship_Dimensions.Beam / 2 Then
                                Point1.y(i, j, l1 - 1, k) = Ship_Dimensions.Beam / 2
                            ElseIf d2zdx2(l1) < 0.0 Then
                                Point1.y(i, j, l1 - 1, k) = 0.0
                            Else
                                Point1.y(i, j, l1 - 1, k) = d2zdx2(l1)
                            End If
                            If d2zzdx2(l1) < 0.0 Then
                                Point1.z(i, j, l1 - 1, k) = 0.0
                            Else
                                Point1.z(i, j, l1 - 1, k) = d2zzdx2(l1)
                            End If
                            Y_Mesh = ni - 1
                        Next l1


                    Next k

                    ' Set only after both passes, since the second pass reads the old No_Lines for
                    ' each point.
                    No_Lines(i, j) = ni - 1


                Next j
            End If

        Next i

    End Sub

    Public Sub Station_lines()
        Dim i, j, k, l, l1, n, ni As Integer
        Dim PostX(100), PostY(100), PostZ(100), d2ydx2(100), HalfW(100), vS(100), d2zdx2(100), d2zzdx2(100) As Single

        ' FOR A LINE OF GIVEN X (LONGITUDINAL) COORDINATE

        For i = 0 To No_Type - 1
            If Type_Section(i) = "Hull" Then
                For j = 0 To No_Section(i) - 1


                    ' Find the relative distance from the centerline
                    For k = 0 To No_Points(i, j, 0)

                        ' Column k is read in full before it is written, and columns share no
                        ' entries, so updating Point1 in place keeps every input intact.
                        l = 0
                        For l1 = 0 To No_Lines(i, j)
                            l = l + 1
                            PostX(l) = Point1.x(i, j, l1, k)
                            PostY(l) = Point1.y(i, j, l1, k)
                            PostZ(l) = Point1.z(i, j, l1, k)
                        Next l1
                        n = l
                        vS(1) = 0.0

                        For l1 = 2 To n
                            vS(l1) = vS(l1 - 1) + ((PostX(l1) - PostX(l1 - 1)) ^ 2) ^ 0.5
                        Next l1

                        For l1 = 1 To n
                            If vS(n) = 0 Then vS(l1) = 0
                            If vS(n) <> 0 Then vS(l1) = vS(l1) / vS(n)
                        Next l1
                        ni = 30

                        For l1 = 1 To ni
                            HalfW(l1) = (l1 - 1) / (ni - 1)
                        Next l1
                        splin1(n, vS, PostX, ni, HalfW, d2ydx2)
                        splin1(n, vS, PostY, ni, HalfW, d2zdx2)
                        splin1(n, vS, PostZ, ni, HalfW, d2zzdx2)


                        For l1 = 1 To ni
                            If d2ydx2(l1) > Ship_Dimensions.LPP Then
                                Point1.x(i, j, l1 - 1, k) = Ship_Dimensions.LPP
                            Else
                                Point1.x(i, j, l1 - 1, k) = d2ydx2(l1)
                            End If

                            If d2zdx2(l1) > Ship_Dimensions.Beam / 2 Then
                                Point1.y(i, j, l1 - 1, k) = Ship_Dimensions.Beam / 2
                            ElseIf d2zdx2(l1) < 0 Then
                                Point1.y(i, j, l1 - 1, k) = 0
                            Else
                                Point1.y(i, j, l1 - 1, k) = d2zdx2(l1)
                            End If

                            If d2zzdx2(l1) < 0 Then
                                Point1.z(i, j, l1 - 1, k) = 0
                            Else
                                Point1.z(i, j, l1 - 1, k) = d2zzdx2(l1)
                            End If
                            Y_Mesh = ni - 1
                        Next l1

                    Next k

                Next j
            End If
        Next i

    End Sub
    ''' <summary>
    ''' Like Inter3, but the chord length uses all three coordinates and rows 1 to 3 of PS are all
    ''' rewritten in columns 1 to ni.
    ''' </summary>
    Public Sub Inter2(ByVal nj_ps, ByVal PS, ByVal ni)

        Dim PostX(1000), PostY(1000), PostZ(1000), d2ydx2(1000), HalfW(1000) As Single
        Dim vS(1000), d2zdx2(1000), d2zzdx2(1000) As Single
        Dim i, j, l, l1 As Integer
        j = 0
        For i = 1 To nj_ps
            j = j + 1
            PostX(j) = PS(1, i)
            PostY(j) = PS(2, i)
            PostZ(j) = PS(3, i)

        Next i
        l1 = j

        ' Find the relative distance along the curve.
        vS(1) = 0.0
        For i = 2 To l1
            ' Example: points (0,0,0), (3,4,0), (3,4,12) give lengths 0, 5, 18, which scale to 0,
            ' 0.278, 1.
            vS(i) = vS(i - 1) + ((PostX(i) - PostX(i - 1)) ^ 2 + (PostY(i) - PostY(i - 1)) ^ 2 + (PostZ(i) - PostZ(i - 1)) ^ 2) ^ 0.5
        Next i

        For i = 1 To l1
            If vS(l1) = 0 Then vS(i) = 0
            If vS(l1) <> 0 Then vS(i) = vS(i) / vS(l1)
        Next i

        ' Interpolation with respect to length along the B-SPLINE.

        For i = 1 To ni
            HalfW(i) = (i - 1) / (ni - 1)
        Next i

        splin1(l1, vS, PostX, ni, HalfW, d2ydx2)
        splin1(l1, vS, PostY, ni, HalfW, d2zdx2)
        splin1(l1, vS, PostZ, ni, HalfW, d2zzdx2)

        For l = 1 To ni
            PS(1, l) = d2ydx2(l)
            PS(2, l) = d2zdx2(l)
            PS(3, l) = d2zzdx2(l)

        Next l
    End Sub
    ''' <summary>
    ''' Fits a cubic spline through the n1i points (X1(i), Y1(i)) and writes its values at the n2
    ''' parameters X2 into Y2, all 1-based. Both ends use option 4, so the end values in b are never
    ''' read. X1 must rise strictly and hold at most 1000 points. On failure Y2 is left as it was.
    ''' </summary>
    Public Sub splin1(ByVal n1i, ByVal X1, ByVal Y1, ByVal n2, ByVal X2, ByVal Y2)
        Const NCMAX = 1000
        Dim i
        Dim n, ill, iopt(2), NC As Integer
        Dim X(NCMAX), Y(NCMAX), r(NCMAX), c(NCMAX), b(2) As Single
        Dim DF(NCMAX, 3) As Single

        iopt(1) = 4
        iopt(2) = 4
        NC = NCMAX


        For i = 1 To n1i
            X(i) = X1(i)
            Y(i) = Y1(i)

        Next i
        n = n1i
        For i = 1 To n2
            r(i) = X2(i)
        Next i

        ' b and DF go to csplin's end values and coefficient matrix; DF rows 1 to n - 1 receive
        ' the dx, dx² and dx³ coefficients of each interval.
        csplin(X, n, Y, b, iopt, DF, NC, ill)
        If ill = 1 Then Exit Sub
        isplin(X, n, Y, DF, NC, r, n2, c, ill)
        If ill = 1 Then Exit Sub

        For i = 1 To n2
            Y2(i) = c(i)
        Next i

    End Sub
    Private Sub csplin(ByVal X, ByVal n, ByVal Y, ByVal df, ByVal iopt, ByVal c, ByVal NC, ByRef ill)
        'THIS SUBROUTINE COMPUTES THE COEFFICIENTS C(I,1), C(I,2), C(I,3)
        '   OF A CUBIC SPLINE INTERPOLATING THE POINTS X(I), Y(I), I=1,...,N.
        'IOPT(1) AND IOPT(2) (1 TO 4) SELECT THE END CONDITIONS AT THE FIRST
        '   AND THE LAST POINT, DF(1) AND DF(2) GIVE THEIR VALUES.
        'THE INTERIOR CONDITIONS FORM A TRI-DIAGONAL SYSTEM OF LINEAR
        '   EQUATIONS, SOLVED BY ELIMINATION AND BACK SUBSTITUTION.
        Dim gamma(2) As Single
        Dim b As Single
        Dim d(4) As Single
        Dim EPSMC As Double = 1.0E-17
        Dim h1, dy1, h2, dy2, hs As Single
        Dim ip, k, k1, k2, m As Integer
        Dim ONE, HALF, SIX, TWO As Single
        Dim ZERO As Single = 0.0
        Dim sum, h, prod, r1, r2, r3, piv, s2 As Single
        Dim i, j, jj, kr, L As Integer

        ONE = 1.0
        TWO = 2.0
        SIX = 6.0
        HALF = 0.5
        ' ill is set to 1 for n < 2, too small a matrix, an option outside 1..4, or knots that do
        ' not strictly rise; the coefficients are then incomplete.
        ill = 0

        If n < 2 Then GoTo 100
        If NC < n - 1 Then GoTo 100
        If iopt(1) < 1 Or iopt(1) > 4 Then GoTo 100
        If iopt(2) < 1 Or iopt(2) > 4 Then GoTo 100

        m = n - 1
        k = 2
        k1 = 1
        k2 = System.Math.Min(4, n)
        ip = 1

        'END CONDITIONS.
        For i = 1 To 2
            ' Option 1 fixes the second derivative, 2 the slope, and 3 the ratio of the end second
            ' derivative to its neighbour's; 4 uses the slope of the polynomial through the
            ' nearest four points. Each becomes 2*M(1) + d(1)*M(2) = d(2) at the start, or
            ' d(3)*M(n-1) + 2*M(n) = d(4) at the end.
            kr = iopt(i)
            If kr = 2 Then GoTo 20
            If kr = 3 Then GoTo 30
            If kr = 4 Then GoTo 40
            d(2 * i - 1) = ZERO
            d(2 * i) = TWO * df(i)
            GoTo 50
20:
            gamma(i) = df(i)
25:
            ' k stays 2 for the start and becomes n for the end; the sign flip comes from taking
            ' the slope at the right end of the last interval.
            If i >= 2 Then k = n
            h = X(k) - X(k - 1)
            If h <= ZERO Then GoTo 110
            d(2 * i - 1) = ONE
            d(2 * i) = SIX / h * ((Y(k) - Y(k - 1)) / h - gamma(i))
            If i >= 2 Then d(2 * i) = -d(2 * i)
            GoTo 50
30:
            d(2 * i - 1) = -TWO * df(i)
            d(2 * i) = ZERO
            GoTo 50
40:
            ' For the end, k1, k2 and ip move to the last up to four points and the last point;
            ' the start keeps 1, min(4, n) and 1.
            If i <> 1 Then
                k1 = System.Math.Max(1, n - 3)
                k2 = n
                ip = n
            End If
            'SLOPE AT THE END POINT FROM THE POLYNOMIAL THROUGH X(K1),...,X(K2).
            sum = ZERO
            gamma(i) = ZERO
            ' gamma becomes the derivative at X(ip) of the Lagrange polynomial through X(k1..k2).
            ' Example: x = 0, 1, 2 with y = 0, 1, 4 gives 2*1/1 - 1*4/2 + 0*(-1.5) = 0, the slope
            ' of x² at 0.
            For j = k1 To k2
                If j <> ip Then
                    prod = ONE
                    For jj = k1 To k2
                        If Not (jj = ip Or jj = j) Then
                            r1 = X(ip) - X(jj)
                            r2 = X(j) - X(jj)
                            If System.Math.Abs(r1) <= EPSMC Or System.Math.Abs(r2) <= EPSMC Then GoTo 110
                            prod = prod * r1 / r2
                        End If
                    Next jj
                    r3 = X(j) - X(ip)
                    If System.Math.Abs(r3) <= EPSMC Then GoTo 110
                    gamma(i) = gamma(i) + prod * Y(j) / r3
                    sum = sum - ONE / r3
                End If
            Next j
            gamma(i) = gamma(i) + Y(ip) * sum
            GoTo 25
50:
        Next i

        'EQUATIONS FOR THE INTERIOR POINTS.
        If n = 2 Then GoTo 60
        h1 = X(2) - X(1)
        dy1 = Y(2) - Y(1)
        If h1 <= ZERO Then GoTo 110
        For i = 2 To m
            h2 = X(i + 1) - X(i)
            dy2 = Y(i + 1) - Y(i)
            If h2 <= ZERO Then GoTo 110
            hs = h1 + h2
            ' Row i reads c(i,2)*M(i-1) + 2*M(i) + c(i,1)*M(i+1) = c(i,3), where M are the second
            ' derivatives at the knots.
            c(i, 1) = h2 / hs
            c(i, 2) = ONE - c(i, 1)
            c(i, 3) = SIX * (dy2 / h2 - dy1 / h1) / hs
            h1 = h2
            dy1 = dy2
        Next i
60:
        ' The start row takes the form M(1) = c(1,1)*M(2) + c(1,2), which the elimination keeps
        ' for every row.
        c(1, 1) = -d(1) * HALF
        c(1, 2) = d(2) * HALF

        'ELIMINATION.
        If n = 2 Then GoTo 70
        For i = 2 To m
            ' Substituting M(i-1) = c(i-1,1)*M(i) + c(i-1,2) into row i leaves M(i) =
            ' c(i,1)*M(i+1) + c(i,2).
            piv = c(i, 2) * c(i - 1, 1) + TWO
            c(i, 1) = -c(i, 1) / piv
            c(i, 2) = (c(i, 3) - c(i, 2) * c(i - 1, 2)) / piv
        Next i
70:
        'BACK SUBSTITUTION.
        b = (d(4) - d(3) * c(m, 2)) / (d(3) * c(m, 1) + TWO)

        ' b first holds M(n), solved from the end row and reduced row m. Each step reads s2 = M(L)
        ' from row L before it is overwritten. It then stores the dx, dx² and dx³ coefficients of
        ' interval L.
        For j = 1 To m
            L = n - j
            s2 = c(L, 1) * b + c(L, 2)
            h = X(L + 1) - X(L)
            c(L, 3) = (b - s2) / (SIX * h)
            c(L, 2) = HALF * s2
            c(L, 1) = (Y(L + 1) - Y(L)) / h - (c(L, 2) + c(L, 3) * h) * h
            b = s2
        Next j
        Exit Sub

100:
        ill = 1
        Exit Sub
110:
        ill = 1
    End Sub
    ''' <summary>
    ''' Keeps the interval cursor k between points, so ascending V needs only short searches. A
    ''' point on a knot returns that knot's Y; others use the cubic of their interval in Horner
    ''' form. With ill = 1, f is untouched.
    ''' </summary>
    Private Sub isplin(ByVal X, ByVal n, ByVal Y, ByVal c, ByVal NC, ByVal V, ByVal m, ByVal f, ByRef ill)
        '*************************************************************************
        '  SUBROUTINE ISPLIN
        '  THIS SUBROUTINE EVALUATES AN INTERPOLATING CUBIC SPLINE
        '  AT A GIVEN SET OF POINTS V(J), J=1,2,...,M.
        '  VALUES OUTSIDE X(1)...X(N) GET THE END VALUES Y(1) OR Y(N).
        'VARIABLES USED IN THE SUBROUTINE ARE
        'V(J), J=1,2,...M-- VALUES THE CUBIC SPLINE IS TO BE EVALUATED AT.
        'X(I),Y(I), I=1,...N--- N GIVEN SETS OF POINTS THE CUBIC SPLINE
        '   IS TO INTERP.
        'C(I,J), I=1,...N-1; J=1,2,3--- MATRIX OF COEFFIC. OF THE
        '    CUBIC SPLINE AS OBTD.  FROM SUBROUTINE CSPLIN.
        ' N --- NO. OF POINTS TO BE INTERPOLATED.
        ' M --- NUMBER OF POINTS WHERE INTERPOLATION IS TO BE DONE.
        ' F --- VECTOR OF VALUES OF THE INTERPOLATING CUBIC SPLINE
        ' NC -- THE DIMENSION OF THE MATRIX C AS GIVEN IN THE
        '       CALLING PROGRAM
        '***********************************************************************
        Dim i
        Dim k As Integer
        Dim dx, dxn As Single

        ill = 0
        If n < 2 Then GoTo 60
        If m < 1 Then GoTo 60
        If NC < n - 1 Then GoTo 60
        k = 1
        For i = 1 To m
            If V(i) < X(1) Then
                f(i) = Y(1)
            ElseIf V(i) > X(n) Then
                f(i) = Y(n)
            Else
                ' Example: knots 0, 0.5, 1 and V = 0.75 from k = 1: dx = 0.75 > 0, the forward
                ' step finds 0.25 > 0 so k = 2, then V - X(3) < 0 and interval 2 is evaluated at
                ' dx = 0.25.
                dx = V(i) - X(k)
                If dx = 0 Then GoTo 20
                If dx > 0 Then GoTo 30
                ' SEARCH BACKWARD FOR THE INTERVAL.
10:
                ' The backward search stops at the first knot and uses the first interval with the
                ' current dx.
                If k <= 1 Then GoTo 40
                k = k - 1
                dx = V(i) - X(k)
                If dx < 0 Then GoTo 10
                If dx > 0 Then GoTo 40
20:
                f(i) = Y(k)
                GoTo 50
                ' SEARCH FORWARD FOR THE INTERVAL.
30:
                ' Stopping at n - 1 keeps k within the n - 1 coefficient rows.
                If k >= n Then
                    k = n - 1
                    GoTo 40
                End If
                dxn = V(i) - X(k + 1)
                If dxn < 0 Then GoTo 40
                k = k + 1
                If dxn > 0 Then
                    dx = dxn
                    GoTo 30
                End If
                GoTo 20
40:
                f(i) = ((c(k, 3) * dx + c(k, 2)) * dx + c(k, 1)) * dx + Y(k)
            End If
50:
        Next i
        Exit Sub

60:
        ill = 1
    End Sub

End Class
End Namespace
