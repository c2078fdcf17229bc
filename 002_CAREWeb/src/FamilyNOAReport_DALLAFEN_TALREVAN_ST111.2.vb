' Builds a notice-of-action section report. At report start, it runs a stored procedure keyed on
' the @criNOAID parameter and binds the returned DataSet to a child subreport. For each fetched
' record, it builds combined city/state/zip lines, formats the phone and zip values, and
' uppercases the notice text. The _FirstPageOnly parameter can hide the group footer.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Export.Html.Section
Imports CAREWeb.DTO
Imports CAREWeb.App_LocalResources
Imports CAREWeb.Utilities
Imports CAREData

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST111_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' CityState already holds both city and state, so only the formatted zip is appended after
        ' one space; the address blocks below instead pass their three parts separately to
        ' FixCityStateZip.
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("AgencyPhone").Value = FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("HearingCityStateZipCode").Value = FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value)
        Fields("LocalLegalAidCityStateZipCode").Value = FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value)
        Fields("AgencyCityStateZip").Value = FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value)
        Fields("NOAText").Value = Fields("NOAText").Value.ToString().ToUpper()
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST111_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'Main Report
        'Create a list of SqlParameter objects to pass to the stored procedure
        Dim ParamList As New List(Of System.Data.SqlClient.SqlParameter)
        ' The value is taken from the report's own @criNOAID parameter, so the subreport rows
        ' belong to the same notice as the main report.
        ParamList.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))
        Dim db As New DatabaseUtilities()
        Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("srptFamilyNOA_TALREVAN_ST111_Children", ParamList.ToArray())
        SubReport1.Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST111_Children()
        SubReport1.Report.DataSource = ds
        ' The subreport binds to the table named "TableName" within the DataSet, not to the
        ' DataSet as a whole.
        SubReport1.Report.DataMember = "TableName"
        ' The parameter value is used directly as the condition, so a true value hides the group
        ' footer throughout the report.
        If Parameters("_FirstPageOnly").Value Then GroupFooter1.Visible = False
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

    End Sub
End Class
