' Builds a family notice report. DataInitialize registers three calculated fields. FetchData fills
' them for each record by joining city, state and zip values, and formats the agency phone into
' its text box. ReportStart runs the children stored procedure, using the @criNOAID parameter of
' this report, and binds the resulting DataSet to SubReport1. The calculated fields must be added
' before FetchData writes to them by name.
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST110
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtLocalLegalAidAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line270 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line278 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Holds the children subreport. Its report instance and data source are not fixed in the
    ''' layout; they are assigned in code when the report starts.
    ''' </summary>
    Private WithEvents SubReport1 As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' Adds the unbound fields that FetchData fills. A name not added here would not be in Fields
    ''' when FetchData assigns a value to it.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST110_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Fields.Add("CityStateZip")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST110_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Joins the already-combined CityState column with the zip code, putting one space between
        ' them. The zip is first passed through DefaultIfEmpty with "" and then formatted under
        ' the "ZipCode" format name.
        Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ZipCode").Value, ""), "ZipCode")
        ' Unlike the line above, the hearing address takes separate city, state and zip columns.
        ' It combines them through FixCityStateZip with the flag set to False.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        ' Builds the legal aid address the same way as the hearing address: the same helper, the
        ' same False flag, and its own three columns.
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        ' Writes to the text box directly rather than through a calculated field, so the value is
        ' set again on every fetched record.
        txtAgencyPhone.Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

    End Sub

    ''' <summary>
    ''' Runs once at the start of the report, before any records are fetched. The child rows are
    ''' loaded in a single query here rather than per record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST111_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim parameters As New List(Of SqlClient.SqlParameter)
        ' Passes the parent report's @criNOAID value on unchanged, so the children query is keyed
        ' to the same notice.
        parameters.Add(New SqlClient.SqlParameter("@criNOAID", Me.Parameters("@criNOAID").Value))

        Dim db As New CAREData.DatabaseUtilities()
        Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("srptFamilyNOA_ELRATIA_ST110_Children", parameters.ToArray())

        ' Creates a new subreport instance on each run, then gives it the DataSet. DataMember
        ' picks the table named "TableName" out of that set.
        SubReport1.Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST110_Children
        SubReport1.Report.DataSource = ds
        SubReport1.Report.DataMember = "TableName"

    End Sub

End Class
