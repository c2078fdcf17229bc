' Stand-in for GrapeCity ActiveReports, written from the project's callers: the plain engine behind
' SectionReport.Run. It walks the report in the designers' section order: ReportStart,
' DataInitialize, then for each row FetchData, group footers and headers breaking on their
' DataField, the detail; NoData when there is no row; the report footer; ReportEnd. Each section
' binds its controls' DataField (a column, an added field or an expression) and summaries, raises
' Format and BeforePrint, and is laid out on pages with page headers and footers; sub-reports run
' with their own data inside their section. No styling beyond font size and alignment.
Imports System.Data
Imports System.Text.RegularExpressions
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Friend Class ReportRunner
        Private Class Band
            Public ReadOnly Items As New List(Of PageItem)()
            Public ReadOnly Breaks As New List(Of Single)()
            Public Height As Single
        End Class

        Private Class Summary
            Public Sum As Decimal
            Public Count As Integer
            Public MinV, MaxV As Object
            Public ReadOnly Distinct As New HashSet(Of String)()

            Public Sub Reset()
                Sum = 0 : Count = 0 : MinV = Nothing : MaxV = Nothing
                Distinct.Clear()
            End Sub

            Public Sub Add(v As Object, key As Object)
                If v Is Nothing OrElse TypeOf v Is DBNull Then Return
                Count += 1
                Dim d As Decimal
                If ReportText.TryNumber(v, d) Then
                    Sum += d
                    v = d
                End If
                If MinV Is Nothing OrElse Compare(v, MinV) < 0 Then MinV = v
                If MaxV Is Nothing OrElse Compare(v, MaxV) > 0 Then MaxV = v
                If key IsNot Nothing AndAlso Not TypeOf key Is DBNull Then Distinct.Add(key.ToString())
            End Sub

            Private Shared Function Compare(a As Object, b As Object) As Integer
                Try
                    Return Comparer.Default.Compare(a, b)
                Catch ex As ArgumentException
                    Return 0
                End Try
            End Function

            Public Function Result(f As SummaryFunc) As Object
                Select Case f
                    Case SummaryFunc.Count : Return Count
                    Case SummaryFunc.DCount : Return Distinct.Count
                    Case SummaryFunc.Min : Return MinV
                    Case SummaryFunc.Max : Return MaxV
                End Select
                Return Sum
            End Function

            Public Function Copy() As Summary
                Dim s As New Summary() With {.Sum = Sum, .Count = Count, .MinV = MinV, .MaxV = MaxV}
                s.Distinct.UnionWith(Distinct)
                Return s
            End Function
        End Class

        Private ReadOnly R As SectionReport
        Private ReadOnly Embedded As Boolean
        Private Doc As SectionDocument
        Private Page As DocPage
        Private PageW, PageH, LeftX, Y, BodyBottom As Single
        Private HasBody, PendingBreak, Started As Boolean
        ' Page totals count a record on each page its bands print on: the one being placed (Counted), whether a band of it
        ' printed yet (Printed), and the page totals as they stood before it was counted.
        Private Counted, Printed As Boolean
        Private PageBefore As Dictionary(Of TextBox, Summary)
        Private RH As ReportHeader, PH As PageHeader, DT As Detail, PF As PageFooter, RF As ReportFooter
        Private ReadOnly Headers As New List(Of GroupHeader)()
        Private ReadOnly Footers As New List(Of GroupFooter)()
        Private ReadOnly Summaries As New Dictionary(Of TextBox, Summary)()
        ' Group header summaries over their whole group, and the records read ahead for them (field values).
        Private ReadOnly HeaderTotals As New Dictionary(Of TextBox, Object)()
        Private ReadOnly Ahead As New List(Of Object())()
        Private Records As DataTable
        Private RecordIndex, Fetched As Integer
        Private ActiveGroups As Integer()
        ' The groups that the last band placed on the page printed in.
        Private PageGroups As Integer()
        Private ReadOnly GroupPages As New Dictionary(Of Integer, Integer())()
        Private NextGroupId As Integer
        Private ReadOnly RunTime As Date = Date.Now

        ' The height of what an embedded (sub-report) run laid out.
        Public ContentHeight As Single

        Public Sub New(report As SectionReport, embedded As Boolean)
            R = report
            Me.Embedded = embedded
        End Sub

        Public Sub Run()
            R.Cancelled = False
            R._pageNumber = 0
            Doc = R.Document
            Doc.Pages.Clear()
            Dim gfs As New List(Of GroupFooter)
            For Each s As Section In R.Sections
                If TypeOf s Is ReportHeader Then RH = s
                If TypeOf s Is PageHeader Then PH = s
                If TypeOf s Is GroupHeader Then Headers.Add(s)
                If TypeOf s Is Detail Then DT = s
                If TypeOf s Is GroupFooter Then gfs.Add(s)
                If TypeOf s Is PageFooter Then PF = s
                If TypeOf s Is ReportFooter Then RF = s
            Next
            ' Footers come in the reverse order of their headers: the innermost first.
            For i = 0 To Headers.Count - 1
                Footers.Add(If(gfs.Count = Headers.Count, gfs(gfs.Count - 1 - i), Nothing))
            Next
            ReDim ActiveGroups(Headers.Count - 1)
            ReDim PageGroups(Headers.Count - 1)

            ' The data source opens first: its columns are fields holding the first record while ReportStart
            ' runs, and ReportStart can reach the fields that DataInitialize adds.
            Dim table = SourceTable()
            If table IsNot Nothing Then
                For Each col As DataColumn In table.Columns
                    R.Fields.Add(col.ColumnName).Value = If(table.Rows.Count > 0, table.Rows(0)(col), Nothing)
                Next
            End If
            R.Fields.Opening = True
            R.OnReportStart()
            R.Fields.Opening = False
            For Each s As Section In R.Sections
                For Each c As ARControl In s.Controls
                    Dim tb = TryCast(c, TextBox)
                    If tb IsNot Nothing AndAlso tb.SummaryType <> SummaryType.None Then Summaries(tb) = New Summary()
                Next
            Next
            Dim ps = R.PageSettings
            PageW = ps.PaperWidth
            PageH = ps.PaperHeight
            If ps.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape AndAlso PageW < PageH Then
                PageW = ps.PaperHeight
                PageH = ps.PaperWidth
            End If

            R.OnDataInitialize()

            Records = table
            Dim rows = 0
            Dim prevKeys As String() = Nothing
            Dim prevValues As Object() = Nothing
            Do
                If R.Cancelled Then Exit Do
                If Ahead.Count > 0 Then
                    SetFieldValues(Ahead(0))
                    Ahead.RemoveAt(0)
                ElseIf Not Fetch() Then
                    Exit Do
                End If
                rows += 1
                StartReport()
                Counted = False

                Dim keys = GroupKeys()
                Dim level = 0
                If prevKeys IsNot Nothing Then
                    level = Headers.Count
                    For i = 0 To Headers.Count - 1
                        If keys(i) <> prevKeys(i) Then
                            level = i
                            Exit For
                        End If
                    Next
                    If level < Headers.Count Then
                        ' The footers show the group's last row.
                        Dim current = FieldValues()
                        SetFieldValues(prevValues)
                        For lv = Headers.Count - 1 To level Step -1
                            Place(Render(Footers(lv)), Footers(lv))
                        Next
                        SetFieldValues(current)
                    End If
                End If
                For lv = level To Headers.Count - 1
                    StartGroup(lv)
                Next
                PageBefore = Summaries.Where(Function(kv) kv.Key.SummaryType = SummaryType.PageTotal).ToDictionary(Function(kv) kv.Key, Function(kv) kv.Value.Copy())
                For Each kv In Summaries
                    AddRecord(kv.Key, kv.Value)
                Next
                Counted = True
                Printed = False
                For lv = level To Headers.Count - 1
                    SumAhead(lv, keys)
                    Place(Render(Headers(lv)), Headers(lv))
                Next
                Place(Render(DT), DT)
                prevKeys = keys
                prevValues = FieldValues()
            Loop

            Counted = False
            If Not R.Cancelled Then
                If rows = 0 Then
                    R.OnNoData()
                Else
                    For lv = Headers.Count - 1 To 0 Step -1
                        Place(Render(Footers(lv)), Footers(lv))
                    Next
                End If
            End If
            If Not R.Cancelled Then
                StartReport()
                Array.Clear(ActiveGroups, 0, ActiveGroups.Length)
                Place(Render(RF), RF)
                EndPage()
            End If
            ContentHeight = Y
            ResolvePageNumbers()
            R.OnReportEnd()
        End Sub

        ' The source's next record into the fields, and FetchData; False at its end.
        Private Function Fetch() As Boolean
            Dim e As New SectionReport.FetchEventArgs()
            If Records IsNot Nothing Then
                If RecordIndex >= Records.Rows.Count Then Return False
                Dim row = Records.Rows(RecordIndex)
                RecordIndex += 1
                For Each col As DataColumn In Records.Columns
                    R.Fields(col.ColumnName).Value = row(col)
                Next
            Else
                ' Unbound: one record, more while FetchData clears EOF.
                e.EOF = Fetched > 0
            End If
            R.OnFetchData(e)
            If e.EOF OrElse R.Cancelled Then Return False
            Fetched += 1
            Return True
        End Function

        Private Sub AddRecord(tb As TextBox, s As Summary)
            Dim src = Source(tb)
            If src Is Nothing OrElse Kind(tb) = SummaryType.PageCount Then Return
            Dim v = Eval(src)
            s.Add(v, If(String.IsNullOrEmpty(tb.DistinctField), v, Eval(tb.DistinctField)))
        End Sub

        ' A sub-total or grand total in a group header shows its whole group (the report for a grand total), as the
        ' engine works it out ahead: the records up to the group's end are read ahead (FetchData once each) and kept
        ' for their turn, and walked once for all of the header's totals.
        Private Sub SumAhead(level As Integer, keys As String())
            ' Each total with the last group level its records share with this one (-1: the whole report).
            Dim open As New Dictionary(Of TextBox, Integer)()
            For Each c As ARControl In Headers(level).Controls
                Dim tb = TryCast(c, TextBox)
                If tb Is Nothing OrElse Not Summaries.ContainsKey(tb) OrElse tb.SummaryRunning <> SummaryRunning.None OrElse
                   (Kind(tb) <> SummaryType.SubTotal AndAlso Kind(tb) <> SummaryType.GrandTotal) Then Continue For
                Dim g = Headers.FindIndex(Function(h) String.Equals(h.Name, tb.SummaryGroup, StringComparison.OrdinalIgnoreCase))
                If g < 0 Then g = level
                If Kind(tb) = SummaryType.GrandTotal Then g = -1
                open(tb) = g
            Next
            If open.Count = 0 Then Return
            Dim sums = open.Keys.ToDictionary(Function(tb) tb, Function(tb) Summaries(tb).Copy())
            Dim current = FieldValues()
            For i = 0 To Integer.MaxValue
                If i = Ahead.Count Then
                    If R.Cancelled OrElse Not Fetch() Then Exit For
                    Ahead.Add(FieldValues())
                End If
                SetFieldValues(Ahead(i))
                Dim k = GroupKeys()
                For Each t In open.ToList()
                    If Enumerable.Range(0, t.Value + 1).Any(Function(j) k(j) <> keys(j)) Then open.Remove(t.Key) Else AddRecord(t.Key, sums(t.Key))
                Next
                If open.Count = 0 Then Exit For
            Next
            SetFieldValues(current)
            For Each t In sums
                HeaderTotals(t.Key) = t.Value.Result(t.Key.SummaryFunc)
            Next
        End Sub

        Private Function SourceTable() As DataTable
            Dim ds = TryCast(R.DataSource, DataSet)
            If ds IsNot Nothing Then
                If Not String.IsNullOrEmpty(R.DataMember) AndAlso ds.Tables.Contains(R.DataMember) Then Return ds.Tables(R.DataMember)
                Return If(ds.Tables.Count > 0, ds.Tables(0), Nothing)
            End If
            Return TryCast(R.DataSource, DataTable)
        End Function

        Private Function FieldValue(name As String) As Object
            Dim f = R.Fields(name)
            Return If(f Is Nothing, Nothing, f.Value)
        End Function

        Private Function Eval(src As String) As Object
            If src.StartsWith("=") Then Return ReportText.Evaluate(src.Substring(1), AddressOf FieldValue)
            Return FieldValue(src)
        End Function

        Private Shared Function Source(tb As TextBox) As String
            If Kind(tb) <> tb.SummaryType Then Return tb.Aggregate
            If Not String.IsNullOrEmpty(tb.DataField) Then Return tb.DataField
            Return tb.Expression
        End Function

        ' A page count box whose text sums an expression is a sub-total of it over its summary group.
        Private Shared Function Kind(tb As TextBox) As SummaryType
            If tb.SummaryType = SummaryType.PageCount AndAlso tb.Aggregate IsNot Nothing Then Return SummaryType.SubTotal
            Return tb.SummaryType
        End Function

        Private Function FieldValues() As Object()
            Dim values(R.Fields.Count - 1) As Object
            Dim i = 0
            For Each f As GrapeCity.ActiveReports.Data.Field In R.Fields
                values(i) = f.Value
                i += 1
            Next
            Return values
        End Function

        Private Sub SetFieldValues(values As Object())
            Dim i = 0
            For Each f As GrapeCity.ActiveReports.Data.Field In R.Fields
                If i < values.Length Then f.Value = values(i)
                i += 1
            Next
        End Sub

        ' The level of the group header named, else -1.
        Private Function GroupLevel(name As String) As Integer
            Return Headers.FindIndex(Function(h) String.Equals(h.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Private Function GroupKeys() As String()
            Dim keys(Headers.Count - 1) As String
            For i = 0 To Headers.Count - 1
                Dim df = Headers(i).DataField
                keys(i) = If(String.IsNullOrEmpty(df), "", ReportText.Format(Eval(df), Nothing, Nothing))
            Next
            Return keys
        End Function

        Private Sub StartGroup(level As Integer)
            NextGroupId += 1
            ActiveGroups(level) = NextGroupId
            Dim name = Headers(level).Name
            For Each kv In Summaries
                If Kind(kv.Key) = SummaryType.SubTotal AndAlso kv.Key.SummaryRunning <> SummaryRunning.All AndAlso
                   String.Equals(kv.Key.SummaryGroup, name, StringComparison.OrdinalIgnoreCase) Then kv.Value.Reset()
            Next
        End Sub

        ' The first page starts once the first row is fetched, so headers show its values.
        Private Sub StartReport()
            If Started Then Return
            Started = True
            StartPage()
            PlaceFixed(Render(RH))
            If Not Embedded Then PlaceFixed(Render(PH))
            HasBody = False
        End Sub

        Private Sub StartPage()
            Page = New DocPage() With {.Width = PageW, .Height = PageH}
            Doc.Pages.Add(Page)
            R._pageNumber = Doc.Pages.Count
            For Each kv In Summaries
                If kv.Key.SummaryType = SummaryType.PageTotal Then kv.Value.Reset()
            Next
            If Embedded Then
                LeftX = 0 : Y = 0 : BodyBottom = Single.MaxValue
                Return
            End If
            R.OnPageStart()
            Dim m = R.PageSettings.Margins
            LeftX = m.Left
            Y = m.Top
            BodyBottom = PageH - m.Bottom - If(PF IsNot Nothing AndAlso PF.Visible, PF.Height, 0)
        End Sub

        Private Sub EndPage()
            If Page Is Nothing OrElse Embedded Then Return
            ' The page footer belongs to the groups that the page printed last, not to one whose header opens the next page.
            Dim open = ActiveGroups
            ActiveGroups = PageGroups.ToArray()
            Dim band = Render(PF)
            If band IsNot Nothing Then
                Y = PageH - R.PageSettings.Margins.Bottom - band.Height
                PlaceFixed(band)
            End If
            ActiveGroups = open
        End Sub

        Private Sub BreakPage(placing As Section)
            ' The record whose first band opens the page counts on it, not on the page before.
            If Counted AndAlso Not Printed Then
                For Each kv In PageBefore
                    Summaries(kv.Key) = kv.Value.Copy()
                Next
            End If
            EndPage()
            StartPage()
            If Counted Then
                For Each tb In PageBefore.Keys
                    AddRecord(tb, Summaries(tb))
                Next
            End If
            PlaceFixed(Render(PH))
            ' The groups still open above the band that prints repeat their headers (those that repeat): above a group
            ' header the groups outside it, above a group footer its own and those outside it, above the detail all.
            Dim upTo = Headers.Count
            If TypeOf placing Is GroupHeader Then upTo = Headers.IndexOf(placing)
            If TypeOf placing Is GroupFooter Then upTo = Footers.IndexOf(placing) + 1
            For lv = 0 To upTo - 1
                Dim h = Headers(lv)
                If h.RepeatStyle <> RepeatStyle.None AndAlso ActiveGroups(lv) <> 0 Then
                    h.Repeating = True
                    PlaceFixed(Render(h))
                    h.Repeating = False
                End If
            Next
            HasBody = False
        End Sub

        Private Function NewPageOf(s As Section) As NewPage
            If TypeOf s Is Detail Then Return DirectCast(s, Detail).NewPage
            If TypeOf s Is GroupHeader Then Return DirectCast(s, GroupHeader).NewPage
            If TypeOf s Is GroupFooter Then Return DirectCast(s, GroupFooter).NewPage
            If TypeOf s Is ReportFooter Then Return DirectCast(s, ReportFooter).NewPage
            Return NewPage.None
        End Function

        Private Sub PlaceFixed(band As Band)
            If band Is Nothing Then Return
            For Each it In band.Items
                AddItem(it.Moved(LeftX, Y))
            Next
            Y += band.Height
        End Sub

        Private Sub Place(band As Band, s As Section)
            If band Is Nothing Then Return
            If Embedded Then
                PlaceFixed(band)
                Return
            End If
            Dim np = NewPageOf(s)
            ' A break that a section asks for (its own NewPage Before, or a NewPage After of one before it) is taken just
            ' before the next band that places items; a band that places nothing (0 high or blank) leaves it pending.
            If np = NewPage.Before OrElse np = NewPage.BeforeAfter Then PendingBreak = True
            If band.Items.Count > 0 Then
                If (PendingBreak OrElse Y + band.Height > BodyBottom) AndAlso HasBody Then
                    BreakPage(s)
                    ' A band of the record being placed shows its page totals as on the new page; a footer keeps those it was laid out with.
                    If Counted AndAlso s.Controls.OfType(Of TextBox).Any(Function(t) t.SummaryType = SummaryType.PageTotal) Then band = If(Render(s), band)
                End If
                PendingBreak = False
                Printed = Printed OrElse Counted
            End If
            ' A band taller than what is left of the page, or one with a page break, goes on over pages.
            Dim chunkStart As Single = 0, baseY = Y
            Dim breaks = band.Breaks.OrderBy(Function(b) b).ToList()
            For Each it In band.Items.OrderBy(Function(i) i.Y)
                Dim forced = breaks.Where(Function(b) b > chunkStart AndAlso b <= it.Y).DefaultIfEmpty(-1).Max()
                If forced >= 0 OrElse (it.Y > chunkStart AndAlso baseY + it.Y - chunkStart + it.H > BodyBottom) Then
                    BreakPage(s)
                    chunkStart = If(forced >= 0, forced, it.Y)
                    baseY = Y
                End If
                AddItem(it.Moved(LeftX, baseY - chunkStart))
            Next
            Y = baseY + band.Height - chunkStart
            ' A page counts as printed once a band placed items on it (blank space prints nothing): no break, for a
            ' NewPage or a band too tall, comes before that.
            If band.Items.Count > 0 Then HasBody = True
            If np = NewPage.After OrElse np = NewPage.BeforeAfter Then PendingBreak = True
        End Sub

        Private Sub AddItem(it As PageItem)
            Page.Items.Add(it)
            Dim p = Doc.Pages.Count
            For Each id In ActiveGroups
                If id = 0 Then Continue For
                Dim range As Integer() = Nothing
                If GroupPages.TryGetValue(id, range) Then
                    range(1) = p
                Else
                    GroupPages(id) = {p, p}
                End If
            Next
            Array.Copy(ActiveGroups, PageGroups, ActiveGroups.Length)
        End Sub

        Private Function Render(s As Section) As Band
            If s Is Nothing Then Return Nothing
            For Each c As ARControl In s.Controls
                Bind(c)
            Next
            s.OnFormat()
            If Not s.Visible OrElse R.Cancelled Then Return Nothing
            ' A text box that can grow has grown to fit its text when BeforePrint reads it; each record starts from the design heights.
            Dim design As New Dictionary(Of ARControl, Single)
            For Each c As ARControl In s.Controls
                design(c) = c.Height
            Next
            For Each tb In s.Controls.OfType(Of TextBox).Where(Function(t) t.CanGrow AndAlso Not String.IsNullOrEmpty(t.Text))
                Dim size = ReportText.FontSize(tb.Style)
                tb.Height = Math.Max(tb.Height, ReportText.Wrap(tb.Text, tb.Width, size).Count * size * 1.2F / 72)
            Next
            s.OnBeforePrint()

            Dim band As New Band() With {.Height = s.Height}
            Dim laid As New List(Of Tuple(Of ARControl, List(Of PageItem), Single))
            ' A section laid out with a height that cannot grow clips its controls: one that starts below it (any, when 0 high)
            ' prints nothing; one on its bottom edge, to the layout's rounding (0.001 in), stays.
            Dim clipped = s.HeightSet AndAlso Not s.CanGrow
            For Each c As ARControl In s.Controls
                If Not c.Visible OrElse (clipped AndAlso (s.Height = 0 OrElse c.Top > s.Height + 0.001F)) Then Continue For
                If TypeOf c Is PageBreak Then band.Breaks.Add(c.Top)
                Dim grow As Single = 0
                Dim items = ControlItems(c, grow)
                ' A control with a background colour paints it over the section's text drawn before it: a text all under it goes
                ' (not that of a control above it, which its growth pushes it down from).
                If Paints(c) Then
                    For Each t In laid.Where(Function(x) x.Item1.Top + design(x.Item1) > c.Top + 0.001F)
                        t.Item2.RemoveAll(Function(it) it.Kind = ItemKind.Text AndAlso Export.Pdf.Section.PdfExport.Edge(it, False) >= c.Left - 0.001F AndAlso
                            Export.Pdf.Section.PdfExport.Edge(it, True) <= c.Left + c.Width + 0.001F AndAlso it.Y >= c.Top - 0.001F AndAlso it.Y + it.H <= c.Top + c.Height + grow + 0.001F)
                    Next
                End If
                laid.Add(Tuple.Create(c, items, grow + Math.Max(0, c.Height - design(c))))
            Next
            ' A control that grows pushes down the controls below it.
            Dim shift As New Dictionary(Of ARControl, Single)
            Dim bottom As Single = 0
            For Each t In laid.OrderBy(Function(x) x.Item1.Top)
                Dim c = t.Item1, dy As Single = 0
                For Each u In laid
                    If u.Item1 IsNot c AndAlso shift.ContainsKey(u.Item1) AndAlso u.Item1.Top + design(u.Item1) <= c.Top + 0.001F Then
                        dy = Math.Max(dy, shift(u.Item1) + u.Item3)
                    End If
                Next
                shift(c) = dy
                For Each it In t.Item2
                    band.Items.Add(it.Moved(0, dy))
                Next
                bottom = Math.Max(bottom, c.Top + design(c) + dy + t.Item3)
            Next
            For Each c In design.Keys
                c.Height = design(c)
            Next
            If Not clipped Then band.Height = Math.Max(band.Height, bottom)
            If s.CanShrink Then band.Height = Math.Min(band.Height, bottom)
            Return band
        End Function

        ' Whether a control paints a background: a background-color in its style, or a BackColor, other than transparent.
        Private Shared Function Paints(c As ARControl) As Boolean
            Dim style = If(TryCast(c, TextBox)?.Style, If(TryCast(c, Label)?.Style, If(TryCast(c, CheckBox)?.Style, TryCast(c, ReportInfo)?.Style)))
            Dim back = If(TypeOf c Is TextBox, DirectCast(c, TextBox).BackColor, If(TypeOf c Is Shape, DirectCast(c, Shape).BackColor, Nothing))
            Dim css = ReportText.Css(style, "background-color")
            Return back.A > 0 OrElse Not (String.IsNullOrEmpty(css) OrElse css.Equals("Transparent", StringComparison.OrdinalIgnoreCase))
        End Function

        Private Sub Bind(c As ARControl)
            Dim tb = TryCast(c, TextBox)
            If tb IsNot Nothing Then
                If Kind(tb) = SummaryType.PageCount AndAlso GroupLevel(tb.SummaryGroup) >= 0 Then
                    ' Over a group, as far as it has printed: the page within it (running), else its pages.
                    Dim range As Integer() = Nothing
                    If Not GroupPages.TryGetValue(ActiveGroups(GroupLevel(tb.SummaryGroup)), range) Then range = {Doc.Pages.Count, Doc.Pages.Count}
                    tb.Bind(If(tb.SummaryRunning = SummaryRunning.Group, Doc.Pages.Count, range(1)) - range(0) + 1)
                ElseIf Kind(tb) = SummaryType.PageCount Then
                    tb.Bind(Doc.Pages.Count)
                ElseIf tb.SummaryType <> SummaryType.None Then
                    If Not Summaries.ContainsKey(tb) Then Summaries(tb) = New Summary()
                    tb.Bind(If(HeaderTotals.ContainsKey(tb), HeaderTotals(tb), Summaries(tb).Result(tb.SummaryFunc)))
                ElseIf Source(tb) IsNot Nothing Then
                    ' A designer's text expression that gives nothing (an aggregate it can't work out) leaves the value that code set.
                    Dim v = Eval(Source(tb))
                    If v IsNot Nothing OrElse Not String.IsNullOrEmpty(tb.DataField) Then tb.Bind(v)
                End If
            ElseIf TypeOf c Is ReportInfo Then
                c.Bind(PageText(DirectCast(c, ReportInfo).FormatString, R.PageNumber, Doc.Pages.Count))
            ElseIf Not String.IsNullOrEmpty(c.DataField) Then
                c.Bind(Eval(c.DataField))
            End If
        End Sub

        Private Function ControlItems(c As ARControl, ByRef grow As Single) As List(Of PageItem)
            Dim items As New List(Of PageItem)
            If TypeOf c Is TextBox Then
                Dim tb = DirectCast(c, TextBox)
                Dim level = GroupLevel(tb.SummaryGroup)
                If Kind(tb) = SummaryType.PageCount Then
                    For Each it In AddText(items, c, tb.Text, tb.Style, False, grow)
                        it.Deferred = If(level >= 0 AndAlso tb.SummaryRunning = SummaryRunning.Group, "{PageNumber}", "{PageCount}")
                        If level >= 0 Then it.GroupKey = ActiveGroups(level)
                    Next
                Else
                    AddText(items, c, tb.Text, tb.Style, tb.CanGrow, grow)
                End If
            ElseIf TypeOf c Is Label Then
                AddText(items, c, DirectCast(c, Label).Text, DirectCast(c, Label).Style, False, grow)
            ElseIf TypeOf c Is CheckBox Then
                Dim cb = DirectCast(c, CheckBox)
                AddText(items, c, If(cb.Checked, "[X] ", "[ ] ") & cb.Text, cb.Style, False, grow)
            ElseIf TypeOf c Is ReportInfo Then
                Dim ri = DirectCast(c, ReportInfo)
                Dim level = Headers.FindIndex(Function(h) String.Equals(h.Name, ri.SummaryGroup, StringComparison.OrdinalIgnoreCase))
                For Each it In AddText(items, c, ri.Text, ri.Style, False, grow)
                    it.Deferred = ri.FormatString
                    If level >= 0 AndAlso ri.SummaryRunning = SummaryRunning.Group Then it.GroupKey = ActiveGroups(level)
                Next
            ElseIf TypeOf c Is RichTextBox Then
                AddText(items, c, DirectCast(c, RichTextBox).Text, Nothing, DirectCast(c, RichTextBox).CanGrow, grow)
            ElseIf TypeOf c Is Barcode Then
                AddText(items, c, DirectCast(c, Barcode).Text, Nothing, False, grow)
            ElseIf TypeOf c Is Line Then
                Dim ln = DirectCast(c, Line)
                If ln.LineStyle <> LineStyle.Transparent Then
                    items.Add(New PageItem() With {.Kind = ItemKind.Line, .X = ln.X1, .Y = ln.Y1, .X2 = ln.X2, .Y2 = ln.Y2, .Weight = ln.LineWeight})
                End If
            ElseIf TypeOf c Is Shape Then
                Dim sh = DirectCast(c, Shape)
                If sh.LineStyle <> LineStyle.Transparent Then
                    items.Add(New PageItem() With {.Kind = ItemKind.Rect, .X = c.Left, .Y = c.Top, .W = c.Width, .H = c.Height, .Weight = sh.LineWeight})
                End If
            ElseIf TypeOf c Is SubReport Then
                Dim sr = DirectCast(c, SubReport)
                If sr.Report IsNot Nothing Then
                    sr.Report._parent = R
                    Dim runner As New ReportRunner(sr.Report, True)
                    runner.Run()
                    For Each pg In sr.Report.Document.Pages
                        For Each it In pg.Items
                            Dim moved = it.Moved(c.Left, c.Top)
                            moved.GroupKey = -1
                            items.Add(moved)
                        Next
                    Next
                    grow = Math.Max(0, runner.ContentHeight - c.Height)
                End If
            End If
            Dim b = c.Border
            Dim rightX = c.Left + c.Width, btm = c.Top + c.Height + grow
            If b.TopStyle <> BorderLineStyle.None Then items.Add(Stroke(c.Left, c.Top, rightX, c.Top))
            If b.BottomStyle <> BorderLineStyle.None Then items.Add(Stroke(c.Left, btm, rightX, btm))
            If b.LeftStyle <> BorderLineStyle.None Then items.Add(Stroke(c.Left, c.Top, c.Left, btm))
            If b.RightStyle <> BorderLineStyle.None Then items.Add(Stroke(rightX, c.Top, rightX, btm))
            Return items
        End Function

        Private Shared Function Stroke(x1 As Single, y1 As Single, x2 As Single, y2 As Single) As PageItem
            Return New PageItem() With {.Kind = ItemKind.Line, .X = x1, .Y = y1, .X2 = x2, .Y2 = y2}
        End Function

        ' Lines of text for a control; one that can grow takes all the lines it needs.
        Private Shared Function AddText(items As List(Of PageItem), c As ARControl, text As String, style As String,
                                        canGrow As Boolean, ByRef grow As Single) As List(Of PageItem)
            Dim added As New List(Of PageItem)
            If String.IsNullOrEmpty(text) Then Return added
            Dim size = ReportText.FontSize(style)
            Dim lh = size * 1.2F / 72
            Dim lines = ReportText.Wrap(text, c.Width, size)
            If canGrow Then
                grow = Math.Max(0, lines.Count * lh - c.Height)
            Else
                ' No text is lost: what does not fit goes on at the end of the last line.
                Dim fit = Math.Max(1, CInt(Math.Floor((c.Height + 0.02F) / lh)))
                If lines.Count > fit Then lines = lines.Take(fit - 1).Concat({String.Join(" ", lines.Skip(fit - 1))}).ToList()
            End If
            For i = 0 To lines.Count - 1
                added.Add(New PageItem() With {.Kind = ItemKind.Text, .Text = lines(i), .X = c.Left, .Y = c.Top + i * lh, .W = c.Width, .H = lh,
                                                .FontSize = size, .Align = ReportText.Align(style)})
            Next
            items.AddRange(added)
            Return added
        End Function

        Private Function PageText(fmt As String, number As Integer, count As Integer) As String
            If fmt Is Nothing Then Return Nothing
            Return Regex.Replace(fmt, "\{(\w+)(?::([^}]*))?\}",
                Function(m)
                    Dim f = If(m.Groups(2).Success, m.Groups(2).Value, Nothing)
                    Select Case m.Groups(1).Value.ToLowerInvariant()
                        Case "pagenumber" : Return ReportText.Format(number, f, Nothing)
                        Case "pagecount" : Return ReportText.Format(count, f, Nothing)
                        Case "rundatetime" : Return ReportText.Format(RunTime, f, Nothing)
                    End Select
                    Return m.Value
                End Function)
        End Function

        ' Page numbers and counts, once all pages are known: of the report, or of the group.
        Private Sub ResolvePageNumbers()
            Dim total = Doc.Pages.Count
            For p = 1 To total
                For Each it In Doc.Pages(p - 1).Items
                    If it.Deferred Is Nothing Then Continue For
                    Dim range As Integer() = Nothing
                    If it.GroupKey > 0 AndAlso GroupPages.TryGetValue(it.GroupKey, range) Then
                        it.Text = PageText(it.Deferred, p - range(0) + 1, range(1) - range(0) + 1)
                    Else
                        it.Text = PageText(it.Deferred, p, total)
                    End If
                Next
            Next
        End Sub
    End Class

End Namespace
