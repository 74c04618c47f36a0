' Lists returns per customer for the current firm, with returned quantities split into five brand
' columns, a total and the latest return date. init builds the grid's context menu, sets the
' captions and loads the data. The saved grid layout is applied only the first time the control
' becomes visible. Double-clicking a row, or choosing the menu entry, raises show_AISModul to open
' that customer's record on its returns tab.
Imports DevExpress.XtraGrid.Views.Grid
Imports AISUtils
Imports System.Data.SqlClient

Namespace AIS
Public Class ctlS_Retouren
    ''' <summary>
    ''' Stays True until the control is first shown, so the layout restore in the VisibleChanged
    ''' handler runs once.
    ''' </summary>
    Dim bolFirstLoad As Boolean = True

    Public Sub init()
        Dim contextmenustrip As ContextMenuStrip = New clsDXGridMenu(True).Menu
        ' Inserting at index 1 places the customer entry after the first item of the standard grid
        ' menu, with a separator after it at index 2.
        contextmenustrip.Items.Insert(1, New ToolStripMenuItem(Spracheinstellungen.sprache("Kundenstamm"), Nothing, AddressOf menKundenstamm_Click))
        contextmenustrip.Items.Item(1).Font = New Font("Tahoma", 10, FontStyle.Bold)
        contextmenustrip.Items.Insert(2, New ToolStripSeparator)
        Me.dgS_Retouren.ContextMenuStrip = contextmenustrip

        Me.dgS_Retouren.Text = "AufPosDel"

        set_sprache()
        Me.fill()
    End Sub

    Public Sub ctlS_AufPosDel_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso bolFirstLoad Then
            bolFirstLoad = False
            DxGridLayout.SetLayoutToGridDX(vwS_Retouren)
        End If
    End Sub

    Public Sub finish()

    End Sub

    Public Sub set_sprache()
        colRTKDN.Caption = Spracheinstellungen.sprache("Kunde")
        colKDNAM.Caption = Spracheinstellungen.sprache("Name")
        colKDLND.Caption = Spracheinstellungen.sprache("Land")
        colKDPLZ.Caption = Spracheinstellungen.sprache("Plz")
        colKDORT.Caption = Spracheinstellungen.sprache("Ort")
        ' Brand captions are fixed, not translated. Columns 1 to 5 hold the sums that fill groups
        ' by brand numbers 1 to 5.
        colRTMNG_1.Caption = "Sunmarin"
        colRTMNG_2.Caption = "Sunflair"
        colRTMNG_3.Caption = "Olympia"
        colRTMNG_4.Caption = "Opera"
        colRTMNG_5.Caption = "Wavebreaker"
        colRTMNG.Caption = Spracheinstellungen.sprache("Total")
        colRTRETDAT.Caption = Spracheinstellungen.sprache("letzte Retoure")
    End Sub
    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
    End Sub

    Public Sub fill()
        ' A row's brand is the article's ARMAR, or RTPBR when no article matched. Each RTMNG_n
        ' adds the ten quantity columns only for brand n, so a customer with no returns of that
        ' brand gets null. For example, a row with ARMAR null, RTPBR 3 and quantities 2 and 1 adds
        ' 3 to both RTMNG_3 and RTMNG. Customers with the most recent return come first.
        Dim sqlsel As String = "
select RTKDN,rtrim(KDNAM) as KDNAM,rtrim(KDLND) as KDLND,rtrim(KDPLZ) as KDPLZ,rtrim(KDORT) as KDORT, 
sum(case when isnull(ARMAR,RTPBR)=1 then RTMENGE01+RTMENGE02+RTMENGE03+RTMENGE04+RTMENGE05+RTMENGE06+RTMENGE07+RTMENGE08+RTMENGE09+RTMENGE10 else null end) as RTMNG_1, 
sum(case when isnull(ARMAR,RTPBR)=2 then RTMENGE01+RTMENGE02+RTMENGE03+RTMENGE04+RTMENGE05+RTMENGE06+RTMENGE07+RTMENGE08+RTMENGE09+RTMENGE10 else null end) as RTMNG_2,
sum(case when isnull(ARMAR,RTPBR)=3 then RTMENGE01+RTMENGE02+RTMENGE03+RTMENGE04+RTMENGE05+RTMENGE06+RTMENGE07+RTMENGE08+RTMENGE09+RTMENGE10 else null end) as RTMNG_3,
sum(case when isnull(ARMAR,RTPBR)=4 then RTMENGE01+RTMENGE02+RTMENGE03+RTMENGE04+RTMENGE05+RTMENGE06+RTMENGE07+RTMENGE08+RTMENGE09+RTMENGE10 else null end) as RTMNG_4,
sum(case when isnull(ARMAR,RTPBR)=5 then RTMENGE01+RTMENGE02+RTMENGE03+RTMENGE04+RTMENGE05+RTMENGE06+RTMENGE07+RTMENGE08+RTMENGE09+RTMENGE10 else null end) as RTMNG_5,
sum(RTMENGE01+RTMENGE02+RTMENGE03+RTMENGE04+RTMENGE05+RTMENGE06+RTMENGE07+RTMENGE08+RTMENGE09+RTMENGE10) as RTMNG,max(RTRETDAT) as RTRETDAT from Retouren 
left join Kunden on RTKDN=KDKDN 
left join ARTIKEL on ARARTKEY=RTARTKEY 
left join MARKE on MAMAR=isnull(ARMAR,RTPBR) 
where RTFIR=@FIR 
group by RTKDN,KDNAM,KDLND,KDPLZ,KDORT 
order by RTRETDAT desc 
"

        Dim da As New SqlClient.SqlDataAdapter(sqlsel, AISUtils._sqlcon)
        da.SelectCommand.Parameters.Clear()
        da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Int)).Value = AISUtils._FIR
        ' Without clearing, a repeated fill would append rows to the earlier load.
        Me.DsKundenstamm1.Retouren.Clear()
        dgS_Retouren.Refresh()

        Try
            da.Fill(Me.DsKundenstamm1.Retouren)
            Me.dgS_Retouren.DataSource = Me.DsKundenstamm1.Retouren.DefaultView
            dgS_Retouren.Tag = sqlsel

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            da.Dispose()

        End Try

    End Sub

    Public Event show_AISModul(ByVal Modul As String, ByVal Nr As Integer, ByVal Tab As String)

    Public Sub dgPaket_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgS_Retouren.DoubleClick
        Me.menKundenstamm_Click(sender, e)

    End Sub

    Public Sub menKundenstamm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' With no row focused, there is no data row and nothing is opened.
        Dim row As DataRow = Me.vwS_Retouren.GetDataRow(Me.vwS_Retouren.FocusedRowHandle)
        If row Is Nothing Then Exit Sub
        Dim kdn As Integer = CType(row.Item("RTKDN"), Integer)
        ' A customer number of 0 raises no event.
        If kdn <> 0 Then
            RaiseEvent show_AISModul("Kundenstamm", kdn, "tabRetouren")
        End If
    End Sub

End Class
End Namespace
