' Builds display fields for each record of a section report. DataInitialize registers three
' calculated fields, FetchData fills them from the raw city, state and zip fields and reformats
' AgencyPhone in place, and ReportStart hides GroupFooter1 when the _FirstPageOnly parameter is
' true.
Imports GrapeCity.ActiveReports
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' These calculated fields are added before any record is fetched, so the FetchData assignments
    ''' below have fields to write into.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST111_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST111_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Joins CityState and the ZipCode-formatted zip with a single space, which is added even
        ' when either part is blank.
        fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " &
            Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

        fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        ' Overwrites AgencyPhone with its formatted value, so anything bound to that field shows
        ' the formatted number.
        fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST111_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The footer stays visible unless the parameter converts to True.
        If CBool(Me.Parameters("_FirstPageOnly").Value) Then Me.GroupFooter1.Visible = False
    End Sub

End Class
