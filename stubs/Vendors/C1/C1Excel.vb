' Stand-in for ComponentOne C1.C1Excel: the program imports this namespace in some files but uses none of its
' types. The placeholder below only makes the namespace exist, so those Imports lines name something.
Namespace C1.C1Excel

    Friend NotInheritable Class NamespacePlaceholder
    End Class

End Namespace
