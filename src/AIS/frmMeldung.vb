Namespace AIS
''' <summary>
''' Plain message window; its text is shown in lblMeldung.
''' </summary>
Public Class frmMeldung

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

End Class
End Namespace
