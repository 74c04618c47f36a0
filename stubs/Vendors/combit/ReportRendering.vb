' Part of the List & Label stand-in: the plain rendering of a report (variables, then the records as a table
' or, when they are too wide, one block per record), a minimal PDF writer (text in the standard Courier font,
' A4 landscape) and the plain windows for preview, design and the print options.
Namespace combit.Reporting

    Friend Class ReportTable
        Public Name As String = ""
        Public ReadOnly Records As New List(Of List(Of KeyValuePair(Of String, Object)))

        Public Sub AddRecord(ByVal values As List(Of KeyValuePair(Of String, Object)))
            Records.Add(values)
        End Sub

        Public Shared Function FromRows(ByVal table As DataTable, ByVal rows As IEnumerable(Of DataRow)) As ReportTable
            Dim result As New ReportTable With {.Name = table.TableName}
            For Each row As DataRow In rows
                If row.RowState = DataRowState.Deleted Then Continue For
                result.AddRecord(table.Columns.Cast(Of DataColumn).Select(Function(c) New KeyValuePair(Of String, Object)(c.ColumnName, row(c))).ToList())
            Next
            Return result
        End Function

        Public Function ColumnNames() As List(Of String)
            Dim names As New List(Of String)
            For Each record In Records
                For Each pair In record
                    If Not names.Contains(pair.Key) Then names.Add(pair.Key)
                Next
            Next
            Return names
        End Function
    End Class

    Friend Class ReportDocument
        Public Const LineWidth As Integer = 150
        Private Const MaxColumnWidth As Integer = 30
        Public Title As String = ""
        Public Variables As New List(Of KeyValuePair(Of String, Object))
        Public ReadOnly Tables As New List(Of ReportTable)

        Public Function Render() As List(Of String)
            Dim lines As New List(Of String) From {Title, Now.ToString("g"), ""}
            If Variables.Count > 0 Then
                For Each pair In Variables
                    Wrap(lines, pair.Key & ": " & FormatValue(pair.Value))
                Next
                lines.Add("")
            End If
            For Each table In Tables
                lines.Add(table.Name & " (" & table.Records.Count.ToString & ")")
                Dim columns As List(Of String) = table.ColumnNames()
                Dim widths As List(Of Integer) = columns.Select(Function(c) System.Math.Min(MaxColumnWidth, System.Math.Max(c.Length, table.Records.Select(Function(r) FormatValue(ValueOf(r, c)).Length).DefaultIfEmpty(0).Max()))).ToList()
                If widths.Sum() + 2 * widths.Count <= LineWidth Then
                    lines.Add(String.Join("  ", columns.Select(Function(c, i) Fit(c, widths(i)))))
                    lines.Add(New String("-"c, widths.Sum() + 2 * System.Math.Max(0, widths.Count - 1)))
                    For Each record In table.Records
                        lines.Add(String.Join("  ", columns.Select(Function(c, i) Fit(FormatValue(ValueOf(record, c)), widths(i)))))
                    Next
                Else
                    Dim number As Integer = 0
                    For Each record In table.Records
                        number += 1
                        Wrap(lines, "#" & number.ToString & "  " & String.Join("; ", record.Select(Function(p) p.Key & "=" & FormatValue(p.Value))))
                    Next
                End If
                lines.Add("")
            Next
            Return lines
        End Function

        Private Shared Function ValueOf(ByVal record As List(Of KeyValuePair(Of String, Object)), ByVal name As String) As Object
            For Each pair In record
                If pair.Key = name Then Return pair.Value
            Next
            Return Nothing
        End Function

        Private Shared Function Fit(ByVal text As String, ByVal width As Integer) As String
            If text.Length > width Then Return text.Substring(0, width)
            Return text.PadRight(width)
        End Function

        Private Shared Sub Wrap(ByVal lines As List(Of String), ByVal text As String)
            Dim indent As String = ""
            Do
                Dim room As Integer = LineWidth - indent.Length
                If text.Length <= room Then lines.Add(indent & text) : Exit Do
                Dim cut As Integer = text.LastIndexOf(" "c, room)
                If cut <= 0 Then cut = room
                lines.Add(indent & text.Substring(0, cut))
                text = text.Substring(cut).TrimStart()
                indent = "    "
            Loop
        End Sub

        Public Shared Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Image Then
                Dim picture As Image = DirectCast(value, Image)
                Return "[image " & picture.Width.ToString & "x" & picture.Height.ToString & "]"
            End If
            Return value.ToString().Replace(vbCr, " ").Replace(vbLf, " ").TrimEnd()
        End Function
    End Class

    ''' <summary>Writes text lines as a PDF: A4 landscape pages of 52 lines, Courier 8 pt, WinAnsi encoding.</summary>
    Friend NotInheritable Class PlainPdf
        Private Const LinesPerPage As Integer = 52

        ''' <summary>
        ''' A List &amp; Label PDF export prints the report's layout, but this stub writes only the
        ''' text lines. It uses none of the project's layout, and a picture appears only as its size
        ''' in brackets.
        ''' </summary>
        Public Shared Sub Write(ByVal path As String, ByVal lines As List(Of String))
            Dim encoding As Text.Encoding = Text.Encoding.GetEncoding(1252)
            Dim pages As New List(Of List(Of String))
            For start As Integer = 0 To System.Math.Max(0, lines.Count - 1) Step LinesPerPage
                pages.Add(lines.Skip(start).Take(LinesPerPage).ToList())
            Next
            Using output As New IO.MemoryStream
                Dim offsets As New List(Of Long)
                Dim put = Sub(text As String)
                              Dim bytes As Byte() = encoding.GetBytes(text)
                              output.Write(bytes, 0, bytes.Length)
                          End Sub
                Dim beginObject = Sub(number As Integer)
                                      offsets.Add(output.Position)
                                      put(number.ToString & " 0 obj" & vbLf)
                                  End Sub
                put("%PDF-1.4" & vbLf)
                ' Objects: 1 catalog, 2 page tree, 3 font, then per page: page object, content stream.
                Dim kids As String = String.Join(" ", pages.Select(Function(p, i) (4 + 2 * i).ToString & " 0 R"))
                beginObject(1) : put("<< /Type /Catalog /Pages 2 0 R >>" & vbLf & "endobj" & vbLf)
                beginObject(2) : put("<< /Type /Pages /Kids [" & kids & "] /Count " & pages.Count.ToString & " >>" & vbLf & "endobj" & vbLf)
                beginObject(3) : put("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>" & vbLf & "endobj" & vbLf)
                For i As Integer = 0 To pages.Count - 1
                    Dim content As New Text.StringBuilder("BT /F1 8 Tf 10 TL 36 559 Td" & vbLf)
                    For Each line In pages(i)
                        content.Append("(").Append(Escape(line)).Append(") Tj T*").Append(vbLf)
                    Next
                    content.Append("ET" & vbLf)
                    Dim stream As Byte() = encoding.GetBytes(content.ToString())
                    beginObject(4 + 2 * i)
                    put("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 842 595] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i).ToString & " 0 R >>" & vbLf & "endobj" & vbLf)
                    beginObject(5 + 2 * i)
                    put("<< /Length " & stream.Length.ToString & " >>" & vbLf & "stream" & vbLf)
                    output.Write(stream, 0, stream.Length)
                    put("endstream" & vbLf & "endobj" & vbLf)
                Next
                Dim xref As Long = output.Position
                put("xref" & vbLf & "0 " & (offsets.Count + 1).ToString & vbLf & "0000000000 65535 f " & vbLf)
                For Each offset In offsets
                    put(offset.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                put("trailer" & vbLf & "<< /Size " & (offsets.Count + 1).ToString & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref.ToString & vbLf & "%%EOF" & vbLf)
                Dim folder As String = IO.Path.GetDirectoryName(path)
                If folder <> "" Then IO.Directory.CreateDirectory(folder)
                IO.File.WriteAllBytes(path, output.ToArray())
            End Using
        End Sub

        Private Shared Function Escape(ByVal text As String) As String
            Dim result As New Text.StringBuilder
            For Each c As Char In text
                Select Case c
                    Case "\"c, "("c, ")"c : result.Append("\"c).Append(c)
                    Case Is < " "c : result.Append(" "c)
                    Case Else : result.Append(c)
                End Select
            Next
            Return result.ToString()
        End Function
    End Class

    ''' <summary>The plain windows: preview, designer (the data a layout can use) and the print options.</summary>
    Friend NotInheritable Class ReportWindows

        ''' <summary>
        ''' The List &amp; Label preview shows the laid-out pages, but this stub shows only the
        ''' plain text lines from Render. They appear in the given control, or else in a modal
        ''' window captioned with the title and the file name.
        ''' </summary>
        Public Shared Sub ShowPreview(ByVal control As ListLabelPreviewControl, ByVal report As ReportDocument, ByVal file As String)
            If control IsNot Nothing Then
                control.ShowReport(report.Render(), file)
            Else
                ShowText(report.Title & " - " & file, report.Render())
            End If
        End Sub

        ''' <summary>
        ''' List &amp; Label opens its layout designer here, but this stub opens no designer. It
        ''' only shows the rendered data as read-only text in a modal window.
        ''' </summary>
        Public Shared Sub ShowDesigner(ByVal title As String, ByVal report As ReportDocument)
            ShowText(If(title <> "", title, report.Title), report.Render())
        End Sub

        Private Shared Sub ShowText(ByVal caption As String, ByVal lines As List(Of String))
            Using window As New Form With {.Text = caption, .Width = 1000, .Height = 700, .StartPosition = FormStartPosition.CenterScreen}
                window.Controls.Add(New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                                      .Font = New Font(FontFamily.GenericMonospace, 9.0!), .Text = String.Join(Environment.NewLine, lines)})
                window.ShowDialog()
            End Using
        End Sub

        ''' <summary>Returns the chosen output (PRN, PRV, PDF, ...) or Nothing when cancelled.</summary>
        Public Shared Function ChooseTarget(ByVal caption As String, ByVal targets As String(), ByVal current As String) As String
            Using window As New Form With {.Text = caption, .Width = 320, .Height = 140, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen, .MinimizeBox = False, .MaximizeBox = False}
                Dim choice As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Left = 12, .Top = 12, .Width = 280}
                choice.Items.AddRange(targets.Where(Function(t) t <> "").ToArray())
                choice.SelectedIndex = System.Math.Max(0, choice.Items.IndexOf(current))
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Left = 136, .Top = 50}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Left = 217, .Top = 50}
                window.Controls.AddRange(New Control() {choice, ok, cancel})
                window.AcceptButton = ok
                window.CancelButton = cancel
                If window.ShowDialog() <> DialogResult.OK OrElse choice.SelectedItem Is Nothing Then Return Nothing
                Return CStr(choice.SelectedItem)
            End Using
        End Function
    End Class

End Namespace
