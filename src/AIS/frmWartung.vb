' Maintenance form whose links start external tools and pages, create and unpack backups, download
' a data package, rebuild the environment's database from it and upload a backup by FTP. The
' handlers share module-level values (_AISUmgebung, _PfadBackup, _PfadTransfer, _PfadSQL) rather
' than form state. The rebuild relies on an earlier download: lnkAISDownload fetches
' "UPD<environment>.zip" into the transfer folder and unpacks it, and lnkAISneu then expects
' "UPD<environment>.mdf" there. Progress is appended to txtStatus, with Refresh after each step so
' the text appears while the UI thread is busy.
Imports System.IO
Imports AIS

Namespace AIS
Public Class frmWartung


    Public Sub lnkBackupOpen_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkBackupOpen.LinkClicked
        ' An empty backup path falls back to the default folder, and the fallback is written to
        ' the shared variable, so the file dialogs and the unzip handler later start from it as
        ' well.
        If _PfadBackup = "" Then _PfadBackup = "C:\AIS\Backup\"
        start_Process("explorer.exe", _PfadBackup)
    End Sub
    ''' <summary>
    ''' This handler and the next few pass a program name, local path or web address to
    ''' start_Process with Nothing as arguments.
    ''' </summary>
    Public Sub lnkWindowsUpdate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkWindowsUpdate.LinkClicked
        start_Process("wuapp.exe", Nothing)
    End Sub

    Public Sub lnkSQLServerManagement_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkSQLServerManagement.LinkClicked
        start_Process("ssms.exe", Nothing)
    End Sub

    Public Sub lnkDownloadSSMS_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDownloadSSMS.LinkClicked
        start_Process("https://docs.microsoft.com/en-us/sql/ssms/download-sql-server-management-studio-ssms?view=sql-server-2017", Nothing)
    End Sub
    Public Sub lnkQueryExpress_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkQueryExpress.LinkClicked
        ' QueryExpress.exe is expected in the same folder as the running application.
        start_Process(My.Application.Info.DirectoryPath & "\QueryExpress.exe", Nothing)
    End Sub

    Public Sub lnkDownloadSQL2016_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDownloadSQL2016.LinkClicked
        start_Process("https://go.microsoft.com/fwlink/?LinkID=799012", Nothing)
    End Sub


    Public Sub lnkCreateBackup_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkCreateBackup.LinkClicked
        Dim r As Boolean

        Me.Cursor = Cursors.AppStarting
        ' DB_Backup returns True on success, and only then is the backup time recorded and the
        ' backup folder opened; the open handler is called directly because it ignores its event
        ' arguments.
        r = DB_Backup(_AISUmgebung)
        If r = True Then
            _LastBackup = Now
            lnkBackupOpen_LinkClicked(lnkBackupOpen, Nothing)
        Else
            MsgBox("Sicherung von " & _AISUmgebung & " mit Fehlern abgebrochen!", MsgBoxStyle.Information)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Public Sub lnkAISDownload_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkAISDownload.LinkClicked
        Dim ServerPfad As String
        ' The server folder is derived from the environment name: it is upper-cased, every "AIS"
        ' is removed and a backslash is appended, so "ais1" becomes "1\". Upper-casing first lets
        ' a lower-case "ais" match the case-sensitive Replace.
        ServerPfad = _AISUmgebung.ToUpper.Replace("AIS", "") & "\"
        ' get_aisdata returns False on failure; on success the downloaded archive in the transfer
        ' folder is unpacked by frmDatenaktualisierung.DataUnzip.
        If get_aisdata("UPD" & _AISUmgebung & ".zip", _PfadTransfer, ServerPfad) = False Then
            MsgBox("Fehler beim Datendownload " & _AISUmgebung & " aufgetreten - Anmeldename und Kennwort prüfen!",
            MsgBoxStyle.Exclamation,
            Spracheinstellungen.sprache("Fehler"))
        Else
            frmDatenaktualisierung.DataUnzip(_PfadTransfer)
        End If
    End Sub

    Public Sub lnkAISneu_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkAISneu.LinkClicked
        Dim source As String
        Dim dest As String
        txtStatus.Text = ""
        txtStatus.Refresh()
        ' Without the downloaded .mdf nothing is touched, so the existing database is never
        ' dropped before a replacement is at hand.
        If My.Computer.FileSystem.FileExists(_PfadTransfer & "UPD" & _AISUmgebung & ".mdf") = False Then
            MsgBox("Es existiert noch kein Datendownload für " & _AISUmgebung & " !", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        dest = _PfadSQL & _AISUmgebung & ".mdf"
        ' The user is asked only when a database file of that name already exists; answering No
        ' leaves it untouched. The database is removed through DBConnect before the file is
        ' deleted, and the second FileExists check stops the rebuild if the file is still there.
        If My.Computer.FileSystem.FileExists(dest) Then
            If MsgBox("Mit dem Erstellen der neuen AIS Umgebung wird die" & VbCrLf _
                      & "bestehende Umgebung inkl. aller Bestellungen gelöscht!" & VbCrLf & vbCrLf _
                      & "Fortsetzen?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, ) = MsgBoxResult.Yes Then
                'delete DB
                Try
                    txtStatus.Text += DBConnect("Delete", _AISUmgebung) & vbCrLf
                    txtStatus.Refresh()
                    If My.Computer.FileSystem.FileExists(dest) Then My.Computer.FileSystem.DeleteFile(dest)
                    If My.Computer.FileSystem.FileExists(dest) Then
                        MsgBox("Fehler beim Löschen aufgetreten!" & vbCrLf & dest)

                        Exit Sub
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)

                    Exit Sub
                End Try
            Else
                Exit Sub
            End If
        End If

        Me.Cursor = Cursors.AppStarting
        txtStatus.Text += "Neue Datenbankumgebung " & _AISUmgebung & " wird kopiert..." & vbCrLf
        txtStatus.Refresh()
        source = _PfadTransfer & "UPD" & _AISUmgebung & ".mdf"
        dest = _PfadSQL & _AISUmgebung & ".mdf"
        Try

            ' CopyFile does not overwrite by default and would throw if the target existed; here
            ' it was deleted above or never existed.
            My.Computer.FileSystem.CopyFile(source, dest)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Try
            Dim strattach As String
            ' Single quotes are doubled so names containing apostrophes stay inside the SQL string
            ' literals. Example: environment "AIS1" with _PfadSQL "C:\SQL\" gives @dbname =
            ' 'AIS1', @filename1 = 'C:\SQL\AIS1.mdf'.
            strattach = "EXEC sp_attach_db @dbname = '" & Replace(_AISUmgebung, "'", "''") & "', @filename1 = '" & Replace(_PfadSQL &
                            _AISUmgebung, "'", "''") & ".mdf'"
            txtStatus.Text += runsql(strattach) & vbCrLf
            txtStatus.Refresh()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The current connection is closed and a new one opened on the environment just attached
        ' before init_AISzusatz and update_AISDatabase run; the text DBConnect returns goes to the
        ' status box.
        DBConnect("Close", "")
        txtStatus.Text += DBConnect("Open", _AISUmgebung) & vbCrLf
        txtStatus.Refresh()
        txtStatus.Text += "Zusatzdateien werden erstellt..."
        txtStatus.Refresh()

        init_AISzusatz()

        update_AISDatabase(_AISUmgebung)


        ' The transfer files are removed only after every step has run; each earlier Exit Sub
        ' leaves them in place so the rebuild can be started again.
        If My.Computer.FileSystem.FileExists(_PfadTransfer & "UPD" & _AISUmgebung & ".mdf") Then My.Computer.FileSystem.DeleteFile(_PfadTransfer & "UPD" & _AISUmgebung & ".mdf")
        If My.Computer.FileSystem.FileExists(_PfadTransfer & "UPD" & _AISUmgebung & ".zip") Then My.Computer.FileSystem.DeleteFile(_PfadTransfer & "UPD" & _AISUmgebung & ".zip")

        txtStatus.Text += vbCrLf & "------------------------------" & vbCrLf
        txtStatus.Text += "Umgebung " & _AISUmgebung & " wurde vollständig geladen"
        txtStatus.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub lnkSendFTP_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkSendFTP.LinkClicked
        Dim filepath As String
        Dim s As DialogResult
        Dim complete As Boolean = False
        Dim upload As String
        Dim ftp_host As String
        Dim ftp_user As String
        Dim ftp_passwd As String
        Dim ftp_path As String
        Dim sourcepath As String
        ' The dialog starts in the backup folder and offers only .zip files; cancelling returns
        ' before the cursor changes.
        OpenFileDialog1.InitialDirectory = _PfadBackup
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.DefaultExt = ".zip"
        OpenFileDialog1.Filter = "Backup Dateien (*.zip)|*.zip"
        s = OpenFileDialog1.ShowDialog()
        If s <> DialogResult.OK Then Exit Sub

        Me.Cursor = Cursors.AppStarting
        upload = ""
        ftp_host = "dmz.transfer.example"
        ftp_user = "<FTP_USER>"
        ftp_passwd = "<FTP_PASSWORD>"
        ' The remote name is just the file name of the chosen backup, so it is uploaded under the
        ' same name as the local file.
        ftp_path = Path.GetFileName(OpenFileDialog1.FileName)
        sourcepath = OpenFileDialog1.FileName
        txtStatus.Text = sourcepath & vbCrLf
        txtStatus.Text += "FTP upload startet.."
        txtStatus.Refresh()

        ' aisftp_put returns an empty string on success and error text otherwise; that text is
        ' shown to the user, and the cursor is reset on both branches.
        upload = aisftp_put(ftp_path, sourcepath, ftp_host, ftp_user, ftp_passwd)
        If upload <> "" Then
            Me.Cursor = Cursors.Default
            MsgBox("Fehler bei der FTP-Übertragung aufgetreten!: " & vbCrLf &
            upload & vbCrLf & "Bitte überprüfen Sie Ihre Internetverbindung", MsgBoxStyle.Critical,
            Spracheinstellungen.sprache("Fehler"))
            Exit Sub
        Else
            Me.Cursor = Cursors.Default
            txtStatus.Text += "fertig" & vbCrLf
            txtStatus.Refresh()
            MsgBox("Die Backupdatei wurde erfolgreich versendet!", MsgBoxStyle.Information)
        End If
    End Sub

    Public Sub lnkUnzip_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkUnzip.LinkClicked
        Dim s As DialogResult
        Dim archiv As String
        Dim zielpfad As String
        OpenFileDialog1.InitialDirectory = _PfadBackup
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.DefaultExt = ".zip"
        OpenFileDialog1.Filter = "Backup Dateien (*.zip)|*.zip"
        s = OpenFileDialog1.ShowDialog()
        If s <> DialogResult.OK Then Exit Sub

        archiv = OpenFileDialog1.FileName
        ' Only the file extension is replaced, whatever its case. Example:
        ' "C:\AIS\Backup\AIS1.zip" becomes "C:\AIS\Backup\AIS1.bak".
        zielpfad = Path.ChangeExtension(OpenFileDialog1.FileName, ".bak")
        ' Declining the deletion keeps the existing .bak file, and extraction still goes to that
        ' same target path.
        If My.Computer.FileSystem.FileExists(zielpfad) = True Then
            If MsgBox("Die Zieldatei " & zielpfad & VbCrLf & "existiert bereits!" & VbCrLf & VbCrLf _
                      & "Soll diese gelöscht werden ?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo,
                      ) = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(zielpfad)
            End If
        End If

        Me.Cursor = Cursors.AppStarting
        txtStatus.Text = archiv & vbCrLf
        txtStatus.Text += "Unzip startet.."
        txtStatus.Refresh()
        ' After ExpandFile the backup folder is opened, not necessarily the folder the archive was
        ' picked from.
        ExpandFile(archiv, zielpfad)
        txtStatus.Text += "Fertig" & vbCrLf
        txtStatus.Refresh()
        Me.Cursor = Cursors.Default
        start_Process("explorer.exe", _PfadBackup)
    End Sub


    Public Sub lblAttach_Click(sender As Object, e As EventArgs) Handles lblAttach.Click
        ' The label text serves as a template: each "AISxxx" is replaced by the current
        ' environment name before it goes to the clipboard.
        My.Computer.Clipboard.SetText(lblAttach.Text.Replace("AISxxx", _AISUmgebung))
        MsgBox("An- und Abhängen in die Zwischenablage kopiert")
    End Sub

    Public Sub txtInstanceName_Click(sender As Object, e As EventArgs) Handles txtInstanceName.Click
        ' A click copies the text box's current contents, including any edits the user made.
        My.Computer.Clipboard.SetText(txtInstanceName.Text)
        MsgBox("Instanz in die Zwischenablage kopiert")
    End Sub

End Class
End Namespace
