' Stand-in for GrapeCity ActiveReports, written from the project's callers: the exports the report
' controllers call with a run report's document. PDF: each page with its text in Helvetica at its
' place and its lines and shapes as plain strokes, and what the layout places past the paper on the
' pages that follow it. Excel (.xlsx through EPPlus) and RTF: the same text, row by row.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    Public Class PdfExport
        Implements IDisposable

        ''' <summary>
        ''' NeverEmbedFonts is never read here, and every text is written in the standard Helvetica
        ''' with no font embedded. The ActiveReports export draws each text in its own font and
        ''' embeds fonts other than those this list names.
        ''' </summary>
        Public Property NeverEmbedFonts As String

        Public Sub Export(document As SectionDocument, stream As Stream)
            Dim latin = Encoding.GetEncoding("iso-8859-1")
            Dim offsets As New List(Of Long)
            Dim start = stream.Position
            Dim write = Sub(s As String)
                            Dim b = latin.GetBytes(s)
                            stream.Write(b, 0, b.Length)
                        End Sub
            Dim obj = Sub(body As String)
                          offsets.Add(stream.Position - start)
                          write(offsets.Count & " 0 obj" & vbLf & body & vbLf & "endobj" & vbLf)
                      End Sub
            Dim pages = PaperPages(document)
            write("%PDF-1.4" & vbLf)
            Dim kids = String.Join(" ", Enumerable.Range(0, pages.Count).Select(Function(i) (4 + 2 * i) & " 0 R"))
            obj("<< /Type /Catalog /Pages 2 0 R >>")
            obj("<< /Type /Pages /Kids [" & kids & "] /Count " & pages.Count & " >>")
            obj("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            For i = 0 To pages.Count - 1
                Dim p = pages(i)
                Dim content = PageContent(p)
                obj("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & N(p.Width * 72) & " " & N(p.Height * 72) &
                    "] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i) & " 0 R >>")
                obj("<< /Length " & latin.GetByteCount(content) & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream")
            Next
            Dim xref = stream.Position - start
            Dim sb As New StringBuilder()
            sb.Append("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                sb.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            sb.Append("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            write(sb.ToString())
        End Sub

        ' What a layout places past a page's paper on the right (a text within its control's box, not past it;
        ' no line's or shape's end) prints on the pages that follow it, a paper's width at a time.
        Private Shared Function PaperPages(document As SectionDocument) As List(Of DocPage)
            Dim pages As New List(Of DocPage)
            For Each p In document.Pages
                Dim x As Single = 0
                Do
                    Dim part As New DocPage() With {.Width = p.Width, .Height = p.Height}
                    Dim shift = x
                    part.Items.AddRange(p.Items.Where(Function(i) Edge(i, True) > shift AndAlso Edge(i, False) < shift + p.Width).Select(Function(i) i.Moved(-shift, 0)))
                    pages.Add(part)
                    x += p.Width
                Loop While p.Width > 0 AndAlso p.Items.Any(Function(i) i.Kind = ItemKind.Text AndAlso Math.Min(i.X + i.W, Edge(i, True)) > x)
            Next
            Return pages
        End Function

        ' The left or the right end of what an item draws.
        Friend Shared Function Edge(it As PageItem, right As Boolean) As Single
            Select Case it.Kind
                Case ItemKind.Text
                    Dim x = TextLeft(it)
                    Return If(right, x + ReportText.TextWidth(it.Text, it.FontSize), x)
                Case ItemKind.Line
                    Return If(right, Math.Max(it.X, it.X2), Math.Min(it.X, it.X2))
            End Select
            Return If(right, it.X + it.W, it.X)
        End Function

        Private Shared Function TextLeft(it As PageItem) As Single
            Dim w = ReportText.TextWidth(it.Text, it.FontSize)
            Return it.X + If(it.Align = 2, it.W - w, If(it.Align = 1, (it.W - w) / 2, 0))
        End Function

        Private Shared Function PageContent(p As DocPage) As String
            Dim sb As New StringBuilder()
            Dim h = p.Height * 72
            For Each it In p.Items
                Select Case it.Kind
                    Case ItemKind.Text
                        Dim x = TextLeft(it)
                        Dim baseline = h - (it.Y * 72 + it.FontSize)
                        sb.Append("BT /F1 " & N(it.FontSize) & " Tf " & N(x * 72) & " " & N(baseline) & " Td (" & Escape(it.Text) & ") Tj ET" & vbLf)
                    Case ItemKind.Line
                        sb.Append(N(Math.Max(it.Weight, 0.5F)) & " w " & N(it.X * 72) & " " & N(h - it.Y * 72) & " m " &
                                  N(it.X2 * 72) & " " & N(h - it.Y2 * 72) & " l S" & vbLf)
                    Case ItemKind.Rect
                        sb.Append(N(Math.Max(it.Weight, 0.5F)) & " w " & N(it.X * 72) & " " & N(h - (it.Y + it.H) * 72) & " " &
                                  N(it.W * 72) & " " & N(it.H * 72) & " re S" & vbLf)
                End Select
            Next
            Return sb.ToString()
        End Function

        Private Shared Function Escape(s As String) As String
            Dim sb As New StringBuilder()
            For Each ch In s
                If ch = "\"c OrElse ch = "("c OrElse ch = ")"c Then
                    sb.Append("\"c).Append(ch)
                ElseIf AscW(ch) > 255 OrElse AscW(ch) < 32 Then
                    sb.Append("?"c)
                Else
                    sb.Append(ch)
                End If
            Next
            Return sb.ToString()
        End Function

        Private Shared Function N(v As Single) As String
            Return v.ToString("0.##", CultureInfo.InvariantCulture)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Export

    ' The document's text as rows: items at about the same height on a page share a row, in order
    ' of their left edge.
    Friend Module TextRows
        Public Function Rows(document As SectionDocument) As List(Of List(Of PageItem))
            Dim result As New List(Of List(Of PageItem))
            For Each p In document.Pages
                For Each g In p.Items.Where(Function(i) i.Kind = ItemKind.Text).GroupBy(Function(i) Math.Round(i.Y * 20)).OrderBy(Function(x) x.Key)
                    result.Add(g.OrderBy(Function(i) i.X).ToList())
                Next
            Next
            Return result
        End Function
    End Module

End Namespace

Namespace GrapeCity.ActiveReports.Export.Excel.Section

    Public Class XlsExport
        Implements IDisposable

        ' One worksheet; a column for each left edge the document's text uses.
        Public Sub Export(document As SectionDocument, stream As Stream)
            Dim rows = GrapeCity.ActiveReports.Export.TextRows.Rows(document)
            Dim columns = rows.SelectMany(Function(r) r).Select(Function(i) Math.Round(i.X * 10)).Distinct().OrderBy(Function(x) x).ToList()
            Using package As New OfficeOpenXml.ExcelPackage()
                Dim sheet = package.Workbook.Worksheets.Add("Report")
                For r = 0 To rows.Count - 1
                    For Each it In rows(r)
                        Dim cell = sheet.Cells(r + 1, columns.IndexOf(Math.Round(it.X * 10)) + 1)
                        cell.Value = If(cell.Value Is Nothing, it.Text, cell.Value.ToString() & " " & it.Text)
                    Next
                Next
                package.SaveAs(stream)
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Export.Word.Section

    Public Class RtfExport
        Implements IDisposable

        Public Sub Export(document As SectionDocument, stream As Stream)
            ' Only text reaches this RTF, in one Helvetica font, with each row's items joined by
            ' tabs. The ActiveReports export keeps the report's fonts and layout.
            Dim sb As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0 Helvetica;}}\fs20" & vbLf)
            Dim lastPage As DocPage = Nothing
            For Each p In document.Pages
                If lastPage IsNot Nothing Then sb.Append("\page" & vbLf)
                lastPage = p
                Dim one As New SectionDocument()
                one.Pages.Add(p)
                For Each row In GrapeCity.ActiveReports.Export.TextRows.Rows(one)
                    sb.Append(String.Join("\tab ", row.Select(Function(i) Escape(i.Text))) & "\par" & vbLf)
                Next
            Next
            sb.Append("}")
            Dim b = Encoding.ASCII.GetBytes(sb.ToString())
            stream.Write(b, 0, b.Length)
        End Sub

        Private Shared Function Escape(s As String) As String
            Dim sb As New StringBuilder()
            For Each ch In s
                If ch = "\"c OrElse ch = "{"c OrElse ch = "}"c Then
                    sb.Append("\"c).Append(ch)
                ElseIf AscW(ch) > 127 Then
                    sb.Append("\u" & AscW(ch) & "?")
                Else
                    sb.Append(ch)
                End If
            Next
            Return sb.ToString()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
