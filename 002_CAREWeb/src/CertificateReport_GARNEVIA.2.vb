' Builds a certificate report on the ActiveReports section model and fills it with data.
' ReportStart runs once before any rows are read: it uses the @criCertificateID report parameter
' to fetch datasets for the subreports and hides the RMR footer when there are no rows.
' DataInitialize registers an extra ChildAge field. FetchData then runs for each record, reformats
' the phone fields, fills ChildAge and loads the logo from image bytes.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These controls are laid out on the report; WithEvents lets handlers bind to their events.
    ''' </summary>
    Private WithEvents Label232 As Label
    Private WithEvents Label2 As Label
    ''' <summary>
    ''' Its report and data source are assigned in ReportStart from the srptCertificate_TALREVAN_RMR
    ''' procedure.
    ''' </summary>
    Private WithEvents CertificateReport_TALREVAN_RMR As SubReport
    Private WithEvents txtProviderName As TextBox
    Private WithEvents Label178 As Label
    Private WithEvents txtProviderID As TextBox
    Private WithEvents Line180 As Line
    Private WithEvents Label216 As Label
    Private WithEvents txtProviderType As TextBox
    Private WithEvents Line241 As Line
    Private WithEvents lblProviderName As Label
    Private WithEvents Label418 As Label
    Private WithEvents txtProviderPhoneNumber As TextBox
    Private WithEvents Line420 As Line
    Private WithEvents Label421 As Label
    Private WithEvents txtProviderMailingAddress As TextBox
    Private WithEvents Line423 As Line
    Private WithEvents Line430 As Line
    Private WithEvents Line12 As Line
    Private WithEvents Line14 As Line
    Private WithEvents Line3 As Line
    Private WithEvents Line13 As Line
    Private WithEvents TextBox2 As TextBox
    Private WithEvents Label4 As Label
    Private WithEvents TextBox3 As TextBox
    Private WithEvents Label5 As Label
    Private WithEvents Line469 As Line
    Private WithEvents Line15 As Line
    Private WithEvents Line7 As Line
    ''' <summary>
    ''' FetchData sets this image from the Image field's bytes.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Line16 As Line
    Private WithEvents TextBox4 As TextBox
    Private WithEvents Label446 As Label
    Private WithEvents ReportInfo1 As ReportInfo
    Private WithEvents ReportInfo2 As ReportInfo
    Private WithEvents subText As SubReport
    Private WithEvents lblAmendmentText As Label

    ''' <summary>
    ''' ChildAge is not in the data source, so it is added here, before any record is fetched, to
    ''' give FetchData a field to write to.
    ''' </summary>
    Private Sub CertificateReport_GARNEVIA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ChildAge")

    End Sub

    ''' <summary>
    ''' Runs once per record and changes values in place, so bound controls show the reformatted
    ''' phones and the computed age.
    ''' </summary>
    Private Sub CertificateReport_GARNEVIA_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData

        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        Fields("HomePhone").Value = Utilities.FixPhoneFormat(Fields("HomePhone").Value)
        Fields("WorkPhone").Value = Utilities.FixPhoneFormat(Fields("WorkPhone").Value)
        Fields("ProviderPhoneNumber").Value = Utilities.FixPhoneFormat(Fields("ProviderPhoneNumber").Value)
        ' ChildAge is left blank when BirthDate is null; EffectiveDate must hold a date.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Fields("BirthDate").Value), CDate(Fields("EffectiveDate").Value)) Else Fields("ChildAge").Value = ""

        ' The Image field may be absent from the data, so it is checked for Nothing before its
        ' value is read. DBNull and arrays of one byte or fewer are skipped, and in those cases
        ' LogoImage keeps whatever image it already had.
        If Fields("Image") IsNot Nothing Then
            If Fields("Image").Value IsNot DBNull.Value Then
                Dim byteArray() As Byte = CType(Fields("Image").Value, Byte())
                If byteArray.Length > 1 Then
                    Dim img As System.Drawing.Image
                    img = System.Drawing.Image.FromStream(New IO.MemoryStream(byteArray))
                    LogoImage.Image = img
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both procedures receive the same certificate ID parameter.
    ''' </summary>
    Private Sub CertificateReport_GARNEVIA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim procParameters As New List(Of SqlParameter)
        procParameters.Add(New SqlParameter("@criCertificateID", Me.Parameters("@criCertificateID").Value))
        Dim ds2 As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", procParameters.ToArray())
        Dim ds7 As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_TALREVAN_RMR", procParameters.ToArray())

        ' Each subreport gets its own dataset and reads the member named "TableName".
        ProviderNOAReport_OtherRates.Report = New ProviderNOAReport_OtherRates With {.DataSource = ds2, .DataMember = "TableName"}
        CertificateReport_TALREVAN_RMR.Report = New CertificateReport_TALREVAN_RMR With {.DataSource = ds7, .DataMember = "TableName"}

        ' Only the first table's row count is checked, so a certificate with no RMR rows prints no
        ' RMR footer.
        If ds7.Tables(0).Rows.Count <= 0 Then
            RMRFooter.Visible = False
        End If
        Dim parameters2 As New List(Of SqlParameter)
        ' The text procedure gets only an amendment flag of False and no certificate ID.
        parameters2.Add(New SqlParameter("@criAmendment", CObj(False)))

        Dim ds6 As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_Text", parameters2.ToArray())

        subText.Report = New CertificateReport_Text With {.DataSource = ds6, .DataMember = "TableName"}

    End Sub

End Class
