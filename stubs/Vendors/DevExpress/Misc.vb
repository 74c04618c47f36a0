' Stand-in for DevExpress (part 2): a small collection helper used by the bars, layout and tree list
' stand-ins, and the DevExpress namespaces the program imports without using a type of them.
Imports System.Collections.ObjectModel

Namespace DevExpress.StandIn
    ''' <summary>A list that tells its owner when an element comes or goes (designer AddRange, LINQ, For Each).</summary>
    Public Class OwnedCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly _added As Action(Of T)
        Private ReadOnly _removed As Action(Of T)

        Public Sub New()
        End Sub

        Public Sub New(added As Action(Of T), removed As Action(Of T))
            _added = added
            _removed = removed
        End Sub

        Protected Overridable Sub OnAdded(item As T)
            If _added IsNot Nothing Then _added(item)
        End Sub

        Protected Overridable Sub OnRemoved(item As T)
            If _removed IsNot Nothing Then _removed(item)
        End Sub

        Public Sub AddRange(ByVal items As IEnumerable(Of T))
            If items Is Nothing Then Return
            For Each item As T In items.ToList()
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            OnAdded(item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item As T = Me(index)
            MyBase.RemoveItem(index)
            OnRemoved(item)
        End Sub

        Protected Overrides Sub ClearItems()
            Dim old As List(Of T) = Me.ToList()
            MyBase.ClearItems()
            For Each item As T In old
                OnRemoved(item)
            Next
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            RemoveItem(index)
            InsertItem(index, item)
        End Sub
    End Class
End Namespace

' Imported by the program, no type of them is used.
Namespace DevExpress.XtraSplashScreen
    Friend NotInheritable Class SplashScreenNamespace
    End Class
End Namespace

Namespace DevExpress.XtraPrinting
    Friend NotInheritable Class PrintingNamespace
    End Class
End Namespace

Namespace DevExpress.Charts.Native
    Friend NotInheritable Class ChartsNativeNamespace
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Customization
    Friend NotInheritable Class CustomizationNamespace
    End Class
End Namespace

Namespace DevExpress.XtraLayout.Resizing
    Friend NotInheritable Class ResizingNamespace
    End Class
End Namespace
