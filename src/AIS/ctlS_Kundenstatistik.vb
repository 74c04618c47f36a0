' Declares the fields of a user control that is split across partial class parts. These include
' ribbon check and button items, grid columns, a text editor item, a map overlay with a remembered
' marker, a string dictionary and a public event. The WithEvents fields can be bound by Handles
' clauses in other parts of the class. The Dim fields are private and are created when the control
' is constructed.
Imports DevExpress.XtraBars.Ribbon

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars

Imports C1.C1Excel
Imports DevExpress.XtraGrid.Views.Grid

Imports C1.Win.C1SuperTooltip
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors

Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu

Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ctlS_Kundenstatistik
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so handler methods in any partial part of this class can attach with a
    ''' Handles clause on its ItemClick event.
    ''' </summary>
    Friend WithEvents btnZoomIn As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Grid columns are held as WithEvents fields so the control can read or change their
    ''' visibility, captions and values from code after the designer builds them.
    ''' </summary>
    Friend WithEvents colKDRCHEMAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVJOFFENMNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVJOFFENEUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLJ_ALQ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVJ_ALQ As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Each BarCheckItem keeps its own Checked state that toggles on click, so code can read the
    ''' current selection from these fields rather than tracking it separately.
    ''' </summary>
    Friend WithEvents btnLND_DE As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_AT As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_NL As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rpgLND As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnLND_CH As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_BE As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_IT As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_FR As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_ES As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_CA As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnPGR_MM As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnPGR_BEA As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_FI As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_SE As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_DK As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_NO As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_AU As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_Ausland As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents grpPGR As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPGR_MAS As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnPGR_Strand1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnPGR_12C As DevExpress.XtraBars.BarCheckItem
    ''' <summary>
    ''' Being a BarCheckItem rather than a plain button, this item keeps a checked state that code
    ''' can test.
    ''' </summary>
    Friend WithEvents btnOPT_Refresh As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_GB As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_PL As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnLND_CZ As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnOPT_Bild As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents colAKWAEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rpgUVTR As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A BarEditItem hosts an editor inside the bar, and its current content is read and written
    ''' through EditValue.
    ''' </summary>
    Friend WithEvents txtEAN As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents rpgEAN As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' Declared with Dim and without WithEvents, this field is Private and no Handles clause can
    ''' bind to its events.
    ''' </summary>
    Dim ds As New dsKunden

    ''' <summary>
    ''' Created once with the overlay id "Kunden" at construction, so all code shares this single
    ''' overlay unless the field is reassigned.
    ''' </summary>
    Dim layer As New GMapOverlay("Kunden")
    ''' <summary>
    ''' Starts as Nothing, so any reader must handle the case where no marker has been stored yet.
    ''' </summary>
    Dim memLastMarker As GMapMarker
    ''' <summary>
    ''' Dictionary für die Sortenstatistik (Text wie im Control.header Text)
    ''' </summary>
    Public dicSAI5 As New Dictionary(Of String, String)

    ''' <summary>
    ''' RaiseEvent on this event does nothing when no handler is attached, so raising it needs no
    ''' prior null check.
    ''' </summary>
    Public Event show_AISModul As show_AISModulEventHandler

End Class
End Namespace
