' Statistics container control that hosts child statistic controls, each on its own tab page. init
' must run first: it adds and docks the children, initialises most of them at once, then applies
' captions and colours. The chart and collection tabs are initialised only when first selected.
' Navigation requests from the children are passed on unchanged through this control's own
' show_AISModul event.
Namespace AIS
Public Class ctlStatistik
    Public Titel As String

    Friend WithEvents CtlS_Kundenstatistik1 As New ctlS_Kundenstatistik
    Friend CtlKD_Chart1 As New ctlKD_Chart
    Friend CtlS_Kollektion1 As New ctlS_Kollektion
    Friend WithEvents ctlS_AufPosDel1 As New ctlS_AufPosDel
    Friend WithEvents ctlS_Lieferungen1 As New ctlS_Lieferungen
    Friend WithEvents ctlS_Mahnungen1 As New ctlS_Mahnungen
    Friend WithEvents ctlS_Werbung1 As New ctlS_Werbung
    Friend WithEvents ctlKD_Fibu1 As New ctlKD_Fibu
    Friend WithEvents ctlS_Retouren1 As New ctlS_Retouren

    ''' <summary>
    ''' Hides the control and makes it fill its parent before the tab pages are populated.
    ''' </summary>
    Public Sub init()

        Me.Visible = False
        Me.Dock = DockStyle.Fill

        Me.tabKundenstatistiken.Controls.Add(CtlS_Kundenstatistik1)
        CtlS_Kundenstatistik1.Init()

        Me.tabCharts.Controls.Add(CtlKD_Chart1)
        CtlKD_Chart1.Dock = DockStyle.Fill

        Me.tabKollektion.Controls.Add(CtlS_Kollektion1)
        CtlS_Kollektion1.Dock = DockStyle.Fill


        Me.tabAufPosDel.Controls.Add(ctlS_AufPosDel1)
        ctlS_AufPosDel1.Dock = DockStyle.Fill
        ctlS_AufPosDel1.init()

        Me.tabLieferungen.Controls.Add(ctlS_Lieferungen1)
        ctlS_Lieferungen1.Dock = DockStyle.Fill
        ctlS_Lieferungen1.init()

        Me.tabWerbung.Controls.Add(ctlS_Werbung1)
        ctlS_Werbung1.Dock = DockStyle.Fill
        ctlS_Werbung1.init()

        Me.tabMahnungen.Controls.Add(ctlS_Mahnungen1)
        ctlS_Mahnungen1.Dock = DockStyle.Fill
        ctlS_Mahnungen1.init()

        Me.tabRetouren.Controls.Add(ctlS_Retouren1)
        ctlS_Retouren1.Dock = DockStyle.Fill
        ctlS_Retouren1.init()

        ' Captions and colours are applied last, after every child control has been added.
        set_sprache()

        ChangeColor()

    End Sub
    ''' <summary>
    ''' Sets the title and all tab and menu captions through the translation lookup, so calling it
    ''' again relabels everything.
    ''' </summary>
    Public Sub set_sprache()
        Titel = Spracheinstellungen.sprache("Statistiken")

        tabKundenstatistiken.Text = sprache("Kundenstatistiken")
        tabCharts.Text = sprache("Charts")
        tabKollektion.Text = sprache("Kollektion")
        ' This caption joins two separately translated words with a space.
        tabAufPosDel.Text = sprache("Gelöschte") & " " & sprache("Auftragspositionen")
        tabLieferungen.Text = sprache("Lieferungen")
        tabMahnungen.Text = sprache("Mahnungen")
        tabWerbung.Text = sprache("Werbung")
        tabRetouren.Text = sprache("Retouren")

        menKopieren.Text = sprache("Kopieren in Zwischenablage")
        menExcel.Text = sprache("Kopieren in Excel")
        menLayoutRestore.Text = sprache("Wiederherstellen original Layout")


    End Sub
    ''' <summary>
    ''' Forwards the colour change to the children that take one; the customer statistics, chart and
    ''' collection controls are not recoloured here.
    ''' </summary>
    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
        Me.ctlKD_Fibu1.ChangeColor()
        ctlS_AufPosDel1.ChangeColor()
        Me.ctlS_Lieferungen1.ChangeColor()
        Me.ctlS_Werbung1.ChangeColor()
        Me.ctlS_Mahnungen1.ChangeColor()
        ctlS_Retouren1.ChangeColor()

    End Sub
    ''' <summary>
    ''' Forwards finish to the same children that ChangeColor handles.
    ''' </summary>
    Public Sub finish()

        Me.ctlKD_Fibu1.finish()
        ctlS_AufPosDel1.finish()
        ctlS_Lieferungen1.finish()
        Me.ctlS_Werbung1.finish()
        Me.ctlS_Mahnungen1.finish()
        ctlS_Retouren1.finish()

    End Sub

    Public Sub tabStatistiken_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabStatistiken.SelectedIndexChanged
        ' An empty cbxMAR list means the child has not been initialised yet. If its init leaves
        ' the list empty, init runs again on the next selection.
        If TabStatistiken.SelectedTab Is tabCharts Then
            If CtlKD_Chart1.cbxMAR.Items.Count = 0 Then CtlKD_Chart1.init()
        ElseIf TabStatistiken.SelectedTab Is tabKollektion Then
            If CtlS_Kollektion1.cbxMAR.Items.Count = 0 Then
                CtlS_Kollektion1.init()
                ' Top is checked only on first initialisation, so a later user choice is kept when
                ' the tab is selected again.
                CtlS_Kollektion1.rdbTop.Checked = True
            End If
        End If
    End Sub
    Public Event show_AISModul(ByVal Modul As String, ByVal Nr As Integer, ByVal Tab As String)

    ''' <summary>
    ''' Forwards the child's arguments as they are; Key becomes the event's Nr.
    ''' </summary>
    Public Sub AIS_Modulwechsel(ByVal Modul As String, ByVal Key As Integer, ByVal Tab As String) Handles CtlS_Kundenstatistik1.show_AISModul, ctlS_AufPosDel1.show_AISModul, ctlS_Lieferungen1.show_AISModul, ctlS_Mahnungen1.show_AISModul, ctlS_Werbung1.show_AISModul, ctlS_Retouren1.show_AISModul
        RaiseEvent show_AISModul(Modul, Key, Tab)
    End Sub


End Class
End Namespace
