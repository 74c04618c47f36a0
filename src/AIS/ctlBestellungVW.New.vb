Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ctlBestellungVW
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on the finalizer path, where managed objects must not be touched.
            ' components stays Nothing when no component needed the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base Dispose run even if disposing the components throws, so the
            ' control's window handle and child controls are still released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Klasseneigenschaften"

    Private menge As Decimal
    Private menge2 As Decimal
    Private wert As Decimal
    Private wert2 As Decimal
    Private ToolTip As String
    ''' <summary>
    ''' Keys are kept in sorted string order. Adding an existing key throws an ArgumentException, so
    ''' check with ContainsKey or use the indexer to overwrite.
    ''' </summary>
    Private dicGroessen As New SortedList(Of String, Int32)
    Private WAE As String = ""

#End Region

#Region "Konstruktor"

    ''' <summary>
    ''' Every WithEvents control is Nothing until InitializeComponent has run, so any setup code
    ''' must come after this call.
    ''' </summary>
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' The data sets the lists and prints are bound to.
        dsErfasst = New dsBestellung
        dsVerarbeitet = New dsBestellung
        dsBestellinfo = New dsBestellInfo
        dsKunden = New dsKunden

    End Sub

#End Region

#Region "Klasseninterne Variablen zur Kommunikation mit dem Hauptformular"

    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so this control also works without the
    ''' main form listening.
    ''' </summary>
    Public Event show_AISModul As show_AISModulEventHandler
    Public Event Bestellung As BestellungEventHandler

#End Region

End Class
End Namespace
