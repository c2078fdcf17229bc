' Adds three combined address fields to an ActiveReports section report, fills them on each record
' and hides a footer when only the first page is wanted. DataInitialize registers the fields, and
' FetchData then writes them on each record, so the registration must come first. FetchData also
' reformats the bound AgencyPhone value in place, and ReportStart reads the _FirstPageOnly
' parameter before any output is produced.
Option Strict Off
Option Explicit On

Imports System.Linq
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Event Handlers"

    ''' <summary>
    ''' These fields have no data source column, so they exist only because they are added here,
    ''' before FetchData assigns them.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST113_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        'Add additional fields here
        Fields.Add("FamilyCityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST113_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'This event is executed, once record is loaded.

        'Fetch city, state, zip logic
        Me.Fields("FamilyCityStateZipCode").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        ' Hearing and legal-aid addresses come from three separate columns, while the family
        ' address is built from a single combined CityState column plus a formatted ZipCode.
        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)

        ' The bound value is overwritten, so any control bound to AgencyPhone shows the formatted
        ' number.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST113_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The parameter value is used directly as a condition, relying on the implicit conversion
        ' that Option Strict Off allows.
        If Me.Parameters("_FirstPageOnly").Value Then
            'Hide Footer 
            DirectCast(GroupFooter1, GrapeCity.ActiveReports.SectionReportModel.Section).Visible = False
        End If


    End Sub

#End Region

End Class
