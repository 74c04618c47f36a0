Namespace AIS
Partial Public Class ctlLagerbestand
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Prints the stock list shown ("Überhangliste") to a PDF in the temp folder, or opens the
    ''' designer on it when cbxDesign is set. Sets the page header values LL_AutoDefineNewPage reads.
    ''' </summary>
    Public Sub btnDrucken_Click(sender As Object, e As EventArgs) Handles btnDrucken.Click
        Dim pf_Pdf As String = "Ueberhangliste.pdf"
        Dim Pfad As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\"
        ' An old PDF that cannot be deleted is still open in a viewer; the print stops then.
        If My.Computer.FileSystem.FileExists(Pfad & pf_Pdf) Then
            Try
                My.Computer.FileSystem.DeleteFile(Pfad & pf_Pdf)
            Catch ex As Exception
            End Try
        End If
        If My.Computer.FileSystem.FileExists(Pfad & pf_Pdf) Then
            MsgBox("PDF " & Spracheinstellungen.sprache("Überhangliste") & " bereits geöffnet - bitte schliessen!", MsgBoxStyle.Information, Spracheinstellungen.sprache("Fehler"))
            Exit Sub
        End If

        ' Page header: the data date of the stock, the user and the seasons selected in the ribbon.
        If Not Date.TryParseExact(strDatenStand, "dd.MM.yyyy HH:mm", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drStand) Then drStand = Now
        drBenutzer = AISUtils._Benutzername
        Dim Saisons As New List(Of String)
        For Each btn As C1.Win.C1Ribbon.RibbonToggleButton In {btnSaiNOS, btnSaiPreview, btnSaiMain}
            If btn.Pressed Then Saisons.Add(btn.Text)
        Next
        drSaison = If(Saisons.Count = 0, Spracheinstellungen.sprache("Alle"), String.Join(", ", Saisons))

        LL.DataSource = dsKunden.Bestand

        Try
            LL.ExportOptions.Clear()
            LL.ExportOptions.Add("Export.Target", "PDF")
            LL.ExportOptions.Add("Export.File", pf_Pdf)
            LL.ExportOptions.Add("Export.Path", Pfad)
            LL.ExportOptions.Add("Export.Quiet", "1")
            LL.ExportOptions.Add("Export.ShowResult", "1")
            LL.AutoShowPrintOptions = False
            LL.NoParameterCheck = True
            LL.Core.LlPreviewSetTempPath(Pfad)

            If cbxDesign.Checked Then
                LL.Design(Spracheinstellungen.sprache("Überhangliste"), combit.Reporting.LlProject.List, "Ueberhangliste.lst", False)
            Else
                LL.Print(combit.Reporting.LlProject.List, "Ueberhangliste.lst", False, combit.Reporting.LlPrintMode.Export)
            End If
        Catch ex As Exception
            MessageBox.Show("Information: " & ex.Message & vbNewLine & "Fehler in List&Label aufgetreten:",
                            "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
End Namespace
