' Fills a section report with per-record data. DataInitialize declares calculated fields.
' FetchData fills those fields for each record from the bound source columns and attaches a
' subreport loaded by a stored procedure. ReportStart can hide the report footer. Each field
' written in FetchData is registered in DataInitialize first, because FetchData assigns through
' Fields(name). The SqlClient import serves only the stored procedure parameter built per record.
Imports System.Data.SqlClient

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls declared WithEvents; of these, only Children is assigned by the handlers
    ''' below.
    ''' </summary>
    Private WithEvents Line114 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtHearingAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Subreport container whose Report is replaced with a new instance for every fetched record in
    ''' FetchData.
    ''' </summary>
    Private WithEvents Children As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' Runs before any record is fetched and registers every calculated field that FetchData
    ''' writes. The renamed names HearingAddress_1 and LocalLegalAddress1 keep these calculated
    ''' fields apart from the source columns HearingAddress1 and LocalLegalAidAddress1 that they
    ''' copy.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST112_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Fields.Add("CityStateZipCode")
        Fields.Add("AgencyPhone")
        Fields.Add("HearingAddress_1")
        Fields.Add("HearingAddress_2")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAddress1")
        Fields.Add("LocalLegalAddress2")
        Fields.Add("LocalLegalAidCityStateZipCode")
        Fields.Add("FormattedProviderZipCode1")
        Fields.Add("FormattedProviderZipCode2")

    End Sub

    ''' <summary>
    ''' Runs for each record as it is fetched, once that record's source columns are loaded. It
    ''' rebuilds every calculated field and the subreport for that record, so no value carries over
    ''' from the previous record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST112_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Fields("HearingAddress_1").Value = Fields("HearingAddress1").Value
        Fields("HearingAddress_2").Value = Fields("HearingAddress2").Value
        ' City, state and zip are joined into one value by FixCityStateZip; the legal aid block
        ' below makes the same call with the same False argument.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAddress1").Value = Fields("LocalLegalAidAddress1").Value
        Fields("LocalLegalAddress2").Value = Fields("LocalLegalAidAddress2").Value
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        ' DefaultIfEmpty turns an empty CityState into an empty string before concatenation, so a
        ' record without CityState still gets a space followed by the formatted zip, for example "
        ' " & "X" gives " X" with a leading space.
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' AgencyPhone is read and overwritten in the same field, so after this line it holds only
        ' the PhoneNumber-formatted form.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

        ' Unlike ZipCode above, the provider zips pass through DefaultIfEmpty before FormatField,
        ' so FormatField receives an empty string rather than the raw empty source value.
        Fields("FormattedProviderZipCode1").Value = Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ProviderZipCode1").Value, ""), "ZipCode")
        Fields("FormattedProviderZipCode2").Value = Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ProviderZipCode2").Value, ""), "ZipCode")

        Dim reportParams As New List(Of SqlParameter)
        ' The procedure's @criFamilyNOAID is taken from the report parameter @criNOAID, not from a
        ' field of the current record, so every record sends the same value.
        reportParams.Add(New SqlParameter("@criFamilyNOAID", Parameters("@criNOAID").Value))

        Dim db As New CAREData.DatabaseUtilities
        ' A new DatabaseUtilities is created and the procedure is executed once for every fetched
        ' record, so a report with many records makes that many calls.
        Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("srptFamilyNOA_ELRATIA_ST112_Children", reportParams.ToArray())
        ' A fresh subreport instance is bound to this call's DataSet through the member named
        ' "TableName", replacing the one set for the previous record.
        Me.Children.Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST112_Children With {.DataSource = ds, .DataMember = "TableName"}

    End Sub

    ''' <summary>
    ''' Runs once before data fetching starts; _FirstPageOnly is used directly as the If condition.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST112_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' When the parameter is true the report footer is hidden; otherwise it keeps its designed
        ' visibility.
        If Parameters("_FirstPageOnly").Value Then
            Me.ReportFooter1.Visible = False
        End If

    End Sub

End Class
