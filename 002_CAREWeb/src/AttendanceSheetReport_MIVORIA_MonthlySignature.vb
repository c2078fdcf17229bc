' Builds a monthly attendance signature sheet from data records. DataInitialize registers the
' calculated fields, and FetchData then fills them for each record from raw name, date and address
' fields. FetchData also reformats some fields in place and appends the due-date parameter to a
' "received by" label. ReportStart shows the slip-sheet header only when a parameter asks for it,
' and Detail_Format shades rows that have no service.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing
Imports System.Web.UI

Partial Public Class AttendanceSheetReport_MIVORIA_MonthlySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These fields must be registered here so that FetchData has somewhere to write its derived
    ''' values.
    ''' </summary>
    Private Sub AttendanceSheetReport_MIVORIA_MonthlySignature_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("AttendanceSheetMonth")
        Me.Fields.Add("AgencyCityStateZip") '*** AgencyCityStateZip(AgencyCity, AgencyState, AgencyZipCode) 
        Me.Fields.Add("ReceivedBy")
    End Sub
    Private Sub AttendanceSheetReport_MIVORIA_MonthlySignature_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The raw phone value is overwritten with its formatted text, so later code sees only the
        ' formatted form.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, FixNameFormats.FirstLast)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, FixNameFormats.FirstLast)
        ' Specialist name is built last-first, unlike the family and child names, which are
        ' first-last.
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, FixNameFormats.LastFirst)
        ' Joins the month name, a space and the year taken from CalendarDate.
        Me.Fields("AttendanceSheetMonth").Value = String.Format("{0} {1}", Me.Fields("FullMonthName").Value, DatePart(DateInterval.Year, Convert.ToDateTime(Me.Fields("CalendarDate").Value.ToString)).ToString)
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
        Dim parmDueDate As String = ""
        ' When the due date is missing or empty, the label ends with blank text.
        If (Me.Parameters("_DueDate").Value IsNot Nothing) And (Me.Parameters("_DueDate").Value <> "") Then
            parmDueDate = Convert.ToDateTime(Me.Parameters("_DueDate").Value.ToString).ToShortDateString
        End If
        Me.Fields("ReceivedBy").Value = "Must Be Received by: " & parmDueDate
    End Sub

    Private Sub AttendanceSheetReport_MIVORIA_MonthlySignature_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Header visibility follows the boolean slip-sheet parameter for the whole run.
        ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' White is set explicitly because the same Detail section is reused for every record, so a
        ' gray shade would otherwise carry over to later rows.
        If txtHasService.Value = 0 Then
            Me.Detail.BackColor = Color.FromArgb(192, 192, 192)
        Else
            Me.Detail.BackColor = Color.White
        End If
    End Sub

End Class
