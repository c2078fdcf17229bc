' Code-behind for an ActiveReports section report that prints a center-based attendance sheet.
' DataInitialize declares calculated fields, and FetchData fills them for each record from raw
' fields and the _DueDate parameter. FetchData also loads a logo from image bytes. ReportStart
' sets the provider header's visibility from _PrintSlipSheet. Detail_Format shades the day rows.
' The footer attaches a text subreport whose data comes from a stored procedure.
#Region "Imports statements"

Imports System.IO
Imports CAREWeb.AppFunctions
Imports CAREData.DatabaseUtilities
Imports log4net
Imports log4net.Config
#End Region

Partial Public Class AttendanceSheetReport_IxroTo_CenterBased


#Region "Event Handlers"

    ''' <summary>
    ''' These calculated fields must be declared here, before any records are fetched, so that
    ''' FetchData can assign their values for each record.
    ''' </summary>
    Private Sub AttendanceSheetReport_IxroTo_CenterBased_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        'Added formatted calculated fields
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("PaymentSpecialistName")
        Fields.Add("SpecialistName")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderAddress")
        Fields.Add("ReceivedBy")

    End Sub

    Private Sub AttendanceSheetReport_IxroTo_CenterBased_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'Format data
        Fields("AgencyPhone").Value = FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("PrimaryHomePhone").Value = FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("FamilyName").Value = FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("SpecialistName").Value = FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)
        Fields("AgencyCityStateZip").Value = FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' The address parts are joined with single spaces and no commas. Only the zip code goes
        ' through FormatField.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Fields("ProviderCity").Value & " " & FormatField(Fields("ProviderZipCode").Value, "ZipCode")

        'Get the date that the time sheet is due to be received
        Dim dueDate As String = ""
        ' The due date is formatted only when the parameter is set. Otherwise the label ends at
        ' "Must Be Received by: " with nothing after it.
        If (Parameters("_DueDate").Value IsNot Nothing And Parameters("_DueDate").Value <> "") Then
            dueDate = Convert.ToDateTime(Parameters("_DueDate").Value.ToString).ToShortDateString
        End If

        Fields("ReceivedBy").Value = "Must Be Received by: " & dueDate

        'Logo image file
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot System.DBNull.Value Then
            Dim bmp As System.Drawing.Image
            Dim bytBLOBData As Byte() = Fields("Image").Value

            ' A blob of one byte or less is ignored, and LogoImage keeps whatever image it already
            ' had.
            If (bytBLOBData.Length > 1) Then
                Dim stmBLOBData As New MemoryStream(bytBLOBData)
                bmp = System.Drawing.Image.FromStream(stmBLOBData)
                LogoImage.Image = bmp
            End If
        End If

    End Sub

    Private Sub AttendanceSheetReport_IxroTo_CenterBased_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The header shows or hides based on the _PrintSlipSheet parameter.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        'Shade holidays
        If txtHasService.Value = 0 Or IsHoliday(txtCalendarDate.Value) Then
            ' A day with no service, or one that IsHoliday flags, is shaded gray. Every other day
            ' is reset to white, because the section's color would otherwise carry over to the
            ' next row.
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            ' Dont shade other days
            Detail.BackColor = System.Drawing.Color.White
        End If

    End Sub

    ''' <summary>
    ''' Each time the footer formats, a new subreport is built and bound to the "TableName" member
    ''' of the dataset. That dataset comes from srptTimeSheet_Text, which is called with no
    ''' parameters.
    ''' </summary>
    Private Sub AttendanceSheetIDFooter_Format(sender As Object, e As EventArgs) Handles AttendanceSheetIDFooter.Format

        'Instantiate the subreport class.
        attendanceSheetTextSubreport = New AttendanceSheetReport_Text

        'Create DataSource for Text Items.
        attendanceSheetTextSubreport.DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptTimeSheet_Text", New List(Of SqlClient.SqlParameter)().ToArray)

        attendanceSheetTextSubreport.DataMember = "TableName"
        subText.Report = attendanceSheetTextSubreport  ' Set to instance of subreport class.

    End Sub

    Private Sub rpt_ReportEnd(ByVal sender As Object, ByVal e As EventArgs) Handles attendanceSheetTextSubreport.ReportEnd
    End Sub

#End Region

End Class
