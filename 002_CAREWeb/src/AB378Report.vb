''' <summary>
''' Adds four computed address fields when the report initializes, then fills them for each fetched
''' record from the raw provider and mailing address columns, giving the layout combined street
''' lines and city-state-zip lines.
''' </summary>
Public Class AB378Report
    Dim pCount2 As Integer = 0

    Private Sub AB378Report_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("MailProviderAddress")
        Me.Fields.Add("MailProviderCityStateZip")
    End Sub

    Private Sub AB378Report_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' A DBNull zip is passed on as Nothing; otherwise spaces are removed, so "12345 6789"
        ' becomes "123456789".
        Dim zip As String = If(Me.Fields("ZipCode").Value IsNot DBNull.Value, Me.Fields("ZipCode").Value.replace(" ", ""), Nothing)
        ' An empty Address2 leaves a trailing space.
        Me.Fields("ProviderAddress").Value = $"{Me.Fields("Address1").Value} {Me.Fields("Address2").Value}"
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, zip, False)

        ' The mailing address gets the same handling.
        Dim zip1 As String = If(Me.Fields("MailZipCode").Value IsNot DBNull.Value, Me.Fields("MailZipCode").Value.replace(" ", ""), Nothing)
        Me.Fields("MailProviderAddress").Value = $"{Me.Fields("MailAddress1").Value} {Me.Fields("MailAddress2").Value}"
        Me.Fields("MailProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("MailCity").Value, Me.Fields("MailState").Value, zip1, False)
    End Sub
End Class
