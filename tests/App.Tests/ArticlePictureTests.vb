' Article pictures: the program builds picture paths with "\"; under Mono GDI+ must get them in the
' system's own form. Runs against the SQL Server stand-in started by .ci/test (AIS212 from db/).
Imports AIS

Public Class ArticlePictureTests

    <Fact>
    Public Sub OrderEntryShowsTheArticlePicture()
        OrderEntryTests.Verbinden()

        ' A picture of its own for article 41020 (season 67, brand 1) in the folder the ini names.
        Dim Saison As String = IO.Path.Combine(AISUtils._PfadBilder, "67")
        Dim Ordner As String = IO.Path.Combine(Saison, "1")
        Dim Datei As String = IO.Path.Combine(Ordner, "41020" & AISUtils._BildTyp)
        Dim neueSaison As Boolean = Not IO.Directory.Exists(Saison)
        Dim neuerOrdner As Boolean = Not IO.Directory.Exists(Ordner)
        IO.Directory.CreateDirectory(Ordner)
        Using b As New Bitmap(37, 51)
            b.Save(Datei, Imaging.ImageFormat.Jpeg)
        End Using
        Try
            Using f As New Form With {.Size = New Size(1280, 800)}
                Dim ctl As ctlBestellung = OrderEntryTests.neue_Bestellung(f)
                ctl.fill_KDN(1010203)
                CType(ctl.Controls.Find("tabBestellung", True)(0), TabControl).SelectedIndex = 1
                ' Taking the article over selects it in the tree, which shows it with its picture.
                ctl.uebernehmen_Artikel({41020})

                Dim pbx = CType(ctl.Controls.Find("pbxBild", True)(0), PictureBox)
                Assert.Equal(New Size(37, 51), pbx.Image.Size)
                pbx.Image.Dispose()
            End Using
        Finally
            IO.File.Delete(Datei)
            If neueSaison Then
                IO.Directory.Delete(Saison, True)
            ElseIf neuerOrdner Then
                IO.Directory.Delete(Ordner)
            End If
        End Try
    End Sub

End Class
