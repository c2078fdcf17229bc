' Ties section-report events to the compliance layout: a computed CityStateZipCode field is added
' at data initialization, then filled and the phone reformatted for each fetched record, while
' header captions follow the compliance type and the specialist controls follow the @criSortOption
' parameter.
Partial Public Class ComplianceReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ComplianceReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize

        ' The field has to exist before FetchData assigns it for each record.
        Me.Fields.Add("CityStateZipCode")
    End Sub

    Private Sub ComplianceReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        Fields("CityStateZipCode").Value = Utilities.FixCityStateZip(Fields("MailingCity").Value, Fields("MailingState").Value, Fields("MailingZipCode").Value, True)
        Fields("Phone").Value = Utilities.FormatField(Fields("Phone").Value, "PhoneNumber")
    End Sub

    Private Sub ComplianceSubjectIDHeader_Format(sender As Object, e As EventArgs) Handles ComplianceSubjectIDHeader.Format
        ' Any value other than 1, 2 or 3 leaves the labels with their previous text.
        Select Case txtComplianceType.Value
            Case 1
                lblName.Text = "Family Name:"
                lblID.Text = "Family ID:"
            Case 2
                lblName.Text = "Child Name:"
                lblID.Text = "Child ID:"
            Case 3
                lblName.Text = "Provider Name:"
                lblID.Text = "Provider ID:"
        End Select
    End Sub

    Private Sub ComplianceReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' Sort option 1 shows SpecialistIDHeader and hides the specialist name label and text box;
        ' any other value does the reverse.
        Dim SortBy As Byte = CType(Parameters("@criSortOption").Value, Byte)
        SpecialistIDHeader.Visible = (SortBy = 1)
        lblSpecialistName.Visible = (SortBy <> 1)
        txtSpecialistName.Visible = (SortBy <> 1)
    End Sub

End Class
