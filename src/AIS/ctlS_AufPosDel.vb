' Lists deleted order positions totalled per customer, with quantities split by order source, and
' opens the customer master for a chosen row. init extends the grid's context menu, sets captions
' and loads data through fill. The saved grid layout is applied once, the first time the control
' becomes visible. Double-click and the menu entry both go through call_Kundenstamm, which raises
' show_AISModul with the focused row's customer number.
Namespace AIS
Public Class ctlS_AufPosDel

    '*** Modulübergreifende Deklarationen
    Public Sub init()
        Dim menObj As New clsDXGridMenu(True)
        Dim cms As ContextMenuStrip
        cms = menObj.Menu
        ' Inserting at index 1 places the customer entry right after the first item of the menu
        ' built by clsDXGridMenu, which is why the bold font is then set on Items(1) and the
        ' separator goes in at index 2.
        cms.Items.Insert(1, New ToolStripMenuItem(Spracheinstellungen.sprache("Kundenstamm"), Nothing, AddressOf Me.menKundenstamm_Click))
        cms.Items(1).Font = New Font("Tahoma", 10, FontStyle.Bold)
        cms.Items.Insert(2, New ToolStripSeparator)
        Me.dgS_AufPosDel.ContextMenuStrip = cms
        Me.dgS_AufPosDel.Text = "AufPosDel"

        Me.set_sprache()
        Me.fill()

    End Sub

    ''' <summary>
    ''' Keeps the layout restore to the first time the control becomes visible, so later hide and
    ''' show cycles keep the user's current layout.
    ''' </summary>
    Private bolFirstLoad As Boolean = True

    Public Sub ctlS_AufPosDel_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If bolFirstLoad Then
                bolFirstLoad = False
                DxGridLayout.SetLayoutToGridDX(vwS_AufPosDel)
            End If
        End If
    End Sub

    Public Sub finish()

    End Sub

    Public Sub set_sprache()
        colADDELDAT.Caption = Spracheinstellungen.sprache("Gelöscht") & " " & Spracheinstellungen.sprache("am")
        colADKDN.Caption = Spracheinstellungen.sprache("Kunde")
        colKDNAM.Caption = Spracheinstellungen.sprache("Name")
        colKDLND.Caption = Spracheinstellungen.sprache("Land")
        colKDPLZ.Caption = Spracheinstellungen.sprache("Plz")
        colKDORT.Caption = Spracheinstellungen.sprache("Ort")
        colDELMNG_AIS.Caption = Spracheinstellungen.sprache("AIS") & " " & Spracheinstellungen.sprache("Menge")
        colDELMNG_B2B.Caption = Spracheinstellungen.sprache("B2B") & " " & Spracheinstellungen.sprache("Menge")
        colDELMNG_EDI.Caption = Spracheinstellungen.sprache("EDI") & " " & Spracheinstellungen.sprache("Menge")
        colDELMNG_SON.Caption = Spracheinstellungen.sprache("Sonstige") & " " & Spracheinstellungen.sprache("Menge")
        colADDELEUR.Caption = Spracheinstellungen.sprache("Wert")

    End Sub

    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
    End Sub

    Public Sub fill()
        Dim tadCommand As String
        ' AKAEW splits each deleted quantity into a column: 1 goes to AIS, 25 to B2B, 26 to EDI
        ' and any other value to Sonstige. A customer with a deleted quantity of 5 under AKAEW 1
        ' and 3 under AKAEW 26 gets DELMNG_AIS 5 and DELMNG_EDI 3, while B2B stays NULL because
        ' the CASE has no ELSE. The left join keeps positions whose customer is missing from
        ' Kunden.
        tadCommand =
"
select ADFIR,ADKDN,rtrim(KDNAM)+' '+rtrim(KDNAM2) as KDNAM,KDLND,KDPLZ,KDORT,'EUR' as ADWAEKZ,sum(case when AKAEW=1 then ADDELMNG end) as DELMNG_AIS,sum(case when AKAEW=25 then ADDELMNG end) as DELMNG_B2B,sum(case when AKAEW=26 then ADDELMNG end) as DELMNG_EDI,sum(case when AKAEW not in (1,25,26) then ADDELMNG end) as DELMNG_SON,sum(ADDELEUR) as ADDELEUR,max(ADDELDAT) as ADDELDAT 
from AUFPOSDEL 
join (select AKAUFKEY,AKAEW from LJAufKopf union all select AKAUFKEY,AKAEW from VJAufKopf union all select AKAUFKEY,AKAEW from HJAufKopf) as AufKopf on AKAUFKEY=ADAUFKEY 
left join Kunden on ADKDN=KDKDN 
where ADSAI>=(select min(SASAI) from Saison2 where SASAIKZ='VJ') 
group by ADFIR,ADKDN,rtrim(KDNAM)+' '+rtrim(KDNAM2),KDLND,KDPLZ,KDORT  
order by max(ADDELDAT) desc,ADKDN 
"
        Dim tadapter As New SqlClient.SqlDataAdapter(tadCommand, _sqlcon)
        ' The table is cleared before filling, so if the query fails the grid stays empty and only
        ' the message box reports the error.
        DsKundenstamm1.AufPosDel.Clear()
        dgS_AufPosDel.Refresh()
        Try
            tadapter.Fill(DsKundenstamm1.AufPosDel)
            dgS_AufPosDel.DataSource = DsKundenstamm1.AufPosDel.DefaultView
            dgS_AufPosDel.Tag = tadCommand
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            tadapter.Dispose()
        End Try

    End Sub


    '*** Modulübergreifender Code
    Public Event show_AISModul(ByVal Modul As String, ByVal Nr As Integer, ByVal Tab As String)

    Public Sub dgPaket_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgS_AufPosDel.DoubleClick
        Me.call_Kundenstamm()
    End Sub

    Public Sub menKundenstamm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.call_Kundenstamm()
    End Sub

    Public Sub call_Kundenstamm()
        Dim KDNummer As Integer
        Dim row As DataRow = vwS_AufPosDel.GetDataRow(vwS_AufPosDel.FocusedRowHandle)
        If row Is Nothing Then Exit Sub
        KDNummer = CInt(row.Item("ADKDN"))
        ' A customer number of 0 raises no event.
        If KDNummer <> 0 Then RaiseEvent show_AISModul("Kundenstamm", KDNummer, "tabAufPosDel")
    End Sub

End Class
End Namespace
