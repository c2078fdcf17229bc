Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section

''' <summary>
''' The project's section reports run over a DataSet as ReportController.Preview hands it to them (DataSource
''' plus DataMember "TableName", Run(False)) and exported to PDF; the tests read the PDF's text back.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = culture
    End Sub

    Private Shared Function Table(ds As DataSet, ParamArray columns() As String) As DataTable
        Dim t = ds.Tables.Add("TableName")
        For Each c In columns
            t.Columns.Add(c)
        Next
        Return t
    End Function

    ' The texts the PDF shows, in the order it draws them.
    Friend Shared Function PdfText(report As SectionReport) As List(Of String)
        report.Run(False)
        Dim ms As New MemoryStream()
        Dim pdf As New PdfExport()
        pdf.Export(report.Document, ms)
        Dim content = Encoding.GetEncoding("iso-8859-1").GetString(ms.ToArray())
        Assert.StartsWith("%PDF-", content)
        Return Regex.Matches(content, "\(((?:\\.|[^\\)])*)\) Tj").Cast(Of Match)().
            Select(Function(m) Regex.Replace(m.Groups(1).Value, "\\(.)", "$1")).ToList()
    End Function

    <Fact>
    Public Sub AttendanceBreakdownPrintsItsRowsTotalsAndPageNumbers()
        Dim ds As New DataSet()
        Dim t = Table(ds, "ProviderID", "ProviderName", "ClassroomID", "ClassName", "ChildName", "DateRange")
        For Each c In {"EnrolledDays", "Present", "ExcusedAbsences", "UnexcusedAbsences", "BestInterest"}
            t.Columns.Add(c, GetType(Integer))
        Next
        t.Columns.Add("FirstEnrolled", GetType(Date))
        t.Columns.Add("TermDate", GetType(Date))
        t.Rows.Add(7, "Sunny Days", 1, "Room A", "Ann Lee", "1/1/2020 - 1/31/2020", 47, 46, 1, 0, 0, New Date(2019, 9, 3), DBNull.Value)
        t.Rows.Add(7, "Sunny Days", 1, "Room A", "Bo Park", "1/1/2020 - 1/31/2020", 10, 9, 0, 1, 0, New Date(2019, 10, 1), New Date(2020, 1, 15))

        Dim text = PdfText(New CAREWeb.AttendanceBreakdownReport() With {.DataSource = ds, .DataMember = "TableName"})

        ' Bound columns with their OutputFormat, and the ADA that Detail_Format computes per child.
        Assert.Contains("Ann Lee", text)
        Assert.Contains("9/3/2019", text)
        Assert.Contains("1/15/2020", text)
        Assert.Contains("97.87%", text)
        Assert.Contains("90%", text)
        ' The classroom footer's subtotals (46 + 9 present of 47 + 10 enrolled) and the ADA of those totals.
        Assert.Contains("55", text)
        Assert.Contains("57", text)
        Assert.Contains("96.49%", text)
        ' The classroom footer and the center footer each end their page, the report footer starts one.
        Assert.Contains("Page 1 of 3", text)
        Assert.Contains("Page 3 of 3", text)
    End Sub

    <Fact>
    Public Sub ProviderNOATemplateListingFooterPrintsThePageAndDate()
        Dim ds As New DataSet()
        Dim t = Table(ds, "ProviderNOATemplateID", "TemplateType", "NOAText", "Spanish", "NOA", "NOATermination", "Certificate", "RequestForDocumentation")
        t.Rows.Add("1", "Letter", "Dear provider", "0", "-1", "0", "0", "0")

        Dim text = PdfText(New CAREWeb.ProviderNOAReport_Template() With {.DataSource = ds, .DataMember = "TableName"})

        ' The footer's run date and page number, not their formulas.
        Assert.Contains("Page 1 of 1", text)
        Assert.Contains(text, Function(s) s.StartsWith(Date.Now.ToString("M/d/yyyy ")))
        Assert.DoesNotContain(text, Function(s) s.Contains("Now()") OrElse s.Contains("[Page]"))
    End Sub

    <Fact>
    Public Sub NameDiscrepancyGroupHeaderChangesWithTheSpecialist()
        Dim ds As New DataSet()
        Dim t = Table(ds, "CARESpecialistName", "FamilyID", "PrimaryParentName", "CaseNumber", "PID", "ParticipantName", "LRSCaseNumber", "LRSPID", "ExceptionType")
        t.Rows.Add("Alice Smith", "1001", "Parent One", "C1", "P1", "Part One", "L1", "LP1", "Name")
        t.Rows.Add("Alice Smith", "1002", "Parent Two", "C2", "P2", "Part Two", "L2", "LP2", "Name")
        t.Rows.Add("Bob Jones", "2001", "Parent Three", "C3", "P3", "Part Three", "L3", "LP3", "Name")

        Dim text = PdfText(New CAREWeb.Stage1Invoicing_NameDiscrepancyReport() With {.DataSource = ds, .DataMember = "TableName"})

        Assert.Single(text.Where(Function(s) s = "Alice Smith"))
        Assert.Single(text.Where(Function(s) s = "Bob Jones"))
        Dim order = {"Alice Smith", "1001", "1002", "Bob Jones", "2001"}.Select(Function(s) text.IndexOf(s)).ToList()
        Assert.DoesNotContain(-1, order)
        Assert.Equal(order.OrderBy(Function(i) i), order)
    End Sub
End Class
