' Prepares each data row of a section report before it prints. DataInitialize registers the
' calculated ChildAge field. FetchData then runs once per row, reformatting phone values, filling
' ChildAge and loading a logo picture from stored bytes. ReportStart runs first: it fixes which
' certificate and amendment labels show and binds the text subreport to the results of a stored
' procedure.
Imports System.Data.SqlClient
Imports System.Drawing

Partial Public Class CertificateFamilyReport_IxroTo
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets handlers in this class attach to these layout controls and group sections
    ''' with Handles.
    ''' </summary>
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
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ParentNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ParentNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Receives the picture decoded from the Image field in FetchData.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    Private Sub CertificateFamilyReport_IxroTo_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' Adding the calculated field here makes it exist before the first FetchData writes to it.
        Fields.Add("ChildAge")

    End Sub

    Private Sub CertificateFamilyReport_IxroTo_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Each phone value is overwritten in place with the output of Utilities.FixPhoneFormat
        ' before the row's values reach bound controls.
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        Fields("HomePhone").Value = Utilities.FixPhoneFormat(Fields("HomePhone").Value)
        Fields("WorkPhone").Value = Utilities.FixPhoneFormat(Fields("WorkPhone").Value)
        Fields("ProviderPhoneNumber").Value = Utilities.FixPhoneFormat(Fields("ProviderPhoneNumber").Value)

        ' ChildAge is left blank when BirthDate is null. The age is measured on EffectiveDate, not
        ' on today's date.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Fields("BirthDate").Value), CDate(Fields("EffectiveDate").Value)) Else Fields("ChildAge").Value = ""

        ' The Nothing check covers a data source with no Image column, and the DBNull check covers
        ' a row with no stored image.
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim imageData As Byte() = CType(Fields("Image").Value, Byte())
            Dim newImage As Image
            'Check to see if there is an image stored in the database, if so, display it
            If imageData.Length > 1 Then
                ' Byte arrays of length 0 or 1 are skipped. The stream stays open because
                ' Image.FromStream needs it for the life of the image.
                newImage = Image.FromStream(New IO.MemoryStream(imageData))
                ' A row with no usable bytes leaves LogoImage showing whatever it held before.
                LogoImage.Image = newImage
            End If

        End If

    End Sub

    Private Sub CertificateFamilyReport_IxroTo_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Because c is fixed at False, every control set below from c is hidden. Every control set
        ' from Not (c) is shown, and the If block always runs.
        Dim c As Boolean = False

        lblAmendment.Visible = c
        lblAmendmentText.Visible = c
        lblCaseManager.Visible = c
        lblCaseManagerDate.Visible = c
        lnCaseManager.Visible = c
        lblApproval.Visible = c
        lblApprovalDate.Visible = c
        lnApproval.Visible = c
        ' Not (c) keeps the certificate label and subreport in the opposite state to the amendment
        ' and approval controls.
        lblCertificate.Visible = Not (c)

        subText.Visible = Not (c)

        If Not (c) Then

            Dim params As New List(Of SqlParameter)

            ' The False passed for @criAmendment matches c.
            params.Add(New SqlParameter("@criAmendment", False))
            ' A new CertificateReport_Text is built on each report start. Its data is the DataSet
            ' returned by srptCertificate_Text, and DataMember selects the table named "TableName"
            ' within that DataSet.
            subText.Report = New CertificateReport_Text With {
                    .DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text", params.ToArray),
                    .DataMember = "TableName"}

        End If

    End Sub

    ''' <summary>
    ''' Handles the footer's Format event and leaves the footer as laid out.
    ''' </summary>
    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format

    End Sub

End Class
