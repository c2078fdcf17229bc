' Builds a provider NOA termination section report with ActiveReports. At report start, it runs a
' stored procedure keyed by the _CertificateID parameter and binds the result to a children
' subreport. Before data is read, it declares computed fields; each FetchData then fills them from
' the raw provider, family and child columns.
Imports GrapeCity.ActiveReports
Imports System.Data.SqlClient

Public Class ProviderNOATerminationReport_GARNOBEX

    ''' <summary>
    ''' These computed fields must exist before FetchData writes to them, since they are not columns
    ''' of the data source.
    ''' </summary>
    Private Sub ProviderNOATerminationReport_GARNOBEX_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("PrintDate")
    End Sub
    Private Sub ProviderNOATerminationReport_GARNOBEX_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Joins the two address lines with a single space, so an empty second line leaves a
        ' trailing space.
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderCityStateZip").Value = UCase(Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False))
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 0)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 0)
        ' Set on every fetched record, so each row carries the time it was fetched rather than one
        ' shared report time.
        Me.Fields("PrintDate").Value = Date.Now
    End Sub

    Private Sub ProviderNOATerminationReport_GARNOBEX_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim sqlParameters As New List(Of SqlParameter)
        sqlParameters.Add(New SqlParameter("@criCertificateID", Me.Parameters("_CertificateID").Value))

        ' The procedure receives the certificate ID, so the children listed are those tied to that
        ' certificate.
        Dim dsSubReport As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptProviderNOATerm_GARNOBEX_Children", sqlParameters.ToArray)

        SubReportChildren.Report = New ProviderNOAReport_GARNOBEX_Children
        SubReportChildren.Report.DataSource = dsSubReport
        ' The subreport reads the DataSet table named by this member, so it must match a table
        ' name in the returned set.
        SubReportChildren.Report.DataMember = "TableName"
    End Sub

End Class
