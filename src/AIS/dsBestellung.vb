' Hooks the ARTKOPF table's column-change event so values can be examined before they are stored.
Namespace AIS
Partial Class dsBestellung
    Partial Class ARTKOPFDataTable
        Private Sub ARTKOPFDataTable_ColumnChanging(sender As Object, e As DataColumnChangeEventArgs) Handles Me.ColumnChanging
            Select Case e.Column.ColumnName
                ' No action runs for TRI, so its proposed value is stored unchanged.
                Case Me.TRIColumn.ColumnName
            End Select
        End Sub
    End Class
End Class
End Namespace
