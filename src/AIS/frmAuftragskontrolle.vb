' Loads open order positions whose customer delivery date is more than three months past into a
' grid. The user marks each row as keep delivering, a new deliver-from date, or delete, and the
' choices are sent as a prefilled mail. init maximizes the form and calls fill, which refills the
' Auftragskontrolle table in DsAIS1 that both the grid and btnSend read. The validation handler
' keeps the three choice columns exclusive per row. Further buttons export the grid to an Excel
' file, open a general mail, or mail a row's contact on double-click.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace AIS
Public Class frmAuftragskontrolle

    Sub init()
        Me.WindowState = FormWindowState.Maximized
        fill()
    End Sub

    ''' <summary>
    ''' The query keeps firm 1, product groups below 950 and positions with open quantity. It also
    ''' requires a delivery date older than three months and no deliver-from date still in the
    ''' future. It sums quantities and amounts per order and date group, and shows the closed flag
    ''' blank instead of N. LIFOK and LIFDEL come back as 0, so every row starts unmarked, and LIFAB
    ''' is not selected at all.
    ''' </summary>
    Sub fill()
        Dim strSql As String

        strSql = "
select APKDWDATB,AKBESTDAT,KDLND,AKKDN,KDNAM,KPTELVW+' '+KPTELNR as KDTEL,KDKP1EMAIL,APSAI,APAUF,AWBEZ,replace(max(APGESCHLKZ),'N',' ') as APGESCHLKZ,AKKDAUFNR, 0 as LIFOK, 0 as LIFDEL,sum(APMNG) as APAUFMNG,sum(APFAKTMNG) as APRCHMNG,sum(APmng-APfaktmng) as APOFFMNG,sum(APeur) as APEUR,sum(APWAE) as APWAE 
from LJAUFKOPF 
join LJAUFPOS on APAUFKEY=AKAUFKEY 
join Kunden on KDKDN=AKKDN 
join Kunden_PBR on KPKDN=AKKDN and AKPBR=KPPBR 
left join Auftragseingangsweg on AWAEW=AKAEW 
where AKFIR=1 and APPGR<950 and APMNG-APFAKTMNG>0 and APKDWDATB<dateadd(month, -3,current_timestamp) and (AKAUSLIFDAT is null or AKAUSLIFDAT<=current_timestamp) 
group by APKDWDATB,AKBESTDAT,KDLND,KDNAM,KPTELVW+' '+KPTELNR,KDKP1EMAIL,AKKDN,KDNAM,APSAI,APAUF,AWBEZ,AKKDAUFNR 
order by APKDWDATB,AKBESTDAT,AKKDN,APAUF,AKKDAUFNR 
"

        Dim objDA As SqlClient.SqlDataAdapter
        objDA = New SqlClient.SqlDataAdapter(strSql, _sqlcon)
        ' Clearing first stops a repeated fill from appending duplicate rows. If Fill fails, the
        ' message is shown and the table stays empty.
        DsAIS1.Auftragskontrolle.Clear()
        dgAuftragskontrolle.Refresh()


        Try
            objDA.Fill(DsAIS1.Auftragskontrolle)
            dgAuftragskontrolle.DataSource = DsAIS1.Auftragskontrolle.DefaultView
            dgAuftragskontrolle.Tag = strSql

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            objDA.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Runs before an edited cell value is committed and keeps at most one choice per row. For
    ''' example, ticking LIFOK on a row that has a LIFAB date clears the date and unticks LIFDEL.
    ''' Unticking a box or clearing a date leaves the other columns unchanged.
    ''' </summary>
    Sub vwAuftragskontrolle_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles vwAuftragskontrolle.ValidatingEditor

        If vwAuftragskontrolle.FocusedColumn Is colLIFOK AndAlso True.Equals(e.Value) Then
            vwAuftragskontrolle.GetDataRow(vwAuftragskontrolle.FocusedRowHandle).Item(colLIFDEL.FieldName) = False
            vwAuftragskontrolle.GetDataRow(vwAuftragskontrolle.FocusedRowHandle).Item(colLIFAB.FieldName) = DBNull.Value
        ElseIf vwAuftragskontrolle.FocusedColumn Is colLIFAB AndAlso Not DBNull.Value.Equals(e.Value) Then
            vwAuftragskontrolle.GetDataRow(vwAuftragskontrolle.FocusedRowHandle).Item(colLIFDEL.FieldName) = False
            vwAuftragskontrolle.GetDataRow(vwAuftragskontrolle.FocusedRowHandle).Item(colLIFOK.FieldName) = False
        ElseIf vwAuftragskontrolle.FocusedColumn Is colLIFDEL AndAlso True.Equals(e.Value) Then
            vwAuftragskontrolle.GetDataRow(vwAuftragskontrolle.FocusedRowHandle).Item(colLIFOK.FieldName) = False
            vwAuftragskontrolle.GetDataRow(vwAuftragskontrolle.FocusedRowHandle).Item(colLIFAB.FieldName) = DBNull.Value
        End If

    End Sub

    Sub btnSend_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSend.ItemClick

        Dim lstOK, lstAB, lstDel As New List(Of String)

        ' Walks the dataset table rather than the grid, so rows hidden by a grid filter are still
        ' sent if marked.
        For Each r In DsAIS1.Auftragskontrolle
            If r.LIFOK Then
                ' Ampersands are removed from customer names because inside the mailto link an &
                ' would begin a new parameter and cut the body short.
                lstOK.Add(r.APAUF.ToString & "   " & r.APKDWDATB.ToShortDateString & "   Kdn: " & r.AKKDN.ToString & " " & r.KDNAM.Replace("&", ""))
            End If
            If Not r.IsLIFABNull Then
                lstAB.Add(r.APAUF.ToString & "   " & r.APKDWDATB.ToShortDateString & " -->Neu LIEFERN AB: " & r.LIFAB.ToShortDateString & "   Kdn: " & r.AKKDN.ToString & " " & r.KDNAM.Replace("&", ""))
            End If
            If r.LIFDEL Then
                lstDel.Add(r.APAUF.ToString & "   " & r.APKDWDATB.ToShortDateString & "   Kdn: " & r.AKKDN.ToString & " " & r.KDNAM.Replace("&", ""))
            End If
        Next

        ' With nothing marked, no mail program is opened.
        If lstOK.Count + lstAB.Count + lstDel.Count = 0 Then
            MsgBox("Keine Auftragsinformationen zum Senden ausgewählt!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' The body is appended as a second link parameter after the subject, with %0A as encoded
        ' line breaks. For example, one kept and one deleted order give a header and a line, a
        ' blank line, then the delete header and its line.
        Dim mailtext As String = "&body="
        If lstOK.Count > 0 Then
            mailtext &= "Auftrag weiterhin liefern:%0A" & String.Join("%0A", lstOK) & "%0A%0A"
        End If
        If lstAB.Count > 0 Then
            mailtext &= "Auftrag ändern LIEFERN AB:%0A" & String.Join("%0A", lstAB) & "%0A%0A"
        End If
        If lstDel.Count > 0 Then
            mailtext &= "Auftrag LÖSCHEN:%0A" & String.Join("%0A", lstDel)
        End If

        Try
            start_Process("mailto:export@shop.example?subject=Ausliefer-Informationen" & mailtext, Nothing)
        Catch ex As Exception
            MsgBox("Fehler beim Öffnen des Standard-Mailprogrammes aufgetreten!" & vbCrLf & ex.Message, MsgBoxStyle.SystemModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, sprache("Fehler"))
        End Try

    End Sub

    ''' <summary>
    ''' The relative path means each export overwrites the same file in the working directory.
    ''' </summary>
    Sub btnExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExcel.ItemClick
        Try
            ' The relative path puts the file in the current working directory. start_Process then
            ' opens it with the program associated with .xlsx.
            dgAuftragskontrolle.ExportToXlsx("Auftragskontrolle.xlsx")
            start_Process("Auftragskontrolle.xlsx", Nothing)
        Catch ex As Exception
            MsgBox("Fehler beim Öffnen der Exceldatei" & vbCrLf & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Fehler")
        End Try
    End Sub

    Sub btnMail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMail.ItemClick
        Try
            start_Process("mailto:ais@shop.example?subject=AIS-Info", Nothing)
        Catch ex As Exception
            MsgBox("Fehler beim Öffnen des Standard-Mailprogrammes aufgetreten!" & vbCrLf & ex.Message, MsgBoxStyle.SystemModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, sprache("Fehler"))
        End Try
    End Sub

    ''' <summary>
    ''' CalcHitInfo maps the mouse position to a row and column. Only a double-click on a non-empty
    ''' contact e-mail cell opens a mail, and the null checks cover clicks outside data cells.
    ''' </summary>
    Sub vwAuftragskontrolle_DoubleClick(sender As Object, e As MouseEventArgs) Handles vwAuftragskontrolle.DoubleClick
        Dim hInfo As GridHitInfo = vwAuftragskontrolle.CalcHitInfo(e.Location)
        Dim r As dsAIS.AuftragskontrolleRow = vwAuftragskontrolle.GetDataRow(hInfo.RowHandle)
        If hInfo.Column IsNot Nothing AndAlso r IsNot Nothing AndAlso hInfo.Column.FieldName = colKDKP1EMAIL.FieldName AndAlso Not r.IsKDKP1EMAILNull AndAlso r.KDKP1EMAIL <> "" Then
            Try
                start_Process("mailto:" & r.KDKP1EMAIL & "?subject= ", Nothing)
            Catch ex As Exception
                MsgBox("Fehler beim Öffnen des Standard-Mailprogrammes aufgetreten!" & vbCrLf & ex.Message, MsgBoxStyle.SystemModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, sprache("Fehler"))
            End Try
        End If
    End Sub
End Class
End Namespace
