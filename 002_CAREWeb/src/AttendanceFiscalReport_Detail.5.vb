' Fills computed fields of an enrollment detail section report and sets which sections and
' controls show, based on report parameters. When the report starts, parameters set the visibility
' of the TANF header, the classroom grouping, the criteria header, the detail rows and the
' adjustment-factor controls. For each fetched record, it derives the title, subtotal labels, date
' range and a six-month semester window. It then defaults the monthly values to zero, sums them
' and scales the sum by the adjustment factor.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceFiscalReport_Detail
    Inherits SectionReport

    Private Sub AttendanceFiscalReport_Detail_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Only "8501" and "9500" set a title; any other report name leaves ReportTitle as fetched.
        Select Case Parameters("_ReportName").Value
            Case "8501"
                Fields("ReportTitle").Value = "CDNFS 8501 Days of Enrollment Detail Listing"
            Case "9500"
                Fields("ReportTitle").Value = "CDNFS 9500 Days of Enrollment Detail Listing"
        End Select

        ' Each label appends text to its group header value, so a header "Room A" yields "Room A
        ' Subtotal:".
        Fields("Group1_SubtotalLabel").Value = Fields("Group1_Header").Value & " Subtotal:"
        Fields("Group2_SubtotalLabel").Value = Fields("Group2_Header").Value & " Subtotal:"
        Fields("Group3_SubtotalLabel").Value = Fields("Group3_Header").Value & " Subtotal:"
        Fields("DataSourceHeader").Value = "Data Source: " & Parameters("_DataSource").Value

        Dim startDate As Date
        Dim stopDate As Date

        'adjust period to align with 6 consecutive months
        If Utilities.DefaultIfEmpty(Parameters("@criStartDate").Value, Nothing) IsNot Nothing Then
            ' The stop date is read only when a start date exists; with no start date, DateRange,
            ' Semester and the MonthNEnd fields are left untouched here.
            startDate = Convert.ToDateTime(Parameters("@criStartDate").Value.ToString())
            If Utilities.DefaultIfEmpty(Parameters("@criStopDate").Value, Nothing) IsNot Nothing Then
                stopDate = Convert.ToDateTime(Parameters("@criStopDate").Value.ToString())
                Fields("DateRange").Value = String.Format("{0} to {1}", startDate.ToShortDateString, stopDate.ToShortDateString)
            Else
                Fields("DateRange").Value = startDate.ToShortDateString
            End If

            Dim startMonth As Date = startDate
            ' Start months January through June map to a window beginning January 1, and July
            ' through December to July 1; a start of 3/15/2023 gives "Spring 2023" with month ends
            ' 1/31 through 6/30.
            If DatePart(DateInterval.Month, startMonth) < 7 Then
                'semester 1: spring
                startMonth = DateSerial(DatePart(DateInterval.Year, startMonth), 1, 1)
                Fields("Semester").Value = "Spring " & DatePart(DateInterval.Year, startMonth).ToString()
            Else
                'semester 2: fall
                startMonth = DateSerial(DatePart(DateInterval.Year, startMonth), 7, 1)
                Fields("Semester").Value = "Fall " & DatePart(DateInterval.Year, startMonth).ToString()

            End If

            ' Each month end is LastDayOfMonth of the window start plus 0 to 5 months, so the six
            ' fields cover six consecutive months.
            Fields("Month1End").Value = Utilities.LastDayOfMonth(startMonth)
            Fields("Month2End").Value = Utilities.LastDayOfMonth(DateAdd(DateInterval.Month, 1, startMonth))
            Fields("Month3End").Value = Utilities.LastDayOfMonth(DateAdd(DateInterval.Month, 2, startMonth))
            Fields("Month4End").Value = Utilities.LastDayOfMonth(DateAdd(DateInterval.Month, 3, startMonth))
            Fields("Month5End").Value = Utilities.LastDayOfMonth(DateAdd(DateInterval.Month, 4, startMonth))
            Fields("Month6End").Value = Utilities.LastDayOfMonth(DateAdd(DateInterval.Month, 5, startMonth))

        End If

        ' Empty monthly values become 0 so the sum below adds numbers instead of blanks.
        Fields("Month1").Value = Utilities.DefaultIfEmpty(Fields("Month1").Value, 0)
        Fields("Month2").Value = Utilities.DefaultIfEmpty(Fields("Month2").Value, 0)
        Fields("Month3").Value = Utilities.DefaultIfEmpty(Fields("Month3").Value, 0)
        Fields("Month4").Value = Utilities.DefaultIfEmpty(Fields("Month4").Value, 0)
        Fields("Month5").Value = Utilities.DefaultIfEmpty(Fields("Month5").Value, 0)
        Fields("Month6").Value = Utilities.DefaultIfEmpty(Fields("Month6").Value, 0)
        ' Months 20, 18, 0, 22, 21 and 19 sum to 100; with an adjustment factor of 1.5 the
        ' adjusted days are 150, and a missing factor gives 0.
        Fields("CumulativeEnrollment").Value = Fields("Month1").Value + Fields("Month2").Value + Fields("Month3").Value + Fields("Month4").Value + Fields("Month5").Value + Fields("Month6").Value
        Fields("AdjustedDaysOfEnrollment").Value = Fields("CumulativeEnrollment").Value * Utilities.DefaultIfEmpty(Fields("AdjustmentFactor").Value, 0)

    End Sub

    Private Sub AttendanceFiscalReport_Detail_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        txtFilterDataSource.Value = Parameters("_DataSource").Value
        ' The TANF header shows only for report 9500 run against the "Enrollment" data source.
        TANFHeader.Visible = (CStr(Parameters("_ReportName").Value) = "9500" And CStr(Parameters("_DataSource").Value) = "Enrollment")
        Dim byClassroom As Boolean = (CStr(Parameters("_GroupByClassroom").Value) = "1")
        Group3_Header.Visible = byClassroom
        Group3_Footer.Visible = byClassroom

        Dim main As Boolean = Parameters("_GroupAsMain").Value
        lblSpecialNeeds.Visible = Not (main)
        Dim summaryOnly As Boolean = Parameters("_Summary").Value
        Dim displayCriteria As Boolean = Parameters("_ShowCriteria").Value
        CriteriaHeader.Visible = displayCriteria
        ' Summary mode hides the detail section together with the child name and hours labels and
        ' boxes.
        Detail.Visible = Not (summaryOnly)
        lblChildName.Visible = Not (summaryOnly)
        lblHours.Visible = Not (summaryOnly)
        boxChildName.Visible = Not (summaryOnly)
        boxHours.Visible = Not (summaryOnly)

        'hide adjustment factor fields
        Dim showAdjustments As Boolean = CBool(Parameters("_DisplayAdjustmentFactors").Value)
        If Not showAdjustments Then
            HideAdjustmentFactorFields()
            ' The detail box is narrowed to 8.25 only after the tagged adjustment controls are
            ' hidden.
            boxDetailSection.Width = 8.25
        End If

    End Sub

    Public Sub HideAdjustmentFactorFields()

        ' Walks every section's controls and hides each one whose tag value for
        ' "DisplayAdjustmentFactors" is "1"; late binding on Object reaches Controls, Tag and
        ' Visible without casts.
        For Each s As Object In Sections
            For Each ctrl As Object In s.Controls
                If Utilities.GetTag(ctrl.Tag, "DisplayAdjustmentFactors") = "1" Then
                    ctrl.Visible = False
                End If
            Next
        Next

    End Sub

End Class
