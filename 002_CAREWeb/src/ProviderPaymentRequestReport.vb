' Defines an ActiveReports section report that nests groups by provider, child last name, child
' first name, schedule ID and start date, each level with a paired header and footer section. As
' each row is fetched, the phone and case number fields are reformatted before they print, and the
' document's printer name is reset when the report starts.
Partial Public Class ProviderPaymentRequestReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declaring these WithEvents lets their events be handled with Handles clauses.
    ''' </summary>
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents StartDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents StartDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

#Region "Report Events"

    ''' <summary>
    ''' FetchData runs for each data row before it is bound, so the reformatted values overwrite the
    ''' raw field values that the controls display.
    ''' </summary>
    Private Sub ProviderPaymentRequestReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("CaseNumber").Value = Utilities.FormatField(Fields("CaseNumber").Value, "FamilyCaseNumber")
    End Sub

    ''' <summary>
    ''' ReportStart fires before any section is processed, so this printer setting holds for the
    ''' whole document.
    ''' </summary>
    Private Sub ProviderPaymentRequestReport_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.Document.Printer.PrinterName = ""
    End Sub

#End Region

End Class
