' Progress dialog whose setters refresh the form at once, so changes show even while the caller is
' still busy.
Namespace AIS
Public Class frmProgress

  Private _Canceled As Boolean

  Public Property Max As Integer
    Get
      Return ctlProgress.Properties.Maximum
    End Get
    Set(value As Integer)
      ctlProgress.Properties.Maximum = value
      Me.Refresh()
    End Set
  End Property

  Public Property Position As Integer
    Get
      Return ctlProgress.EditValue
    End Get
    Set(value As Integer)
      ctlProgress.EditValue = value
      Me.Refresh()
    End Set
  End Property

  Public Property Canceled As Boolean
    Get
      Return _Canceled
    End Get
    Set(ByVal value As Boolean)
      _Canceled = value
    End Set
  End Property

  Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
    ' This only sets the flag; the running work stops only if it reads Canceled.
    Canceled = True
  End Sub
End Class
End Namespace
