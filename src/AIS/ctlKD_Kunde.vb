' Declares the fields of a Windows Forms user control: DevExpress layout items, a tab page and
' four radio buttons (all WithEvents), a public title string with its own event, public Integer
' fields, private Integer and Decimal fields, and a SQL Server command and data adapter.
Imports System.Data.SqlClient

Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lciKPUID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciKFMAHNST3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents FibuSeparator As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents tabAufPosDel As TabPage
    Friend WithEvents radART_AIS As RadioButton
    Friend WithEvents radART_EDI As RadioButton
    Friend WithEvents radART_CUYL As RadioButton
    Friend WithEvents radART_WEI As RadioButton

    Public Titel As String
    ''' <summary>
    ''' Titel is a plain field, so assigning it never raises this event by itself.
    ''' </summary>
    Public Event chg_Titel As chg_TitelEventHandler

    Public KDN As Integer


    Dim Menge As Integer
    Dim Menge2 As Integer
    Dim Menge3 As Integer
    Dim Wert As Decimal
    Dim Wert2 As Decimal
    Dim Wert3 As Decimal
    Dim Wert4 As Decimal

    Dim x As Integer
    Dim y As Integer

    Public memCKKDN As Integer
    Dim m_exit As Object

    'Anhang Excel

    Dim Formatierung As String
    Dim ToolTipText As String
    Dim Summe_MNG As Integer
    Dim Summe_WRT As Decimal

    ''' <summary>
    ''' WithEvents lets methods of this class handle the command's and adapter's events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents sqlcmd As SqlCommand
    Friend WithEvents datenadapter As SqlDataAdapter

End Class
End Namespace
