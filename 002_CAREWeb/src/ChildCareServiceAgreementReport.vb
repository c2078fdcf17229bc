' Prints a child care service agreement as an ActiveReports section report grouped by schedule. At
' data initialization it registers a calculated provider city-state-zip field. For each fetched
' record, it reformats the provider phone and parent zip and fills that field from the provider's
' city, state and zip. Each time the page header is formatted, the private flag decides which set
' of fee controls is visible.
Partial Public Class ChildCareServiceAgreementReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private Sub ChildCareServiceAgreementReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Runs once per record before binding, so the bound controls print the reformatted values
        ' instead of the raw source values.
        Fields("ProviderPhone").Value = Utilities.FixPhoneFormat(Fields("ProviderPhone").Value)
        Fields("ParentZipCode").Value = Utilities.FormatField(Fields("ParentZipCode").Value, "ZipCode")
        ' Joins three separate source fields into one. The target field exists only because
        ' DataInitialize added it.
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, True)

    End Sub

    Private Sub ChildCareServiceAgreementReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' The calculated field must be registered here, before any FetchData, so that FetchData
        ' has a field to write into.
        Fields.Add("ProviderCityStateZip")
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        Dim showRatetype As Boolean

        showRatetype = CBool(txtPrivate.Value)
        ' When the flag is true, only the single full-fee rate shows; when false, the separate
        ' full-time and part-time rates and fees show instead. Each branch sets all six controls,
        ' so no visibility state carries over from the previous page.
        If CBool(txtPrivate.Value) = True Then
            lblFullTimeRate.Visible = False
            lblPartTimeRate.Visible = False
            txtFullTimeFee.Visible = False
            txtPartTimeFee.Visible = False
            lblFullFeeRate.Visible = True
            txtFullFeeRate.Visible = True
        Else
            lblFullTimeRate.Visible = True
            lblPartTimeRate.Visible = True
            txtFullTimeFee.Visible = True
            txtPartTimeFee.Visible = True
            lblFullFeeRate.Visible = False
            txtFullFeeRate.Visible = False
        End If
    End Sub

End Class
