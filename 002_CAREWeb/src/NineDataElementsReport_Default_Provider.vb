' Reformats the provider phone, cell phone and zip code fields as each report row is fetched, so
' controls bound to them show the formatted values.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Document.Section

Public Class NineDataElementsReport_Default_Provider

    Private Sub NineDataElementsReport_Default_Provider_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Each value is overwritten in place before controls read it for the current record.
        Me.Fields("ProviderPhone").Value = Utilities.FixPhoneFormat(Me.Fields("ProviderPhone").Value)
        Me.Fields("ProviderCellPhone").Value = Utilities.FixPhoneFormat(Me.Fields("ProviderCellPhone").Value)
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
    End Sub

End Class
