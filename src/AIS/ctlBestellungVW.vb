' Builds PDF reports with List & Label from the two order tabs, one for each of two handlers. The
' list handler copies every visible grid row of the active tab into that tab's BSTDruck table and
' exports "Bestellungen.pdf". The statistics handler collects the rows marked INFO in the active
' tab into a key list and asks for options in frmBestellinfo. It then passes both to
' fill_BestellINFO and prints dsBestellinfo as "Bestellstatistik.pdf". Both handlers share the LL
' component and delete their old PDF from the temp folder first, stopping if it cannot be deleted.
Option Explicit On
Option Strict On

Imports C1.Win.C1TrueDBGrid
Imports C1.Win.C1Command
Imports System.Security.Cryptography
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Docking2010.Customization

Namespace AIS
Partial Public Class ctlBestellungVW
    Inherits System.Windows.Forms.UserControl

#Region "VARs"

    Public Titel As String

#End Region

    Friend WithEvents tabVerarbeitet As TabPage
    Friend WithEvents tabBestellung As TabControl
    Friend WithEvents tabErfasst As TabPage
    Friend WithEvents cbxDesign As CheckBox
    ''' <summary>
    ''' Report component shared by both handlers; each handler sets its own data source, export
    ''' options and licensing before printing or designing.
    ''' </summary>
    Friend WithEvents LL As combit.Reporting.ListLabel
    Private WithEvents dgVerarbeitet As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Private WithEvents dgErfasst As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    ''' <summary>
    ''' Data set for the Erfasst tab: its BSTDruck table is refilled for the list report and its
    ''' BSTVW rows supply the INFO marks.
    ''' </summary>
    Friend WithEvents dsErfasst As dsBestellung
    ''' <summary>
    ''' Same structure as dsErfasst, but used for the Verarbeitet tab.
    ''' </summary>
    Friend WithEvents dsVerarbeitet As dsBestellung
    Friend WithEvents dsBestellinfo As dsBestellInfo

    Public Sub menDruckenListe_Click(sender As Object, e As EventArgs) Handles menDruckenListe.Click
        Dim pf_Pdf As String = ""
        pf_Pdf = "Bestellungen.pdf"
        ' Removes the previous export so List & Label can write a fresh file; a failed delete is
        ' swallowed here and caught by the next existence check.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & pf_Pdf) Then
            Try
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & pf_Pdf)
            Catch ex As Exception

            End Try
        End If
        ' The file still exists only if the delete failed, usually because it is open in a viewer,
        ' so the export is abandoned with a hint to close it.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & pf_Pdf) Then
            MsgBox("PDF Bestellungen bereits geöffnet - bitte schliessen!" _
                   , MsgBoxStyle.Information, sprache("Fehler"))
            Exit Sub
        End If

        'Ausgabedaten als Print-Tabelle aufbereiten
        If tabBestellung.SelectedTab.Name = tabVerarbeitet.Name Then
            ' The print table is cleared first so repeated clicks do not pile up rows; every row
            ' of split 0 is copied in grid order.
            dsVerarbeitet.BSTDruck.Clear()
            For zwi As Integer = 0 To dgVerarbeitet.Splits(0).Rows.Count - 1
                ' Null customer name and town are replaced with a space inside the grid cell
                ' itself, because the CStr calls below cannot convert DBNull; all other columns
                ' must hold values.
                If IsDBNull(dgVerarbeitet(zwi, "KDNAM")) Then
                    dgVerarbeitet(zwi, "KDNAM") = " "
                End If
                If IsDBNull(dgVerarbeitet(zwi, "KDORT")) Then
                    dgVerarbeitet(zwi, "KDORT") = " "
                End If
                dsVerarbeitet.BSTDruck.AddBSTDruckRow(CInt(dgVerarbeitet(zwi, "BKUSR")) _
                                                      , CInt(dgVerarbeitet(zwi, "BKFIR")) _
                                                      , CStr(dgVerarbeitet(zwi, "PBBEZ")) _
                                                      , CInt(dgVerarbeitet(zwi, "BKBST")) _
                                                      , CDate(dgVerarbeitet(zwi, "BKERFDAT")) _
                                                      , CInt(dgVerarbeitet(zwi, "BKAEW")) _
                                                      , CStr(dgVerarbeitet(zwi, "BKKDN")) _
                                                      , CStr(dgVerarbeitet(zwi, "KDNAM")) _
                                                      , CStr(dgVerarbeitet(zwi, "KDORT")) _
                                                      , CDate(dgVerarbeitet(zwi, "BKKDWDATV")) _
                                                      , CInt(dgVerarbeitet(zwi, "BKMNG")) _
                                                      , CDec(dgVerarbeitet(zwi, "BKWRT")) _
                                                      , CStr(dgVerarbeitet(zwi, "BKWAE")))
            Next
            ' The report reads the flat print table filled above, not the grid.
            LL.DataSource = dsVerarbeitet.BSTDruck
        Else
            dsErfasst.BSTDruck.Clear()
            For zwi As Integer = 0 To dgErfasst.Splits(0).Rows.Count - 1
                ' Same copy as the Verarbeitet branch, but null name and town are replaced only in
                ' the new row, leaving the grid unchanged.
                dsErfasst.BSTDruck.AddBSTDruckRow(CInt(dgErfasst(zwi, "BKUSR")) _
                                                  , CInt(dgErfasst(zwi, "BKFIR")) _
                                                  , CStr(dgErfasst(zwi, "PBBEZ")) _
                                                  , CInt(dgErfasst(zwi, "BKBST")) _
                                                  , CDate(dgErfasst(zwi, "BKERFDAT")) _
                                                  , CInt(dgErfasst(zwi, "BKAEW")) _
                                                  , CStr(dgErfasst(zwi, "BKKDN")) _
                                                  , If(IsDBNull(dgErfasst(zwi, "KDNAM")), " ", CStr(dgErfasst(zwi, "KDNAM"))) _
                                                  , If(IsDBNull(dgErfasst(zwi, "KDORT")), " ", CStr(dgErfasst(zwi, "KDORT"))) _
                                                  , CDate(dgErfasst(zwi, "BKKDWDATV")) _
                                                  , CInt(dgErfasst(zwi, "BKMNG")) _
                                                  , CDec(dgErfasst(zwi, "BKWRT")) _
                                                  , CStr(dgErfasst(zwi, "BKWAE")))
            Next
            LL.DataSource = dsErfasst.BSTDruck
        End If

        LL.Variables.Add("_Titel", sprache("AIS Bestellungen"))
        LL.Variables.Add("_Firma", _FIRNAM)
        LL.Variables.Add("_Stand", Today.ToString)
        LL.Variables.Add("_Benutzer", _Benutzername)

        ' Only the report setup and output are inside the Try; conversion errors in the copy loops
        ' above are not caught here.
        Try
            LL.ExportOptions.Clear()
            LL.ExportOptions.Add("Export.Target", "PDF")
            ' File name and temp path together give the same location that was checked and deleted
            ' at the start of the handler.
            LL.ExportOptions.Add("Export.File", pf_Pdf)
            LL.ExportOptions.Add("Export.Path", My.Computer.FileSystem.SpecialDirectories.Temp & "\")
            LL.ExportOptions.Add("Export.Quiet", "1")
            LL.ExportOptions.Add("Export.ShowResult", "1")
            LL.AutoShowPrintOptions = False
            ' Licensing info is set only when Check_Development reports a non-development run.
            If Not Check_Development() Then
                LL.LicensingInfo = "YOUR_LICENSING_INFO"
            End If

            LL.NoParameterCheck = True

            LL.AddVarsToFields = True

            LL.Core.LlPreviewSetTempPath(My.Computer.FileSystem.SpecialDirectories.Temp & "\")

            ' With the design box checked, the List & Label designer opens on the project file
            ' instead of exporting the PDF.
            If cbxDesign.Checked Then
                LL.Design("Bestellung", combit.Reporting.LlProject.List, "Bestellungen.lst", False)
            Else
                LL.Print(combit.Reporting.LlProject.List, "Bestellungen.lst", False, combit.Reporting.LlPrintMode.Export)
            End If


        Catch ex As Exception
            MessageBox.Show("Information: " & ex.Message & vbNewLine & "Fehler in List&Label aufgetreten:", _
                            "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Produces the order statistics for the orders marked INFO in the active tab, using output
    ''' options chosen in frmBestellinfo.
    ''' </summary>
    Public Sub menBestellinfo_Click(sender As Object, e As EventArgs) Handles menBestellinfo.Click
        Dim pf_Pdf As String = ""
        Dim vwZeile As dsBestellung.BSTVWRow
        Dim zwiBKFIR As String
        pf_Pdf = "Bestellstatistik.pdf"
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & pf_Pdf) Then
            Try
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & pf_Pdf)
            Catch ex As Exception

            End Try
        End If
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & pf_Pdf) Then
            MsgBox("PDF Bestellstatistik ist bereits geöffnet - bitte schliessen!" _
                   , MsgBoxStyle.Information, sprache("Fehler"))
            Exit Sub
        End If
        'Ausgabedaten als Print-Tabelle aufbereiten
        vwZeile = dsErfasst.BSTVW.NewBSTVWRow
        zwiBKFIR = ""
        Dim strMarke As String = ""
        Dim pStoredKopf As String = ""
        Dim pStoredPos As String = ""

        ' The active tab decides both where marks are read and which stored names go to
        ' fill_BestellINFO: fixed "BSTKopf"/"BSTPos" for Erfasst, or a prefix from the marked rows
        ' plus "AISKopf"/"AISPos" for Verarbeitet.
        Select Case tabBestellung.SelectedTab.Name
            Case tabErfasst.Name
                For Each vwZeile In dsErfasst.BSTVW
                    If vwZeile.INFO Then
                        ' Each key is firm (3 digits), user (3) and order number (7), zero-padded
                        ' and quoted; for example BKFIR 1, BKUSR 2, BKBST 345 gives
                        ' '0010020000345',. The mark is cleared as soon as the row is read.
                        zwiBKFIR = zwiBKFIR & "'" & vwZeile.BKFIR.ToString("000") & vwZeile.BKUSR.ToString("000") & vwZeile.BKBST.ToString("0000000") & "',"
                        vwZeile.INFO = False
                    End If
                Next
                pStoredKopf = "BSTKopf"
                pStoredPos = "BSTPos"
            Case tabVerarbeitet.Name
                For Each vwZeile In dsVerarbeitet.BSTVW
                    If vwZeile.INFO Then
                        zwiBKFIR = zwiBKFIR & "'" & vwZeile.BKFIR.ToString("000") & vwZeile.BKUSR.ToString("000") & vwZeile.BKBST.ToString("0000000") & "',"
                        ' Only the first marked row sets the prefix, looked up from its BPSAI in
                        ' dicSAIKZ; later marked rows with other values do not change it.
                        If String.IsNullOrEmpty(strMarke) Then
                            strMarke = CStr(getDIC(dicSAIKZ, vwZeile.BPSAI, False))
                        End If
                        vwZeile.INFO = False
                    End If
                Next
                pStoredKopf = strMarke & "AISKopf"
                pStoredPos = strMarke & "AISPos"
        End Select
        ' Wrapping and then replacing ",)" drops the trailing comma, so two marked orders give
        ' ('0010020000345','0010020000346'). An empty list stays empty and is not wrapped.
        If zwiBKFIR <> "" Then
            zwiBKFIR = "(" & zwiBKFIR & ")"
        End If
        zwiBKFIR = zwiBKFIR.Replace(",)", ")")

        ' No marked row leaves the list empty and ends the handler before the dialog opens.
        If zwiBKFIR = "" Then
            MsgBox("Keine Bestellungen zur Info-Anzeige markiert", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim _cInfo As New frmBestellinfo
        ' The remark is prefilled from USRTXT1, and USRTXT2 and USRTXT3 are each appended on a new
        ' line only when not empty.
        _cInfo.rtbBemerkung.Text = AnwendungsSettings.USRTXT1
        If Not String.IsNullOrEmpty(AnwendungsSettings.USRTXT2) Then
            _cInfo.rtbBemerkung.Text += vbNewLine & AnwendungsSettings.USRTXT2
        End If
        If Not String.IsNullOrEmpty(AnwendungsSettings.USRTXT3) Then
            _cInfo.rtbBemerkung.Text += vbNewLine & AnwendungsSettings.USRTXT3
        End If
        'Declare the DialogResult:
        Dim DialogResult As System.Windows.Forms.DialogResult

        'Show the form: 
        DialogResult = _cInfo.ShowDialog()
        ' The INFO marks were already cleared by the loops above, so on Cancel the grids are only
        ' redrawn to show the cleared marks and nothing is printed.
        If DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            dgErfasst.Refresh()
            dgVerarbeitet.Refresh()
            Exit Sub
        End If

        ' The key list, five of the dialog's checkboxes and the two stored names are passed on;
        ' the price checkbox is not passed here and goes to the report as a variable below.
        Call fill_BestellINFO(zwiBKFIR, _cInfo.chkGroessen.Checked, _cInfo.chkMAR.Checked, _cInfo.chkPGR.Checked, _
                                _cInfo.chkLIT.Checked, _cInfo.chkEAN.Checked, _cInfo.chkARTPIC.Checked, pStoredKopf, pStoredPos)

        LL.DataSource = dsBestellinfo
        LL.Variables.Add("Titel", sprache("Bestellstatistik"))
        LL.Variables.Add("Währung", WAE)


        ' Header Groessen
        For i As Integer = 1 To 15
            If i <= dicGroessen.Count Then
                LL.Variables.Add("Groesse" & i.ToString("00"), dicGroessen.Keys(i - 1))
                LL.Variables.Add("showGroesse" & i.ToString("00"), True)
            Else
                LL.Variables.Add("Groesse" & i.ToString("00"), " ")
                LL.Variables.Add("showGroesse" & i.ToString("00"), False)
            End If
        Next

        Dim GroessenBreite As Decimal
        If dicGroessen.Count > 0 Then
            ' The 225 width units are shared among the sizes and capped at 17 below; for example
            ' 10 sizes give 22.5, which is capped to 17, while 15 sizes give exactly 15. With no
            ' sizes the width is 0, which also avoids dividing by zero.
            GroessenBreite = CDec(225 / dicGroessen.Count)
        Else
            GroessenBreite = 0
        End If

        If GroessenBreite > 17 Then
            GroessenBreite = 17
        End If
        LL.Variables.Add("GroessenBreite", GroessenBreite)

        ' The remark as edited in the dialog and the checkbox states are handed to the report as
        ' variables.
        LL.Variables.Add("Bemerkung", _cInfo.rtbBemerkung.Text)
        LL.Variables.Add("cbxPreise", _cInfo.chkPreise.Checked)
        LL.Variables.Add("cbxGroessen", _cInfo.chkGroessen.Checked)
        LL.Variables.Add("cbxMAR", _cInfo.chkMAR.Checked)
        LL.Variables.Add("cbxPGR", _cInfo.chkPGR.Checked)
        LL.Variables.Add("cbxLIT", _cInfo.chkLIT.Checked)
        ' Column captions are passed through sprache, except the fixed "Mix&Match".
        LL.Variables.Add("k_Bestellungen", sprache("Bestellungen"))
        LL.Variables.Add("k_Cup", sprache("Cup"))
        LL.Variables.Add("k_Groessenspiegel", sprache("Größenspiegel"))
        LL.Variables.Add("k_Marke", sprache("Marke"))
        LL.Variables.Add("k_Produktgruppe", sprache("Produktgruppe"))
        LL.Variables.Add("k_Zielgruppe", "Mix&Match")
        LL.Variables.Add("k_Liefertermin", sprache("Liefertermin"))
        LL.Variables.Add("k_Total", sprache("Total"))
        LL.Variables.Add("k_Menge", sprache("Menge"))
        LL.Variables.Add("k_Wert", sprache("Wert"))
        LL.Variables.Add("k_Stand", sprache("Stand"))

        LL.NoParameterCheck = True
        If Not Check_Development() Then
            LL.LicensingInfo = "YOUR_LICENSING_INFO"
        End If

        LL.AutoShowPrintOptions = False
        ' Unlike the list report, this one is driven by the Auto properties, so Design() and
        ' Print() below take no arguments.
        LL.AutoMasterMode = combit.Reporting.LlAutoMasterMode.AsVariables
        LL.AutoShowSelectFile = False

        LL.ExportOptions.Clear()
        LL.ExportOptions.Add("Export.Target", "PDF")
        LL.ExportOptions.Add("Export.File", pf_Pdf)
        LL.ExportOptions.Add("Export.Path", My.Computer.FileSystem.SpecialDirectories.Temp & "\")
        LL.ExportOptions.Add("Export.Quiet", "1")
        LL.ExportOptions.Add("Export.ShowResult", "1")

        ' Export mode together with the PDF options makes Print() write the file quietly to the
        ' temp folder instead of sending it to a printer.
        LL.AutoDestination = combit.Reporting.LlPrintMode.Export
        LL.AutoShowPrintOptions = False

        ' Printer defaults are read from the resources folder.
        LL.Core.LlSetPrinterDefaultsDir(_PfadResourcen & "\")
        LL.Core.LlPreviewSetTempPath(My.Computer.FileSystem.SpecialDirectories.Temp & "\")

        Dim strAutoProject As String = "Bestellstatistik.lst"
        'Designdatei kann .lst oder .ltg sein (oder leer)
        LL.AutoProjectFile = strAutoProject
        ' The project type follows the file extension; "Bestellstatistik.lst" selects List, and
        ' any name without ".lst" would select Label.
        If strAutoProject.Contains(".lst") Then
            LL.AutoProjectType = combit.Reporting.LlProject.List
        Else
            LL.AutoProjectType = combit.Reporting.LlProject.Label
        End If

        Try
            If cbxDesign.Checked Then
                LL.Design()
            Else
                LL.Print()
            End If

        Catch ex As Exception
            MsgBox("Information: " & ex.Message & vbNewLine & "Fehler in List&Label aufgetreten:", _
                   MsgBoxStyle.Information, "Information")
        End Try

        ' Redraws the Erfasst grid so the cleared INFO marks are visible after printing.
        dgErfasst.Refresh()

    End Sub

End Class
End Namespace
