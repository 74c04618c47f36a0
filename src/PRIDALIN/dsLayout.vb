Namespace PRIDALIN
Partial Class dsLayout
End Class
End Namespace
