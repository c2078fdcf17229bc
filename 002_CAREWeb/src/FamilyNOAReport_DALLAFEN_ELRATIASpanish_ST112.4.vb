' Builds a section report in which each record's raw address, phone and zip columns are turned
' into display-ready calculated fields, and a child subreport is loaded for that record.
' DataInitialize registers the calculated field names first, and FetchData then fills them on
' every record through the Utilities formatting helpers. FetchData also runs a stored procedure
' keyed on the report's @criNOAID parameter and binds the resulting DataSet to a fresh subreport.
' ReportStart runs before any data and can hide the report footer when the first-page-only
' parameter is set.
Imports System.Data.SqlClient

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls of the report; WithEvents lets any handler in the class attach to their
    ''' events through Handles clauses.
    ''' </summary>
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label159 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label160 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label161 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label163 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label164 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label165 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label166 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label167 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label170 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label173 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox28 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox29 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' Runs before any record is fetched, so each calculated name that FetchData assigns and that
    ''' isn't a column of the data source must be added here first. Textboxes bound to these names
    ''' then pick up the values set per record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize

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
    ''' Runs once per record before it is rendered and rebuilds every calculated field from that
    ''' record's raw columns, so no value carries over from the previous record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Plain copies into separately named calculated fields; the source columns HearingAddress1
        ' and HearingAddress2 keep their own values unchanged.
        Fields("HearingAddress_1").Value = Fields("HearingAddress1").Value
        Fields("HearingAddress_2").Value = Fields("HearingAddress2").Value

        ' City, state and zip are merged into one display string by FixCityStateZip, with the
        ' trailing False passed through as given; the same call shape is used for the legal aid
        ' address below.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)

        Fields("LocalLegalAddress1").Value = Fields("LocalLegalAidAddress1").Value
        Fields("LocalLegalAddress2").Value = Fields("LocalLegalAidAddress2").Value
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        ' With CityState "Dallas, TX", the result is "Dallas, TX " followed by the zip as
        ' formatted for "ZipCode". When CityState is empty, DefaultIfEmpty yields "", so the
        ' result begins with the separating space.
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")


        ' AgencyPhone is both a source column and a field added at DataInitialize, and here it is
        ' overwritten in place with its phone-formatted value for the current record.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

        ' DefaultIfEmpty hands FormatField an empty string rather than the raw empty value when a
        ' provider zip is missing.
        Fields("FormattedProviderZipCode1").Value = Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ProviderZipCode1").Value, ""), "ZipCode")
        Fields("FormattedProviderZipCode2").Value = Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ProviderZipCode2").Value, ""), "ZipCode")

        Dim sqlParameters = New List(Of SqlParameter)
        ' The stored procedure's parameter is named @criFamilyNOAID, but its value comes from the
        ' report parameter @criNOAID, so both names must keep matching their respective sides.
        sqlParameters.Add(New SqlParameter("@criFamilyNOAID", Parameters("@criNOAID").Value))

        Dim dbData As New CAREData.DatabaseUtilities()
        ' This call sits inside FetchData, so the stored procedure runs once for every record of
        ' the main report.
        Dim childrenData As DataSet = dbData.ExecuteProcedureReturnDataSet("srptFamilyNOA_ELRATIA_ST112_Children", sqlParameters.ToArray())

        ' A new subreport instance is created for each record, so children rows from one record
        ' are not reused for the next. DataMember "TableName" selects the table of that name
        ' inside the returned DataSet.
        Children.Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST112_Children()
        Children.Report.DataSource = childrenData
        Children.Report.DataMember = "TableName"

    End Sub

    ''' <summary>
    ''' Runs once before any data is processed, so the footer's visibility is settled for the whole
    ''' run. The parameter value is used directly as the If condition, so it must convert to a
    ''' Boolean, and a true value hides ReportFooter1.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        If Parameters("_FirstPageOnly").Value Then
            ReportFooter1.Visible = False
        End If

    End Sub
End Class
