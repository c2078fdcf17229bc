Option Strict Off

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel


Public Class CDD801BReport_ChildrenSchedule
    Private Sub CDD801BReport_ChildrenSchedule_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("ZipCode").Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

    End Sub

    Private Sub CDD801BReport_ChildrenSchedule_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Option Strict Off converts the parameter value to Boolean here.
        txtPaid1.Visible = Parameters("_PopulateProviderPaymentData").Value
        txtPaid2.Visible = Parameters("_PopulateProviderPaymentData").Value
    End Sub


    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' This box has no data field; missing address or city parts become empty text.
        txtHours1.Value = Utilities.DefaultIfEmpty(Fields("ProviderAddress").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("ProviderCityState").Value, "")

        '*** Dynamically Set The Height Of Controls In This Detail ***8
        Dim maxHeight As Double = 0
        For Each ctrl As ARControl In Detail1.Controls
            If Not ctrl.GetType().Name.Contains("Shape") AndAlso ctrl.Height > maxHeight Then
                maxHeight = ctrl.Height
            End If
        Next

        For Each ctrl As ARControl In Detail1.Controls
            ' Only the box outlines are matched by type name, so text boxes keep their height
            ' while each box is stretched 0.1 past the tallest other control.
            If ctrl.GetType().Name.Contains("Shape") Then
                ctrl.Height = maxHeight + 0.1
            End If
        Next
        '******************************************************

    End Sub


End Class
