' Shows the current firm's representatives from the VERTRETER table in a grid, so that the user
' can pick one. On load the form sets its icon, translated captions and background color, then
' fills the grid. Double-clicking a row stores that row's VTVTR in VTR and closes with
' DialogResult.OK, so callers read VTR after ShowDialog returns OK.
Namespace AIS
Public Class frmVertretersuche

    Public VTR As Integer

    Public Sub frmVertretersuche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Icon = AISUtils.cvtBMPtoICO(My.Resources.Person)

        set_sprache()
        ChangeColor()

        fill()

    End Sub

    Public Sub fill()

        ' Area code and number are right-trimmed before joining, so '089 ' and '1234 ' display as
        ' 089-1234.
        Dim tp_sl As String = _
    "
select VTFIR,VTPBR,VTVTR,VTNAM,VTSTR,VTLND,VTPLZ,VTORT,rtrim(VTTELEFONVW)+'-'+rtrim(VTTELEFONNR) as VTTELEFONNR,VTEMAIL1,VTREGION,VTGEBIET,VTGEBNAM 
from VERTRETER 
where VTFIR=@VTFIR 
order by VTFIR,VTVTR
"

        Dim sqlcom As New SqlClient.SqlDataAdapter(tp_sl, _sqlcon)

        sqlcom.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@VTFIR", SqlDbType.Int)).Value = _FIR

        ' Clearing first stops rows from an earlier fill from piling up.
        Me.DsAIS1.Vertreter.Clear()

        Try
            sqlcom.Fill(Me.DsAIS1.Vertreter)

            ' The grid's Tag keeps the query text only after a fill succeeds.
            Me.dgVertreter.Tag = tp_sl
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlcom.Dispose()
        End Try

    End Sub

    Public Sub dgVertreter_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVertreter.DoubleClick
        Dim row As DataRow = vwVertreter.GetDataRow(vwVertreter.FocusedRowHandle)
        ' With no focused row, VTR is unchanged and the dialog stays open.
        If row Is Nothing Then Exit Sub
        VTR = row("VTVTR")

        DialogResult = DialogResult.OK

        Close()
    End Sub


    Public Sub set_sprache()

        Me.Text = sprache("Vertretersuche")
        colVTPBR.Caption = sprache("Marke")
        colVTVTR.Caption = sprache("Nr.")
        colVTNAM.Caption = sprache("Name")
        colVTSTR.Caption = sprache("Straße")
        colVTLND.Caption = sprache("Land")
        colVTPLZ.Caption = sprache("PLZ")
        colVTORT.Caption = sprache("Ort")
        colVTTELEFONNR.Caption = sprache("Telefon")
        colVTREGION.Caption = sprache("Region")
        colVTGEBIET.Caption = sprache("Gebiet")
        colVTGEBNAM.Caption = sprache("Bezeichnung")
        colVTEMAIL1.Caption = sprache("EMail")

    End Sub

    Public Sub ChangeColor()
        Me.BackColor = _Backcolor
    End Sub
End Class
End Namespace
