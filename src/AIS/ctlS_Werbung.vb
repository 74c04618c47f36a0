' Shows the order lines of one product group for the current firm in a DevExpress grid, combining
' two sets of order header and position tables into one list. init builds the grid's context menu,
' sets the translated column captions and then loads the data through fill. The saved grid layout
' is applied once, the first time the control becomes visible. A double-click or the customer menu
' item raises show_AISModul with the focused row's customer number so the host can open that
' customer.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace AIS
Public Class ctlS_Werbung
	''' <summary>
	''' Cleared on the first visible change, so the saved layout is applied only once and later show
	''' and hide cycles skip it.
	''' </summary>
	Private bolFirstLoad As Boolean = True

#Region " Public Sub init() "
	Public Sub init()
		' The customer entry goes at index 1 and a separator at index 2, so they follow the menu's
		' first item; Insert at index 1 throws if the menu starts empty.
		Dim dxGrid As New clsDXGridMenu(True)
		Dim cms As ContextMenuStrip = dxGrid.Menu

		'In das Menü einfügen
		cms.Items.Insert(1, New ToolStripMenuItem(Spracheinstellungen.sprache("Kundenstamm"), Nothing, AddressOf menKundenstamm_Click))
		'Font
		cms.Items(1).Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Bold)

		cms.Items.Insert(2, New ToolStripSeparator)

		dgS_Werbung.ContextMenuStrip = cms

		'Caption
		dgS_Werbung.Text = "Werbung"

		' Captions are set before the data load, so headers are already translated when rows
		' appear.
		set_sprache()
		fill()

    End Sub
#End Region

#Region " Private Sub ctlS_Werbung_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged "
	Public Sub ctlS_Werbung_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso (bolFirstLoad = True) Then
            bolFirstLoad = False
            'Layout laden
            AISUtils.DxGridLayout.SetLayoutToGridDX(Me.vwS_Werbung)
        End If
    End Sub
#End Region

#Region " Public Sub finish() "
	Public Sub finish()
	End Sub
#End Region

#Region " Public Sub ChangeColor() "
	Public Sub ChangeColor()
        Me.BackColor = AISUtils._Backcolor
    End Sub
#End Region

#Region " Public Sub set_sprache() "
	Public Sub set_sprache()
		' Captions come from language lookups by key; two-word captions join two lookups with a
		' space.
		colAKKDN.Caption = Spracheinstellungen.sprache("Kunde")
		colKDNAM.Caption = Spracheinstellungen.sprache("Name")
		colKDLND.Caption = Spracheinstellungen.sprache("Land")
		colKDPLZ.Caption = Spracheinstellungen.sprache("PLZ")
		colKDORT.Caption = Spracheinstellungen.sprache("Ort")
		'Bestellt am
		colAKBESTDAT.Caption = Spracheinstellungen.sprache("Bestellt") & " " & Spracheinstellungen.sprache("am")

		colMABEZ.Caption = Spracheinstellungen.sprache("Marke")
		colAPSAI.Caption = Spracheinstellungen.sprache("Saison")
		colAPAUF.Caption = Spracheinstellungen.sprache("Auftrag")
		'Liefern von
		colAPKDWDATV.Caption = Spracheinstellungen.sprache("Liefern") & " " & Spracheinstellungen.sprache("von")
		'Liefern bis
		colAPKDWDATB.Caption = Spracheinstellungen.sprache("Liefern") & " " & Spracheinstellungen.sprache("bis")
        colAPART.Caption = Spracheinstellungen.sprache("Artikel")
        colARBEZ.Caption = Spracheinstellungen.sprache("Bezeichnung")
        colAPMNG.Caption = Spracheinstellungen.sprache("Menge")
    End Sub
#End Region

#Region " Public Sub fill() "
	Public Sub fill()
        ' Each branch groups by customer, order, article and delivery window and sums APMNG and
        ' APEUR, so two positions of one article in one order with quantities 3 and 5 become one
        ' row with 8. Left joins keep rows lacking customer, article or brand data, and the brand
        ' key falls back from ARMAR to ARPBR when ARMAR is null. The final order by sorts the
        ' combined result.
        Dim _strSql As String = "
