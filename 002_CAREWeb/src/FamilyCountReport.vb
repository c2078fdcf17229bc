Public Class FamilyCountReport

   Private Sub FamilyCountReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
      ' Registered before any data is fetched so that FetchData can assign it a value on every
      ' record.
      Fields.Add("GroupByName")

   End Sub


   Private Sub FamilyCountReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

      Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
      Fields("PrimaryPhone").Value = Utilities.FormatField(Fields("PrimaryPhone").Value, "PhoneNumber")

      ' Every record receives the same parameter value.
      Fields("GroupByName").Value = Parameters("_GroupByName").Value
   End Sub

   Private Sub FamilyCountReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

      ' Convert.ToByte throws if the value is not convertible or lies outside 0 to 255. Any value
      ' other than 2 hides the provider sections and totals.
      Dim reportFormat As Byte = Convert.ToByte(Parameters("@criReportFormat").Value)
      If reportFormat = 2 Then
         ProviderIDHeader.Visible = True
         ProviderIDFooter.Visible = True
         ProviderNameHeader.Visible = True
         ProviderNameFooter.Visible = True
         ProviderCountHeader.Visible = True
         ProviderCountFooter.Visible = True

         txtProviderCountTotal.Visible = True
         lblProviderCountTotal.Visible = True
         lblChildProgram.Visible = True
         lblChildStatus.Visible = True
      Else
         ProviderIDHeader.Visible = False
         ProviderIDFooter.Visible = False
         ProviderNameHeader.Visible = False
         ProviderNameFooter.Visible = False
         ProviderCountHeader.Visible = False
         ProviderCountFooter.Visible = False

         txtProviderCountTotal.Visible = False
         lblProviderCountTotal.Visible = False
         lblChildProgram.Visible = False
         lblChildStatus.Visible = False
      End If

      ' Summary mode hides the per-family and detail rows, while the provider sections still
      ' follow the format check above.
      If CBool(Parameters("_Summary").Value) = True Then
         Detail.Visible = False
         FamilyIDHeader.Visible = False
         FamilyIDFooter.Visible = False
         ChildLabelHeader.Visible = False
      Else
         Detail.Visible = True
         FamilyIDHeader.Visible = True
         FamilyIDFooter.Visible = True
         ChildLabelHeader.Visible = True

      End If
   End Sub
End Class
