Imports System.IO
Imports EO.WebBrowser

Namespace AIS
Partial Public Class frmAnmeldung
    ''' <summary>
    ''' Picture file names for the cycling login background, stored relative to AISUtils._PfadBilder
    ''' (for example variant folder, subfolder and file name). It is filled by the menu handlers and
    ''' read by frmAnmeldung_Click.
    ''' </summary>
    Private Anmeldebild() As String
    ''' <summary>
    ''' Index into Anmeldebild of the picture currently shown. frmAnmeldung_Click advances it before
    ''' loading, so after a menu handler resets it to 0 the first picture checked is index 1 and
    ''' index 0 comes last.
    ''' </summary>
    Private AnmeldebildNr As Integer

    ''' <summary>
    ''' Reads the version, user, ini, layout and languages into the shared AISUtils fields, copies
    ''' them into the controls and restores the last chosen background picture.
    ''' </summary>
    Public Sub frmAnmeldung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EO.WebBrowser.Runtime.AddLicense("YOUR-EO-WEBBROWSER-LICENSE-KEY")
        'Versionsnummer
        AISUtils._AISVersion = My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString
        ' The build number is appended only when it is non-zero, so version 3.2.0 shows as "3.2"
        ' and 3.2.5 as "3.2.5".
        If My.Application.Info.Version.Build <> 0 Then AISUtils._AISVersion &= "." & My.Application.Info.Version.Build.ToString

        AISUtils._Benutzer = My.User.Name
        ' The specials menu stays visible for one fixed account only; the comparison ignores case.
        If AISUtils._Benutzer.ToUpper <> "WELLAREL\MMUSTER" Then
            menSpecials.Visible = False
        End If
        ' The ini and layout loads must run before the controls below are filled, because those
        ' controls copy values out of AISUtils.
        AISUtils.loadIni()    ' Ini File lesen
        AISUtils.loadLayout()    ' Layout Settings lesen
        AISUtils.DxGridLayout.LoadLayout()
        cbxUmgebung.Text = AISUtils._AISUmgebung
        txtBenutzer.Text = AISUtils._Benutzer
        txtKennwort.Text = AISUtils._Kennwort
        AISUtils.loadSprachen()
        ' set_sprache clears the window title, so the title has to be set again at the end of this
        ' method, after this call.
        set_sprache()

        Me.BackColor = Color.White
        Me.Icon = My.Resources.AIS
        ' A saved picture name whose first two characters compare greater than "59" as strings is
        ' discarded. For example "60\3\a.jpg" is cleared and "12\3\a.jpg" is kept; names of two
        ' characters or fewer are not checked.
        If AISUtils.LayoutSettings.Anmeldebild.Length > 2 Then
            If AISUtils.LayoutSettings.Anmeldebild.Substring(0, 2) > "59" Then
                AISUtils.LayoutSettings.Anmeldebild = ""
            End If
        End If
        If AISUtils.LayoutSettings.Anmeldebild <> "" Then
            ' The existence check uses the plain combined path, but the image itself is loaded
            ' through AISUtils.nativ. A missing file leaves the designer background in place.
            If My.Computer.FileSystem.FileExists(AISUtils._PfadBilder & AISUtils.LayoutSettings.Anmeldebild) Then Me.BackgroundImage = Image.FromFile(AISUtils.nativ(AISUtils._PfadBilder & AISUtils.LayoutSettings.Anmeldebild))
        End If
        Me.BackgroundImageLayout = ImageLayout.Zoom
        Me.Opacity = 100
        lblStatus.Text = sprache("Willkommen") & " - " & sprache("MSG045: Bitte melden Sie sich an")
        Me.Text = "AIS Version " & AISUtils._AISVersion & "  " & My.Application.Info.Copyright
    End Sub

    ''' <summary>
    ''' Applies the translated captions and tooltip via sprache. It also clears the title, which
    ''' callers must set afterwards.
    ''' </summary>
    Public Sub set_sprache()

        Me.Text = ""

        btnAnmelden.Text = sprache("Anmelden")

        'Tool tip text
        C1SuperTooltip.SetToolTip(btnDownload, sprache("Daten") & " " & sprache("Download"))

    End Sub


    ''' <summary>
    ''' Login sequence: check the environment, check the domain identity, connect, authenticate (ini
    ''' administrator or USER table), offer a backup, offer a pending data update, then open frmAIS.
    ''' Every failure writes to lblStatus and leaves the form open.
    ''' </summary>
    Public Sub btnAnmelden_Click(sender As Object, e As EventArgs) Handles btnAnmelden.Click
        Dim haserror As String
        Dim dataaccess As Boolean = False

        ' With no environment chosen, the prompt text is put into the box and nothing else
        ' happens.
        If cbxUmgebung.Text = "" Then
            cbxUmgebung.Text = "Umgebung..."
            Exit Sub
        End If
        ' A name with the domain prefix is accepted only when it equals the current Windows
        ' identity (ignoring case) and that identity is authenticated.
        If txtBenutzer.Text.ToUpper.StartsWith("WELLAREL\") Then
            'Domänenuser ermitteln und aktivieren
            Dim DomainUser As String = System.Security.Principal.WindowsIdentity.GetCurrent.Name
            If txtBenutzer.Text.ToUpper = DomainUser.ToUpper And System.Security.Principal.WindowsIdentity.GetCurrent.IsAuthenticated Then
                'user ist autorisiert
            Else
                lblStatus.Text = "Domänenanmeldung WELLAREL nicht erlaubt !"
                lblStatus.Refresh()
                Exit Sub
            End If
        End If

        'Verbindung zur Datenbank aufbauen
        lblStatus.Text = sprache("MSG071: Zugangsberechtigung wird überprüft") & "..."
        lblStatus.Refresh()

        AISUtils._AISUmgebung = cbxUmgebung.Text.TrimEnd
        haserror = AISUtils.DBConnect("Open", AISUtils._AISUmgebung)
        ' DBConnect signals failure with a result that starts with ">"; any other result counts as
        ' connected.
        If haserror.Substring(0, 1) = ">" Then
            lblStatus.Text = "Verbindung zu " & AISUtils._AISUmgebung & " nicht möglich!"
            lblStatus.Refresh()
            Exit Sub
        End If

        'Benutzer gegen Datenbank prüfen
        '    Administrator aus der Ini (AdminUser/AdminPassword); leer = kein Administrator
        Dim AdminUser As String = AISUtils.ini_Text("AdminUser", "")
        Dim AdminPassword As String = AISUtils.ini_Text("AdminPassword", "")
        ' The administrator path applies only when both ini values are non-empty and match the
        ' entered name and password, compared in upper case. It also requires an authenticated
        ' Windows identity, otherwise dataaccess stays False.
        If AdminUser <> "" And AdminPassword <> "" And txtBenutzer.Text.ToUpper = AdminUser.ToUpper And txtKennwort.Text.ToUpper = AdminPassword.ToUpper Then
            If System.Security.Principal.WindowsIdentity.GetCurrent.IsAuthenticated Then

                ' The administrator gets fixed ids of 999 and "*all" for both filters and the
                ' permissions, instead of values read from the database.
                AISUtils._AISUSR = 999
                AISUtils._AISGruppe = 999
                AISUtils._Benutzer = txtBenutzer.Text
                AISUtils._Kennwort = txtKennwort.Text
                AISUtils._Benutzername = "AIS Administrator"
                AISUtils._FilterFIR = "*all"
                AISUtils._FilterVTR = "*all"
                AISUtils._Berechtigung = "*all"
                dataaccess = True
            End If
        Else
            ' lese user file und prüfe "ROLLE" und "PROGRAMM" Berechtigung
            AISUtils.sqlcmd = New SqlClient.SqlCommand

            AISUtils.sqlcmd.Connection = AISUtils._sqlcon
            ' Name and password are passed as parameters; the password column is converted to char
            ' on both the select and the comparison side.
            AISUtils.sqlcmd.CommandText = "select USUSR,USAISGRUPPE,USNAM,convert(char,USPWD) as USPWD,USANREDE,USBERPBR,USBERVTR,USUMGEBUNG,USBERPGM " & _
                             "from [USER] where usnam=@USR and convert(char,USPWD)=@PWD "

            AISUtils.sqlcmd.Parameters.Clear()
            AISUtils.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Char)).Value = txtBenutzer.Text
            AISUtils.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PWD", SqlDbType.Char)).Value = txtKennwort.Text
            ' The reader is shared through AISUtils and is closed on both branches before any
            ' other command runs.
            AISUtils.reader = AISUtils.sqlcmd.ExecuteReader
            If AISUtils.reader.Read Then
                '    user found
                AISUtils._AISUSR = AISUtils.Dbget("USUSR")
                AISUtils._AISGruppe = AISUtils.Dbget("USAISGRUPPE")
                AISUtils._Benutzer = AISUtils.Dbget("USNAM").Trim
                AISUtils._Kennwort = AISUtils.Dbget("USPWD").Trim
                AISUtils._Benutzername = AISUtils.Dbget("USANREDE").Trim
                AISUtils._FilterFIR = AISUtils.Dbget("USBERPBR").Trim
                AISUtils._FilterVTR = AISUtils.Dbget("USBERVTR").Trim
                ' An environment column starting with "E" marks the session "Live"; anything else,
                ' including an empty value, marks it "Test".
                If AISUtils.Dbget("USUMGEBUNG").StartsWith("E") Then AISUtils._AISStatus = "Live" Else AISUtils._AISStatus = "Test"
                AISUtils._Berechtigung = AISUtils.Dbget("USBERPGM").Trim
                AISUtils.reader.Close()
                dataaccess = True
            Else
                '    user not found
                AISUtils._AISUSR = 0
                AISUtils._AISGruppe = 0
                AISUtils._Benutzer = ""
                AISUtils._Kennwort = ""
                AISUtils._Benutzername = ""
                AISUtils._FilterFIR = ""
                AISUtils._FilterVTR = ""
                AISUtils._Berechtigung = ""
                '    lösche last login user parameter
                AISUtils.reader.Close()
                lblStatus.Text = "Ungültige Zugangsdaten für " & AISUtils._AISUmgebung & " !"
                lblStatus.Refresh()
                Exit Sub

            End If
        End If

        '    backup notwendig
        If DateDiff(DateInterval.Day, AISUtils.AnwendungsSettings.LastBackup, Today) >= 14 Then
            AISUtils._LastBackup = CStr(Now)

            '    zuerst backup
            If MsgBox(sprache("Letzte") & " " & sprache("Datensicherung") & ": " &
                      IIf(AISUtils.AnwendungsSettings.LastBackup.Year = 1980, ">" & sprache("unbekannt") & "<", AISUtils.AnwendungsSettings.LastBackup.ToShortDateString()) + vbCrLf + vbCrLf +
                      String.Format(sprache("MSG007: Soll jetzt eine Datensicherung durchgeführt werden?")), MsgBoxStyle.YesNo, sprache("Datensicherung")) = MsgBoxResult.Yes Then

                Me.Cursor = Cursors.AppStarting
                lblStatus.Text = sprache("Datensicherung") & " " & sprache("wird durchgeführt") & "..."
                lblStatus.Refresh()

                ' Only a False result from DB_Backup is reported; the login continues either way.
                If AISUtils.DB_Backup(AISUtils._AISUmgebung) Then
                Else
                    MsgBox(String.Format(sprache("MSG079: Sicherung von {0} mit Fehlern abgebrochen!"), AISUtils._AISUmgebung), MsgBoxStyle.Information, sprache("Fehler"))
                End If
                Me.Cursor = Cursors.Default
            End If
        End If
        '    lese "It is bigger than before" update files 
        If AISUtils._PfadDownload <> "" And AISUtils._LastDataDownload <> "" Then

            ' The update archive is chosen per user group, for example group 3 uses "UPDAIS3.zip".
            ' It is offered only when its write time is newer than the last download.
            If My.Computer.FileSystem.FileExists(AISUtils._PfadDownload & "UPDAIS" & AISUtils._AISGruppe.ToString & ".zip") Then
                If CDate(AISUtils._LastDataDownload) < My.Computer.FileSystem.GetFileInfo(AISUtils._PfadDownload & "UPDAIS" & AISUtils._AISGruppe.ToString & ".zip").LastWriteTime Then
                    If MsgBox("Es existiert ein neuer Datendownload vom " & My.Computer.FileSystem.GetFileInfo(AISUtils._PfadDownload & "UPDAIS" & AISUtils._AISGruppe.ToString & ".zip").LastWriteTime.ToString & " Uhr" & vbCrLf _
                              & "Sollen ihre Daten jetzt aktualisiert werden ?", MsgBoxStyle.YesNo, "Datenaktualisierung") = MsgBoxResult.Yes Then
                        Try
                            ' The archive is copied into the transfer folder, overwriting any
                            ' earlier copy, and unpacked there to a .mdf of the same base name.
                            My.Computer.FileSystem.CopyFile(AISUtils._PfadDownload & "UPDAIS" & AISUtils._AISGruppe.ToString & ".zip", AISUtils._PfadTransfer & "UPDAIS" & AISUtils._AISGruppe.ToString & ".zip", True)
                            AISUtils.ExpandFile(AISUtils._PfadTransfer & "UPDAIS" & AISUtils._AISGruppe.ToString & ".zip", AISUtils._PfadTransfer & "UPDAIS" & AISUtils._AISGruppe.ToString & ".mdf")

                            Dim DataDatenaktualisierung = New frmDatenaktualisierung
                            Dim DataDatenaktualisierung_result As Integer
                            DataDatenaktualisierung.Autostart = True
                            DataDatenaktualisierung_result = DataDatenaktualisierung.ShowDialog

                            lblStatus.Text = sprache("MSG045: Bitte melden Sie sich an")
                            ' After an update the login is abandoned and the user is asked to sign
                            ' in again. If the copy, unpack or dialog throws, the exception is
                            ' ignored and the login continues below.
                            Exit Sub

                        Catch ex As Exception
                        End Try

                    End If
                End If
            End If
        End If

        ' When the first user text is blank, a default advisor text is filled in with the
        ' logged-in person's name.
        If AISUtils.AnwendungsSettings.USRTXT1.TrimEnd = "" Then
            AISUtils.AnwendungsSettings.USRTXT1 = sprache("MSG057: Sie werden beraten von unserem Repräsentanten")
            AISUtils.AnwendungsSettings.USRTXT2 = AISUtils._Benutzername
            AISUtils.AnwendungsSettings.USRTXT3 = ""
        End If

        ' dataaccess is False here only when the administrator credentials matched but the Windows
        ' identity was not authenticated; the form then stays open with no message.
        If dataaccess Then


            ' The button is disabled so a second click cannot start another login while the main
            ' form is created.
            Me.btnAnmelden.Enabled = False
            lblStatus.Text = AISUtils._Benutzername & " " & sprache("wird angemeldet") & "..."
            lblStatus.Refresh()

            If AISUtils._SaveLogin Then
                AISUtils._AISUmgebung = cbxUmgebung.Text.TrimEnd
                AISUtils._Benutzer = AISUtils._Benutzer.TrimEnd
                AISUtils._Kennwort = AISUtils._Kennwort.TrimEnd
            End If

            Dim FormAIS = New frmAIS
            FormAIS.Show()
            ' The new main form is kept in AISUtils so other code can reach it after this form is
            ' disposed.
            AISUtils.frmAIS = FormAIS

            Me.Close()
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Requires user, password and environment. It stores them in AISUtils before opening
    ''' frmDatenaktualisierung without Autostart, then restores the welcome text.
    ''' </summary>
    Public Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click

        If Not (txtBenutzer.Text.TrimEnd <> "" AndAlso txtKennwort.Text.TrimEnd <> "") OrElse cbxUmgebung.Text.TrimEnd = "" Then

            MsgBox("Anmeldeinformationen sind zum Download notwendig!", MsgBoxStyle.Critical, "Fehler:")
            Exit Sub

        End If
        AISUtils._AISUmgebung = cbxUmgebung.Text.TrimEnd
        AISUtils._Benutzer = txtBenutzer.Text.TrimEnd
        AISUtils._Kennwort = txtKennwort.Text.TrimEnd
        lblStatus.Text = "Download einer neuen AIS-Umgebung..."
        Dim dlgDatenaktualisierung_Result As Integer
        Dim dlgDatenaktualisierung = New frmDatenaktualisierung
        dlgDatenaktualisierung_Result = dlgDatenaktualisierung.ShowDialog
        lblStatus.Text = sprache("Willkommen") & " - " & sprache("MSG045: Bitte melden Sie sich an")

    End Sub
    ''' <summary>
    ''' Rebuilds the environment list each time the box opens: a fixed server entry for domain users
    ''' (or, without a Windows name, for "master"), then every database whose name starts with
    ''' "AIS".
    ''' </summary>
    Public Sub cbxUmgebung_DropDown(sender As Object, e As EventArgs) Handles cbxUmgebung.DropDown

        lblStatus.Text = "Lokale AIS Umgebungen werden gesucht..."

        Dim readerstr As String
        Dim haserror As String

        '    verfügbare Umgebungen in combo box einfügen
        cbxUmgebung.Items.Clear()
        ' In VB a string compared with Nothing is treated as empty, so the Else branch runs when
        ' the identity name is empty.
        If System.Security.Principal.WindowsIdentity.GetCurrent.Name <> Nothing Then
            If System.Security.Principal.WindowsIdentity.GetCurrent.Name.StartsWith("WELLAREL\") Then
                cbxUmgebung.Items.Add("ntserver02.example")
            End If
        Else
            If txtBenutzer.Text = "master" Then
                cbxUmgebung.Items.Add("ntserver02.example")
            End If
        End If

        AISUtils.sqlcmd = New SqlClient.SqlCommand

        AISUtils.sqlcmd.Connection = AISUtils._sqlcon
        ' A one-second timeout keeps the drop-down from hanging when the server is slow.
        AISUtils.sqlcmd.CommandTimeout = 1
        'Verbindung zur Datenbank aufbauen
        haserror = AISUtils.DBConnect("Open", "master")
        If haserror.Substring(0, 1) = ">" Then
            ' The message shows the stored environment name, not "master", which is the database
            ' that failed.
            lblStatus.Text = String.Format(sprache("MSG072: Verbindung zu {0} nicht möglich!"), AISUtils._AISUmgebung)
            lblStatus.Refresh()
            Exit Sub
        End If

        ' Query errors are swallowed, so the list may hold only the fixed entry. The connection is
        ' closed in every case.
        Try
            AISUtils.sqlcmd.CommandText = "select NAME from SYSDATABASES where NAME like 'AIS%' order by NAME"
            Dim dbreader As SqlClient.SqlDataReader = AISUtils.sqlcmd.ExecuteReader
            Do While dbreader.Read
                readerstr = dbreader.GetString(0)
                cbxUmgebung.Items.Add(readerstr)
            Loop
            dbreader.Close()
        Catch
            ' do nothing
        Finally
            AISUtils._sqlcon.Close()
        End Try
        lblStatus.Text = sprache("Willkommen") & " - " & sprache("MSG045: Bitte melden Sie sich an")

    End Sub


    Public Sub btnInfo_Click(sender As Object, e As EventArgs) Handles Me.HelpButtonClicked

        If Not (txtBenutzer.Text.TrimEnd <> "" AndAlso txtKennwort.Text.TrimEnd <> "") OrElse cbxUmgebung.Text.TrimEnd = "" Then

            MsgBox("Anmeldeinformationen sind zum Download notwendig!", MsgBoxStyle.Critical, "Fehler:")
            Exit Sub

        End If
        AISUtils._AISUmgebung = cbxUmgebung.Text.TrimEnd
        AISUtils._Benutzer = txtBenutzer.Text.TrimEnd
        AISUtils._Kennwort = txtKennwort.Text.TrimEnd
        frmInfo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the next picture from Anmeldebild whose height-to-width ratio lies strictly between
    ''' 1.2 and 1.8, and saves its name in the layout settings.
    ''' </summary>
    Public Sub frmAnmeldung_Click(sender As Object, e As EventArgs) Handles MyBase.Click
        Dim Anmeldebild1 As Image
        Dim Versuche As Integer = 0

        Do
            If Anmeldebild Is Nothing Then Exit Sub
            If Anmeldebild.Length = 0 Then Exit Sub
            ' Versuche limits the search to one pass over the list, so if no picture fits, the
            ' loop ends instead of cycling forever.
            If Versuche >= Anmeldebild.Length Then Exit Sub
            Versuche += 1

            ' The index wraps around: with three pictures and AnmeldebildNr = 2, the next one
            ' tried is 0.
            If AnmeldebildNr + 1 < Anmeldebild.Length Then
                AnmeldebildNr += 1
            Else
                AnmeldebildNr = 0
            End If

            Anmeldebild1 = Image.FromFile(AISUtils.nativ(AISUtils._PfadBilder & Anmeldebild(AnmeldebildNr)))
            ' For example 1000×1500 gives 1.5 and is used; 1000×1000 (1.0) and 1000×2000 (2.0) are
            ' skipped.
            If Anmeldebild1.Height / Anmeldebild1.Width > 1.2 Then
                If Anmeldebild1.Height / Anmeldebild1.Width < 1.8 Then
                    'passendes Challenge Format
                    Me.BackgroundImage = Anmeldebild1
                    AISUtils.LayoutSettings.Anmeldebild = Anmeldebild(AnmeldebildNr)
                    Exit Sub
                End If
            End If
        Loop

    End Sub

    ''' <summary>
    ''' The menu item's Tag holds the variant number. The picture list is built from that variant's
    ''' folder under the highest-numbered parent folder that contains it.
    ''' </summary>
    Public Sub ToolStripMenuItem_Click(sender As ToolStripMenuItem, e As EventArgs) Handles menSunmarin.Click, menSunflair.Click, menOlympia.Click, menOpera.Click, menWavebreaker.Click
        Dim verz As IO.DirectoryInfo
        Dim unterverz() As IO.DirectoryInfo
        Dim Anmeldevariante As Integer
        Dim AnmeldevarianteDatum As Integer

        Anmeldevariante = sender.Tag
        AnmeldevarianteDatum = 0

        Try
            verz = New IO.DirectoryInfo(AISUtils._PfadBilder)
            unterverz = verz.GetDirectories("*")
            For i = 0 To unterverz.Length - 1
                ' Val turns non-numeric folder names into 0, so they never win. With parents 12,
                ' 15 and 20 where only 12\3 and 15\3 exist, variant 3 picks 15.
                If AnmeldevarianteDatum < Val(unterverz(i).Name) Then
                    If My.Computer.FileSystem.DirectoryExists(AISUtils._PfadBilder & Val(unterverz(i).Name).ToString() & "\" & Anmeldevariante.ToString()) Then
                        AnmeldevarianteDatum = Val(unterverz(i).Name)
                    End If
                End If
            Next

        Catch ex As Exception
            Console.WriteLine("The process failed: {0}", ex.ToString())
        End Try

        Try
            verz = New IO.DirectoryInfo(AISUtils._PfadBilder & AnmeldevarianteDatum.ToString() & "\" & Anmeldevariante.ToString() & "\")

            Dim Filelist() As FileInfo = verz.GetFiles("*.jpg")
            ' With no .jpg files the ReDim gives an empty array, and frmAnmeldung_Click then
            ' returns at once. If GetFiles throws, the previous list is kept.
            ReDim Anmeldebild(Filelist.Length - 1)
            For i = 0 To Filelist.Length - 1
                Anmeldebild(i) = AnmeldevarianteDatum.ToString() & "\" & Anmeldevariante.ToString() & "\" & Filelist(i).Name
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        AnmeldebildNr = 0
        ' Called directly to show the first fitting picture of the new list immediately.
        frmAnmeldung_Click(Me, Nothing)
    End Sub

    Public Sub menOriginal_Click(sender As Object, e As EventArgs) Handles menOriginal.Click
        ' Restores the built-in picture. The empty saved name makes the load handler skip loading
        ' a file next time.
        Me.BackgroundImage = My.Resources.Startbild
        AISUtils.LayoutSettings.Anmeldebild = ""
    End Sub

    ''' <summary>
    ''' Same list building as the variant menu, but from the fixed "Startbilder" folder under the
    ''' picture path.
    ''' </summary>
    Public Sub menSpecials_Click(sender As Object, e As EventArgs) Handles menSpecials.Click
        Try
            Dim verz = New IO.DirectoryInfo(AISUtils._PfadBilder & "Startbilder\")
            Dim Filelist() As FileInfo = verz.GetFiles("*.jpg")
            ReDim Anmeldebild(Filelist.Length - 1)
            For i = 0 To Filelist.Length - 1
                Anmeldebild(i) = "Startbilder\" & Filelist(i).Name
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        AnmeldebildNr = 0
        frmAnmeldung_Click(Me, Nothing)
    End Sub

End Class
End Namespace
