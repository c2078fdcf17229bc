' Fills a section report that prints one month's figures, with a child list and a child schedule
' in two subreports. Before the report runs, ReportStart takes the family and date criteria from
' the report parameters, runs two stored procedures and binds each result to its own subreport. It
' also passes the provider payment flag to the schedule subreport. The report declares two
' calculated fields when data is set up, and FetchData fills them for each fetched row.
Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CDD801BReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label393 As Label
    Private WithEvents Label394 As Label
    Private WithEvents Label395 As Label
    Private WithEvents Label396 As Label
    Private WithEvents Label397 As Label
    Private WithEvents Label398 As Label
    Private WithEvents Label399 As Label
    Private WithEvents Label375 As Label
    Private WithEvents Label376 As Label
    Private WithEvents Label377 As Label
    Private WithEvents Label378 As Label
    Private WithEvents Label380 As Label
    Private WithEvents Label381 As Label
    Private WithEvents Label382 As Label
    Private WithEvents Label383 As Label
    Private WithEvents Label384 As Label
    Private WithEvents Label385 As Label
    Private WithEvents Shape1 As Shape
    Private WithEvents Label2 As Label
    Private WithEvents Label3 As Label
    Private WithEvents Label4 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label7 As Label
    Private WithEvents Label8 As Label
    Private WithEvents Shape2 As Shape
    Private WithEvents TextBox1 As TextBox
    Private WithEvents TextBox2 As TextBox
    Private WithEvents Shape3 As Shape
    Private WithEvents Shape4 As Shape
    Private WithEvents TextBox3 As TextBox
    Private WithEvents Label9 As Label
    Private WithEvents Shape5 As Shape
    Private WithEvents TextBox4 As TextBox

#Region "Events"

    Private Sub CDD801BReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Only these two fields are added here, because FetchData computes their values. Fields it
        ' reads, such as ZipCode and FirstServedDate, are not added here.
        Me.Fields.Add("ReportMonth")
        Me.Fields.Add("FirstServedDateFormatted")

    End Sub

    Private Sub CDD801BReport_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData

        ' ReportMonth comes from the report's start date criterion, not from the row. Every row
        ' therefore shows the same month, such as the month name followed by a space and the
        ' four-digit year.
        Dim ReportDate As Date = Convert.ToDateTime(Parameters("@criStartDate").Value)

        Me.Fields("ReportMonth").Value = MonthName(DatePart(DateInterval.Month, ReportDate)).ToString & " " & DatePart(DateInterval.Year, ReportDate).ToString

        ' Overwrites ZipCode in place with its formatted form, so later reads of this field in the
        ' same row get the formatted value.
        Me.Fields("ZipCode").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")

        ' An empty or missing FirstServedDate skips the CDate conversion, so the formatted field
        ' is not assigned for that row. Otherwise the date is reduced to year and month, so a date
        ' in March of a given year becomes that year's four digits followed by 03.
        If Utilities.DefaultIfEmpty(Me.Fields("FirstServedDate").Value, "").ToString <> "" Then
            Me.Fields("FirstServedDateFormatted").Value = CDate(Me.Fields("FirstServedDate").Value).ToString("yyyyMM")
        End If

    End Sub

    Private Sub CDD801BReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim db = New DatabaseUtilities
        Dim ChildParameters As New List(Of SqlClient.SqlParameter)
        Dim ChildScheduleParameters As New List(Of SqlClient.SqlParameter)
        Dim dtChildData As DataSet
        Dim rptChildDataTable As CDD801BReport_Children

        Dim dtChildScheduleData As DataSet
        Dim rptChildScheduleDataTable As CDD801BReport_ChildrenSchedule
        Dim paymentParameter As GrapeCity.ActiveReports.SectionReportModel.Parameter

        ' Only the family ID and the start and stop dates are copied from the report parameters.
        ' Each value is converted to its declared type, and an empty value becomes DBNull.
        For Each parameter In Parameters
            If parameter.Key = "@criFamilyID" Then

                ChildParameters.Add(New SqlClient.SqlParameter(parameter.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(parameter.Value, parameter.Type), DBNull.Value)))
                ' Each procedure call gets its own SqlParameter objects, because a SqlParameter
                ' cannot belong to two parameter collections at once.
                ChildScheduleParameters.Add(New SqlClient.SqlParameter(parameter.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(parameter.Value, parameter.Type), DBNull.Value)))

            End If

            If parameter.Key = "@criStartDate" Or parameter.Key = "@criStopDate" Then

                ChildParameters.Add(New SqlClient.SqlParameter(parameter.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(parameter.Value, parameter.Type), DBNull.Value)))
                ChildScheduleParameters.Add(New SqlClient.SqlParameter(parameter.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(parameter.Value, parameter.Type), DBNull.Value)))

            End If
        Next

        dtChildData = db.ExecuteProcedureReturnDataSet("srptCDD801B_Child", ChildParameters.ToArray)
        rptChildDataTable = New CDD801BReport_Children
        rptChildDataTable.DataSource = dtChildData
        rptChildDataTable.DataMember = "TableName"
        CDD801BChildren.Report = rptChildDataTable

        ' Unlike the child query, the schedule query also takes the current user ID, which must
        ' convert to an integer.
        dtChildScheduleData = db.ExecuteProcedureReturnDataSet("srptCDD801B_ChildSchedule", CInt(Parameters("_UserID").Value), ChildScheduleParameters.ToArray)
        rptChildScheduleDataTable = New CDD801BReport_ChildrenSchedule
        rptChildScheduleDataTable.DataSource = dtChildScheduleData
        rptChildScheduleDataTable.DataMember = "TableName"
        paymentParameter = Parameters("_PopulateProviderPaymentData")
        ' The payment flag is copied into a new parameter, with an empty string in place of a
        ' missing value. PromptUser is False so the subreport does not ask for it when it runs.
        rptChildScheduleDataTable.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With
            {
                .Key = paymentParameter.Key,
                .Type = paymentParameter.Type,
                .Value = CStr(Utilities.DefaultIfEmpty(paymentParameter.Value, "")),
                .PromptUser = False
            })
        CDD801BChildrenSchedule.Report = rptChildScheduleDataTable

    End Sub

#End Region

End Class
