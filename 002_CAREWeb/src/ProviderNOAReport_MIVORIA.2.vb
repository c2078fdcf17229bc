' Fills in and shapes a section report for a provider notice. DataInitialize adds calculated
' fields, and FetchData fills them for each record and loads a logo from stored image bytes.
' Detail_Format hides a weekday cell when it repeats the previous detail row, using values kept
' between rows. ReportStart hides controls based on the format parameter, loads the other-rates
' subreport through a stored procedure, and hides Footer1 when that query returns no rows.
Imports CAREWeb.Utilities
Imports System.Data.SqlClient
Imports CAREData

Partial Public Class ProviderNOAReport_MIVORIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' The value is compared with the one kept from the previous detail row, so only the first
        ' row in a run of equal weekdays shows it. For example, rows Mon, Mon, Tue are shown,
        ' hidden, shown. Empty values default to an empty string before the comparison.
        If Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            txtRegularWeekDay.Visible = False
        Else
            txtRegularWeekDay.Visible = True
        End If
        ' The kept value is updated only after the comparison, so the next row is checked against
        ' this row.
        regularWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "")

        ' Vacation weekdays are collapsed the same way, tracked separately from regular weekdays.
        If Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            txtVacationWeekDay.Visible = False
        Else
            txtVacationWeekDay.Visible = True
        End If
        vacationWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "")

    End Sub

    Private Sub ProviderNOAReport_MIVORIA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields have no data column behind them; they must be added here before FetchData
        ' assigns their values.
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("PrintDate")

    End Sub

    Private Sub ProviderNOAReport_MIVORIA_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The two address lines are joined with a single space, even when the second line is
        ' empty.
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value

        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)

        'Set the print date
        Me.Fields("PrintDate").Value = Date.Today()

        ' The field and its value are checked for absence and DBNull before the cast to a byte
        ' array.
        If Not Me.Fields("Image") Is Nothing AndAlso Not Me.Fields("Image").Value Is DBNull.Value AndAlso Not Me.Fields("Image") Is DBNull.Value Then

            Dim bytes As Byte() = DirectCast(Me.Fields("Image").Value, Byte())

            Dim img As System.Drawing.Image

            ' Only arrays longer than one byte are decoded; otherwise the logo control is left
            ' unchanged.
            If bytes.Length > 1 Then
                Dim ms As New System.IO.MemoryStream(bytes)
                img = System.Drawing.Image.FromStream(ms)
                Me.LogoImage.Image = img
            End If
        End If
    End Sub

    Private Sub ProviderNOAReport_MIVORIA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The format parameter is converted to a byte so it can be compared with the format
        ' enumeration.
        Dim ReportFormat As Byte = Convert.ToByte(Me.Parameters("_ProviderNOAReportFormat").Value)

        ' Service-authorization-only hides the rate labels and values. Fixed-fees-only also hides
        ' the schedule columns and the whole detail section. Any other format leaves everything
        ' visible.
        If ReportFormat = ENUM_NOA_FORMAT.SERVICE_AUTHORIZATION_ONLY Then
            Me.lblFT.Visible = False
            Me.lblPT.Visible = False
            Me.lblVFT.Visible = False
            Me.lblVPT.Visible = False
            Me.txtRegRateType.Visible = False
            Me.txtFTRate.Visible = False
            Me.txtPTRate.Visible = False
            Me.txtVacRateType.Visible = False
            Me.txtVacPTRate.Visible = False
            Me.txtVacRate.Visible = False
            Me.lblRegularRates.Visible = False
            Me.lblVacationRates.Visible = False

        ElseIf ReportFormat = ENUM_NOA_FORMAT.FIXED_FEES_ONLY Then
            Me.lblDayOfWeek.Visible = False
            Me.lblFT.Visible = False
            Me.lblPT.Visible = False
            Me.lblRegularRates.Visible = False
            Me.lblRegularSchedule.Visible = False
            Me.lblStartTime.Visible = False
            Me.lblStopTime.Visible = False
            Me.lblVacationRates.Visible = False
            Me.lblVacationSchedule.Visible = False
            Me.lblVDayOfWeek.Visible = False
            Me.lblVFT.Visible = False
            Me.lblVPT.Visible = False
            Me.lblVStartTime.Visible = False
            Me.lblVStopTime.Visible = False
            Me.lnRates.Visible = False
            Me.lnVRates.Visible = False
            Me.txtRegRateType.Visible = False
            Me.txtFTRate.Visible = False
            Me.txtPTRate.Visible = False
            Me.txtVacRateType.Visible = False
            Me.txtVacRate.Visible = False
            Me.txtVacPTRate.Visible = False
            Me.Detail1.Visible = False
            Me.lblFeeTotal.Visible = False
            Me.Label172.Visible = False
        End If

        ' Each second-agency footer line is hidden when its field is an empty string.
        If Me.Fields("FooterAgency2_Location").Value.ToString = "" Then Me.txtFooterAgency2_Location.Visible = False
        If Me.Fields("FooterAgency2_TelephoneFax").Value.ToString = "" Then Me.txtFooterAgency2_TelephoneFax.Visible = False
        If Me.Fields("FooterAgency2_Address").Value.ToString = "" Then Me.txtFooterAgency2_Address.Visible = False


        Dim pList As New List(Of SqlParameter)

        pList.Add(New SqlParameter("@criCertificateID", Me.Parameters("@criCertificateID").Value))

        ' The subreport data comes from the procedure, filtered by the same certificate ID
        ' parameter as the main report.
        Dim ds = New DatabaseUtilities().ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", pList.ToArray())

        Me.rptProviderNOA_subOtherRates.Report = New ProviderNOAReport_OtherRates With {
            .DataSource = ds,
            .DataMember = "TableName"
        }

        Dim CertificationID As Integer = Me.Parameters("@criCertificateID").Value

        ' Only the first table of the returned set is checked.
        If ds.Tables(0).Rows.Count <= 0 Then Me.Footer1.Visible = False

    End Sub

End Class
