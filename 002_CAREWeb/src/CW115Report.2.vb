' Part of a section report that declares a group header and footer and a page-number control, and
' registers the report's named data fields when data initialization starts.
Partial Public Class CW115Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' ActiveReports raises DataInitialize before any records are read, so these field names exist
    ''' before controls or code look them up by name.
    ''' </summary>
    Private Sub CW115Report_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CountyName")
        Fields.Add("ContactPerson")
        Fields.Add("Title")
        Fields.Add("PhoneNumber")
        Fields.Add("Extension")
        Fields.Add("EMail")
        Fields.Add("FaxNumber")
        Fields.Add("DateCompleted")
        Fields.Add("ReportSubtitle")
        Fields.Add("ReportFooterDescription")
        Fields.Add("ReportMonthYear")
        Fields.Add("Initial")
        Fields.Add("Revised")
    End Sub

End Class
