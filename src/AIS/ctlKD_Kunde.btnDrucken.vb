' Builds a customer data sheet with List & Label. The button handler copies the overview grid into
' the dataset table and registers the customer's master and finance fields as report variables,
' along with the selected filter captions and the grid's column titles. It then either opens the
' report designer or exports a PDF into the temp folder. Grid index 0 supplies the column titles
' and indices 1 onward supply the data rows, so both must keep the same 14-column layout. The tab
' method lets other tools open the control on a given tab.
Imports combit.Reporting
Imports System.Runtime.InteropServices
Imports DevExpress.Data
Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    ' Delegate definieren
    Public Delegate Sub chg_TitelEventHandler(ByVal Titel As String)



    Public Sub btnDrucken_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDrucken.Click

        ' PDF Datei erzeugen
        Dim _pdfDatei As String = ""
        ' The name is fixed, so every print writes to the same file in the temp folder and
        ' replaces the previous export.
        _pdfDatei = "Kunde.pdf"

        ' Delete errors are swallowed on purpose, because a viewer may still hold the file; the
        ' second existence check below detects that case.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & _pdfDatei) Then
            Try
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & _pdfDatei)
            Catch ex As Exception
            End Try
        End If

        ' If the old file survived the delete, it is treated as still open and printing stops,
        ' since the export could not write to that path.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & _pdfDatei) Then
            MsgBox("PDF Kunde ist bereits geöffnet - bitte schliessen!", vbInformation, sprache("Fehler"))
            Exit Sub
        End If

        ' Clearing first keeps repeated prints from adding the same rows again.
        dsKD.KD_Uebersicht.Clear()
        ' Index 0 is skipped because it holds the column titles read into _TITEL01 to _TITEL13.
        ' With a Rows.Count of 5, indices 1 to 4 become four report rows.
        For i As Integer = 1 To dgKD_Uebersicht.Rows.Count - 1
            dsKD.KD_Uebersicht.AddKD_UebersichtRow( _
                CType(dgKD_Uebersicht(i, 0), String), _
                CType(dgKD_Uebersicht(i, 1), Decimal), _
                CType(dgKD_Uebersicht(i, 2), Decimal), _
                CType(dgKD_Uebersicht(i, 3), Decimal), _
                CType(dgKD_Uebersicht(i, 4), Decimal), _
                CType(dgKD_Uebersicht(i, 5), Decimal), _
                CType(dgKD_Uebersicht(i, 6), Decimal), _
                CType(dgKD_Uebersicht(i, 7), Decimal), _
                CType(dgKD_Uebersicht(i, 8), Decimal), _
                CType(dgKD_Uebersicht(i, 9), Decimal), _
                CType(dgKD_Uebersicht(i, 10), Decimal), _
                CType(dgKD_Uebersicht(i, 11), Decimal), _
                CType(dgKD_Uebersicht(i, 12), Decimal), _
                CType(dgKD_Uebersicht(i, 13), Decimal))

        Next


        ' The dataset is bound as the report's data source; the variables added below are set on
        ' the same LL object.
        LL.DataSource = dsKD


        LL.Variables.Add("KDKDN", rowKunde.KDKDN)
        LL.Variables.Add("KDNAM", rowKunde.KDNAM)
        LL.Variables.Add("KDNAM2", rowKunde.KDNAM2)
        LL.Variables.Add("KDNAM3", rowKunde.KDNAM3) ' Name
        LL.Variables.Add("KDSTR", rowKunde.KDSTR)
        LL.Variables.Add("KDLND", rowKunde.KDLND)
        LL.Variables.Add("KDPLZ", rowKunde.KDPLZ)
        LL.Variables.Add("KDORT", rowKunde.KDORT) ' Adresse
        LL.Variables.Add("KDANSPR", rowKunde.KPANSPR)
        LL.Variables.Add("KDTELNR", rowKunde.KPTELNR)
        LL.Variables.Add("KDFAXNR", "")
        LL.Variables.Add("KPUID", rowKunde.KPUID)
        LL.Variables.Add("KWURL", rowKunde.KDWWW)
        LL.Variables.Add("KWEMAIL", rowKunde.KDHVEMAIL)
        LL.Variables.Add("KWRCHEMAIL", rowKunde.KDRCHEMAIL)
        ' Kundenfinanzen
        LL.Variables.Add("KFOFFEN", rowKunde.KFOFFEN)
        LL.Variables.Add("KFMAHNST1", rowKunde.KFMAHNST1)
        LL.Variables.Add("KFMAHNST2", rowKunde.KFMAHNST2)
        LL.Variables.Add("KFMAHNST3", rowKunde.KFMAHNST3)
        LL.Variables.Add("KFGUTHABEN", rowKunde.KFGUTHABEN)
        LL.Variables.Add("KFLMAHNDAT", rowKunde.KFLMAHNDAT)
        ' Only the substring "EUR" is replaced, so a value of "EUR" prints as "€" and other
        ' currency codes stay unchanged.
        LL.Variables.Add("KFWAE", rowKunde.KFWAE.Replace("EUR", "€"))

        ' The caption of each checked article option is appended in the order of these checks with
        ' no separator. The value or quantity option follows after three spaces, giving for
        ' example "A   B".
        Dim _Art As String = ""
        If radART_Bikini.Checked = True Then
            _Art &= radART_Bikini.Text
        End If
        If radART_Badeanzug.Checked = True Then
            _Art &= radART_Badeanzug.Text
        End If
        If radART_Tankini.Checked = True Then
            _Art &= radART_Tankini.Text
        End If
        If radART_Strand.Checked = True Then
            _Art &= radART_Strand.Text
        End If
        If radART_Herren.Checked = True Then
            _Art &= radART_Herren.Text
        End If
        If radART_WEI.Checked = True Then
            _Art &= radART_WEI.Text
        End If

        If radART_NOS.Checked = True Then
            _Art &= radART_NOS.Text
        End If

        If radART_CUYL.Checked = True Then
            _Art &= radART_CUYL.Text
        End If

        If radART_MuM.Checked = True Then
            _Art &= radART_MuM.Text
        End If

        If radART_AIS.Checked = True Then
            _Art &= radART_AIS.Text
        End If

        If radART_Flyer.Checked = True Then
            _Art &= radART_Flyer.Text
        End If

        If radART_B2B.Checked = True Then
            _Art &= radART_B2B.Text
        End If

        If radART_EDI.Checked = True Then
            _Art &= radART_EDI.Text
        End If

        If radART_SOPO.Checked = True Then
            _Art &= radART_SOPO.Text
        End If


        If radWRT.Checked = True Then
            _Art &= "   " & radWRT.Text
        End If

        If radMNG.Checked = True Then
            _Art &= "   " & radMNG.Text
        End If

        ' _TITEL00 carries the selection caption instead of a title from grid column 0.
        LL.Variables.Add("_TITEL00", _Art)

        ' Column titles come from index 0 of the grid, columns 1 to 13, matching the Decimal
        ' columns filled above.
        LL.Variables.Add("_TITEL01", dgKD_Uebersicht(0, 1))
        LL.Variables.Add("_TITEL02", dgKD_Uebersicht(0, 2))
        LL.Variables.Add("_TITEL03", dgKD_Uebersicht(0, 3))
        LL.Variables.Add("_TITEL04", dgKD_Uebersicht(0, 4))
        LL.Variables.Add("_TITEL05", dgKD_Uebersicht(0, 5))
        LL.Variables.Add("_TITEL06", dgKD_Uebersicht(0, 6))
        LL.Variables.Add("_TITEL07", dgKD_Uebersicht(0, 7))
        LL.Variables.Add("_TITEL08", dgKD_Uebersicht(0, 8))
        LL.Variables.Add("_TITEL09", dgKD_Uebersicht(0, 9))
        LL.Variables.Add("_TITEL10", dgKD_Uebersicht(0, 10))
        LL.Variables.Add("_TITEL11", dgKD_Uebersicht(0, 11))
        LL.Variables.Add("_TITEL12", dgKD_Uebersicht(0, 12))
        LL.Variables.Add("_TITEL13", dgKD_Uebersicht(0, 13))

        LL.Variables.Add("_Statistikname", sprache("Kundendatenblatt"), 268435456) ' LlFieldtype.String)
        LL.Variables.Add("_Firma", _FIRNAM, 268435456) ' LlFieldtype.String)
        LL.Variables.Add("_Stand", sprache("Stand") & " " & DateAndTime.Today.ToShortDateString())
        ' Removes that domain prefix so only the account name prints.
        LL.Variables.Add("_Benutzer", _Benutzername.Replace("WELLAREL\", ""), 268435456) ' LlFieldtype.String)

        ' Drucktaste

        Try
            ' Alle Exportoptionen löschen
            LL.ExportOptions.Clear()
            ' Exporttyp definieren, nach diesem wird die Exportdatei erzeugt
            LL.ExportOptions.Add("Export.Target", "PDF")
            ' File name and folder are passed separately; the folder needs the trailing backslash
            ' that is appended here.
            LL.ExportOptions.Add("Export.File", _pdfDatei) ' Filename
            LL.ExportOptions.Add("Export.Path", My.Computer.FileSystem.SpecialDirectories.Temp & "\")
            ' Quiet suppresses the export dialog, and ShowResult opens the finished PDF
            ' afterwards.
            LL.ExportOptions.Add("Export.Quiet", "1")
            LL.ExportOptions.Add("Export.ShowResult", "1")

            LL.AutoShowPrintOptions = False
            LL.NoParameterCheck = True
            ' The licensing info is only set when Check_Development returns False.
            If Check_Development() = False Then
                LL.LicensingInfo = "YOUR_LICENSING_INFO"
            End If

            LL.AddVarsToFields = True
            LL.Core.LlPreviewSetTempPath(My.Computer.FileSystem.SpecialDirectories.Temp & "\")

            ' When the design box is checked, Kunden.lst opens in the designer and no PDF is
            ' exported.
            If cbxDesign.Checked = True Then
                LL.Design("Kundenstamm", LlProject.List, "Kunden.lst", False)
            Else
                LL.Print(LlProject.List, "Kunden.lst", False, LlPrintMode.Export)
            End If
        Catch ex As System.Exception
            ' Any List & Label exception is shown as an information box and the handler ends,
            ' leaving no new PDF.
            MessageBox.Show("Information: " & ex.Message & vbCrLf & "Fehler in List&Label aufgetreten:", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ' Sub für die Verlinkung aus dem Userverwaltungstool
    Public Sub selectTab(tab As String) 'Select Tab basierend auf String
        ' An empty string or Nothing falls back to the general tab.
        If String.IsNullOrEmpty(tab) Then
            tabKD.SelectTab(tabAllgemein)
        Else
            ' Any other value selects a tab page by its name, so callers must pass a name that
            ' exists in tabKD.
            tabKD.SelectTab(tab)
        End If

    End Sub
End Class
End Namespace
