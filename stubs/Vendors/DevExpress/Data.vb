' Stand-in for the DevExpress.Data types the program uses: summary and unbound-column kinds and the
' real-time source component (declared on one form, never bound).
Imports System.ComponentModel

Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

    Public Class RealTimeSource
        Inherits Component

        Public Property DisplayableProperties As String
    End Class

End Namespace
