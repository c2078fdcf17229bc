' Builds a notice report from bound record data and reshapes it one record at a time.
' DataInitialize adds four calculated fields, and FetchData fills them for every record, so the
' field names must match in both handlers. FetchData joins the city, state and zip values into
' single address lines, formats the provider zip codes and agency phone in place, and loads the
' two notice texts into rich text boxes. ReportStart hides the notice footer when the
' _FirstPageOnly parameter is true.
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        'Add Fields required for TextBoxes on Report Anywhere between Low Income and Work Number
        Fields.Add("CityStateZip")
        ' These added fields have no source column and stay empty until FetchData assigns them.
        Fields.Add("LocalLegalAidCityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("AgencyCityStateZipFormatted")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData


        ' Missing city/state or zip values become empty strings, so a record lacking both still
        ' yields a single space.
        Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ZipCode").Value, ""), "ZipCode")

        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)

        Fields("AgencyCityStateZipFormatted").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)

        ' These calls overwrite the bound values in place rather than writing to separate fields.
        Fields("ProviderZipCode1").Value = Utilities.FormatField(Fields("ProviderZipCode1").Value, "ZipCode")
        Fields("ProviderZipCode2").Value = Utilities.FormatField(Fields("ProviderZipCode2").Value, "ZipCode")
        Fields("ProviderZipCode3").Value = Utilities.FormatField(Fields("ProviderZipCode3").Value, "ZipCode")

        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

        rtbNOAText.Text = Utilities.DefaultIfEmpty(Fields("NOAText").Value, "").ToString()
        ' Selecting from 0 to the full text length lets SelectionFont apply 6-point Arial to all
        ' of the loaded notice text.
        rtbNOAText.SelectionStart = 0
        rtbNOAText.SelectionLength = rtbNOAText.Text.Length
        rtbNOAText.SelectionFont = New Drawing.Font("Arial", 6)

        rtbNOAText2.Text = Utilities.DefaultIfEmpty(Fields("NOAText2").Value, "").ToString()
        rtbNOAText2.SelectionStart = 0
        rtbNOAText2.SelectionLength = rtbNOAText2.Text.Length
        rtbNOAText2.SelectionFont = New Drawing.Font("Arial", 6)

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The parameter value is used directly as the condition, so a true value hides the footer
        ' for the whole run.
        If Parameters("_FirstPageOnly").Value Then
            NOAFooter.Visible = False
        End If

    End Sub

End Class
