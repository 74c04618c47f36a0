' Releases the customer control's designer components on disposal and declares its embedded
' sub-controls, its customer dataset and per-instance working state. Field initializers run in
' declaration order, so the dataset exists before the customer row is built from it.
Imports C1.C1Excel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns

Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base control is disposed even when releasing the
        ' component list throws.
        Try
            ' Components are released only on explicit disposal, not from finalization, and only
            ' when a container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

    Friend WithEvents CtlKD_CDH1 As ctlKD_CDH = New ctlKD_CDH
    ''' <summary>
    ''' Each sub-control is created once per instance when the field is initialized, and is declared
    ''' WithEvents so Handles clauses can bind to its events.
    ''' </summary>
    Friend WithEvents CtlKD_CRM1 As ctlKD_CRM = New ctlKD_CRM
    Friend WithEvents CtlKD_PRL1 As ctlKD_Preisliste = New ctlKD_Preisliste
    Friend WithEvents CtlKD_B2B1 As ctlKD_B2B = New ctlKD_B2B
    Friend WithEvents CtlKD_WWW1 As ctlKD_WWW = New ctlKD_WWW
    Friend WithEvents CtlKD_Google1 As ctlKD_Google = New ctlKD_Google
    Friend WithEvents CtlKD_Auftrag1 As ctlKD_Auftrag = New ctlKD_Auftrag
    Friend WithEvents CtlKD_Lieferung1 As ctlKD_Lieferung = New ctlKD_Lieferung
    Friend WithEvents CtlKD_Rechnung1 As ctlKD_Rechnung = New ctlKD_Rechnung
    Friend WithEvents CtlKD_OffeneAufPos1 As ctlKD_OffeneAufPos = New ctlKD_OffeneAufPos
    Friend WithEvents CtlKD_AufPosDel1 As ctlKD_AufPosDel = New ctlKD_AufPosDel
    Friend WithEvents CtlKD_Werbung1 As ctlKD_Werbung = New ctlKD_Werbung
    Friend WithEvents CtlKD_Fibu1 As ctlKD_Fibu = New ctlKD_Fibu
    Friend WithEvents CtlKD_Retouren1 As ctlKD_Retouren = New ctlKD_Retouren
    Friend WithEvents CtlKD_Chart1 As ctlKD_Chart = New ctlKD_Chart
    Friend WithEvents dsKD As dsKundenstamm = New dsKundenstamm

    ''' <summary>
    ''' This is a new row of the customer table that is not yet added to it. It must follow dsKD so
    ''' the table already exists.
    ''' </summary>
    Dim rowKunde As dsKundenstamm.KundeRow = dsKD.Kunde.NewKundeRow()
    Dim dicMonthCol As New Dictionary(Of Integer, Integer)

    Dim dicSaisonRow As New Dictionary(Of Integer, Integer)

    ''' <summary>
    ''' The extra condition text starts empty for each instance.
    ''' </summary>
    Dim Zusatzbedingung As String = ""
End Class
End Namespace
