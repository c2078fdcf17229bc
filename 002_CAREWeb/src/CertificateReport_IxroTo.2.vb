' Builds a certificate as an ActiveReports section report. DataInitialize adds two calculated
' fields. FetchData runs for each record and fills them: it normalizes the phone numbers, works
' out the child's age, loads the agency logo and decodes the signature. ReportStart runs once
' before any data is fetched. It picks which header controls are visible and binds the text
' subreport to a dataset from a stored procedure. The layout controls are declared as WithEvents
' fields, so these handlers can set them directly.
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing
Imports System.IO
Imports CAREData

Partial Public Class CertificateReport_IxroTo
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line360 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtTelephoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line366 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line241 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblProviderName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line375 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label376 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label418 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderMailingAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line423 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line430 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line78 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents SignImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' ChildAge and Signature are not columns in the data source. They are added as unbound fields
    ''' here, before any record is fetched, so that FetchData can assign their values and bound
    ''' controls can display them.
    ''' </summary>
    Private Sub CertificateReport_IxroTo_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ChildAge")
        Fields.Add("Signature")
    End Sub

    ''' <summary>
    ''' Values are rewritten in the Fields collection itself, so every control bound to these fields
    ''' sees the reformatted or derived value for the current record.
    ''' </summary>
    Private Sub CertificateReport_IxroTo_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        Fields("HomePhone").Value = Utilities.FixPhoneFormat(Fields("HomePhone").Value)
        Fields("WorkPhone").Value = Utilities.FixPhoneFormat(Fields("WorkPhone").Value)
        Fields("ProviderPhoneNumber").Value = Utilities.FixPhoneFormat(Fields("ProviderPhoneNumber").Value)

        ' The age is measured at the certificate's EffectiveDate, not at the print date, so
        ' reprinting later gives the same age.
        Fields("ChildAge").Value = Utilities.CalculateAge(Fields("BirthDate").Value, Fields("EffectiveDate").Value)

        ' The Image column is checked three ways: the field may be absent, the value may be
        ' DBNull, or the byte array may have one element or none. In any of these cases LogoImage
        ' is not assigned, and it keeps whatever image it already held.
        If Not Fields("Image") Is Nothing Then
            If Fields("Image").Value IsNot DBNull.Value Then
                Dim logo As Image
                Dim imageData As Byte()
                imageData = Fields("Image").Value
                If imageData.Length > 1 Then
                    logo = Image.FromStream(New MemoryStream(imageData))
                    LogoImage.Image = logo
                End If
            End If
        End If

        ' The stored value may carry a PNG data-URL prefix, which is stripped before decoding.
        ' Text without the prefix passes through Replace unchanged. Text that is not valid base64
        ' makes Convert.FromBase64String throw a FormatException. Unlike Image, this field is read
        ' without first checking that it exists.
        If (Fields("AgencyRepImage").Value IsNot DBNull.Value) Then
            Fields("Signature").Value = Convert.FromBase64String(Fields("AgencyRepImage").Value.ToString().Replace("data:image/png;base64,", ""))
        End If

    End Sub

    Private Sub CertificateReport_IxroTo_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' One flag drives two opposite groups: the amendment labels and lines are shown when it is
        ' True, and the certificate label and subreport when it is False. As set here, the
        ' amendment controls are hidden.
        Dim amendment As Boolean = False
        lblAmendment.Visible = amendment
        lblAmendmentText.Visible = amendment
        lblCaseManager.Visible = amendment
        lblCaseManagerDate.Visible = amendment
        lnCaseManager.Visible = amendment
        lblApproval.Visible = amendment
        lblApprovalDate.Visible = amendment
        lnApproval.Visible = amendment

        lblCertificate.Visible = Not amendment
        subText.Visible = Not amendment

        If Not amendment Then
            ' The subreport is created only in the non-amendment case. It gets a dataset from
            ' srptCertificate_Text called with @criAmendment = False. DataMember "TableName"
            ' selects which table of that dataset the subreport reads.
            Dim sqlParams As New List(Of SqlClient.SqlParameter)

            sqlParams.Add(New SqlClient.SqlParameter("@criAmendment", False))
            subText.Report = New CertificateReport_Text With {
                .DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_Text", sqlParams.ToArray),
                .DataMember = "TableName"
            }
        End If

    End Sub

End Class
