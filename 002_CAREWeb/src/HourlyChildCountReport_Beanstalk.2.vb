' Holds part of a sectioned hourly child count report: twenty-one total text boxes, a label, four
' group header and footer pairs, and three report event handlers. DataInitialize adds a calculated
' EnrollmentDifference field once, before any rows are read. FetchData then runs for each row. It
' passes every underscore-prefixed field through Utilities.ReplaceValue and sets
' EnrollmentDifference from MaximumEnrollment and ChildCount. ReportStart clears the printer name
' when the report begins.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class HourlyChildCountReport_Beanstalk
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The total boxes, numbered 4 through 24, are declared WithEvents so Handles clauses can
    ''' attach to their events.
    ''' </summary>
    Private WithEvents txtTotal4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label530 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each grouping level has a matching header and footer pair: calendar date, provider name,
    ''' class name and day date.
    ''' </summary>
    Private WithEvents CalendarDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CalendarDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DayDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DayDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' The added field has no source column, so its only value for a row is the one FetchData
    ''' assigns.
    ''' </summary>
    Private Sub HourlyChildCountReport_Beanstalk_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("EnrollmentDifference")
    End Sub

    ''' <summary>
    ''' Runs once per row after its source values are loaded, so the values set here are what bound
    ''' controls show for that row.
    ''' </summary>
    Private Sub HourlyChildCountReport_Beanstalk_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Fields is cast to CollectionBase so For Each can walk it; each item is late-bound, so
        ' Name and Value are resolved at run time.
        For Each field In CType(Me.Fields, System.Collections.CollectionBase)
            ' Only names starting with an underscore match; ChildCount, MaximumEnrollment and
            ' EnrollmentDifference keep their fetched or computed values.
            If Left(field.Name, 1) = "_" Then
                ' The result is written back by name through the Fields indexer, replacing that
                ' field's value for the current row.
                Me.Fields(field.Name).Value = Utilities.ReplaceValue(field.Value, "", Nothing)
            End If
        Next

        ' The difference keeps its sign: ChildCount 12 with MaximumEnrollment 15 gives 3, and
        ' ChildCount 18 gives -3. This must run after the loop above, because ChildCount
        ' and MaximumEnrollment are read from the same Fields collection.
        Me.Fields("EnrollmentDifference").Value = Me.Fields("MaximumEnrollment").Value - Me.Fields("ChildCount").Value
    End Sub

    Private Sub HourlyChildCountReport_Beanstalk_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Set once at report start, before any page is rendered.
        Me.Document.Printer.PrinterName = ""
    End Sub

End Class
