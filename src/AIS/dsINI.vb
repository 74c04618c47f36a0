Namespace AIS
Partial Public Class dsINI

End Class
End Namespace
