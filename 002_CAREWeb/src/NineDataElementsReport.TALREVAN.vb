' Builds a section report that tidies phone and zip values row by row and, when the report starts,
' loads data for each of its subreports. At ReportStart the report's own parameters become SQL
' parameters, and each subreport gets a DataSet from its own stored procedure called with that
' same set. The two employment/school subreports call one shared procedure and differ only in an
' added @criParentTypeID argument. They also receive every SQL parameter back as report
' parameters. ReportStart must run before data binding, since it supplies every subreport's data
' source, while FetchData only rewrites fields of the main report's current record.
Imports GrapeCity.ActiveReports
Imports CAREData
Imports System.Data.SqlClient

Partial Public Class NineDataElementsReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReports Designer generated code"

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Box110 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtFooterText As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkWorking As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

    ''' <summary>
    ''' Overwrites values in the current record before they are bound to controls, so the displayed
    ''' phone and zip text is the helper's output. The field names must match columns of the main
    ''' data source.
    ''' </summary>
    Private Sub NineDataElementsReport_TALREVAN_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("PrimaryHomePhone").Value = Utilities.FixPhoneFormat(Fields("PrimaryHomePhone").Value)
        Fields("PrimaryCellPhone").Value = Utilities.FixPhoneFormat(Fields("PrimaryCellPhone").Value)
        Fields("SecondaryHomePhone").Value = Utilities.FixPhoneFormat(Fields("SecondaryHomePhone").Value)
        Fields("SecondaryCellPhone").Value = Utilities.FixPhoneFormat(Fields("SecondaryCellPhone").Value)
        ' Zip codes go through the generic FormatField with a "ZipCode" key rather than the phone
        ' helper.
        Fields("ZipCode").Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
    End Sub

    ''' <summary>
    ''' Runs once before any data is read, so every subreport has its source and parameters before
    ''' it renders.
    ''' </summary>
    Private Sub NineDataElementsReport_TALREVAN_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Set params
        Dim reportParameters As New List(Of SqlParameter)
        ' Each report parameter's value is converted using its declared Type, and DefaultIfEmpty
        ' substitutes DBNull.Value so the procedures receive SQL NULL instead of an empty value.
        ' param.Key is used unchanged as the SQL parameter name.
        For Each param In Parameters
            reportParameters.Add(New SqlClient.SqlParameter(param.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(param.Value, param.Type), DBNull.Value)))
        Next

        ' Assign Parameters and Datasource for SubReports
        subChildBirthday.Report = New NineDataElementsReport_TALREVAN_ChildBirthday() With {.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_Birthday", reportParameters.ToArray), .DataMember = "TableName"}
        ' Each subreport makes a separate procedure call with the same parameters. DataMember
        ' "TableName" selects the table to bind inside the returned DataSet.
        subChildHours.Report = New NineDataElementsReport_TALREVAN_ChildHours() With {.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_TALREVAN_Child", reportParameters.ToArray), .DataMember = "TableName"}
        subIncome.Report = New NineDataElementsReport_TALREVAN_Income() With {.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_TALREVAN_Income", reportParameters.ToArray), .DataMember = "TableName"}
        subProvider.Report = New NineDataElementsReport_TALREVAN_Provider() With {.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_Provider", reportParameters.ToArray), .DataMember = "TableName"}
        ' Rates uses the shared Default layout class, while the child, income and provider
        ' subreports use TALREVAN-specific classes.
        subRates.Report = New NineDataElementsReport_Default_Rates() With {.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_Rates", reportParameters.ToArray), .DataMember = "TableName"}

        'parameters for subreport
        Dim parameters1 As New List(Of SqlClient.SqlParameter)
        ' The list holds the same SqlParameter objects as reportParameters plus one new
        ' parent-type argument, so only @criParentTypeID differs between the two employment/school
        ' calls.
        parameters1.AddRange(reportParameters)
        parameters1.Add(New SqlClient.SqlParameter("@criParentTypeID", 1))
        Dim rptEmploymentSchool1 As GrapeCity.ActiveReports.SectionReport = New NineDataElementsReport_TALREVAN_EmploymentSchool1() With {.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_EmploymentSchool", parameters1.ToArray), .DataMember = "TableName"}
        For Each param As SqlClient.SqlParameter In parameters1
            ' Mirrors each SQL parameter into the subreport's own Parameters collection with
            ' PromptUser False, so the subreport never asks the user. Type comes from the SQL
            ' parameter's SqlDbType, and the default here is an empty string rather than DBNull.
            rptEmploymentSchool1.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = param.ParameterName, .Type = param.SqlDbType, .Value = Utilities.DefaultIfEmpty(param.Value, ""), .PromptUser = False})
        Next
        ' Assigned only after its Parameters collection is filled, so the control receives a fully
        ' configured report.
        subEmploymentSchool.Report = rptEmploymentSchool1

        Dim parameters2 As New List(Of SqlClient.SqlParameter)
        parameters2.AddRange(reportParameters)
        ' Same pattern as the first employment/school copy; only the @criParentTypeID argument
        ' changes.
        parameters2.Add(New SqlClient.SqlParameter("@criParentTypeID", 0))
        Dim rptEmploymentSchool2 As GrapeCity.ActiveReports.SectionReport = New NineDataElementsReport_TALREVAN_EmploymentSchool2() With {.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_EmploymentSchool", parameters2.ToArray), .DataMember = "TableName"}
        For Each param As SqlClient.SqlParameter In parameters2
            rptEmploymentSchool2.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = param.ParameterName, .Type = param.SqlDbType, .Value = Utilities.DefaultIfEmpty(param.Value, ""), .PromptUser = False})
        Next
        subEmploymentSchool2.Report = rptEmploymentSchool2

    End Sub

End Class
