' Declarations for a user control's state: a set of ribbon toggle buttons, SQL command and adapter
' references, a row index and a typed row, filter and user strings, and a title-change event. No
' methods appear in this part, so every field starts at its type's default until assigned.
Imports C1.Win.C1TrueDBGrid
Imports C1.C1Excel
Imports System.Data.SqlClient
Imports C1.Win.C1Ribbon

Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach directly to these toggle buttons' events.
    ''' </summary>
    Friend WithEvents btnSizS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSizL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSizXXL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSizM As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSizXL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz3XL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator8 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnSiz4 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz5 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz6 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz7 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz8 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz9 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz10 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz11 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz12 As C1.Win.C1Ribbon.RibbonToggleButton

    Public Titel As String
    ''' <summary>
    ''' Public, so callers can assign or replace the command and adapter; until then both stay
    ''' Nothing.
    ''' </summary>
    Public sqlcmd As SqlCommand
    Public datenadapter As SqlDataAdapter
    ''' <summary>
    ''' An Integer field starts at 0.
    ''' </summary>
    Public RowIdx As Integer
    Private dsKunden As Object
    Private rowBestand As dsKunden.BestandRow
    Private SQL_Filter As String
    ''' <summary>
    ''' A Date field is never Nothing; unassigned it holds the type's minimum value.
    ''' </summary>
    Private drStand As Date
    Private drBenutzer As String
    Private drSaison As String
    Dim strValue As String
    Dim lstValue As List(Of String)
    Private strDatenStand As String

    ''' <summary>
    ''' Subscribers use AddHandler or Handles and must match the chg_TitelEventHandler signature.
    ''' </summary>
    Public Event chg_Titel As chg_TitelEventHandler

End Class
End Namespace
