' Builds an ActiveReports section report whose rows are shaded by whether a service occurred.
' DataInitialize registers calculated fields before any data is read. FetchData then fills them
' for each record from raw source columns: formatted names, a month-and-year heading and joined
' address lines. ReportStart shows or hides a header section from a report parameter, and
' Detail_Format sets each detail row's background from the value bound to txtHasService.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing

Partial Public Class AttendanceSheetReport_SyneTor2
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label494 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text495 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line498 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line499 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line500 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text581 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line583 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text587 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line606 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line620 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text680 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label698 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text699 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text579 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Its value decides the background colour of each detail row in Detail_Format.
    ''' </summary>
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box665 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label633 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label677 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label678 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label691 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label694 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label695 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Box682 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Fires once before records are read, so the calculated fields exist in the Fields collection
    ''' by the time FetchData looks them up by name. A name added here must match the one FetchData
    ''' assigns, character for character.
    ''' </summary>
    Private Sub AttendanceSheetReport_SyneTor2_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("AttendanceSheetMonth")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")

    End Sub

    Private Sub AttendanceSheetReport_SyneTor2_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' FixName receives the first and last name columns plus a mode argument. Family and child
        ' names share mode 2 and the specialist uses mode 0, so a change to one call's mode leaves
        ' the other names untouched.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
        ' Joins the FullMonthName column with the year of CalendarDate; for example "March" and
        ' "3/15/2024" give "March 2024". The date text is parsed with Convert.ToDateTime under the
        ' current culture, and a CalendarDate of Nothing throws when ToString is called on it.
        Me.Fields("AttendanceSheetMonth").Value = String.Format("{0} {1}", Me.Fields("FullMonthName").Value, DatePart(DateInterval.Year, Convert.ToDateTime(Me.Fields("CalendarDate").Value.ToString)).ToString)


        ' The two address lines are joined by one space, so an empty second line leaves a trailing
        ' space, e.g. "12 Elm St ".
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        ' There is no space after the comma: "Springfield", "IL" and "62701" give "Springfield,IL
        ' 62701".
        Me.Fields("ProviderCityStateZip").Value = Me.Fields("ProviderCity").Value & "," & Me.Fields("ProviderState").Value & " " & Me.Fields("ProviderZipCode").Value

    End Sub

    ''' <summary>
    ''' Runs once before data processing, so the header's visibility is fixed for the whole report.
    ''' The parameter value is assigned straight to the Boolean Visible property, which relies on
    ''' implicit conversion; a value such as "True" converts, but one that is not a Boolean throws.
    ''' </summary>
    Private Sub AttendanceSheetReport_SyneTor2_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

    ''' <summary>
    ''' Runs for each detail row before it is rendered.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A value of 0 marks the row as having no service and greys it out.
        If txtHasService.Value = 0 Then
            Me.Detail.BackColor = Color.LightGray
        Else
            ' The white branch is needed because the same Detail section is formatted for every
            ' row, so without this reset a grey background would carry over to all later rows.
            Me.Detail.BackColor = Color.White
        End If


    End Sub
End Class
