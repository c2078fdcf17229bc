' Builds a monthly attendance sheet by adding computed fields to a section report and filling them
' from each fetched record. DataInitialize registers the computed field names, and FetchData fills
' them per record, sets the checkbox fills and loads the logo. Detail_Format shades each day row.
' ReportStart uses the _PrintSlipSheet parameter to decide whether the provider header prints. The
' controls are reused for every record, so FetchData and Detail_Format set both states of each
' property they change.
Imports System.Data.SqlClient
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.SectionReportModel


Partial Public Class AttendanceSheetReport_TALREVAN_Bridge
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents lblHoliday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents chkVariable As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents chkPremiumRate As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registers the computed fields that FetchData writes, so they exist before the first record
    ''' is fetched.
    ''' </summary>
    Private Sub AttendanceSheetReport_Bananas_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("DayOfMonth")
        Fields.Add("DayOfMonthName")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("AgencyUse")
        Fields.Add("ProviderPhoneFormatted")
        Fields.Add("ProviderNameFormatted")
        Fields.Add("ProviderAddress")
        Fields.Add("ReportMonth")
    End Sub

    Private Sub AttendanceSheetReport_Bananas_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("FamilyPhone").Value = Utilities.FormatField(Fields("FamilyPhone").Value, "PhoneNumber")
        ' Family and child names get the record ID appended in parentheses, so each line can be
        ' matched back to its record.
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2) + " (" + Fields("FamilyID").Value.ToString + ")"
        Fields("ProviderPhoneFormatted").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        Fields("ProviderNameFormatted").Value = Fields("ProviderName").Value + " (" + Fields("ProviderID").Value.ToString + " )"
        Fields("ProviderZipCode").Value = Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2) + " (" + Fields("ChildID").Value.ToString + " )"
        ' Month and day are written without leading zeros, so March 5 gives "3/5".
        Fields("DayOfMonth").Value = (DatePart(DateInterval.Month, Fields("CalendarDate").Value)).ToString + "/" + (DatePart(DateInterval.Day, Fields("CalendarDate").Value)).ToString
        Fields("ReportMonth").Value = MonthName(Fields("ReportMonthPart").Value, False)
        ' Keeps the first three letters of the weekday name, so Wednesday becomes "Wed".
        Fields("DayOfMonthName").Value = Left(Convert.ToDateTime(Fields("CalendarDate").Value.ToString).DayOfWeek.ToString, 3)
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' When the agency name is missing, the banner is left blank.
        If Fields("AgencyName").Value IsNot DBNull.Value Then
            Fields("AgencyUse").Value = "FOR " & UCase(Fields("AgencyName").Value) & " USE ONLY"
        Else
            Fields("AgencyUse").Value = ""
        End If

        ' Each missing address part is replaced by a single space before the parts are joined.
        Fields("ProviderAddress").Value = Utilities.DefaultIfEmpty(Fields("ProviderAddress1").Value, " ") & " " & Utilities.DefaultIfEmpty(Fields("ProviderAddress2").Value, " ") & " " & Utilities.DefaultIfEmpty(Fields("CityStateZip").Value, " ")

        ' A fill is set in both branches so that a black fill from an earlier record does not
        ' carry over.
        If CBool(Fields("Variable").Value) Then
            chkVariable.BackColor = Color.Black
        Else
            chkVariable.BackColor = Color.Transparent
        End If

        If Fields("Premium").Value = True Then
            chkPremiumRate.BackColor = Color.Black
        Else
            chkPremiumRate.BackColor = Color.Transparent
        End If

        ' Clearing the image first keeps one record's logo from showing on a later record that has
        ' no image.
        LogoImage.Image = Nothing
        If Me.Fields("Image") IsNot Nothing AndAlso Me.Fields("Image").Value IsNot DBNull.Value Then
            Dim Image As Image
            Dim mybytes = CType(Me.Fields("Image").Value, Byte())
            ' A byte array of zero or one byte is not decoded; LogoImage then stays empty.
            If mybytes.Length > 1 Then
                Image = Image.FromStream(New System.IO.MemoryStream(mybytes))
                LogoImage.Image = Image
            End If
        End If


    End Sub

    Private Sub AttendanceSheetReport_Bananas_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter is read once when the report starts, so the header's visibility holds for
        ' the whole run.
        Me.ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)
    End Sub

    ''' <summary>
    ''' A day row with a service gets a light gray fill and shows the holiday label; any other row
    ''' is reset to white and the label is hidden.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If txtHasService.Value = True Then
            shadingBox.BackColor = Color.LightGray
            lblHoliday.Visible = True
        Else
            shadingBox.BackColor = Color.White
            lblHoliday.Visible = False
        End If
    End Sub

End Class
