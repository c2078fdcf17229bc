' Builds a printed attendance sheet through ActiveReports event handlers. DataInitialize registers
' the calculated fields, and FetchData fills them for each record from raw columns and the
' _DueDate parameter, loading a logo from image bytes when there are any. ReportStart sets the
' provider header's visibility from _PrintSlipSheet, and each detail row is shaded gray when it
' has no service or its date is a holiday. Each time the group footer formats, it builds a fresh
' text subreport from a stored procedure.
Imports System.IO
Imports GrapeCity.ActiveReports
Imports System.Data.SqlClient

Public Class AttendanceSheetReport_RENLATIX
    ''' <summary>
    ''' WithEvents lets rpt_ReportEnd receive events from whichever subreport instance is currently
    ''' assigned here.
    ''' </summary>
    Private WithEvents attendanceSheetTextSubreport As GrapeCity.ActiveReports.SectionReport

    Private Sub AttendanceSheetReport_RENLATIX_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' Fields added here are the calculated ones that FetchData assigns, while the other fields
        ' it reads come from the bound data.
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("PaymentSpecialistName") 'v.1.2.1
        Fields.Add("SpecialistName") '*v.1.2.0
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderAddress")
        Fields.Add("ReceivedBy")
    End Sub

    Private Sub AttendanceSheetReport_RENLATIX_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        'Format Phone numbers
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)

        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value)

        'City - state - zip
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value)

        ' The parts are joined by single spaces, so an empty part still adds its separator, and
        ' only the zip code goes through FormatField.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Fields("ProviderCity").Value & " " & Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")

        ' The date stays empty when _DueDate is missing or blank, so the label then prints with no
        ' date.
        Dim receivedByDate As String = ""
        If Parameters("_DueDate").Value IsNot Nothing And Parameters("_DueDate").Value <> "" Then
            receivedByDate = Convert.ToDateTime(Parameters("_DueDate").Value.ToString()).ToShortDateString
        End If
        Fields("ReceivedBy").Value = "Must Be Received by: " & receivedByDate

        'Graphic image
        If Fields("Image") IsNot Nothing Then
            If Fields("Image").Value IsNot DBNull.Value Then
                Dim bytes As Byte() = Fields("Image").Value
                Dim logoImg As System.Drawing.Image
                ' Arrays of zero or one byte are skipped, which leaves LogoImage unchanged.
                If bytes.Length > 1 Then
                    logoImg = System.Drawing.Image.FromStream(New MemoryStream(bytes))
                    LogoImage.Image = logoImg
                End If
            End If
        End If
    End Sub

    Private Sub AttendanceSheetReport_RENLATIX_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' The parameter value is assigned directly and converted to Boolean.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    'Mark day of week for holiday
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A row with txtHasService 0 is gray even on a non-holiday, and a holiday is gray even
        ' when it has service.
        If txtHasService.Value = 0 Or Utilities.IsHoliday(txtCalendarDate.Value) Then
            Me.Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Me.Detail.BackColor = System.Drawing.Color.White
        End If
    End Sub

    'col 1 (left Column) Must have all the subsequent rows in order to snap to the footer of the report
    'col 2 allways is dependant on col 1, therefore, col 2 can float up to where it renders the last record in col 1
    Private Sub AttendanceSheetIDFooter_Format(sender As Object, e As EventArgs) Handles AttendanceSheetIDFooter.Format
        attendanceSheetTextSubreport = New AttendanceSheetReport_Text()
        Dim paramList As New List(Of SqlParameter)
        ' The procedure is called with an empty parameter list.
        attendanceSheetTextSubreport.DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptTimeSheet_Text", paramList.ToArray)
        'TableName - as set in the Stored Procedure "srptTimeSheet_Text" (select top 0 right(pad...)...)
        attendanceSheetTextSubreport.DataMember = "TableName"
        subText.Report = attendanceSheetTextSubreport
    End Sub

    ''' <summary>
    ''' The subreport's ReportEnd is handled here, but the body is empty.
    ''' </summary>
    Private Sub rpt_ReportEnd(sender As Object, e As EventArgs) Handles attendanceSheetTextSubreport.ReportEnd
    End Sub

End Class
