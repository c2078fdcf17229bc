' Builds a notice-of-action report by deriving address and phone values for each record and
' loading two notice texts into rich text boxes. DataInitialize registers four calculated fields,
' and FetchData then fills them for every record from the bound city, state and zip fields.
' FetchData also reformats provider zip codes and the agency phone in place, and sets both text
' boxes to Arial 6. ReportStart reads the _FirstPageOnly parameter and can hide the NOA footer
' before any data is fetched.
Imports System.Drawing

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupCounterFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' The four calculated fields must be added here, before FetchData writes to them for each
    ''' record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST115_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("LocalLegalAidCityStateZipCode")
        Me.Fields.Add("HearingCityStateZipCode")
        Me.Fields.Add("AgencyCityStateZipFormatted")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST115_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' CityState and ZipCode each default to an empty string before being joined with a single
        ' space.
        Me.Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ZipCode").Value, ""), "ZipCode")

        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Me.Fields("AgencyCityStateZipFormatted").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)

        ' Each provider zip code is overwritten with its formatted value rather than copied to a
        ' new field.
        Me.Fields("ProviderZipCode1").Value = Utilities.FormatField(Me.Fields("ProviderZipCode1").Value, "ZipCode")
        Me.Fields("ProviderZipCode2").Value = Utilities.FormatField(Me.Fields("ProviderZipCode2").Value, "ZipCode")
        Me.Fields("ProviderZipCode3").Value = Utilities.FormatField(Me.Fields("ProviderZipCode3").Value, "ZipCode")

        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

        rtbNOAText.Text = Utilities.DefaultIfEmpty(Fields("NOAText").Value, "").ToString()
        ' Selecting the whole text after it is assigned lets the single SelectionFont call apply
        ' Arial 6 to all of it.
        rtbNOAText.SelectionStart = 0
        rtbNOAText.SelectionLength = rtbNOAText.Text.Length
        rtbNOAText.SelectionFont = New Font("Arial", 6)

        rtbNOAText2.Text = Utilities.DefaultIfEmpty(Fields("NOAText2").Value, "").ToString()
        rtbNOAText2.SelectionStart = 0
        rtbNOAText2.SelectionLength = rtbNOAText2.Text.Length
        rtbNOAText2.SelectionFont = New Font("Arial", 6)
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST115_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When only the first page is wanted, the NOA footer is hidden for the whole run.
        If CBool(Parameters("_FirstPageOnly").Value) Then
            Me.NOAFooter.Visible = False
        End If
    End Sub
End Class
