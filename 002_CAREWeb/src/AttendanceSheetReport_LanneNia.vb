' Builds a day-by-day attendance sheet for one family and provider. DataInitialize registers extra
' calculated fields, and FetchData fills them for each record from raw source fields and report
' parameters. ReportStart shows or hides the provider header from a parameter, and Detail_Format
' shades each day row by its service flag. DataInitialize must run before FetchData so the fields
' it adds exist when FetchData assigns them.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_LanneNia
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line647 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line648 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line649 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label650 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label651 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label652 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label653 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label654 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label658 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label659 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label660 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line661 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line662 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line663 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line664 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box665 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label666 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box667 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label669 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Its value is read in Detail_Format to pick the row shading.
    ''' </summary>
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line629 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line631 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line632 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box588 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label589 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label592 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    ''' <summary>
    ''' Each added field is a calculated field whose value is set only in FetchData. Fields read but
    ''' not added here, such as AgencyPhone or CalendarDate, must come from the data source.
    ''' </summary>
    Private Sub AttendanceSheetReport_LanneNia_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("PaymentSpecialistName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ReceivedBy")
        Me.Fields.Add("ProviderAddress")
    End Sub

    ''' <summary>
    ''' Runs once per record. AgencyPhone, ProviderPhone and ProviderZipCode are overwritten in
    ''' place with their formatted values, so later reads see the formatted text.
    ''' </summary>
    Private Sub AttendanceSheetReport_LanneNia_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")

        ' The family and child names pass eLastName and the specialist names pass eNone, so the
        ' two pairs come out in different name layouts from the same helper.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, Utilities.eNamePart.eLastName)

        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, Utilities.eNamePart.eLastName)

        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, Utilities.eNamePart.eNone)

        Me.Fields("PaymentSpecialistName").Value = Utilities.FixName(Me.Fields("AccountantFirstName").Value, Me.Fields("AccountantLastName").Value, Utilities.eNamePart.eNone)

        ' CalendarDate must convert with CDate, or the fetch throws. For example, a date on the
        ' 15th of any month gives DayOfMonth 15.
        Me.Fields("DayOfMonth").Value = DatePart(DateInterval.Day, CDate(Me.Fields("CalendarDate").Value))

        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)

        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
        ' Joins the parts with single spaces, so an empty ProviderAddress2 leaves two spaces in a
        ' row. The zip code passed to FormatField here is the value already formatted on the line
        ' above.
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value & " " & Me.Fields("ProviderCity").Value & " " & Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")

        Dim vMustReceived As String = ""
        ' If _DueDate is missing or empty, vMustReceived stays empty and the label ends right
        ' after the colon.
        If (Me.Parameters("_DueDate").Value IsNot Nothing And Me.Parameters("_DueDate").Value <> "") Then
            ' The parameter is parsed as text, and the date is printed in the current culture's
            ' short date format.
            vMustReceived = Convert.ToDateTime(Me.Parameters("_DueDate").Value.ToString()).ToShortDateString()
        End If
        ' The prefix text is always written, even when no due date was given.
        Me.Fields("ReceivedBy").Value = "Must Be Received by: " & vMustReceived

    End Sub

    Private Sub AttendanceSheetReport_LanneNia_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The provider header prints only when _PrintSlipSheet converts to True. A value that
        ' CBool cannot convert throws before any data is fetched.
        ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' A zero flag marks a day without service and grays the row.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            ' The color is set back to white on each other row because BackColor stays on the
            ' section once set, so a gray row would otherwise tint every row after it.
            Detail.BackColor = Color.White
        End If

    End Sub

    Private Sub ProviderIDHeader_Format(sender As Object, e As EventArgs) Handles ProviderIDHeader.Format

    End Sub
End Class
