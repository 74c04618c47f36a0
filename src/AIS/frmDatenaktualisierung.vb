' frmDatenaktualisierung: the data-update dialog. It fetches the environment's update file
' (UPD<environment>.zip) from the update server, unpacks it and replaces the environment's
' database with it. With Autostart the file is already unpacked (frmAnmeldung) and the update
' starts at once. Written from its callers.
Namespace AIS
Partial Public Class frmDatenaktualisierung

    ''' <summary>
    ''' Set by the caller before the dialog is shown. When true, Shown starts the update at once,
    ''' Aktualisieren skips the download and unzip steps, and a successful run closes the dialog
    ''' with OK.
    ''' </summary>
    Public Autostart As Boolean = False
    ''' <summary>
    ''' Holds the result of the last Aktualisieren run. It decides whether btnStart stays disabled
    ''' and which DialogResult btnSchliessen returns.
    ''' </summary>
    Private erfolgreich As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>Unpacks every update file UPD*.zip of the folder to UPD*.mdf.</summary>
    Public Shared Sub DataUnzip(ByVal Pfad As String)
        Dim ordner As String = Pfad
        ' Backslashes are swapped for the platform's separator so that a Windows-style folder path
        ' also resolves elsewhere. On Windows the path is left unchanged.
        If IO.Path.DirectorySeparatorChar <> "\"c Then ordner = ordner.Replace("\"c, IO.Path.DirectorySeparatorChar)
        For Each zip As String In IO.Directory.GetFiles(ordner, "UPD*.zip")
            ' Each archive is expanded next to itself under the same name. For example,
            ' UPDAISX.zip becomes UPDAISX.mdf, which is the name Aktualisieren then looks for.
            ExpandFile(zip, IO.Path.ChangeExtension(zip, ".mdf"))
        Next
    End Sub

    Public Sub frmDatenaktualisierung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.UpdateIcon
        Me.BackColor = _Backcolor
        lblTitel.Text = sprache("Datenaktualisierung") & " " & _AISUmgebung
        btnStart.Text = sprache("Aktualisieren")
        btnSchliessen.Text = sprache("Schließen")
    End Sub

    Public Sub frmDatenaktualisierung_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Shown fires once the form is visible, so the status lines written during the automatic
        ' run can be seen.
        If Autostart Then btnStart_Click(btnStart, Nothing)
    End Sub

    Private Sub Meldung(ByVal txt As String)
        txtStatus.AppendText(txt & vbCrLf)
        ' The update runs on the UI thread, so the text box is repainted here; otherwise the
        ' messages would only appear after the run ends.
        txtStatus.Refresh()
    End Sub

    Public Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        btnStart.Enabled = False
        Me.Cursor = Cursors.AppStarting
        erfolgreich = Aktualisieren()
        Me.Cursor = Cursors.Default
        ' After a failure the button is enabled again so the user can retry. After a success it
        ' stays disabled.
        btnStart.Enabled = Not erfolgreich
        ' After an automatic update the dialog closes by itself.
        If erfolgreich AndAlso Autostart Then Me.DialogResult = DialogResult.OK
    End Sub

    Public Sub btnSchliessen_Click(sender As Object, e As EventArgs) Handles btnSchliessen.Click
        ' Closing reports OK only after a successful update.
        Me.DialogResult = If(erfolgreich, DialogResult.OK, DialogResult.Cancel)
    End Sub

    ' Download (unless Autostart), unpack, replace the database, create the additional tables.
    Private Function Aktualisieren() As Boolean
        Dim Umgebung As String = _AISUmgebung
        ' This is the first candidate file; for environment AISX it is _PfadTransfer &
        ' "UPDAISX.mdf".
        Dim quelle As String = _PfadTransfer & "UPD" & Umgebung & ".mdf"
        Dim ergebnis As String

        Try
            If Not Autostart Then
                Meldung(sprache("Download") & " UPD" & Umgebung & ".zip...")
                ' The remote folder is the environment name in upper case with "AIS" removed. For
                ' example, "aisx" becomes "X\".
                If Not get_aisdata("UPD" & Umgebung & ".zip", _PfadTransfer, Umgebung.ToUpper.Replace("AIS", "") & "\") Then
                    Meldung("Fehler beim Datendownload " & Umgebung & " aufgetreten - Anmeldename und Kennwort prüfen!")
                    Return False
                End If
                DataUnzip(_PfadTransfer)
            End If
            ' The login copies the group's file UPDAIS<group>.zip.
            If Not My.Computer.FileSystem.FileExists(quelle) Then quelle = _PfadTransfer & "UPDAIS" & _AISGruppe.ToString & ".mdf"
            If Not My.Computer.FileSystem.FileExists(quelle) Then
                Meldung("Es existiert noch kein Datendownload für " & Umgebung & " !")
                Return False
            End If

            Dim ziel As String = _PfadSQL & Umgebung & ".mdf"
            Meldung(DBConnect("Delete", Umgebung))
            If My.Computer.FileSystem.FileExists(ziel) Then My.Computer.FileSystem.DeleteFile(ziel)
            Meldung("Neue Datenbankumgebung " & Umgebung & " wird kopiert...")
            My.Computer.FileSystem.CopyFile(quelle, ziel, True)

            ergebnis = attach_DB(Umgebung, ziel)
            Meldung(ergebnis)
            ' A result starting with ">" counts as an error. The run stops here, and the source
            ' files are not deleted.
            If ergebnis.StartsWith(">") Then Return False

            ergebnis = DBConnect("Open", Umgebung)
            Meldung(ergebnis)
            If ergebnis.StartsWith(">") Then Return False
            Meldung("Zusatzdateien werden erstellt...")
            init_AISzusatz()
            update_AISDatabase(Umgebung)

            ' The .mdf and its .zip are deleted only after every step has succeeded. A failed run
            ' therefore leaves them in place for another attempt.
            For Each datei As String In {quelle, IO.Path.ChangeExtension(quelle, ".zip")}
                If My.Computer.FileSystem.FileExists(datei) Then My.Computer.FileSystem.DeleteFile(datei)
            Next
            AnwendungsSettings.LastDownload = Now
            _LastDataDownload = Now.ToString
            saveIni()
            Meldung("Umgebung " & Umgebung & " wurde vollständig geladen")
            Return True
        Catch ex As Exception
            ' Any exception ends the run as a failure, and its message is shown in the status box.
            Meldung(ex.Message)
            Return False
        End Try
    End Function

End Class
End Namespace
