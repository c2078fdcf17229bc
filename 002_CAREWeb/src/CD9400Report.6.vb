' A section report that adds five computed fields to each record. DataInitialize registers the
' fields "Agency", "Site", "Month", "ChildName" and "TotalAmountReceived". FetchData then fills
' them for every fetched row from report parameters and from the raw fields FirstName, LastName
' and AmountReceived1 to AmountReceived6. The fields must exist before FetchData assigns them, so
' the two handlers depend on the engine raising DataInitialize first. ReportStart clears the
' printer name before the report runs.
Partial Public Class CD9400Report
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These text boxes are named by weekday plus a number from 2 to 6 and are declared WithEvents,
    ''' so their events can be handled through Handles clauses.
    ''' </summary>
    Private WithEvents txtSat2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSun3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMon3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTue3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWed3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtThu3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFri3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSat3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSun4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMon4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTue4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWed4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtThu4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFri4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSat4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSun5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMon5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTue5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWed5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtThu5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFri5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSat5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSun6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMon6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTue6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWed6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtThu6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFri6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSat6 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registering these names here makes them bindable like data fields, although no data column
    ''' supplies them.
    ''' </summary>
    Private Sub CD9400Report_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("Agency")
        Fields.Add("Site")
        Fields.Add("Month")
        Fields.Add("ChildName")
        Fields.Add("TotalAmountReceived")
    End Sub

    Private Sub CD9400Report_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The agency and site come from parameters, so every row gets the same values.
        Fields("Agency").Value = Parameters("_Agency").Value
        Fields("Site").Value = Parameters("_Site").Value
        ' The parameter is turned into text and reparsed with Convert.ToDateTime, which throws if
        ' the text is not a date. Only the month number is kept, and MonthName with False gives
        ' the full name, so month 3 becomes "March".
        Fields("Month").Value = MonthName(DatePart(DateInterval.Month, Convert.ToDateTime(Parameters("@criStartDate").Value.ToString)), False)
        Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 0)
        ' Each of the six amounts goes through Utilities.Nz with 0 as the second argument before
        ' adding. For example, amounts of 10 and 5 with the other four at 0 give a total of 15.
        Fields("TotalAmountReceived").Value = Utilities.Nz(Fields("AmountReceived1").Value, 0) + Utilities.Nz(Fields("AmountReceived2").Value, 0) + Utilities.Nz(Fields("AmountReceived3").Value, 0) + Utilities.Nz(Fields("AmountReceived4").Value, 0) + Utilities.Nz(Fields("AmountReceived5").Value, 0) + Utilities.Nz(Fields("AmountReceived6").Value, 0)
    End Sub

    Private Sub CD9400Report_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'wasn't present in classic but added to keep preview below 100% zoom
        Document.Printer.PrinterName = ""
    End Sub

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format
    End Sub
End Class
