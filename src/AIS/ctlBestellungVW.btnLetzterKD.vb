' Toggle buttons for an order-entry control: two buttons switch a column filter on the dgErfasst
' grid between one value and no filter, and a third collapses or expands the split container's
' second panel. Each filter button keeps its state in its own caption, built from sprache lookups,
' so the handlers compare Text against the translated label to choose the direction. Two delegate
' signatures are declared as well.
Namespace AIS
Partial Public Class ctlBestellungVW
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnSplitter As System.Windows.Forms.Button
    Friend WithEvents btnLetzterKD As System.Windows.Forms.Button
    Friend WithEvents btnHeute As System.Windows.Forms.Button

#Region "Declarations"

	Public Sub btnLetzterKD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLetzterKD.Click

        ' A "last customer" caption means no filter is active; the click then restricts BKKDN to
        ' AnwendungsSettings.KDN.
        If btnLetzterKD.Text = sprache("letzter") & " " & sprache("Kunde") Then
            Me.btnLetzterKD.Text = sprache("Alle") & " " & sprache("Kunden")
            Me.dgErfasst.Columns("BKKDN").FilterText = AnwendungsSettings.KDN
        Else
            Me.btnLetzterKD.Text = sprache("letzter") & " " & sprache("Kunde")
            ' Empty filter text removes the customer restriction.
            Me.dgErfasst.Columns("BKKDN").FilterText = ""
        End If

    End Sub
	Public Sub chkHeute_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHeute.Click

        If btnHeute.Text = sprache("Heute") Then
            Me.btnHeute.Text = sprache("Alle")
            ' Today is converted to text when it is assigned as the filter value.
            Me.dgErfasst.Columns("BKERFDAT").FilterText = Today
        Else
            Me.btnHeute.Text = sprache("Heute")
            Me.dgErfasst.Columns("BKERFDAT").FilterText = ""
        End If

    End Sub
    Public Sub btnSplitter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSplitter.Click

        If Me.SplitContainer1.Panel2Collapsed = True Then
            Me.SplitContainer1.Panel2Collapsed = False
            Me.btnSplitter.Text = "»»»"
            btnSplitter.Cursor = Cursors.PanEast
        Else
            Me.SplitContainer1.Panel2Collapsed = True
            Me.btnSplitter.Text = "«««"
            btnSplitter.Cursor = Cursors.PanWest
        End If

    End Sub

#End Region

    Public Delegate Sub BestellungEventHandler(ByVal CtlNr As Integer, ByVal Modus As String, ByVal USR As Integer, ByVal FIR As Integer, ByVal BST As Integer)
    Public Delegate Sub show_AISModulEventHandler(ByVal Modul As String, ByVal Key As Integer, ByVal Tab As String)

End Class
End Namespace
