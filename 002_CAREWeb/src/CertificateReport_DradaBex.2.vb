' Fills in a section report for certificates one record at a time. ReportStart runs once: it sets
' which labels show from the report parameters and binds the text subreport to a dataset from a
' stored procedure. FetchData then runs for each record, building display fields from the raw
' ones, showing or hiding the co-pay footer, and loading the logo image.
Imports GrapeCity.ActiveReports

Partial Public Class CertificateReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub CertificateReport_DradaBex_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' The extension goes after the formatted phone. For example, extension "12" gives "<phone>
        ' Ext. 12". Trim removes the leading space when the phone is empty, so the result is "Ext.
        ' 12".
        Dim AgencyPhone As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Dim Extension As String = Utilities.DefaultIfEmpty(Fields("Extension").Value, "")
        If Extension <> "" Then
            AgencyPhone &= " Ext. " & Extension
        End If
        Fields("AgencyPhoneExtension").Value = Trim(AgencyPhone)
        ' ChildAge is left blank when BirthDate is null.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""
        ' The memo is added on its own line only when Memo is not empty. Otherwise only the fixed
        ' sentence is shown.
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' This overwrites FeeRateType with a colon added, so "Hourly" becomes "Hourly:". An empty
        ' value becomes "".
        Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")
        ' Visibility is set on every record, because a value set for one record would otherwise
        ' stay for the next.
        If Fields("NonZeroCoPay").Value Then
            CoPayFooter.Visible = True
        Else
            CoPayFooter.Visible = False
        End If

        ' The logo is cleared first so the previous record's image does not carry over when this
        ' record has none.
        LogoImage.Image = Nothing

        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot System.DBNull.Value Then
            Dim ByteLogo() As Byte = Fields("Image").Value
            ' Arrays of length 0 or 1 are skipped and leave the logo empty.
            If ByteLogo.Length > 1 Then
                Dim StreamLogo As New System.IO.MemoryStream(ByteLogo)
                Dim Image As System.Drawing.Image = System.Drawing.Image.FromStream(StreamLogo)
                LogoImage.Image = Image
            End If
        End If

    End Sub

    Private Sub CertificateReport_DradaBex_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim CertificateFormat As Byte = Parameters("_CertificateFormat").Value

        ' Hides the stop date label, its text box and its line together.
        If Parameters("_CertificateHideScheduleStop").Value Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If
        ' A title value of 1 shows the certificate labels. Any other value shows the agreement
        ' labels.
        If Parameters("_ReportTitle").Value = 1 Then
            lblCertificate.Visible = True
            lblCertificateNontransferrable.Visible = True
            lblCertificateRedeemable.Visible = True
            lblAgreement.Visible = False
            lblAgreementNontransferrable.Visible = False
            lblAgreementRedeemable.Visible = False
        Else
            lblCertificate.Visible = False
            lblCertificateNontransferrable.Visible = False
            lblCertificateRedeemable.Visible = False
            lblAgreement.Visible = True
            lblAgreementNontransferrable.Visible = True
            lblAgreementRedeemable.Visible = True
        End If

        ' Define the report for the subreport.
        Dim ParamList As New List(Of SqlClient.SqlParameter)
        ' The subreport's dataset is fetched once per run with @criAmendment set to False. The
        ' DataMember "TableName" picks the table to bind.
        ParamList.Add(New SqlClient.SqlParameter("@criAmendment", False))
        Dim subText_srpt As New CertificateReport_Text
        Dim objConn As CAREData.DatabaseUtilities = New CAREData.DatabaseUtilities
        subText_srpt.DataSource = objConn.ExecuteProcedureReturnDataSet("srptCertificate_Text", ParamList.ToArray())
        subText_srpt.DataMember = "TableName"

        ' Set the subreport's report source.
        subText.Report = subText_srpt

    End Sub

End Class
