' Stand-in for ComponentOne C1.Win.C1Command docking tabs (the vendor's library can't be had here): only the
' members the program uses, written from its callers. A docking tab is a plain WinForms TabControl, its pages
' plain tab pages.
Namespace C1.Win.C1Command

    Public Enum VisualStyle
        Custom
        Office2016White
    End Enum

    Public Class C1DockingTab
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        Public Property TabsSpacing As Integer
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBase As VisualStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1DockingTabPage
        Inherits TabPage

        Public Property CaptionText As String
    End Class

End Namespace
