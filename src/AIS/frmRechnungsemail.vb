' Lets the user enter the billing email address used to send one customer's invoices as PDF,
' offering an address already on the customer record as a suggestion. The caller sets the public
' fields and must call init before the dialog is used, because init creates the sqlcmd that
' btnSave_Click reuses. init reads the customer's contact addresses and shows the first non-blank
' one as a clickable link. Saving checks the entry, inserts a change record into AISKunden that
' carries the address in its second remark text, then writes the address to Kunden.KDRCHEMAIL and
' closes the dialog.
Namespace AIS
Public Class frmRechnungsemail
    ''' <summary>
    ''' Filled by the caller before init. intKDN selects the customer for both the lookup and the
    ''' final update, while intUSR, intFIR, strRCHNAM and strRCHORT only flow into the AISKunden
    ''' row.
    ''' </summary>
    Public intUSR, intFIR, intKDN As Integer
    Public strRCHNAM, strRCHORT As String
    ''' <summary>
    ''' Created in init and reused by both statements in btnSave_Click, so its parameters are
    ''' cleared before each new command text.
    ''' </summary>
    Dim sqlcmd As SqlClient.SqlCommand

    Public Sub init()
        sqlcmd = New SqlClient.SqlCommand
        sqlcmd.Connection = _sqlcon

        ' If no Kunden row has this number, Read returns False, the suggestion stays blank and the
        ' link stays hidden.
        sqlcmd.CommandText = "select KDKDN,KDNAM,KDHVEMAIL,KDKP1EMAIL,KDKP2EMAIL from Kunden where KDKDN=@KDN "
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = intKDN

        ' The connection in _sqlcon must already be open. The reader is closed in the Finally
        ' block so that the same connection can run the save commands later.
        reader = sqlcmd.ExecuteReader()

        Dim strmailVorschlag As String = ""
        ' The empty Catch swallows read errors, so a failed lookup just leaves the suggestion
        ' blank instead of stopping the dialog.
        Try
            If reader.Read Then
                ' A NULL column reads as blank. The first non-blank of
                ' KDHVEMAIL, KDKP1EMAIL and KDKP2EMAIL wins.
                strmailVorschlag = reader("KDHVEMAIL").ToString.Trim
                If strmailVorschlag = "" Then strmailVorschlag = reader("KDKP1EMAIL").ToString.Trim
                If strmailVorschlag = "" Then strmailVorschlag = reader("KDKP2EMAIL").ToString.Trim
            End If
        Catch
        Finally
            reader.Close()
        End Try

        ' The link text is set even when it is blank, but the label and link are shown only when a
        ' suggestion exists.
        lnkVorschlag.Text = strmailVorschlag

        If Not strmailVorschlag = "" Then
            lnkVorschlag.Visible = True
            lblVorschlag.Visible = True
        Else
            lnkVorschlag.Visible = False
            lblVorschlag.Visible = False
        End If

    End Sub

    Sub lnkVorschlag_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkVorschlag.LinkClicked
        ' The suggestion is copied only into an empty box, so an address the user has already
        ' typed is never overwritten. Clicking also removes the link's tooltip.
        If txtRCHEMAIL.Text.Trim = "" Then txtRCHEMAIL.Text = lnkVorschlag.Text.Trim
        C1SuperTooltip1.SetToolTip(lnkVorschlag, Nothing)
    End Sub

    Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        'RCHEMAIL Pflicht!!
        If String.IsNullOrEmpty(txtRCHEMAIL.Text.Trim) OrElse Not txtRCHEMAIL.Text.Contains("@") OrElse Not txtRCHEMAIL.Text.Contains(".") Then
            ' The check is loose: it only requires a non-blank entry containing "@" and "."
            ' somewhere. For example, "a@b" is rejected because it has no dot, but "x.y@" is
            ' accepted.
            MsgBox("Eine gültige Mailadresse für den PDF Rechnungsversand " & vbCrLf &
                   "muss eingegeben werden!", MsgBoxStyle.Exclamation, Spracheinstellungen.sprache("Fehler"))
            Return
        End If

        'Table AISKunden
        Me.sqlcmd.CommandText = "insert into AISKunden" &
            "(K2USR,K2FIR,K2KDN,K2PBR,K2ERFDAT,K2PBRRANGE,K2RCHNAM,K2RCHNAM2,K2RCHNAM3,K2RCHSTR,K2RCHLND,K2RCHPLZ,K2RCHORT,K2PFPLZ,K2PF,K2LIFNAM,K2LIFNAM2,K2LIFNAM3,K2LIFSTR,K2LIFLND,K2LIFPLZ,K2LIFORT,K2ANREDE,K2ANSPR,K2TELVW,K2TEL,K2FAX,K2VBN,K2VBNMGL,K2KDNGRP,K2PRIO,K2BONITAET,K2UID,K2ILN,K2EMAIL,K2URL,K2BEMTXT1,K2BEMTXT2,K2BEMTXT3,K2BEMTXT4,K2BEMTXT5,K2KDINFO,K2BKEINZUG,K2BLZ,K2KTO,K2SWIFT,K2IBAN,K2KZSTATUS)" &
            " values " &
            "(@USR,@FIR,@KDN,@PBR,@ERFDAT,@PBRRANGE,@RCHNAM,@RCHNAM2,@RCHNAM3,@RCHSTR,@RCHLND,@RCHPLZ,@RCHORT,@PFPLZ,@PF,@LIFNAM,@LIFNAM2,@LIFNAM3,@LIFSTR,@LIFLND,@LIFPLZ,@LIFORT,@ANREDE,@ANSPR,@TELVW,@TEL,@FAX,@VBN,@VBNMGL,@KDNGRP,0,0,@UID,@ILN,@EMAIL,@URL,@BEMTXT1,@BEMTXT2,@BEMTXT3,@BEMTXT4,@BEMTXT5,@KDINFO,@BKEINZUG,@BLZ,@KTO,@SWIFT,@IBAN,@KZSTATUS)"

        ' Each placeholder in the values list needs a matching parameter below, or the insert
        ' fails. K2PRIO and K2BONITAET are written as literal zeros in the SQL and have no
        ' parameter. Most of the other columns receive empty strings.
        Me.sqlcmd.Parameters.Clear()
        ' The Integer fields are sent as Decimal parameters for this table, unlike the Int
        ' parameter used for Kunden.
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@USR", SqlDbType.Decimal)).Value = intUSR
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FIR", SqlDbType.Decimal)).Value = intFIR
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Decimal)).Value = intKDN
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PBR", SqlDbType.Decimal)).Value = 0
        ' SmallDateTime keeps the capture time only to the minute.
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ERFDAT", SqlDbType.SmallDateTime)).Value = Now
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PBRRANGE", SqlDbType.Char)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHNAM", SqlDbType.VarChar)).Value = strRCHNAM
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHNAM2", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHNAM3", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHSTR", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHLND", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHPLZ", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@RCHORT", SqlDbType.VarChar)).Value = strRCHORT
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PFPLZ", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PF", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFNAM", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFNAM2", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFNAM3", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFSTR", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFLND", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFPLZ", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LIFORT", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ANREDE", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ANSPR", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@TELVW", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@TEL", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@FAX", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@VBN", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@VBNMGL", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDNGRP", SqlDbType.Char)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@UID", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ILN", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@EMAIL", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@URL", SqlDbType.VarChar)).Value = ""
        ' The fixed marker text in BEMTXT1 flags the row, and BEMTXT2 holds the validated, trimmed
        ' address.
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT1", SqlDbType.VarChar)).Value = "ACHTUNG RechnungsEMail für PDF Versand !!!"
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT2", SqlDbType.VarChar)).Value = txtRCHEMAIL.Text.Trim
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT3", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT4", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BEMTXT5", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDINFO", SqlDbType.Char)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BKEINZUG", SqlDbType.Char)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@BLZ", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KTO", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@SWIFT", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@IBAN", SqlDbType.VarChar)).Value = ""
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KZSTATUS", SqlDbType.Char)).Value = ""

        Try
            ' An insert failure only shows a message, and execution continues, so the Kunden
            ' update below still runs.
            Call Me.sqlcmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Fehler beim Hinzufügen der Kundenstammänderung aufgetreten!" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, Spracheinstellungen.sprache("Fehler"))
        End Try

        'Kunden
        Me.sqlcmd.CommandText = "update Kunden set KDRCHEMAIL=@KDRCHEMAIL where KDKDN=@KDN "
        Me.sqlcmd.Parameters.Clear()
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDN", SqlDbType.Int)).Value = intKDN
        ' The address is stored trimmed, just like BEMTXT2.
        Me.sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@KDRCHEMAIL", SqlDbType.Char)).Value = txtRCHEMAIL.Text.Trim
        ' Errors only show a message, and the dialog closes even if the address was not saved.
        Try
            ' The update returns no result set, so ExecuteScalar's return value is ignored and the
            ' call only executes the statement.
            Call Me.sqlcmd.ExecuteScalar()
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Rechnungsemail aufgetreten!" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, Spracheinstellungen.sprache("Fehler"))
        End Try

        ' The dialog closes whatever the outcome of the two statements, and no result is reported
        ' back to the caller.
        Me.Close()

    End Sub

End Class
End Namespace
