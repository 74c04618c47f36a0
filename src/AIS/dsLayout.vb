Namespace AIS
Partial Class dsLayout
End Class
End Namespace
