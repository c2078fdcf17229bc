Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceFiscal_DORTANOR_Report_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub AttendanceFiscal_DORTANOR_Report_Detail_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'For CDNFS 8501 report series
        Select Case Me.Parameters("_ReportName").Value
            ' Any other report name leaves ReportTitle as the data supplied it.
            Case "8501"
                Me.Fields("ReportTitle").Value = "CDNFS 8501 DORTANOR Days of Enrollment Detail Listing"
            Case "9500"
                Me.Fields("ReportTitle").Value = "CDNFS 9500 Days of Enrollment Detail Listing"
        End Select

        ' These labels are rebuilt for every record from that record's group header values.
        Me.Fields("Group1_SubtotalLabel").Value = Me.Fields("Group1_Header").Value & " Subtotal:"
        Me.Fields("Group2_SubtotalLabel").Value = Me.Fields("Group2_Header").Value & " Subtotal:"
        Me.Fields("Group3_SubtotalLabel").Value = Me.Fields("Group3_Header").Value & " Subtotal:"

        Me.Fields("DataSourceHeader").Value = "Data Source: " & Me.Parameters("_DataSource").Value

        '08/06/2018 CDNFS-65: Apply rule set for determining semester and month end dates
        If DefaultIfEmpty(Me.Parameters("@criStartDate").Value, Nothing) IsNot Nothing Then
            Dim start_date As Date = Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString)
            Dim stop_date As Date

            If DefaultIfEmpty(Me.Parameters("@criStopDate").Value, Nothing) IsNot Nothing Then
                stop_date = Convert.ToDateTime(Me.Parameters(("@criStopDate")).Value.ToString)
            End If

            'Display start and top dates in the header
            Me.Fields("DateRange").Value = String.Format("{0} to {1}", start_date.ToShortDateString, If(stop_date = Date.MinValue, "", stop_date.ToShortDateString))

            '07/17/2018 CDNFS-45: Spring semester starts with P5, fall semester starts with P7
            Dim semester_end_date As Date = start_date
            ' Months 1 through 6 open a Spring semester on January 1 and later months open a Fall
            ' semester on July 1, so semester_end_date holds the semester's first day. For
            ' example, a start of 3/15/2024 gives "Spring 2024" and a start of 9/2/2024 gives
            ' "Fall 2024".
            If DatePart(DateInterval.Month, semester_end_date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <= 6 Then
                semester_end_date = DateSerial(DatePart(DateInterval.Year, semester_end_date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), 1, 1)
                Me.Fields("Semester").Value = "Spring " & DatePart(DateInterval.Year, semester_end_date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString
            Else
                semester_end_date = DateSerial(DatePart(DateInterval.Year, semester_end_date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), 7, 1)
                Me.Fields("Semester").Value = "Fall " & DatePart(DateInterval.Year, semester_end_date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString
            End If

            'Label months in each tabular column header on report
            Me.Fields("Month1End").Value = LastDayOfMonth(semester_end_date)
            ' Months are added to the 1st of a month, which never needs day clamping. For Fall
            ' 2024 the six columns end in July through December.
            Me.Fields("Month2End").Value = LastDayOfMonth(DateAdd(DateInterval.Month, 1, semester_end_date))
            Me.Fields("Month3End").Value = LastDayOfMonth(DateAdd(DateInterval.Month, 2, semester_end_date))
            Me.Fields("Month4End").Value = LastDayOfMonth(DateAdd(DateInterval.Month, 3, semester_end_date))
            Me.Fields("Month5End").Value = LastDayOfMonth(DateAdd(DateInterval.Month, 4, semester_end_date))
            Me.Fields("Month6End").Value = LastDayOfMonth(DateAdd(DateInterval.Month, 5, semester_end_date))
        End If

        'Initialize Month totals to 0 if they are null to avoid runtime errors
        Me.Fields("Month1").Value = DefaultIfEmpty(Me.Fields("Month1").Value, 0)
        Me.Fields("Month2").Value = DefaultIfEmpty(Me.Fields("Month2").Value, 0)
        Me.Fields("Month3").Value = DefaultIfEmpty(Me.Fields("Month3").Value, 0)
        Me.Fields("Month4").Value = DefaultIfEmpty(Me.Fields("Month4").Value, 0)
        Me.Fields("Month5").Value = DefaultIfEmpty(Me.Fields("Month5").Value, 0)
        Me.Fields("Month6").Value = DefaultIfEmpty(Me.Fields("Month6").Value, 0)

        ' This must follow the zero-fill above, or an empty month would break the sum. For
        ' example, 20+18+22+0+19+21 = 100.
        Me.Fields("CumulativeEnrollment").Value = Me.Fields("Month1").Value + Me.Fields("Month2").Value + Me.Fields("Month3").Value + Me.Fields("Month4").Value + Me.Fields("Month5").Value + Me.Fields("Month6").Value
        ' A missing factor makes adjusted days 0, not equal to cumulative enrollment. For example,
        ' 100 * 0.5 = 50.
        Me.Fields("AdjustedDaysOfEnrollment").Value = Me.Fields("CumulativeEnrollment").Value * DefaultIfEmpty(Me.Fields("AdjustmentFactor").Value, 0)

    End Sub

    Private Sub AttendanceFiscal_DORTANOR_Report_Detail_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        Me.txtFilterDataSource.Value = Me.Parameters("_DataSource").Value

        ' The TANF header shows only for the 9500 report over Enrollment data.
        Me.TANFHeader.Visible = Me.Parameters("_ReportName").Value = "9500" And Me.Parameters("_DataSource").Value = "Enrollment"

        '06/06/2018 Set visibility for Group3 based upon the GroupByClassroom parameter
        Dim visible As Boolean = (CStr(Me.Parameters("_GroupByClassroom").Value) = "1")
        Me.Group3_Header.Visible = visible
        Me.Group3_Footer.Visible = visible

        'Boolean value to tell user if the Special Needs column needs to be edited or deleted when the Group As Main option is used.
        Dim group_as_main As Boolean = Me.Parameters("_GroupAsMain").Value
        Me.lblSpecialNeeds.Visible = Not group_as_main

        '06/06/2018 I felt that it was best to default Summary to 0 if it is .Nothing. for the case in the main options to have parameters optional needs to be addressed.
        Dim summary As Boolean = Me.Parameters("_Summary").Value
        Dim show_criteria As Boolean = Me.Parameters("_ShowCriteria").Value

        Me.CriteriaHeader.Visible = show_criteria
        ' Summary mode hides the detail rows and also their column labels and boxes, so the
        ' headings do not stand over missing rows.
        Me.Detail.Visible = Not summary
        Me.lblChildName.Visible = Not summary
        Me.lblHours.Visible = Not summary
        Me.boxChildName.Visible = Not summary
        Me.boxHours.Visible = Not summary

        If Not CBool(Me.Parameters("_DisplayAdjustmentFactors").Value) Then
            HideAdjustmentFactorFields()
            ' This narrows the detail box to fit the layout once the factor columns are hidden.
            Me.boxDetailSection.Width = 8.25
        End If

    End Sub

    ''' <summary>
    ''' Any control in any section whose tag marks DisplayAdjustmentFactors as "1" is hidden. The
    ''' layout tags pick the controls, not this code.
    ''' </summary>
    Public Sub HideAdjustmentFactorFields()
        'All report sections
        For Each s In Me.Sections
            For Each c In s.Controls
                If GetTag(c.Tag, "DisplayAdjustmentFactors") = "1" Then
                    c.Visible = False
                End If
            Next
        Next
    End Sub

End Class
