' Declares the designer fields and shared state of a partial Windows Forms user control. The
' fields cover DevExpress buttons, bar items and a grid with its columns, WinForms labels and text
' boxes, SQL command and adapter objects, typed datasets and data views, public parameters and
' four public events. Many private class-level working variables are also declared. No methods or
' logic appear here, so the fields only hold state for code that reads and sets them.
Imports C1.Win.C1FlexGrid
Imports combit.ListLabel29
Imports System.Data.SqlClient
Imports C1.C1Excel
Imports System.Security.Cryptography
Imports EO.WebBrowser
Imports EO.WebBrowser.DOM
Imports System.ComponentModel
Imports System.Globalization.CultureInfo


Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents makes these controls reachable from elsewhere in the assembly and lets
    ''' methods attach to their events with Handles clauses.
    ''' </summary>
    Friend WithEvents btn360 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSerie As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSerie_Next As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSerie_Prev As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lnkSCH2 As LinkLabel
    Friend WithEvents lblB2B As Label
    Friend WithEvents K_VSA_Plz As Label
    Friend WithEvents K_VSA_Lnd As Label
    Friend WithEvents K_VSA_Str As Label
    Friend WithEvents K_VSA_Nam3 As Label
    Friend WithEvents K_VSA_Nam2 As Label
    Friend WithEvents K_VSA_Ort As Label
    Friend WithEvents K_VSA_Nam As Label
    Friend WithEvents lblVersandadresse As Label
    Friend WithEvents K_lifnam2 As TextBox
    Friend WithEvents dgWerbung As DevExpress.XtraGrid.GridControl
    Friend WithEvents vwWerbung As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsBestellung1 As dsBestellung
    Friend WithEvents colART As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colARMAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAKUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFARBE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIEFDATVON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMNG As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Declaring the SQL command and adapter WithEvents lets their events, such as the adapter's
    ''' RowUpdated, be handled through Handles clauses.
    ''' </summary>
    Friend WithEvents sqlcmd As System.Data.SqlClient.SqlCommand 'SQL-Kommando
    Friend WithEvents datenadapter As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' VB names are case-insensitive, so this field's name is spelled exactly like its type
    ''' dsBestellung; DsBestellung1 is a second, separate instance of the same dataset type.
    ''' </summary>
    Friend WithEvents dsBestellung As dsBestellung 'Dataset für die Ausgabe der Daten
    ''' <summary>
    ''' A DataView gives a sorted or filtered view over a DataTable without copying its rows; these
    ''' three start as Nothing until assigned.
    ''' </summary>
    Friend WithEvents dvkopf_ean As System.Data.DataView
    Friend WithEvents dvkopf_art As System.Data.DataView
    Friend WithEvents dvartpos_art As System.Data.DataView

    Public Titel As String
    Public CtlNr As Integer ' Formularnummer des Usercontrols
    Public VWModus As String '"_" Verwaltungsmodus
    Public parmUSR As Integer
    Public parmFIR As Integer
    Public parmBST As Integer

    ''' <summary>
    ''' RaiseEvent on any of these events does nothing when no handler is attached, so raising them
    ''' needs no null check.
    ''' </summary>
    Public Event aktualisieren_Bestellungen As aktualisieren_BestellungenEventHandler
    Public Event show_AISModul As show_AISModulEventHandler
    Public Event end_ctlBST As end_ctlBSTEventHandler
    Public Event chg_Titel As chg_TitelEventHandler

    Dim Kunden_ComboView As DataView    'Combobox Ktogrid2
    Dim Combobox_KeyPress As Boolean
    ''' <summary>
    ''' One statement declares both K_WAE and K_REFLND as String; each starts as Nothing, not as an
    ''' empty string.
    ''' </summary>
    Public K_WAE, K_REFLND As String
    Public K_PRL As Integer
    Public K_REFPRL As Integer
    Dim K_B2B As Boolean
    Dim K_B2B_Anz As Integer
    Dim K_B2B_LastDat As Date
    Public K_K2USR As Integer
    Public K_K2FIR As Integer
    Public K_K2KDN As Integer
    Public K_K2PBR As Integer
    Public K_K2ERFDAT As Date

    Public cs_an As CellStyle
    Public cs_aus As CellStyle
    Public cs_total As CellStyle

    Public PicLocation As Point
    Public PicSize As Size
    Public LAGBEST_AKTDAT As Date

    ''' <summary>
    ''' Dim at class level makes these fields Private. Until they are assigned, Integers read 0,
    ''' Booleans False, Strings and objects Nothing, and Dates DateTime.MinValue (year 1).
    ''' </summary>
    Dim SAI As Integer
    Dim FIR As Integer
    Dim PBR As Integer
    Dim KOL As Integer
    Dim MAR As Integer
    Dim PGR As Integer
    Dim ART As Integer
    Dim VAR As Integer
    Dim POS As Integer
    Dim KatSeite As Integer
    Dim SER As Integer
    Dim Rang As Integer
    Dim SCHNITT As String
    Dim SCHNITT2 As String
    ''' <summary>
    ''' Decimal stores whole numbers of 13 or more digits exactly, while Integer stops at
    ''' 2,147,483,647, which has only 10 digits.
    ''' </summary>
    Dim EAN As Decimal
    Dim LIEFDAT As Date
    Dim LIEFDATVON As Date
    Dim LIEFDATBIS As Date
    Dim ARBEZ As String
    Dim PGBEZ As String
    Dim ArtName As String
    Dim LIEFSET As String
    Dim MatZus As String
    Dim QUAL1 As String
    Dim QUAL2 As String
    Dim QUAL3 As String
    Dim FLY As Boolean
    Dim FL2 As Boolean
    Dim EZT As Boolean
    Dim CAB As Boolean
    Dim CUL As Boolean
    Dim MAC As Boolean
    Dim UNI As Boolean
    Dim NOS As Boolean
    Dim MAS As Boolean
    Dim MAT As Boolean
    Dim BEA As Boolean
    Dim ALO As Boolean
    Dim ANI As Boolean
    Dim BLU As Boolean
    Dim BLW As Boolean
    Dim BUN As Boolean
    Dim ETH As Boolean
    Dim FOT As Boolean
    Dim GRA As Boolean
    Dim KAR As Boolean
    Dim MARI As Boolean
    Dim PAI As Boolean
    Dim PLA As Boolean
    Dim STK As Boolean
    Dim STR As Boolean
    Dim TUP As Boolean
    Dim BAN As Boolean
    Dim BLA As Boolean
    Dim TRI As Boolean
    Dim PUP As Boolean
    Dim BUS As Boolean
    Dim BUE As Boolean
    Dim IBU As Boolean
    Dim HUE As Boolean
    Dim TSL As Boolean
    Dim VSH As Boolean
    Dim TRV As Boolean
    Dim TAU As Boolean
    Dim TAB As Boolean
    Dim TWA As Boolean
    Dim SCL As Boolean
    Dim HSC As Boolean
    Dim SPC As Boolean
    Dim SUC As Boolean
    Dim STU As Boolean
    Dim HST As Boolean
    Dim HRU As Boolean
    Dim TRU As Boolean
    Dim KRU As Boolean
    Dim SRU As Boolean
    Dim KMV As Boolean
    Dim PRDEND As Boolean
    Dim HBU As String
    ''' <summary>
    ''' Size is a structure, so maxSize starts at width 0 and height 0 rather than Nothing.
    ''' </summary>
    Dim maxSize As Size
    Dim intX As Integer
    Dim intY As Integer
    Dim ToolTipText As String
    Dim LB_Sofort As Integer
    Dim LB_Termin As Integer
    ''' <summary>
    ''' These row, column and range fields are held at class level, so every method of the control
    ''' that uses them reads and overwrites the same values.
    ''' </summary>
    Dim row As Integer
    Dim col As Integer
    Dim rg As CellRange

End Class
End Namespace
