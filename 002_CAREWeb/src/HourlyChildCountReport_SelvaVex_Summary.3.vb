' Drives the event handlers of a section report's layout. When a type group header is formatted,
' it shows either the children labels or the teacher labels, depending on txtTypeID. When a
' provider footer is formatted, it fills twenty-two difference boxes. Each one is a column's
' maximum-enrollment box in the provider footer minus the matching total box read from the type
' group footer, so the provider footer uses whatever totals the type footer's boxes hold at that
' moment. At the start of each page it clears the printer name on the report document.
Partial Public Class HourlyChildCountReport_SelvaVex_Summary
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The maximum-enrollment boxes are looked up by name in ProviderIDFooter_Format, so their
    ''' names must keep the numeric suffix that matches the column index used there.
    ''' </summary>
    Private WithEvents txtMaximumEnrollment9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each difference box receives maximum minus total for the column with the same suffix, found
    ''' by composed name, so renaming one breaks that lookup.
    ''' </summary>
    Private WithEvents txtDifference0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label426 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label433 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents DayDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DayDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' A txtTypeID value of 0 shows the three children labels and hides the three teacher labels,
    ''' and every other value does the reverse, so exactly one of the two sets is visible in each
    ''' type header.
    ''' </summary>
    Private Sub TypeIDHeader_Format(sender As Object, e As EventArgs) Handles TypeIDHeader.Format
        If txtTypeID.Value = 0 Then
            'Children

            lblChildName.Visible = True
            lblChildren.Visible = True
            lblHourlyChildrenEnrolled.Visible = True

            lblTeacher.Visible = False
            lblTeacherName.Visible = False
            lblTeachersEnrolled.Visible = False

        Else
            'Teachers

            lblChildName.Visible = False
            lblChildren.Visible = False
            lblHourlyChildrenEnrolled.Visible = False

            lblTeacher.Visible = True
            lblTeacherName.Visible = True
            lblTeachersEnrolled.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' The totals come from the tot boxes in TypeIDFooter rather than from this section, so the
    ''' result reflects whatever values those boxes hold when this provider footer is formatted.
    ''' </summary>
    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format
        ' Indexes 0 through 21 give 22 columns. For i = 3 the lookups are txtDifference3, tot3 and
        ' txtMaximumEnrollment3, so all three sets of controls must cover the same suffix range.
        For i As Integer = 0 To 21
            ' Each control is fetched by its composed name and cast with DirectCast, so a control
            ' of another type under that name fails the cast instead of being skipped.
            Dim references = DirectCast(ProviderIDFooter.Controls($"txtDifference{i}"), GrapeCity.ActiveReports.SectionReportModel.TextBox)
            Dim totals = DirectCast(TypeIDFooter.Controls($"tot{i}"), GrapeCity.ActiveReports.SectionReportModel.TextBox)
            Dim maximumEnrollment = DirectCast(ProviderIDFooter.Controls($"txtMaximumEnrollment{i}"), GrapeCity.ActiveReports.SectionReportModel.TextBox)
            ' The difference keeps its sign. With a maximum of 15, a total of 12 shows 3 and a
            ' total of 18 shows -3.
            references.Value = maximumEnrollment.Value - totals.Value
        Next
    End Sub
    Private Sub HourlyChildCountReport_SelvaVex_Summary_PageStart(sender As Object, e As EventArgs) Handles Me.PageStart
        ' Set the printer name to empty to force the default printer so that the user can select the printer from print settings dialog
        Document.Printer.PrinterName = ""
    End Sub
End Class
