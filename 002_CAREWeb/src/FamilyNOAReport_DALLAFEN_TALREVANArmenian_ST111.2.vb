' Fills one notice report. Before the run, it loads a child subreport from a stored procedure
' keyed on the notice ID parameter. As each record is fetched, it rewrites address, phone and
' notice-text fields in place.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports CAREData

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents SubReport1 As SubReport

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST111_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Joins CityState to the formatted zip with a single space, whatever either value holds.
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' Upper-cases the notice text in place, so every bound control shows the converted value.
        Fields("NOAText").Value = Fields("NOAText").Value.ToString.ToUpper
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST111_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim params = New List(Of System.Data.SqlClient.SqlParameter)
        params.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))
        ' The "@criNOAID" report parameter must be set before the run, because its value is what
        ' selects the child rows.
        Dim ds As DataSet = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_TALREVAN_ST111_Children", params.ToArray())

        ' The subreport binds to the table named "TableName" in the returned set.
        SubReport1.Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST111_Children With {.DataSource = ds, .DataMember = "TableName"}

        'Suppress Footer page 2
        If CBool(Parameters("_FirstPageOnly").Value) = True Then
            GroupFooter1.Visible = False
        End If

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

    End Sub

End Class
