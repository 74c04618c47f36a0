Namespace AIS
Public Class frmInfo
    Sub frmInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblcopyright.text = my.application.info.copyright
        lblVersion.text = "Version " & _AISVersion
        set_sprache()
    End Sub

    Sub set_sprache()
        btnRemote.Text = Sprache("Unterstützung")
        btnSysInfo.Text = Sprache("Systeminfo")
    End Sub
    ''' <summary>
    ''' One handler serves five click sources, so a click almost anywhere on the dialog closes it.
    ''' </summary>
    Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, MyBase.Click, lblprogramm.Click, lblcopyright.Click, lblVersion.Click
        close()
    End Sub

    Sub btnRemote_Click(sender As Object, e As EventArgs) Handles btnRemote.Click
        Try
            ' Using disposes only the Process object; the started program keeps running.
            Using proc As New Process
                ' No folder is given, so the executable must be found from the current directory
                ' or search path.
                proc.StartInfo.FileName = "TeamViewerQS_de-idXXXXXXXXXX.exe"
                proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                proc.Start()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Sprache("Fehler"))
        End Try

    End Sub
    Sub btnSysInfo_Click(sender As Object, e As EventArgs) Handles btnSysInfo.Click
        Try
            Using proc As New Process
                proc.StartInfo.FileName = "msinfo32.exe"
                proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                proc.Start()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Sprache("Fehler"))
        End Try

    End Sub
    Sub pbxAIS_DoubleClick(sender As Object, e As EventArgs) Handles pbxAIS.DoubleClick
        ' ShowDialog blocks this handler until frmWartung closes.
        frmWartung.ShowDialog()
    End Sub
End Class
End Namespace
