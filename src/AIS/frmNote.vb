Namespace AIS
''' <summary>
''' Edits the own note on a customer (SAI = ART = 0) or on an article of a season. The note is kept
''' in AISINFO, where get_NoteInfo reads it back; an empty note deletes the row.
''' </summary>
Public Class frmNote

    Public FIR As Integer
    Public KDN As Integer
    Public SAI As Integer
    Public ART As Integer

    Public Sub frmNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cmd As SqlClient.SqlCommand = note_Command("select AIINFO from AISINFO where AIFIR=@FIR and AIKDN=@KDN and AISAI=@SAI and AIART=@ART")
        txtNote.Text = CStr(If(cmd.ExecuteScalar(), "")).TrimEnd
    End Sub

    Private Function note_Command(sql As String) As SqlClient.SqlCommand
        Dim cmd As New SqlClient.SqlCommand(sql, _sqlcon)
        cmd.Parameters.AddWithValue("@FIR", FIR)
        cmd.Parameters.AddWithValue("@KDN", KDN)
        cmd.Parameters.AddWithValue("@SAI", SAI)
        cmd.Parameters.AddWithValue("@ART", ART)
        Return cmd
    End Function

    Public Sub btnSpeichern_Click(sender As Object, e As EventArgs) Handles btnSpeichern.Click
        note_Command("delete from AISINFO where AIFIR=@FIR and AIKDN=@KDN and AISAI=@SAI and AIART=@ART").ExecuteNonQuery()
        If txtNote.Text.Trim <> "" Then
            Dim cmd As SqlClient.SqlCommand = note_Command("insert into AISINFO (AIFIR, AIKDN, AISAI, AIART, AIINFO) values (@FIR, @KDN, @SAI, @ART, @INFO)")
            cmd.Parameters.AddWithValue("@INFO", txtNote.Text)
            cmd.ExecuteNonQuery()
        End If
        Close()
    End Sub

    Public Sub btnLoeschen_Click(sender As Object, e As EventArgs) Handles btnLoeschen.Click
        txtNote.Text = ""
        btnSpeichern_Click(sender, e)
    End Sub

    Public Sub btnAbbrechen_Click(sender As Object, e As EventArgs) Handles btnAbbrechen.Click
        Close()
    End Sub
End Class
End Namespace
