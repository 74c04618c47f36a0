' Stand-in for ComponentOne C1.Framework (the vendor's library can't be had here): the one enum the program
' names, only ever set from a number by the designer.
Namespace C1.Framework

    Public Enum AutoSizeElement
        None
    End Enum

End Namespace
