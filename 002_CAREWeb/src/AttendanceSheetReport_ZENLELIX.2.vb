' Part of an ActiveReports section report that declares a group header, group footer and picture
' control, and registers seven named fields when data initialization starts.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_ZENLELIX
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' Fields added in the DataInitialize handler exist under these names before report data is
    ''' processed, so bound controls and field lookups can refer to them.
    ''' </summary>
    Private Sub AttendanceSheetReport_ZENLELIX_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("ParentName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("StartDateString")
        Me.Fields.Add("StopDateString")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("AgencyPhoneFormatted")
    End Sub
End Class
