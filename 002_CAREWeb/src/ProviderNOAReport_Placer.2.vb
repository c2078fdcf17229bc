' Computes and formats per-record fields for a provider NOA section report and controls which
' repeated labels and values print. DataInitialize registers extra fields first, so that FetchData
' can fill them for each record. FetchData joins the address parts, formats the phone numbers,
' stamps the print date and loads the logo from stored bytes. The detail Format handler compares
' each weekday with the value kept from the previous row and hides repeats. The provider header
' Format handler hides each rate heading when its rate type is blank.
Imports System.IO

Partial Public Class ProviderNOAReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport




    ''' <summary>
    ''' Shows a weekday only when it differs from the previous detail row, so rows Mon, Mon, Tue
    ''' print Mon, blank, Tue. Null and empty values both become "", so consecutive blank days are
    ''' treated as a repeat.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format

        'Set weekday
        If Utilities.DefaultIfEmpty(Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            Me.txtRegularWeekDay.Visible = False
        Else
            Me.txtRegularWeekDay.Visible = True
        End If
        ' The stored value must be updated after the comparison above. If it were updated before,
        ' every row would match itself and each weekday would be hidden.
        regularWeekdayValue = Utilities.DefaultIfEmpty(Fields("RegularWeekDay").Value, "")

        'Set weekday
        If Utilities.DefaultIfEmpty(Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            Me.txtVacationWeekDay.Visible = False
        Else
            Me.txtVacationWeekDay.Visible = True
        End If
        vacationWeekdayValue = Utilities.DefaultIfEmpty(Fields("VacationWeekDay").Value, "")

    End Sub

    ''' <summary>
    ''' These fields are not in the data source, so they are added here before any FetchData call
    ''' assigns them values.
    ''' </summary>
    Private Sub ProviderNOAReport_Placer_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        'Add fields not already in the report

        'for subreport
        Fields.Add("AgencyCityStateZip")

        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")

        Fields.Add("SpecialistPhoneNumber")
        Fields.Add("PrintDate")

    End Sub

    ''' <summary>
    ''' Runs once per record, before that record's sections are formatted, so the values set here
    ''' are available to the text boxes bound to them.
    ''' </summary>
    Private Sub ProviderNOAReport_Placer_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' Always inserts a space, so a blank second address line leaves a trailing space.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value
        ' The trailing False is passed through to Utilities.FixCityStateZip unchanged, and its
        ' effect depends on that helper.
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' Date.Today has no time part, so every record printed on the same day gets the same date.
        Fields("PrintDate").Value = Date.Today

        ' Overwrites the source field with its formatted text. The reformatting happens again on
        ' each fetch, and it operates on that record's raw value.
        Fields("AgencyFaxNumber").Value = Utilities.FormatField(Fields("AgencyFaxNumber").Value, "PhoneNumber")
        Fields("PlacerAgencyPhone").Value = Utilities.FormatField(Fields("PlacerAgencyPhone").Value, "PhoneNumber")
        ' Reads the raw SpecialistPhone field and writes the result to the added
        ' SpecialistPhoneNumber field, leaving the source value unchanged.
        Fields("SpecialistPhoneNumber").Value = Utilities.FormatField(Fields("SpecialistPhone").Value, "PhoneNumber")

        ' Goes on only when an Image field exists and holds a non-DBNull value, so a record with
        ' no logo skips decoding.
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value AndAlso Fields("Image") IsNot DBNull.Value Then
            Dim b As Byte() = CType(Fields("Image").Value, Byte())
            Dim image As System.Drawing.Image
            ' Arrays of zero or one byte are skipped. In that case LogoImage keeps whatever image
            ' an earlier record set.
            If b.Length > 1 Then
                ' The MemoryStream is not disposed because a GDI+ image built from a stream needs
                ' that stream to stay open for the image's lifetime.
                image = System.Drawing.Image.FromStream(New MemoryStream(b))
                LogoImage.Image = image
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each rate heading prints only when its rate type text is non-empty and the matching text box
    ''' is visible. For example, "Hourly" in a hidden txtRegRateType still hides lblRegularRates.
    ''' </summary>
    Private Sub ProviderIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderIDHeader.Format

        If Utilities.DefaultIfEmpty(txtRegRateType.Value, "") = "" Then
            Me.lblRegularRates.Visible = False
        Else
            Me.lblRegularRates.Visible = Me.txtRegRateType.Visible
        End If
        If Utilities.DefaultIfEmpty(txtVacRateType.Value, "") = "" Then
            Me.lblVacationRates.Visible = False
        Else
            Me.lblVacationRates.Visible = Me.txtVacRateType.Visible
        End If


    End Sub

    ''' <summary>
    ''' Layout controls of the report. WithEvents allows Handles clauses to bind their events, and
    ''' the handlers above use the weekday, rate type and logo controls.
    ''' </summary>
    Private WithEvents txtFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line235 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNoFixedFees_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFeeTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents rptProviderNOA_subOtherRates As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label228 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line230 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text251 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text254 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents NOAPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NOAPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Receives the image decoded from the Image field in FetchData.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
