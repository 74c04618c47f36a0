' Shows an article picture; callers set BildSAI, BildPBR and BildART before loading, and loading
' builds the title and image path from them.
Namespace AIS
Public Class frmBild

    Public BildSAI As String
    Public BildPBR As String
    Public BildART As String

    Public Sub btSchliessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchliessen.Click
        Me.Close()
    End Sub
    Sub frmBild_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Artikelinformationen zu " & BildART.ToString & " aus Saison " & BildSAI.ToString
        Catch
        End Try

        Try
            ' The path is the picture folder, season, BildPBR and article, followed by the image
            ' type; a missing or unreadable file leaves the box empty.
            Me.PictureBox.Image = System.Drawing.Image.FromFile(nativ(_PfadBilder + BildSAI.ToString + "\" + BildPBR.ToString + "\" + BildART.ToString + _BildTyp))

        Catch
        End Try

    End Sub
End Class
End Namespace