select AKKDN,rtrim(KDNAM)+' '+rtrim(KDNAM2) as KDNAM,rtrim(KDLND) as KDLND,rtrim(KDPLZ) as KDPLZ,rtrim(KDORT) as KDORT,AKBESTDAT,AKFIR,rtrim(MABEZ) as MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ) as ARBEZ,sum(APMNG) as APMNG,sum(APEUR) as APEUR 
from LJAUFKOPF 
join LJAUFPOS on APAUFKEY=AKAUFKEY 
left join KUNDEN on AKKDN=KDKDN 
left join ARTIKEL on APARTKEY=ARARTKEY 
left join Marke on MAMAR=isnull(ARMAR,ARPBR) 
where AKFIR=@FIR and APPGR=@PGR 
group by AKKDN,rtrim(KDNAM)+' '+rtrim(KDNAM2),KDLND,KDPLZ,KDORT,AKBESTDAT,AKFIR,rtrim(MABEZ),APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ) 
union all 
select AKKDN,rtrim(KDNAM)+' '+rtrim(KDNAM2) as KDNAM,rtrim(KDLND) as KDLND,rtrim(KDPLZ) as KDPLZ,rtrim(KDORT) as KDORT,AKBESTDAT,AKFIR,rtrim(MABEZ) as MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ) as ARBEZ,sum(APMNG) as APMNG,sum(APEUR) as APEUR 
from VJAUFKOPF 
join VJAUFPOS on APAUFKEY=AKAUFKEY 
left join KUNDEN on AKKDN=KDKDN 
left join ARTIKEL on APARTKEY=ARARTKEY 
left join Marke on MAMAR=isnull(ARMAR,ARPBR) 
where AKFIR=@FIR and APPGR=@PGR 
group by AKKDN,rtrim(KDNAM)+' '+rtrim(KDNAM2),KDLND,KDPLZ,KDORT,AKBESTDAT,AKFIR,rtrim(MABEZ),APSAI,APAUF,APKDWDATV,APKDWDATB,APART,rtrim(ARBEZ) 
order by KDLND,KDORT,KDNAM,AKBESTDAT desc,AKFIR,MABEZ,APSAI,APAUF,APKDWDATV,APKDWDATB,APART 
"
		Dim da As New SqlClient.SqlDataAdapter(_strSql, AISUtils._sqlcon)
		da.SelectCommand.Parameters.Clear()
		' Both filters are bound as integer parameters taken from shared settings.
		da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = AISUtils._FIR
		da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@PGR", SqlDbType.Int)).Value = AISUtils._PGR_Werbung

		' Fill appends to the table, so it is emptied first to make a reload replace the rows
		' instead of adding them.
		DsKunden1.S_Werbung.Clear()
		dgS_Werbung.Refresh()
		Try
			' On failure the message is shown and the grid is left with the emptied table.
			da.Fill(DsKunden1.S_Werbung)
            dgS_Werbung.DataSource = DsKunden1.S_Werbung.DefaultView
            dgS_Werbung.Tag = _strSql
		Catch e As Exception
			MsgBox(e.Message)
		Finally
			da.Dispose()
		End Try
	End Sub
#End Region

#Region " Event's "

#Region " Word- und Excel Berichte can dem Modul "
	Public Event show_AISModul(ByVal Modul As String, ByVal Nr As Integer, ByVal Tab As String)
#End Region

#End Region

	''' <summary>
	''' A double-click does the same as the customer menu item.
	''' </summary>
	Public Sub dgWerbung_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgS_Werbung.DoubleClick
		menKundenstamm_Click(sender, e)
	End Sub

#Region " Menü's "
    Public Sub menKundenstamm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' GetDataRow returns Nothing when no data row is focused, and nothing is raised then.
        Dim row As DataRow = vwS_Werbung.GetDataRow(vwS_Werbung.FocusedRowHandle)
        If row Is Nothing Then Exit Sub
        Dim kdnnr As Integer = row.Item("AKKDN")
        ' Rows whose customer number is 0 raise no event.
        If kdnnr <> 0 Then
            'Modul, Nummer, Tab
            RaiseEvent show_AISModul("Kundenstamm", kdnnr, "tabWerbung")
        End If
    End Sub
#End Region

End Class
End Namespace
