' Declares the designer half of a Windows Forms form. It holds a ribbon with groups of toggle
' buttons, a list view with an image list, three push buttons, a tooltip component, a SQL command
' and a typed dataset instance. It also holds public fields of plain values. Because the class is
' Partial, these declarations merge into one type with every other Partial Class frmArtikelsuche
' in this namespace. Because the control fields are WithEvents, Handles clauses anywhere in that
' type can bind to their events.
Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArtikelsuche
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields reachable from anywhere in the assembly. Assigning a new object to
    ''' a WithEvents field detaches the Handles-bound handlers from the old object and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents C1SuperTooltip As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents imlArtikel As System.Windows.Forms.ImageList
    Friend WithEvents lvwArtikel As System.Windows.Forms.ListView
    Friend WithEvents btnMarkieren As System.Windows.Forms.Button
    Friend WithEvents btnUebernehmen As System.Windows.Forms.Button
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents RibbonBottomToolBar1 As C1.Win.C1Ribbon.RibbonBottomToolBar
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents AL As C1.Win.C1Ribbon.RibbonTextBox
    Friend WithEvents RibbonSeparator10 As C1.Win.C1Ribbon.RibbonSeparator
    ''' <summary>
    ''' This is a plain RibbonButton, so it raises a click without keeping a state. The toggle
    ''' buttons below keep a Pressed state between clicks.
    ''' </summary>
    Friend WithEvents btnFilterReset As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents tabAllgemein As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents grpPGR As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBikini As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnTankini As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnHerren As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator3 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnAnzug As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnStrand As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpSpezial As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnBEA As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCorsage12 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator1 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnNOS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnFLY As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator2 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnVFU As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnCUL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnMAS As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents grpSIZ As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' The order of these declarations has no effect on where the buttons appear. Placement follows
    ''' the order in which items are added to the group's Items collection.
    ''' </summary>
    Friend WithEvents btnSiz34 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz42 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz50 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz36 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz44 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz52 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz38 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz46 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz54 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz40 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz48 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnSiz56 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator8 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents btnMAR_SF As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnMAR_OL As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnMAR_OP As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents btnMAR_WB As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents RibbonSeparator18 As C1.Win.C1Ribbon.RibbonSeparator
    ''' <summary>
    ''' A SqlCommand needs its Connection and CommandText set before it is executed.
    ''' </summary>
    Friend WithEvents sqlcmd As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The field shares its name with its typed DataSet class. In the As clause the name binds to
    ''' the type.
    ''' </summary>
    Friend WithEvents dsKunden As dsKunden

    ''' <summary>
    ''' Integer fields that are never assigned read as 0.
    ''' </summary>
    Public FIR As Integer
    Public SAI As Integer
    Public KOL As Integer
    Public PBR As Integer
    Public artikel As Integer

    ''' <summary>
    ''' String fields that are never assigned are Nothing, not an empty string, so callers should
    ''' test for both.
    ''' </summary>
    Public Groesse_Filter As String
    Public Cup_Filter As String
    Public PLLND As String
    Public PLPRL As Integer
    Public PLWAE As String


    ''' <summary>
    ''' Date fields that are never assigned hold the minimum Date value.
    ''' </summary>
    Public Lieferzeit_VON As Date
    Public Lieferzeit_BIS As Date


    ''' <summary>
    ''' Typed Object, so any value fits here, and value types are boxed. Reading the value back as a
    ''' concrete type needs a cast or conversion.
    ''' </summary>
    Public itemChecked As Object
    ''' <summary>
    ''' Private, so only code inside this class can read or set it, unlike the public fields around
    ''' it.
    ''' </summary>
    Private strValue As String

    Public Katseite As Integer
    Public artname As String
    Public artbez As String
    Public pgrbez As String
    Public Material As String
    ''' <summary>
    ''' Code that refers to this field must spell it with the umlaut, because VB identifiers may
    ''' contain non-ASCII letters.
    ''' </summary>
    Public Qualität As String
    Public Serie As String
    Public Schnitt As String
    Public Liefdatvon As Date
    Public Liefdatbis As Date

End Class
End Namespace
