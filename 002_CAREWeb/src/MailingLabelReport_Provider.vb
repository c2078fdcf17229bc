' Builds each provider mailing label: DataInitialize registers a computed CityStateZip field,
' FetchData fills and trims each row's fields, and the detail Format handler closes the gap left
' by an empty second address line.
Imports System.Drawing

Public Class MailingLabelReport_Provider
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        Dim ptAddress2 As PointF

        ' if Address2 is empty - blank
        ' move txtProviderCityStateZip to Address2 and set Address2 to Invisible
        ' else set all fields to Visible

        ptAddress2 = txtProviderAddress2.Location

        ' A null or blank Address2 takes this branch, so the City/State/Zip line moves up into
        ' Address2's slot.
        If DefaultIfEmpty(txtProviderAddress2.Value, "").ToString = "" Then
            txtProviderCityStateZip.Location = ptAddress2
            txtProviderAddress2.Visible = False
        Else
            ' The move above stays on the control for later rows, so rows that have an Address2
            ' must set the lower position again.
            txtProviderCityStateZip.Top = 0.6667!
            txtProviderAddress2.Visible = True
        End If

    End Sub

    Private Sub MailingLabelReport_Provider_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' This field has to exist before FetchData assigns it for each row.
        Fields.Add("CityStateZip")

    End Sub

    Private Sub MailingLabelReport_Provider_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Fields("Address1").Value = Trim(DefaultIfEmpty(Fields("Address1").Value, ""))
        Fields("Address2").Value = Trim(DefaultIfEmpty(Fields("Address2").Value, ""))
        Fields("CityStateZip").Value = FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
        Fields("ProviderName").Value = Trim(DefaultIfEmpty(Fields("ProviderName").Value, ""))

    End Sub
End Class
