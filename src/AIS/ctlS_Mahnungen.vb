' Lists customers of the current firm whose KFMAHNST1, KFMAHNST2 or KFMAHNST3 amount is non-zero,
' and lets the user open a customer's record from the list. init builds the grid's context menu,
' sets the column captions, initialises CtlKD_Fibu1 and calls fill, which loads
' DsKunden1.Mahnkunden and then offsets each row's credit against its three stage amounts. Moving
' the focus to a row passes its KDKDN to CtlKD_Fibu1.fill. A double-click or the first menu item
' raises show_AISModul. The saved grid layout is applied once, the first time the control becomes
' visible.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Namespace AIS
Public Class ctlS_Mahnungen
    ''' <summary>
    ''' Stays True until the first VisibleChanged with Visible set, so the saved layout is applied
    ''' only once.
    ''' </summary>
    Private bolFirstLoad As Boolean = True

    Public Sub init()
        Dim menu As ContextMenuStrip = New clsDXGridMenu(True).Menu
        ' Puts the item at index 0 and a separator at index 1, ahead of the items clsDXGridMenu
        ' already provides; the bold font marks it as the main action.
        menu.Items.Insert( _
                                0, New Windows.Forms.ToolStripMenuItem( _
                                sprache("Kundenstamm"), Nothing, _
                                AddressOf menKundenstamm_Click))
        menu.Items(0).Font = New Drawing.Font("Tahoma", 10, FontStyle.Bold)
        menu.Items.Insert(1, New System.Windows.Forms.ToolStripSeparator)
        Me.dgS_Mahnungen.ContextMenuStrip = menu
        Me.dgS_Mahnungen.Text = "Mahnungen"
        Call set_sprache()
        CtlKD_Fibu1.init()
        Call fill()
    End Sub
    Public Sub ctlS_Mahnungen_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso bolFirstLoad Then
            bolFirstLoad = False
            AISUtils.DxGridLayout.SetLayoutToGridDX(vwS_Mahnungen)
        End If
    End Sub

    Public Sub finish()

    End Sub
    Public Sub set_sprache()
        Me.colKDKDN.Caption = sprache("Kunde")
        Me.colKDNAM.Caption = sprache("Name")
        Me.colKDLND.Caption = sprache("Land")
        Me.colKDPLZ.Caption = sprache("PLZ")
        Me.colKDORT.Caption = sprache("Ort")
        Me.colKFOFFEN.Caption = sprache("Offene Posten")
        Me.colKFMAHNST1.Caption = sprache("davon MS1")
        Me.colKFMAHNST2.Caption = sprache("davon MS2")
        Me.colKFMAHNST3.Caption = sprache("davon MS3")
        Me.colKFLMAHNDAT.Caption = sprache("Mahndatum")
        Me.colKFAKTDAT.Caption = sprache("Stand")
    End Sub
    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
    End Sub

    ''' <summary>
    ''' The KundenSperre subquery yields one row per customer with the highest KPSPERRE and the
    ''' summed AKZUTMNG for AKPBR 1 and 2, taken from both order-header tables. Because it is a left
    ''' join, customers without Kunden_PBR rows get nulls there. GESMAHN is worked out in SQL from
    ''' the raw stored values, so the sort order does not reflect the later credit offset.
    ''' </summary>
    Public Sub fill()
        Dim strSQL As String = "
