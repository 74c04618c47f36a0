Imports System.Drawing.Drawing2D

Namespace PRIDALIN
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

#Region ""

#Region "inner visualization in a loop"


#Region "global variables for spesific point z,y,x"
#End Region

    ''' <summary>
    ''' Draws the page 1 layer as a grid of four-cornered faces. Each angle is shifted by N and
    ''' converted from degrees to radians; for example, XRotate 30 with N 15 gives 45 degrees, about
    ''' 0.785. The parameters are untyped, so g must support FillPolygon and DrawPolygon, and b must
    ''' expose Width and Height.
    ''' </summary>
    Private Sub Inner_Pt(ByVal t, ByVal g, ByVal b, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)

        ' inner point visulization  ********************************************************************************
        ' *************************************************************************************************************
        '********************************************************************************************************


        '''*************************************************************
        '''*****define the variables for page and rotaion **************
        '''*************************************************************
        '''*************************************************************

        XRotate = (0 + XRotate + N) * 3.141592654 / 180
        YRotate = (0 + YRotate + N) * 3.141592654 / 180
        ZRotate = (0 + ZRotate + N) * 3.141592654 / 180


        '''*************************************************************
        '''*****define the variables for inner coordinate visulization ********
        '''*************************************************************
        Dim X(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)), Yv(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)), Z(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)) As Single
        ' Only page 1 is filled here, though the arrays hold pages 0 to 5.
        For W As Integer = 1 To 1 '6 PAGES of INSULATION-PIPING
            ' The node loops include their upper bound. CInt throws on non-numeric text outside
            ' any Try.
            For L = 0 To CInt(Txt_Section.Text) ' FOR LOOP is used for # of Lines (element) in Horizontal
                For C = 0 To CInt(Txt_Point.Text) ' FOR LOOP is used for # of points(nodes) in Vertical direction
                    X(W, L, C) = (GridZoom * XYZskala) * Point1.x(t, W, L, C)
                    ' Here the stored y is taken as 1 minus its value before scaling, while
                    ' Concrete_St scales it directly.
                    Yv(W, L, C) = (GridZoom * XYZskala) * (1 - Point1.y(t, W, L, C))
                    Z(W, L, C) = (GridZoom * XYZskala) * Point1.z(t, W, L, C)
                    obj = New AIS.Math

                    obj.MatrixBuild(XRotate, YRotate, ZRotate)

                    RotPoint = RotatePoint(X(W, L, C), Yv(W, L, C), Z(W, L, C)) 'a point in TDpoint type, rotation of a general point M, was defined. 

                    ' The offsets move the rotated point to the middle of b; Z takes the height
                    ' offset because it becomes the vertical screen coordinate.
                    X(W, L, C) = RotPoint.X + b.Width / 2
                    Yv(W, L, C) = RotPoint.Y + b.Height / 2
                    Z(W, L, C) = RotPoint.Z + b.Height / 2

                Next
            Next
        Next

        '''*************************************************************
        '''*****define the variables to loop for insulation-piping ********
        '''*************************************************************
        Dim X1 As Integer = Picture_Piping.Width 'defining the width of page 1
        ' X1 and Y1 scale screen positions to colour values. They come from Picture_Piping, not
        ' from b, so the colour follows that control's size.
        Dim Y1 As Integer = Picture_Piping.Height 'defining the height of page 1
        '*********************************************************************************************************************************************************

        For W = 1 To 1 '6 PAGES of INSULATION-PIPING
            ' There is one face fewer than nodes in each direction, because every face also reads
            ' the nodes at L + 1 and C + 1.
            For L = 0 To CInt((Txt_Section.Text)) - 1 ' FOR LOOP is used for # of Lines (element) in Horizontal
                For C = 0 To CInt((Txt_Point.Text)) - 1 ' FOR LOOP is used for # of points(nodes) in Vertical direction

                    '''*************************************************************
                    '''**** FOR 4 POINT IN EVERY FACE OF INSULATION PIPING ************
                    '''*************************************************************
                    Dim POINT_1 As New PointF(X(W, L, C), Z(W, L, C)) 'MOST INNER POINT OF THE NEAREST TO SHELL PAGE
                    ' The corners go round the face in the order (L,C), (L+1,C), (L+1,C+1),
                    ' (L,C+1), so the outline does not cross itself. Only X and Z are used as
                    ' screen coordinates.
                    Dim POINT_2 As New PointF(X(W, L + 1, C), Z(W, L + 1, C))
                    Dim POINT_3 As New PointF(X(W, L + 1, C + 1), Z(W, L + 1, C + 1))
                    Dim POINT_4 As New PointF(X(W, L, C + 1), Z(W, L, C + 1))
                    Dim Section_Deck_Total As PointF() = {POINT_1, POINT_2, POINT_3, POINT_4}
                    '*********************************************************************************************************************************************************

                    ''' *************************************************************************************************************
                    ''' ****ENABLE THE OPTION TO DRAW A POLYGON OR PIPING OR DUCKING ****************************************************************
                    ''' *************************************************************************************************************
                    If Check_Diam_in_surface.Checked = True Then ' OPTION TO DRAW SURROUNDING PIPING SURFACE
                        Dim P_Surround_Color(2, 5) As Double

                        Dim ModeInsu_P_BrushS As Drawing2D.PathGradientBrush = Nothing
                        Try

                            ModeInsu_P_BrushS = New Drawing2D.PathGradientBrush(Section_Deck_Total)

                            Dim SUM_RGB_P As Double

                            '***************************************************************************************************************
                            '*********************************************Central Coolor AVG
                            '***************************************************************************************************************
                            SUM_RGB_P = (X(W, L, C) + X(W, L + 1, C) + X(W, L + 1, C + 1) + X(W, L, C + 1)) / 4
                            ' Red is the horizontal position as a fraction of the picture width;
                            ' for example, X 200 in a width of 400 gives 127.5. The centre uses
                            ' the mean of the four corners, so it matches the middle of the face.
                            P_Surround_Color(1, 5) = SUM_RGB_P / X1 * 255
                            '***************************************************************************************************************
                            '*************************************** Surrounding color
                            '***************************************************************************************************************
                            P_Surround_Color(1, 1) = X(W, L, C) / X1 * 255
                            P_Surround_Color(1, 2) = X(W, L + 1, C) / X1 * 255
                            P_Surround_Color(1, 3) = X(W, L + 1, C + 1) / X1 * 255
                            P_Surround_Color(1, 4) = X(W, L, C + 1) / X1 * 255


                            SUM_RGB_P = (Z(W, L, C) + Z(W, L + 1, C) + Z(W, L + 1, C + 1) + Z(W, L, C + 1)) / 4
                            ' Green follows the vertical position in the same way, using the
                            ' picture height.
                            P_Surround_Color(2, 5) = SUM_RGB_P / Y1 * 255

                            P_Surround_Color(2, 1) = Z(W, L, C) / Y1 * 255
                            P_Surround_Color(2, 2) = Z(W, L + 1, C) / Y1 * 255
                            P_Surround_Color(2, 3) = Z(W, L + 1, C + 1) / Y1 * 255
                            P_Surround_Color(2, 4) = Z(W, L, C + 1) / Y1 * 255

                            ' Color.FromArgb throws for channels outside 0 to 255. Corners rotated
                            ' off the picture give values below 0 or above 255, so both ends are
                            ' clamped before the colours are built.
                            For I = 1 To 2
                                For iI = 1 To 5
                                    If P_Surround_Color(I, iI) > 255 Then P_Surround_Color(I, iI) = 255
                                Next

                                For iI = 1 To 5
                                    If P_Surround_Color(I, iI) < 0 Then P_Surround_Color(I, iI) = 0
                                Next
                            Next
                            '***************************************************************************************************************
                            ModeInsu_P_BrushS.CenterColor = Color.FromArgb(P_Surround_Color(1, 5), P_Surround_Color(2, 5), 0)
                            ' The Double values are converted to Integer when passed, so 127.5
                            ' becomes a whole channel value.
                            Dim SurroundColors() As Color = {Color.FromArgb(P_Surround_Color(1, 1), P_Surround_Color(2, 1), 0),
                                                            Color.FromArgb(P_Surround_Color(1, 2), P_Surround_Color(2, 2), 0),
                                                            Color.FromArgb(P_Surround_Color(1, 3), P_Surround_Color(2, 3), 0),
                                                            Color.FromArgb(P_Surround_Color(1, 4), P_Surround_Color(2, 4), 0)}
                            ' There is one surround colour per corner, in the same order as
                            ' Section_Deck_Total, so each colour lands on its own vertex.
                            ModeInsu_P_BrushS.SurroundColors = SurroundColors
                            g.FillPolygon(ModeInsu_P_BrushS, Section_Deck_Total) ' CODING TO DRAW THE SURROUNDING COUPONED FILLED PIPING IN A PAGE
                        Catch ex As Exception
                            ' Any failure while building or filling this face skips its fill and
                            ' steps the Y-rotation scroll bar value by one below its maximum; the
                            ' outline and the remaining faces are still drawn.
                            If HScrollBarYRotation.Value < HScrollBarYRotation.Maximum Then HScrollBarYRotation.Value += 1
                        Finally
                            If ModeInsu_P_BrushS IsNot Nothing Then ModeInsu_P_BrushS.Dispose()
                        End Try
                    End If

                    If Check_Diam_in.Checked = True Then
                        '***************************************************************************************************************
                        '******************************************ENABEL disabel to draw diam_in of Bigining Page ********************* 
                        '***************************************************************************************************************
                        Dim Dect_diam_in As Pen = New Pen(Txt_Diam_in.BackColor, 0.1)
                        ' The outline colour is taken from the text box's BackColor, with a pen
                        ' width of 0.1.
                        g.DrawPolygon(Dect_diam_in, Section_Deck_Total)
                        Dect_diam_in.Dispose()

                    End If
                Next 'next of down horizontal
            Next ' NExt of web vertical

        Next 'for W of DECK PLATES

    End Sub
    ''' <summary>
    ''' Draws the page 2 concrete coating with the same steps, ranges and colour rules as Inner_Pt.
    ''' It uses its own check boxes for the surface and the outline.
    ''' </summary>
    Private Sub Concrete_St(ByVal t, ByVal g, ByVal b, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)

        ' concrete coating visulization  ********************************************************************************
        ' *************************************************************************************************************
        '********************************************************************************************************


        '''*************************************************************
        '''*****define the variables for page and rotaion **************
        '''*************************************************************
        '''*************************************************************

        XRotate = (0 + XRotate + N) * 3.141592654 / 180
        YRotate = (0 + YRotate + N) * 3.141592654 / 180
        ZRotate = (0 + ZRotate + N) * 3.141592654 / 180


        '''*************************************************************
        '''*****define the variables for inner coordinate visulization ********
        '''*************************************************************
        Dim X(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)), Yv(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)), Z(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)) As Single
        ' Only page 2 is filled here.
        For W As Integer = 2 To 2 '6 PAGES of INSULATION-PIPING
            For L = 0 To CInt(Txt_Section.Text) ' FOR LOOP is used for # of Lines (element) in Horizontal
                For C = 0 To CInt(Txt_Point.Text) ' FOR LOOP is used for # of points(nodes) in Vertical direction
                    X(W, L, C) = (GridZoom * XYZskala) * Point1.x(t, W, L, C)
                    ' The y value is scaled without being flipped, unlike in Inner_Pt.
                    Yv(W, L, C) = (GridZoom * XYZskala) * Point1.y(t, W, L, C)
                    Z(W, L, C) = (GridZoom * XYZskala) * Point1.z(t, W, L, C)
                    obj = New AIS.Math

                    obj.MatrixBuild(XRotate, YRotate, ZRotate)

                    RotPoint = RotatePoint(X(W, L, C), Yv(W, L, C), Z(W, L, C)) 'a point in TDpoint type, rotation of a general point M, was defined. 

                    X(W, L, C) = RotPoint.X + b.Width / 2
                    Yv(W, L, C) = RotPoint.Y + b.Height / 2
                    Z(W, L, C) = RotPoint.Z + b.Height / 2

                Next
            Next
        Next

        '''*************************************************************
        '''*****define the variables to loop for insulation-piping ********
        '''*************************************************************
        Dim X1 As Integer = Picture_Piping.Width 'defining the width of page 1
        Dim Y1 As Integer = Picture_Piping.Height 'defining the height of page 1
        '*********************************************************************************************************************************************************

        For W = 2 To 2 '6 PAGES of INSULATION-PIPING
            For L = 0 To CInt((Txt_Section.Text)) - 1 ' FOR LOOP is used for # of Lines (element) in Horizontal
                For C = 0 To CInt((Txt_Point.Text)) - 1 ' FOR LOOP is used for # of points(nodes) in Vertical direction

                    '''*************************************************************
                    '''**** FOR 4 POINT IN EVERY FACE OF INSULATION PIPING ************
                    '''*************************************************************
                    Dim POINT_1 As New PointF(X(W, L, C), Z(W, L, C)) 'MOST INNER POINT OF THE NEAREST TO SHELL PAGE
                    Dim POINT_2 As New PointF(X(W, L + 1, C), Z(W, L + 1, C))
                    Dim POINT_3 As New PointF(X(W, L + 1, C + 1), Z(W, L + 1, C + 1))
                    Dim POINT_4 As New PointF(X(W, L, C + 1), Z(W, L, C + 1))
                    Dim Section_Deck_Total As PointF() = {POINT_1, POINT_2, POINT_3, POINT_4}
                    '*********************************************************************************************************************************************************

                    ''' *************************************************************************************************************
                    ''' ****ENABLE THE OPTION TO DRAW A POLYGON OR PIPING OR DUCKING ****************************************************************
                    ''' *************************************************************************************************************
                    If Check_Cons_Surface.Checked = True Then ' OPTION TO DRAW SURROUNDING PIPING SURFACE
                        ' The red and green channels come from the face's screen position and are
                        ' clamped to 0 to 255 before use, as in Inner_Pt.
                        Dim P_Surround_Color(2, 5) As Double

                        Dim ModeInsu_P_BrushS As Drawing2D.PathGradientBrush = Nothing
                        Try

                            ModeInsu_P_BrushS = New Drawing2D.PathGradientBrush(Section_Deck_Total)

                            Dim SUM_RGB_P As Double

                            '***************************************************************************************************************
                            '*********************************************Central Coolor AVG
                            '***************************************************************************************************************
                            SUM_RGB_P = (X(W, L, C) + X(W, L + 1, C) + X(W, L + 1, C + 1) + X(W, L, C + 1)) / 4
                            P_Surround_Color(1, 5) = SUM_RGB_P / X1 * 255
                            '***************************************************************************************************************
                            '*************************************** Surrounding color
                            '***************************************************************************************************************
                            P_Surround_Color(1, 1) = X(W, L, C) / X1 * 255
                            P_Surround_Color(1, 2) = X(W, L + 1, C) / X1 * 255
                            P_Surround_Color(1, 3) = X(W, L + 1, C + 1) / X1 * 255
                            P_Surround_Color(1, 4) = X(W, L, C + 1) / X1 * 255


                            SUM_RGB_P = (Z(W, L, C) + Z(W, L + 1, C) + Z(W, L + 1, C + 1) + Z(W, L, C + 1)) / 4
                            P_Surround_Color(2, 5) = SUM_RGB_P / Y1 * 255

                            P_Surround_Color(2, 1) = Z(W, L, C) / Y1 * 255
                            P_Surround_Color(2, 2) = Z(W, L + 1, C) / Y1 * 255
                            P_Surround_Color(2, 3) = Z(W, L + 1, C + 1) / Y1 * 255
                            P_Surround_Color(2, 4) = Z(W, L, C + 1) / Y1 * 255

                            For I = 1 To 2
                                For iI = 1 To 5
                                    If P_Surround_Color(I, iI) > 255 Then P_Surround_Color(I, iI) = 255

                                Next

                                For iI = 1 To 5
                                    If P_Surround_Color(I, iI) < 0 Then P_Surround_Color(I, iI) = 0
                                Next
                            Next
                            '***************************************************************************************************************
                            ModeInsu_P_BrushS.CenterColor = Color.FromArgb(P_Surround_Color(1, 5), P_Surround_Color(2, 5), 0)
                            Dim SurroundColors() As Color = {Color.FromArgb(P_Surround_Color(1, 1), P_Surround_Color(2, 1), 0),
                                                            Color.FromArgb(P_Surround_Color(1, 2), P_Surround_Color(2, 2), 0),
                                                            Color.FromArgb(P_Surround_Color(1, 3), P_Surround_Color(2, 3), 0),
                                                            Color.FromArgb(P_Surround_Color(1, 4), P_Surround_Color(2, 4), 0)}
                            ModeInsu_P_BrushS.SurroundColors = SurroundColors
                            g.FillPolygon(ModeInsu_P_BrushS, Section_Deck_Total) ' CODING TO DRAW THE SURROUNDING COUPONED FILLED PIPING IN A PAGE
                        Catch ex As Exception
                            ' A failed face is skipped and the Y-rotation scroll bar is stepped by
                            ' one below its maximum, as in Inner_Pt.
                            If HScrollBarYRotation.Value < HScrollBarYRotation.Maximum Then HScrollBarYRotation.Value += 1
                        Finally
                            If ModeInsu_P_BrushS IsNot Nothing Then ModeInsu_P_BrushS.Dispose()
                        End Try
                    End If



                    ' The outline is drawn after any fill, in the colour of Txt_Diam_conc's
                    ' BackColor.
                    If CheckConcrete.Checked = True Then
                        '***************************************************************************************************************
                        '******************************************ENABEL disabel to draw diam_conc of Bigining Page ********************* 
                        '***************************************************************************************************************
                        Dim Dect_diam_conc As Pen = New Pen(Txt_Diam_conc.BackColor, 0.1)
                        g.DrawPolygon(Dect_diam_conc, Section_Deck_Total)
                        Dect_diam_conc.Dispose()

                    End If
                Next 'next of down horizontal
            Next ' NExt of web vertical

        Next 'for W of DECK PLATES

    End Sub
#End Region


#End Region

End Class
End Namespace
