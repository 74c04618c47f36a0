Namespace AIS
Public Class frmAIS

    ''' <summary>
    ''' Drives the screen mirror frmScreenShot. Shared, because frmScreenShot reaches it through the
    ''' type name.
    ''' </summary>
    Friend Shared WithEvents timerScreenShot As New Timer With {.Interval = 1000}
    ''' <summary>
    ''' Created on the first click of btnBildschirm and reused afterwards, and the shared timer's
    ''' tick handler reads it.
    ''' </summary>
    Private Shared ScreenShot As frmScreenShot

    Private WithEvents BestellungVW As ctlBestellungVW
    Private WithEvents Kundenstamm As ctlKD
    Private WithEvents Lagerbestand As ctlLagerbestand
    Private WithEvents Statistik As ctlStatistik
    Private WithEvents Provision As ctlProvision
    Private WithEvents Online As ctlOnline
    ''' <summary>
    ''' Every order tab that is open. The order events carry only a control number, so handlers find
    ''' the control by searching this list.
    ''' </summary>
    Private Bestellungen As New List(Of ctlBestellung)
    ''' <summary>
    ''' Only goes up and is never reused, so an order's number stays unique after other orders
    ''' close. The first order gets 1.
    ''' </summary>
    Private LetzteCtlNr As Integer = 0

    Public Sub frmAIS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.AIS
        set_Titel()
        set_sprache()

        ' Program rights from [USER].USBERPGM: "*all" or the list of the module buttons' tags.
        For Each item As ToolStripItem In tsModule.Items
            ' Items without a Tag are never hidden. Each tagged item is shown only if the user's
            ' rights name it.
            If item.Tag IsNot Nothing Then item.Visible = hat_Berechtigung(CStr(item.Tag))
        Next
    End Sub

    Private Function hat_Berechtigung(Modul As String) As Boolean
        Dim Rechte As String = Trim(_Berechtigung)
        ' A blank or empty rights string allows every module. Otherwise the check is a
        ' case-insensitive substring test. Example: rights "KD,LAG" with the tag "lag" gives
        ' "KD,LAG".Contains("LAG"), which is True.
        Return Rechte = "" OrElse Rechte.ToLower.Contains("*all") OrElse Rechte.ToUpper.Contains(Modul.ToUpper)
    End Function

    ''' <summary>The captions of the toolbar in the chosen language.</summary>
    Public Sub set_sprache()
        btnSprache.Text = sprache("Sprache")
        btnBestellung.Text = sprache("Neue Bestellung")
        btnBestellungVW.Text = sprache("Bestellverwaltung")
        btnKundenstamm.Text = sprache("Kundenstamm")
        btnLagerbestand.Text = sprache("Lagerbestand")
        btnStatistik.Text = sprache("Statistiken")
        btnProvision.Text = sprache("Provision")
        btnOnline.Text = sprache("Online-Kataloge")
        btnAuftragskontrolle.Text = sprache("Auftragskontrolle")
        btnVertretersuche.Text = sprache("Vertretersuche")
        btnBildschirm.Text = sprache("Kundenbildschirm")
        btnFarbe.Text = sprache("Farbe")
        btnInfo.Text = sprache("Info")
        btnEnde.Text = sprache("Beenden")
    End Sub

    Private Sub set_Titel()
        Me.Text = "AIS " & _AISVersion & " - " & _AISUmgebung & " (" & _AISStatus & ") - " & _Benutzername
    End Sub

    ''' <summary>Shows the module on its own tab page, creating the page the first time.</summary>
    Private Sub show_Tab(ctl As Control, Titel As String)
        ' A module is found by the page that holds its control, so each control gets at most one
        ' page. Clicking a module's button again only reselects its page.
        For Each tp As TabPage In tabModule.TabPages
            If tp.Controls.Contains(ctl) Then
                tabModule.SelectedTab = tp
                Return
            End If
        Next
        Dim page As New TabPage(Titel)
        ' Fill docking makes the module take up the whole tab page.
        ctl.Dock = DockStyle.Fill
        ctl.Visible = True
        page.Controls.Add(ctl)
        tabModule.TabPages.Add(page)
        tabModule.SelectedTab = page
    End Sub

    Private Sub set_TabTitel(ctl As Control, Titel As String)
        ' The control's Parent is the TabPage that show_Tab created. Before show_Tab runs it is
        ' Nothing, and the title change is ignored.
        If ctl IsNot Nothing AndAlso ctl.Parent IsNot Nothing Then ctl.Parent.Text = Titel
    End Sub

    Public Sub btnBestellung_Click(sender As Object, e As EventArgs) Handles btnBestellung.Click
        neue_Bestellung("NEW", _AISUSR, _FIR, 0)
    End Sub

    Private Sub neue_Bestellung(Modus As String, USR As Integer, FIR As Integer, BST As Integer)
        ' The counter is raised before use, so numbering starts at 1.
        LetzteCtlNr += 1
        Dim ctl As New ctlBestellung
        ctl.CtlNr = LetzteCtlNr
        ctl.VWModus = Modus
        ctl.parmUSR = USR
        ctl.parmFIR = FIR
        ctl.parmBST = BST
        ' Orders are created at run time and are not WithEvents fields, so their events are wired
        ' by hand here.
        AddHandler ctl.show_AISModul, AddressOf AIS_Modulwechsel
        AddHandler ctl.chg_Titel, AddressOf Bestellung_Titel
        AddHandler ctl.end_ctlBST, AddressOf Bestellung_Ende
        AddHandler ctl.aktualisieren_Bestellungen, AddressOf Bestellungen_aktualisieren
        Bestellungen.Add(ctl)
        ' Init runs before show_Tab so that a title it sets can become the tab caption. When Titel
        ' is Nothing, the caption falls back to "Bestellung" plus the number, for example
        ' "Bestellung 3".
        ctl.Init()
        show_Tab(ctl, If(ctl.Titel, sprache("Bestellung") & " " & ctl.CtlNr))
        ctl.SetFocus()
    End Sub

    Private Sub Bestellung_Titel(Titel As String, CtlNr As Integer)
        For Each ctl In Bestellungen
            If ctl.CtlNr = CtlNr Then set_TabTitel(ctl, Titel)
        Next
    End Sub

    Private Sub Bestellung_Ende(CtlNr As Integer)
        ' ToArray takes a copy, so removing from Bestellungen inside the loop does not break the
        ' enumeration.
        For Each ctl In Bestellungen.ToArray
            If ctl.CtlNr = CtlNr Then
                Bestellungen.Remove(ctl)
                ' The first other tab is selected before the order's tab goes, as Windows does on removing the
                ' selected tab; Mono would leave the tab that moves into its place hidden.
                If tabModule.SelectedTab Is ctl.Parent Then tabModule.SelectedTab = tabModule.TabPages.Cast(Of TabPage).FirstOrDefault(Function(tp) tp IsNot ctl.Parent)
                ' The page is removed before Dispose, while ctl.Parent still gives the page.
                If ctl.Parent IsNot Nothing Then tabModule.TabPages.Remove(CType(ctl.Parent, TabPage))
                ctl.Dispose()
            End If
        Next
    End Sub

    Private Sub Bestellungen_aktualisieren(CtlNr As Integer)
        ' The order overview is refreshed only if it has been opened at least once.
        If BestellungVW IsNot Nothing Then BestellungVW.fill_Bestellungen()
    End Sub

    Public Sub btnBestellungVW_Click(sender As Object, e As EventArgs) Handles btnBestellungVW.Click
        ' Only one overview control is created per form. Later clicks reuse it.
        If BestellungVW Is Nothing Then BestellungVW = New ctlBestellungVW
        show_Tab(BestellungVW, If(BestellungVW.Titel, btnBestellungVW.Text))
    End Sub

    Public Sub BestellungVW_Bestellung(CtlNr As Integer, Modus As String, USR As Integer, FIR As Integer, BST As Integer) Handles BestellungVW.Bestellung
        neue_Bestellung(Modus, USR, FIR, BST)
    End Sub

    Public Sub btnKundenstamm_Click(sender As Object, e As EventArgs) Handles btnKundenstamm.Click
        open_Kundenstamm()
    End Sub

    Private Sub open_Kundenstamm()
        If Kundenstamm Is Nothing Then
            Kundenstamm = New ctlKD
            Kundenstamm.init()
        End If
        show_Tab(Kundenstamm, If(Kundenstamm.Titel, btnKundenstamm.Text))
    End Sub

    ''' <summary>Opens a customer's tab in the customer master, from any module.</summary>
    Public Sub AIS_Modulwechsel(Modul As String, Nr As Integer, Tab As String) Handles Statistik.show_AISModul, Provision.show_AISModul, BestellungVW.show_AISModul
        ' Only the module name "Kundenstamm" is acted on. Every other name is ignored.
        If Modul = "Kundenstamm" Then
            open_Kundenstamm()
            ' open_Kundenstamm runs first, so Kundenstamm is never Nothing at this point.
            Kundenstamm.fill(Nr, Tab)
        End If
    End Sub

    Public Sub Kundenstamm_Titel(Titel As String, CtlNr As Integer) Handles Kundenstamm.chg_Titel
        set_TabTitel(Kundenstamm, Titel)
    End Sub

    Public Sub Lagerbestand_Titel(Titel As String, CtlNr As Integer) Handles Lagerbestand.chg_Titel
        set_TabTitel(Lagerbestand, Titel)
    End Sub

    Public Sub btnLagerbestand_Click(sender As Object, e As EventArgs) Handles btnLagerbestand.Click
        If Lagerbestand Is Nothing Then
            Lagerbestand = New ctlLagerbestand
            Lagerbestand.init()
        End If
        show_Tab(Lagerbestand, If(Lagerbestand.Titel, btnLagerbestand.Text))
    End Sub

    Public Sub btnStatistik_Click(sender As Object, e As EventArgs) Handles btnStatistik.Click
        If Statistik Is Nothing Then
            Statistik = New ctlStatistik
            Statistik.init()
        End If
        show_Tab(Statistik, If(Statistik.Titel, btnStatistik.Text))
    End Sub

    Public Sub btnProvision_Click(sender As Object, e As EventArgs) Handles btnProvision.Click
        If Provision Is Nothing Then
            Provision = New ctlProvision
            Provision.init()
        End If
        show_Tab(Provision, If(Provision.Titel, btnProvision.Text))
    End Sub

    Public Sub btnOnline_Click(sender As Object, e As EventArgs) Handles btnOnline.Click
        If Online Is Nothing Then
            Online = New ctlOnline
            Online.init()
        End If
        show_Tab(Online, If(Online.Titel, btnOnline.Text))
    End Sub

    Public Sub btnAuftragskontrolle_Click(sender As Object, e As EventArgs) Handles btnAuftragskontrolle.Click
        Dim frm As New frmAuftragskontrolle
        frm.init()
        frm.Show()
    End Sub

    Public Sub btnVertretersuche_Click(sender As Object, e As EventArgs) Handles btnVertretersuche.Click
        Dim frm As New frmVertretersuche
        If frm.ShowDialog() = DialogResult.OK Then
            ' The representative and the window title change only when the dialog returns OK.
            _VTR = frm.VTR
            set_Titel()
        End If
    End Sub

    Public Sub btnBildschirm_Click(sender As Object, e As EventArgs) Handles btnBildschirm.Click
        If ScreenShot Is Nothing Then ScreenShot = New frmScreenShot
        ScreenShot.Show()
        timerScreenShot.Enabled = True
        timerScreenShot.Start()
    End Sub

    ''' <summary>
    ''' This handler is Shared, so it can only use shared state such as ScreenShot. The timer is
    ''' started only after ScreenShot exists. Every 1000 ms it passes the primary screen's size to
    ''' the capture.
    ''' </summary>
    Private Shared Sub timerScreenShot_Tick(sender As Object, e As EventArgs) Handles timerScreenShot.Tick
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        ScreenShot.CaptureScreen(scr.Width, scr.Height)
    End Sub

    Public Sub Sprache_Click(sender As Object, e As EventArgs) Handles btnDE.Click, btnEN.Click, btnFR.Click, btnIT.Click, btnNL.Click, btnES.Click, btnDK.Click, btnSE.Click, btnFI.Click, btnPL.Click, btnCZ.Click
        ' The clicked item's Tag is the language code that sprache then uses.
        _SPR = CType(sender, ToolStripItem).Tag.ToString
        set_sprache()
        For Each ctl In Module_Liste()
            ' CallByName finds the method by name at run time. Each control in the list must have
            ' a parameterless method of that name, or the call throws.
            CallByName(ctl, If(TypeOf ctl Is ctlBestellung, "Set_sprache", "set_sprache"), CallType.Method)
        Next
    End Sub

    Public Sub btnFarbe_Click(sender As Object, e As EventArgs) Handles btnFarbe.Click
        Dim dlg As New ColorDialog With {.Color = _Backcolor}
        ' A cancelled dialog leaves the colour as it was and repaints nothing.
        If dlg.ShowDialog() <> DialogResult.OK Then Return
        _Backcolor = dlg.Color
        For Each ctl In Module_Liste()
            ' Each module reads the new _Backcolor inside its own ChangeColor.
            CallByName(ctl, "ChangeColor", CallType.Method)
        Next
    End Sub

    Private Function Module_Liste() As List(Of Control)
        ' Orders come first, then the single modules that have been opened. BestellungVW is not in
        ' this list, so it receives neither language nor colour changes.
        Dim liste As New List(Of Control)(Bestellungen)
        For Each ctl As Control In {Kundenstamm, Lagerbestand, Statistik, Provision, Online}
            If ctl IsNot Nothing Then liste.Add(ctl)
        Next
        Return liste
    End Function

    Public Sub btnInfo_Click(sender As Object, e As EventArgs) Handles btnInfo.Click
        frmInfo.ShowDialog()
    End Sub

    Public Sub btnEnde_Click(sender As Object, e As EventArgs) Handles btnEnde.Click
        Close()
    End Sub

    ''' <summary>Saves the modules' and the grids' layouts on exit.</summary>
    Public Sub frmAIS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The timer is stopped before the mirror form closes, so no later tick captures into a
        ' closed form.
        timerScreenShot.Stop()
        If ScreenShot IsNot Nothing Then ScreenShot.Close()
        ' Declaring ctl As Object makes finish a late-bound call. Modules that were never opened
        ' are skipped.
        For Each ctl As Object In {BestellungVW, Kundenstamm, Lagerbestand, Statistik, Provision, Online}
            If ctl IsNot Nothing Then ctl.finish()
        Next
        ' Grid and splitter layouts are collected from the form first. After that, SaveLayout
        ' writes them out.
        DxGridLayout.GetLayoutALLGridDX(Me)
        DxGridLayout.GetLayoutALLSplitter(Me)
        DxGridLayout.SaveLayout()
        SaveLayout()
        ' The form's own layout and the ini settings are saved last.
        saveIni()
    End Sub

End Class
End Namespace