select KFFIR,KDKDN,KDNAM,KDLND,KDPLZ,KDORT,KFOFFEN,KFWAE,KFGUTHABEN,KFMAHNST1,KFMAHNST2,KFMAHNST3,KFLMAHNDAT,KFAKTDAT,KFGUTHABEN+KFMAHNST1+KFMAHNST2+KFMAHNST3 as GESMAHN,KPSPERRE,AKZUTMNG,case when KDFIBUKENN like '%VK%' then 'Vorkasse' else '' end as KFSTATUS  
from KundenFibu 
join Kunden on KDKDN=KFKDN 
left join (
select KPKDN,max(KPSPERRE) as KPSPERRE,sum(isnull(AKZUTMNG,0)) as AKZUTMNG 
from Kunden_PBR 
left join (select AKFIR,AKPBR,AKKDN,AKZUTMNG from LJAufKopf where AKPBR in (1,2) and AKZUTMNG>0 union all select AKFIR,AKPBR,AKKDN,AKZUTMNG from VJAufKopf where AKPBR in (1,2) and AKZUTMNG>0) as AufKopf on AKFIR=KPFIR and KPPBR=AKPBR and KPKDN=AKKDN 
where KPPBR in (1,2) 
group by KPKDN
) as KundenSperre on KPKDN=KFKDN 
"
        strSQL &= "where (KFMAHNST1<>0 or KFMAHNST2<>0 or KFMAHNST3<>0) and KFFIR=@FIR "
        ' When checkServer returns True, only customers where @VTR is KPVTR1 or KPVTR2 are kept;
        ' @VTR is bound either way.
        If checkServer() Then strSQL &= "and KFKDN in (select distinct KPKDN from Kunden_PBR where KPVTR1=@VTR or KPVTR2=@VTR) "
        strSQL &= "order by GESMAHN desc "
        Dim adp As New SqlDataAdapter(strSQL, _sqlcon)
        adp.SelectCommand.Parameters.Clear()
        adp.SelectCommand.Parameters.Add(New SqlParameter("@FIR", SqlDbType.Int)).Value = _FIR
        adp.SelectCommand.Parameters.Add(New SqlParameter("@VTR", SqlDbType.Int)).Value = _VTR
        ' Clearing first keeps repeated fill calls from adding rows to the previous result.
        Me.DsKunden1.Mahnkunden.Clear()
        Me.dgS_Mahnungen.Refresh()
        Try
            adp.Fill(Me.DsKunden1.Mahnkunden)
            Me.dgS_Mahnungen.DataSource = Me.DsKunden1.Mahnkunden.DefaultView
            ' The final query text is kept on the grid's Tag.
            Me.dgS_Mahnungen.Tag = strSQL
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            adp.Dispose()
        End Try
        Try
            Dim kapn As Decimal = 0
            For Each Mahnkunde As dsKunden.MahnkundenRow In DsKunden1.Mahnkunden
                ' KFGUTHABEN is read with the opposite sign, so a stored credit turns positive
                ' here and a debit turns negative and is skipped below.
                Mahnkunde.KFGUTHABEN = (Mahnkunde.KFGUTHABEN * -1)
                ' The credit is used up from stage 3 down to stage 1. Each step takes the smaller
                ' of remaining credit and stage amount. Example: credit 150, MAHNST3 100, MAHNST2
                ' 80 gives MAHNST3 0, credit 50, then MAHNST2 30, credit 0, and MAHNST1 is left
                ' unchanged.
                If Mahnkunde.KFGUTHABEN > 0 And Mahnkunde.KFMAHNST3 > 0 Then
                    kapn = 0
                    If Mahnkunde.KFGUTHABEN < Mahnkunde.KFMAHNST3 Then
                        kapn = Mahnkunde.KFGUTHABEN
                    Else
                        kapn = Mahnkunde.KFMAHNST3
                    End If
                    Mahnkunde.KFGUTHABEN = Mahnkunde.KFGUTHABEN - kapn
                    Mahnkunde.KFMAHNST3 = Mahnkunde.KFMAHNST3 - kapn
                End If
                If Mahnkunde.KFGUTHABEN > 0 And Mahnkunde.KFMAHNST2 > 0 Then
                    kapn = 0
                    If Mahnkunde.KFGUTHABEN < Mahnkunde.KFMAHNST2 Then
                        kapn = Mahnkunde.KFGUTHABEN
                    Else
                        kapn = Mahnkunde.KFMAHNST2
                    End If
                    Mahnkunde.KFGUTHABEN = Mahnkunde.KFGUTHABEN - kapn
                    Mahnkunde.KFMAHNST2 = Mahnkunde.KFMAHNST2 - kapn
                End If
                If Mahnkunde.KFGUTHABEN > 0 And Mahnkunde.KFMAHNST1 > 0 Then
                    kapn = 0
                    If Mahnkunde.KFGUTHABEN < Mahnkunde.KFMAHNST1 Then
                        kapn = Mahnkunde.KFGUTHABEN
                    Else
                        kapn = Mahnkunde.KFMAHNST1
                    End If
                    Mahnkunde.KFGUTHABEN = Mahnkunde.KFGUTHABEN - kapn
                    Mahnkunde.KFMAHNST1 = Mahnkunde.KFMAHNST1 - kapn
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub dgS_Mahnungen_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgS_Mahnungen.MouseMove
        ' For a position outside a data row, GetDataRow returns Nothing and the tooltip is
        ' cleared.
        Dim hi As GridHitInfo = Me.vwS_Mahnungen.CalcHitInfo(e.Location)
        Dim Row As dsKunden.MahnkundenRow = vwS_Mahnungen.GetDataRow(hi.RowHandle)
        If Not hi.InRowCell OrElse Row Is Nothing Then
            C1SuperTooltip1.SetToolTip(Me.vwS_Mahnungen.GridControl, Nothing)
            Exit Sub
        End If
        Dim strTemp As String = ""
        C1SuperTooltip1.SetToolTip(Me.vwS_Mahnungen.GridControl, Nothing)
        ' Only the KPSPERRE column shows a tooltip. Values 1 to 4 each list the matching blocks,
        ' and any other value shows none.
        If hi.Column.FieldName = Me.colKPSPERRE.FieldName Then
            If Row.KPSPERRE = 1 Then
                strTemp = "<font size='5'>" & sprache("Ausliefersperre") & "</font>"
            ElseIf Row.KPSPERRE = 2 Then
                strTemp = "<font size='5'>" & sprache("Zuteilungssperre") & "<br>" & sprache("Ausliefersperre") & "</font>"
            ElseIf Row.KPSPERRE = 3 Then
                strTemp = "<font size='5'><strong>" & sprache("Kunde ist komplett gesperrt:") & "</strong><br>" & sprache("Auftragssperre") & "<br>" & sprache("Zuteilungssperre") & "<br>" & sprache("Ausliefersperre") & "</font>"
            ElseIf Row.KPSPERRE = 4 Then
                strTemp = "<font size='5'><strong>" & sprache("Kunde ist aktuell in Klärung:") & "</strong><br>" & sprache("Auftragssperre") & "<br>" & sprache("Ausliefersperre") & "</font>"
            End If
        End If
        If Not strTemp = "" Then
            C1SuperTooltip1.SetToolTip(Me.vwS_Mahnungen.GridControl, strTemp)
        End If
    End Sub


    Event show_AISModul(ByVal Modul As String, ByVal Nr As Integer, ByVal Tab As String)
    ''' <summary>
    ''' Runs from both the grid double-click and the context menu item inserted in init. A KDKDN of
    ''' 0 raises nothing.
    ''' </summary>
    Public Sub menKundenstamm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgS_Mahnungen.DoubleClick
        Dim oFocusedRow As DataRow = Me.vwS_Mahnungen.GetDataRow(Me.vwS_Mahnungen.FocusedRowHandle)
        If oFocusedRow Is Nothing Then Exit Sub
        Dim PKNR As Integer = CInt(oFocusedRow("KDKDN"))
        If Not PKNR = 0 Then
            RaiseEvent show_AISModul("Kundenstamm", PKNR, "tabFibu")
        End If
    End Sub

    Public Sub vwS_Mahnungen_FocusedRowChanged(sender As Object, e As EventArgs) Handles vwS_Mahnungen.FocusedRowChanged
        ' Negative handles are not data rows, so nothing is passed to CtlKD_Fibu1 for them.
        If vwS_Mahnungen.FocusedRowHandle < 0 Then Exit Sub
        Dim oRow As DataRow = CType(CType(Me.vwS_Mahnungen.GetRow(Me.vwS_Mahnungen.FocusedRowHandle), DataRowView).Row, dsKunden.MahnkundenRow)
        Dim nKdkdn As Integer = CType(oRow, dsKunden.MahnkundenRow).KDKDN
        Me.CtlKD_Fibu1.fill(nKdkdn)
    End Sub
End Class
End Namespace
