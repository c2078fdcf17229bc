' Fills derived address and phone fields for each record as the report reads its data, and hides
' the group footer when only the first page is wanted.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST113_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        ' The zip passes through DefaultIfEmpty before ZipCode formatting, then joins CityState
        ' with a single space.
        Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ZipCode").Value, ""), "ZipCode")

        'Custom format the City, State, Zip for hearing and Local Legal Aid
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)

        'Custom format the Phone number 
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST113_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is the If condition itself, so it must convert to Boolean; otherwise
        ' GroupFooter1 keeps its designed visibility.
        If Me.Parameters("_FirstPageOnly").Value Then
            Me.GroupFooter1.Visible = False
        End If
    End Sub
End Class
