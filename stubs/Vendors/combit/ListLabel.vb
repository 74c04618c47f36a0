' Stand-in for the List & Label reporting engine (combit.Reporting): only the members the program calls.
' No report layouts (.lst) are read: a report is a plain rendering of what the program handed over
' (variables, then every record: the rows of DataSource or the records fed through the Core loop).
' Export and print write that rendering as a PDF file; preview shows it in the preview control or a window;
' Design shows the data the layout could use.
Imports System.ComponentModel

Namespace combit.Reporting

    Public Delegate Sub AutoDefineNewPageEventHandler(ByVal sender As Object, ByVal e As AutoDefineNewPageEventArgs)

    Public Class AutoDefineNewPageEventArgs
        Inherits EventArgs
        Public Sub New(ByVal isDesignMode As Boolean)
            Me.IsDesignMode = isDesignMode
        End Sub
        Public ReadOnly Property IsDesignMode As Boolean
    End Class

    ''' <summary>Named values (variables or fields); adding a name again replaces its value, order is kept.</summary>
    Public Class ReportValueCollection
        Friend ReadOnly Names As New List(Of String)
        Friend ReadOnly Values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub Add(ByVal name As String, ByVal value As Object)
            If Not Values.ContainsKey(name) Then Names.Add(name)
            Values(name) = value
        End Sub

        Public Sub Add(ByVal name As String, ByVal value As Object, ByVal fieldType As Integer)
            Add(name, value)
        End Sub

        Public Sub Clear()
            Names.Clear()
            Values.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Names.Count
            End Get
        End Property

        Friend Function Snapshot() As List(Of KeyValuePair(Of String, Object))
            Return Names.Select(Function(n) New KeyValuePair(Of String, Object)(n, Values(n))).ToList()
        End Function
    End Class

    ''' <summary>The export settings ("Export.Target", "Export.File", "Export.Path", "Export.ShowResult", "Export.Mail.*", ...).</summary>
    Public Class ExportOptionCollection
        Private ReadOnly _options As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub Add(ByVal key As String, ByVal value As String)
            _options(key) = value
        End Sub

        Public Sub Clear()
            _options.Clear()
        End Sub

        Friend Function Item(ByVal key As String) As String
            Dim value As String = Nothing
            If _options.TryGetValue(key, value) Then Return value
            Return ""
        End Function
    End Class

    <DesignerCategory("Code")>
    Public Class ListLabel
        Inherits Component

        Public Event AutoDefineNewPage As AutoDefineNewPageEventHandler

        Public Sub New()
            Core = New LlCore(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Core As LlCore
        Public ReadOnly Property Variables As New ReportValueCollection
        Public ReadOnly Property Fields As New ReportValueCollection
        Public ReadOnly Property ExportOptions As New ExportOptionCollection

        ''' <summary>A DataSet, DataTable or DataView; every row of it is a record of the report.</summary>
        Public Property DataSource As Object
        Public Property PreviewControl As ListLabelPreviewControl
        Public Property AutoDestination As LlPrintMode = LlPrintMode.Normal
        Public Property AutoProjectFile As String = ""
        Public Property AutoProjectType As LlProject = LlProject.List
        Public Property AutoShowPrintOptions As Boolean = True
        Public Property AutoShowSelectFile As Boolean = True
        Public Property AutoMasterMode As LlAutoMasterMode
        Public Property AutoBoxType As Integer
        Public Property AddVarsToFields As Boolean
        Public Property NoParameterCheck As Boolean
        Public Property PreviewZoom As Integer = 100

        ' Settings kept as given (they shape the real engine's layouts, which the stand-in doesn't read).
        Public Property LicensingInfo As String = ""
        Public Property AutoProjectStream As IO.Stream
        Public Property AutoPrinterSettingsStream As IO.Stream
        Public Property FileRepository As Object
        Public Property DebugLogFilePath As String
        Public Property DataBindingMode As DataBindingMode
        Public Property Unit As LlUnits
        Public Property EMFResolution As Integer
        Public Property MaxRTFVersion As Integer
        Public Property GenericMaximumRecordCount As Integer
        Public Property DrilldownAvailable As Boolean
        Public Property Printerless As Boolean
        Public Property UseHardwareCopiesForLabels As Boolean
        Public Property UseTableSchemaForDesignMode As Boolean
        Public Property CompressStorage As Boolean
        Public Property XlatVarNames As Boolean
        ''' <summary>Given as a Char by some designers and as an Integer by others.</summary>
        Public Property LockNextChar As Object
        Public Property PhantomSpace As Object

        ''' <summary>Prints with the Auto* settings.</summary>
        Public Sub Print()
            Print(AutoProjectType, AutoProjectFile, AutoShowSelectFile, AutoDestination)
        End Sub

        ''' <summary>Renders the variables and the records of DataSource to the destination the mode names.</summary>
        Public Sub Print(ByVal projectType As LlProject, ByVal projectFile As String, ByVal showFileSelect As Boolean, ByVal printMode As LlPrintMode)
            RaiseEvent AutoDefineNewPage(Me, New AutoDefineNewPageEventArgs(False))
            Dim report As ReportDocument = BuildReport(projectFile, DataSourceRecords())
            Core.Output(report, printMode, "")
        End Sub

        ''' <summary>Shows what the layout could use: the variables and the data source's tables.</summary>
        Public Sub Design()
            Design("", AutoProjectType, AutoProjectFile, AutoShowSelectFile)
        End Sub

        Public Sub Design(ByVal title As String, ByVal projectType As LlProject, ByVal projectFile As String, ByVal showFileSelect As Boolean)
            RaiseEvent AutoDefineNewPage(Me, New AutoDefineNewPageEventArgs(True))
            Dim report As ReportDocument = BuildReport(projectFile, DataSourceRecords())
            ReportWindows.ShowDesigner(title, report)
        End Sub

        Friend Function BuildReport(ByVal projectFile As String, ByVal tables As List(Of ReportTable)) As ReportDocument
            Dim report As New ReportDocument With {.Title = IO.Path.GetFileNameWithoutExtension(If(projectFile, "")), .Variables = Variables.Snapshot()}
            report.Tables.AddRange(tables)
            Return report
        End Function

        ''' <summary>The rows of DataSource, one table per DataTable.</summary>
        Private Function DataSourceRecords() As List(Of ReportTable)
            Dim tables As New List(Of ReportTable)
            Dim source As Object = DataSource
            If TypeOf source Is DataView Then
                Dim view As DataView = DirectCast(source, DataView)
                tables.Add(ReportTable.FromRows(view.Table, view.Cast(Of DataRowView).Select(Function(r) r.Row)))
            ElseIf TypeOf source Is DataTable Then
                Dim table As DataTable = DirectCast(source, DataTable)
                tables.Add(ReportTable.FromRows(table, table.Rows.Cast(Of DataRow)))
            ElseIf TypeOf source Is DataSet Then
                For Each table As DataTable In DirectCast(source, DataSet).Tables
                    tables.Add(ReportTable.FromRows(table, table.Rows.Cast(Of DataRow)))
                Next
            End If
            Return tables
        End Function
    End Class

    ''' <summary>The record-by-record printing interface: a job is started, fed record by record, and ended.</summary>
    Public Class LlCore
        ''' <summary>Returned by LlPrintFields / LlPrintFieldsEnd when a record didn't fit on the page; the stand-in has no page limit.</summary>
        Private Const RecordFits As Integer = 0
        Private ReadOnly _owner As ListLabel
        Private ReadOnly _options As New Dictionary(Of Integer, Integer)
        Private ReadOnly _optionStrings As New Dictionary(Of Integer, String)
        Private ReadOnly _printOptionStrings As New Dictionary(Of Integer, String)
        Private _tempPath As String = IO.Path.GetTempPath()
        Private _printerDefaultsDir As String = ""
        Private _jobFile As String = ""
        Private _jobMode As LlPrintMode
        Private _jobRecords As ReportTable
        Private _previewFile As String = ""
        Private _previewReport As ReportDocument

        Friend Sub New(ByVal owner As ListLabel)
            _owner = owner
        End Sub

        Public Function LlSetOption(ByVal optionIndex As LlOption, ByVal value As Integer) As Integer
            _options(CInt(optionIndex)) = value
            Return 0
        End Function

        Public Function LlSetOptionString(ByVal optionIndex As LlOptionString, ByVal value As String) As Integer
            _optionStrings(CInt(optionIndex)) = value
            Return 0
        End Function

        Public Function LlSetPrinterDefaultsDir(ByVal directory As String) As Integer
            _printerDefaultsDir = directory
            Return 0
        End Function

        Public Function LlPreviewSetTempPath(ByVal path As String) As Integer
            _tempPath = path
            Return 0
        End Function

        Public Function LlPrintStart(ByVal projectType As LlProject, ByVal projectFile As String, ByVal printMode As LlPrintMode) As Integer
            _jobFile = projectFile
            _jobMode = printMode
            _jobRecords = New ReportTable With {.Name = IO.Path.GetFileNameWithoutExtension(If(projectFile, ""))}
            _printOptionStrings.Remove(CInt(LlPrintOptionString.ExportTarget))
            Return 0
        End Function

        Public Function LlPrintWithBoxStart(ByVal projectType As LlProject, ByVal projectFile As String, ByVal printMode As LlPrintMode, ByVal boxType As LlBoxType, ByVal parentWindow As IntPtr, ByVal title As String) As Integer
            Return LlPrintStart(projectType, projectFile, printMode)
        End Function

        Public Function LlPrintSetOptionString(ByVal optionIndex As LlPrintOptionString, ByVal value As String) As Integer
            _printOptionStrings(CInt(optionIndex)) = value
            Return 0
        End Function

        Public Function LlPrintGetOptionString(ByVal optionIndex As LlPrintOptionString) As String
            Dim value As String = Nothing
            If _printOptionStrings.TryGetValue(CInt(optionIndex), value) Then Return value
            Return ""
        End Function

        ''' <summary>Lets the user pick the output among the allowed ones (option string 18); -99 when cancelled.</summary>
        Public Function LlPrintOptionsDialog(ByVal parentWindow As IntPtr, ByVal text As String) As Integer
            Dim allowed As String = Nothing
            If Not _optionStrings.TryGetValue(CInt(LlOptionString.ExportsAllowed), allowed) Then allowed = "PRN;PRV;PDF"
            Dim chosen As String = ReportWindows.ChooseTarget(text, allowed.Split(";"c), LlPrintGetOptionString(LlPrintOptionString.ExportTarget))
            If chosen Is Nothing Then Return -99
            LlPrintSetOptionString(LlPrintOptionString.ExportTarget, chosen)
            Return 0
        End Function

        ''' <summary>Starts the page; the stand-in's pages never overflow, so it is always done at once.</summary>
        Public Function LlPrint() As Boolean
            Return True
        End Function

        ''' <summary>Takes the current values of Fields as the next record.</summary>
        Public Function LlPrintFields() As Integer
            If _jobRecords Is Nothing Then _jobRecords = New ReportTable
            If _owner.Fields.Count > 0 Then _jobRecords.AddRecord(_owner.Fields.Snapshot())
            Return RecordFits
        End Function

        Public Function LlPrintFieldsEnd() As Integer
            Return RecordFits
        End Function

        ''' <summary>Ends the job and renders what it was given to the job's destination.</summary>
        Public Function LlPrintEnd(ByVal pages As Integer) As Integer
            If _jobRecords Is Nothing Then Return 0
            Dim tables As New List(Of ReportTable)
            If _jobRecords.Records.Count > 0 Then tables.Add(_jobRecords)
            Dim report As ReportDocument = _owner.BuildReport(_jobFile, tables)
            _jobRecords = Nothing
            Dim target As String = LlPrintGetOptionString(LlPrintOptionString.ExportTarget)
            If target = "PRV" OrElse (target = "" AndAlso (_jobMode And LlPrintMode.Preview) <> 0) Then
                _previewReport = report
                _previewFile = WritePreviewFile(report)
            Else
                Output(report, _jobMode, target)
            End If
            Return 0
        End Function

        ''' <summary>Shows the preview the last job left (in the owner's PreviewControl, else a window).</summary>
        Public Function LlPreviewDisplay(ByVal projectFile As String, ByVal path As String, ByVal parentWindow As IntPtr) As Integer
            If _previewReport Is Nothing Then Return -1
            ReportWindows.ShowPreview(_owner.PreviewControl, _previewReport, _previewFile)
            Return 0
        End Function

        Public Function LlPreviewDeleteFiles(ByVal projectFile As String, ByVal path As String) As Integer
            If _previewFile <> "" AndAlso IO.File.Exists(_previewFile) Then IO.File.Delete(_previewFile)
            _previewFile = ""
            Return 0
        End Function

        ''' <summary>Opens the designer on the variables and the records fed so far.</summary>
        Public Function LlDefineLayout(ByVal parentWindow As IntPtr, ByVal title As String, ByVal projectType As LlProject, ByVal projectFile As String) As Integer
            Dim tables As New List(Of ReportTable)
            If _jobRecords IsNot Nothing AndAlso _jobRecords.Records.Count > 0 Then tables.Add(_jobRecords)
            Dim fieldsOnly As New ReportTable With {.Name = "Fields"}
            If tables.Count = 0 AndAlso _owner.Fields.Count > 0 Then fieldsOnly.AddRecord(_owner.Fields.Snapshot()) : tables.Add(fieldsOnly)
            ReportWindows.ShowDesigner(title, _owner.BuildReport(projectFile, tables))
            Return 0
        End Function

        ''' <summary>
        ''' Sends a rendered report where the mode / target says: preview (mode 512 set, or "PRV") to the preview;
        ''' export (2048) to the PDF file the export options name; printer ("PRN", mode 256) as a PDF in the temp folder.
        ''' </summary>
        Friend Sub Output(ByVal report As ReportDocument, ByVal printMode As LlPrintMode, ByVal target As String)
            Dim options As ExportOptionCollection = _owner.ExportOptions
            If target = "PRV" OrElse (target = "" AndAlso (printMode And LlPrintMode.Preview) <> 0) Then
                ReportWindows.ShowPreview(_owner.PreviewControl, report, WritePreviewFile(report))
                Return
            End If
            Dim folder As String = If(options.Item("Export.Path") <> "", options.Item("Export.Path"), _tempPath)
            Dim fileName As String = options.Item("Export.File")
            If fileName = "" OrElse target = "PRN" OrElse (printMode And LlPrintMode.Export) = 0 Then fileName = report.Title & "_" & Now.Ticks.ToString & ".pdf"
            Dim file As String = CombinePath(folder, fileName)
            PlainPdf.Write(file, report.Render())
            If options.Item("Export.SendAsMail") = "1" Then
                Dim address As String = options.Item("Export.Mail.To")
                If address.Contains("<") Then address = address.Substring(address.IndexOf("<"c) + 1).TrimEnd(">"c)
                address = address.Replace("SMTP:", "")
                StartShell("mailto:" & address & "?subject=" & Uri.EscapeDataString(options.Item("Export.Mail.Subject")) & "&body=" & Uri.EscapeDataString(file))
            ElseIf options.Item("Export.ShowResult") = "1" OrElse target <> "" OrElse (printMode And LlPrintMode.Export) = 0 Then
                StartShell(file)
            End If
        End Sub

        Private Function WritePreviewFile(ByVal report As ReportDocument) As String
            Dim name As String = Nothing
            If Not _optionStrings.TryGetValue(CInt(LlOptionString.PreviewFileName), name) Then name = report.Title
            Dim file As String = CombinePath(_tempPath, IO.Path.ChangeExtension(name, ".pdf"))
            PlainPdf.Write(file, report.Render())
            Return file
        End Function

        ''' <summary>The program names folders with a trailing backslash; that one is dropped so the path works on Unix too.</summary>
        Friend Shared Function CombinePath(ByVal folder As String, ByVal fileName As String) As String
            folder = folder.TrimEnd("\"c, "/"c)
            If folder = "" Then folder = IO.Path.GetTempPath()
            Return IO.Path.Combine(folder, fileName)
        End Function

        ''' <summary>Opens a file or mail link with the desktop's handler (xdg-open on Unix, as Mono's shell start reaches none); where the machine has none, the file stays written.</summary>
        Private Shared Sub StartShell(ByVal target As String)
            Try
                If Environment.OSVersion.Platform = PlatformID.Unix Then
                    Process.Start("xdg-open", """" & target.Replace("""", "\""") & """")
                Else
                    Process.Start(target)
                End If
            Catch ex As Exception
                Trace.WriteLine("List & Label stand-in: could not open " & target & ": " & ex.Message)
            End Try
        End Sub
    End Class

End Namespace
