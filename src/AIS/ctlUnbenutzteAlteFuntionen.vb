' Declares a class whose only method has an empty body, so calling it does nothing.
Option Strict Off
Option Explicit On

Imports C1.C1Excel
Imports combit.ListLabel29

Namespace AIS
Public Class ctlUnbenutzteAlteFuntionen


    Public Sub Backup_AIS_in_Flatfile_und_send_FTP()

    End Sub
End Class
End Namespace
