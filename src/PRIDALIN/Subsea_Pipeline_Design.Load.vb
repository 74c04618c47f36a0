' Sets the rotation and scale scroll bar ranges when the form loads; the drawing button then calls
' coordinate, starts the timer and sets each bar to a starting view, echoing its value in a label.
Namespace PRIDALIN
Partial Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

    Private Sub Subsea_Pipeline_Design_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        HScrollBarXRotation.Minimum = 0
        HScrollBarXRotation.Maximum = 360

        HScrollBarYRotation.Minimum = 0
        HScrollBarYRotation.Maximum = 360

        HScrollBarZRotation.Minimum = 0
        HScrollBarZRotation.Maximum = 360

        ' The scale bar runs from 2 to 10000, and its label shows the value as a multiplier.
        HScrollBarScaleUp.Minimum = 2
        HScrollBarScaleUp.Maximum = 10000
    End Sub

    Private Sub Btn_Drawing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Drawing.Click
        coordinate()
        Timer.Start()
        ' Each value must fall within the range set on load, or the scroll bar throws; 0, 180, 90
        ' and 10 all do.
        HScrollBarXRotation.Value = 0
        Lbl_X_Direction.Text = "(" & HScrollBarXRotation.Value & " degrees)"
        HScrollBarYRotation.Value = 180
        Lbl_Y_Direction.Text = "(" & HScrollBarYRotation.Value & " degrees)"
        HScrollBarZRotation.Value = 90
        Lbl_Z_Direction.Text = "(" & HScrollBarZRotation.Value & " degrees)"
        HScrollBarScaleUp.Value = 10
        Lbl_Scale_Up.Text = "(" & HScrollBarScaleUp.Value & " times)"
    End Sub

End Class
End Namespace
