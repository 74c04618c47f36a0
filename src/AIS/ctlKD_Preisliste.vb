' Shows a customer's price lists per season and brand in a DevExpress grid and opens the matching
' price-list file or catalog page from hyperlink cells. fill runs one parameterized query for the
' company in _FIR and the given customer, loads the rows into the Kunden_PRL table of the bound
' dataset, then builds a catalog address for each row. The grid layout is applied once, the first
' time the control becomes visible, tracked by bolFirstLoad. Both link handlers read the focused
' grid row, so they only act after fill has put rows into the view.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports System.Windows.Forms
Imports System.Data.SqlClient

Namespace AIS
Public Class ctlKD_Preisliste
    ''' <summary>
    ''' Stays True until the control is first shown, so the stored layout is applied only once per
    ''' instance.
    ''' </summary>
    Private bolFirstLoad As Boolean = True
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Attaches the shared grid context menu built by clsDXGridMenu; call after construction,
    ''' before the user works with the grid.
    ''' </summary>
    Public Sub init()
        Dim ctlmnGrid As ContextMenuStrip
        Dim objMenu As New clsDXGridMenu(False)
        ctlmnGrid = objMenu.Menu
        Me.dgPreisliste.ContextMenuStrip = ctlmnGrid

    End Sub
    Public Sub ctlKD_Preisliste_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then

            ' Layout is deferred until the control is visible, and later show/hide cycles do not
            ' reapply it.
            If bolFirstLoad Then
                bolFirstLoad = False
                Call DxGridLayout.SetLayoutToGridDX(Me.vwPreisliste)
            End If
        End If

    End Sub
    Public Sub finish()

    End Sub
    ''' <summary>
    ''' Column captions go through the Sprache lookup; call again whenever the display language
    ''' changes.
    ''' </summary>
    Public Sub set_sprache()
        Me.colPLSAI.Caption = Sprache("Saison")
        Me.colSABEZ.Caption = Sprache("Bezeichnung")
        Me.colMABEZ.Caption = Sprache("Marke")
        Me.colPLWAE.Caption = Sprache("Währung")
        Me.colPRL_PDF.Caption = Sprache("Preisliste")
        Me.colKATALOG_PDF.Caption = Sprache("Katalog")
    End Sub
    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
    End Sub
    ''' <summary>
    ''' Fills Kunden_PRL with one row for each customer price-group entry (KPPBR up to 5) paired
    ''' with each distinct season (ARSAI 64 or higher) and brand that Artikel holds for that price
    ''' group.
    ''' </summary>
    Public Sub fill(ByVal KDN As Integer)

        Dim sqlcmd As SqlDataAdapter
        ' A Preislistenreferenz match replaces the country and list number; without one, KDLND and
        ' KPPRL are used. PRL_PDF joins season, brand, country, zero-padded list number, currency
        ' and DE/EN, e.g. season 65, brand 2, country D, list 3, EUR, language 1 gives
        ' 65-2-D-03-EUR-DE.pdf.
        Dim Str_select As String = "
select KPFIR,KDKDN,KPPBR,ARSAI as PLSAI,SABEZ,ARMAR,rtrim(ARMAR) as PLMAR,replace(MABEZ,'Solrinia','Solrinia / Opera') as MABEZ,PLLND,PLPRL,KPWAE as PLWAE,case when KPSPRACHE=1 then 'DE' else 'EN' end as KPSPR, 
str(ARSAI,2,0)+'-'+str(ARMAR,1,0)+'-'+PLLND+'-'+replace(str(PLPRL,2,0),' ','0')+'-'+KPWAE+'-'+case when KPSPRACHE=1 then 'DE' else 'EN' end +'.pdf' as PRL_PDF,'' as KATALOG_PDF 
from 
(select KPFIR,KDKDN,KPPBR,isnull(PRREFLND,KDLND) as PLLND,isnull(PRREFPRL,KPPRL) as PLPRL,KPWAE,KPSPRACHE 
from KUNDEN 
join KUNDEN_PBR on KPKDN=KDKDN 
left join Preislistenreferenz on PRFIR=KPFIR and PRPBR=KPPBR and PRLND=KDLND and PRWAE=KPWAE and PRPRL=KPPRL 
where KPFIR=@FIR and KDKDN=@KDN and KPPBR<=5 
) as T1 
join (select distinct ARSAI,ARFIR,ARPBR,ARMAR from Artikel where ARSAI>=64 and ARMAR<>4) as T2 on ARFIR=KPFIR and ARPBR=KPPBR 
join MARKE on MAMAR=isnull(ARMAR,ARPBR) 
left join SAISON2 on ARSAI=SASAI 
order by PLSAI desc,PLMAR 
"

        sqlcmd = New SqlDataAdapter(Str_select, _sqlcon)
        sqlcmd.SelectCommand.Parameters.Clear()
        sqlcmd.SelectCommand.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        sqlcmd.SelectCommand.Parameters.Add(New SqlParameter("@KDN", SqlDbType.Int)).Value = KDN
        ' Clearing first stops rows of a previous customer from mixing into the new result.
        Me.DsKundenstamm.Kunden_PRL.Clear()
        sqlcmd.Fill(Me.DsKundenstamm.Kunden_PRL)
        sqlcmd.Dispose()

        ' KATALOG_PDF comes back empty from SQL and is set here: the brand number picks a catalog
        ' name and the season is formatted with ## into the address; any other brand number leaves
        ' the name empty.
        For Each row In Me.DsKundenstamm.Kunden_PRL
            Dim Katalog As String = ""
            If row.ARMAR = 1 Then
                Katalog = "Sunmarin"
            ElseIf row.ARMAR = 2 Then
                Katalog = "Solrinia"
            ElseIf row.ARMAR = 3 Then
                Katalog = "Olympia"
            ElseIf row.ARMAR = 4 Then
                Katalog = "Solrinia"
            ElseIf row.ARMAR = 5 Then
                Katalog = "Wavebreaker"
            End If
            row.KATALOG_PDF = String.Format("https://katalog.swimwear.example/{0:##}/{1}/", row.PLSAI, Katalog)
        Next
    End Sub

    ''' <summary>
    ''' Calls get_Preisliste with the file name, the Pricelist folder under _PfadTransfer and the
    ''' season as path part, then opens the local copy with start_Process; if the file is still
    ''' absent, an error message is shown.
    ''' </summary>
    Public Sub hylPreisliste_OpenLink(ByVal sender As Object, ByVal e As OpenLinkEventArgs) Handles hylPreisliste.OpenLink

        Dim RowHandle As Integer

        RowHandle = Me.vwPreisliste.FocusedRowHandle
        ' Negative handles mean no data row is focused, so nothing is opened.
        If RowHandle >= 0 Then

            Dim row = vwPreisliste.GetRowCellValue(RowHandle, "PRL_PDF")

            If row IsNot Nothing AndAlso TypeOf (row) Is String Then
                Me.Cursor = Windows.Forms.Cursors.AppStarting
                Dim strPath As String = _PfadTransfer + "Pricelist\"
                Dim Saison As String = vwPreisliste.GetRowCellValue(RowHandle, "PLSAI").ToString() + "/"
                Dim strFilename As String = e.EditValue
                Call get_Preisliste(strFilename, strPath, Saison)
                Me.Cursor = Windows.Forms.Cursors.AppStarting
                Dim strLocal As String = _PfadTransfer + "Pricelist\" & strFilename
                Try
                    If My.Computer.FileSystem.FileExists(strLocal) Then
                        Call start_Process(strLocal, "")
                    Else
                        MsgBox("Fehler beim Abholen der Preisliste aufgetreten!", MsgBoxStyle.Critical, Sprache("Fehler"))
                    End If
                Catch ex As Exception
                    MsgBox("Fehler beim Anzeigen der Preisliste aufgetreten!" + Environment.NewLine + ex.Message, MsgBoxStyle.Critical, Sprache("Fehler"))
                End Try
                Me.Cursor = Windows.Forms.Cursors.Default
            End If
        End If

        ' Marks the event handled so the editor does not also run its default link action.
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Opens the catalog address built in fill; an exception from start_Process is reported in a
    ''' message box.
    ''' </summary>
    Public Sub hylKatalog_OpenLink(ByVal sender As Object, ByVal e As OpenLinkEventArgs) Handles hylKatalog.OpenLink
        Dim RowHandle As Integer

        RowHandle = Me.vwPreisliste.FocusedRowHandle
        If RowHandle >= 0 Then
            Dim row = vwPreisliste.GetRowCellValue(RowHandle, "KATALOG_PDF")
            If row IsNot Nothing AndAlso TypeOf (row) Is String Then
                Dim Url As String = row
                Me.Cursor = Windows.Forms.Cursors.AppStarting
                Try
                    start_Process(Url, Nothing)
                Catch ex As Exception
                    MsgBox("Fehler beim Öffnen des Internet-Browsers aufgetreten!" + Environment.NewLine + ex.Message, MsgBoxStyle.Critical, Sprache("Fehler"))
                End Try
                Me.Cursor = Windows.Forms.Cursors.Default
            End If
        End If

        e.Handled = True
    End Sub

End Class
End Namespace
