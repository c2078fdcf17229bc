' Builds a family certificate report listing each child, filling calculated fields and switching
' controls on or off from report parameters and per-record values. DataInitialize registers the
' calculated fields, and FetchData fills them for each record from raw columns and loads the logo
' picture. ReportStart picks the title wording and schedule controls once, from parameters. The
' Detail and GroupIDFooter Format events then hide or show controls per record or group, and the
' footer also attaches a text subreport loaded from a stored procedure.
Imports System.IO
Imports System.Drawing.Imaging
Imports GrapeCity.ActiveReports
Imports CAREData
Partial Public Class CertificateFamilyAllChildrenReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line146 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label240 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line295 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line304 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label306 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label376 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label413 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label414 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label415 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label416 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label417 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label418 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label419 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label420 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label430 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtRegularVacationID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Receives the logo decoded in FetchData; it is never cleared, so a record without usable
    ''' image bytes keeps the picture set by an earlier record.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' Holds the text subreport that GroupIDFooter_Format creates and hands to subText.
    ''' </summary>
    Private WithEvents rpt As SectionReport

#Region "Event Handlers"

    ''' <summary>
    ''' Registers the calculated fields before any data is read, so FetchData can assign their
    ''' values for each record.
    ''' </summary>
    Private Sub CertificateFamilyAllChildrenReport_DradaBex_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")

    End Sub

    Private Sub CertificateFamilyAllChildrenReport_DradaBex_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim sPhone As String
        Dim sExt As String

        ' Missing phone or extension values become empty strings. Example: an empty phone with
        ' extension 12 gives " Ext. 12", which the Trim below turns into "Ext. 12"; with no
        ' extension only the formatted phone remains.
        sPhone = FixPhoneFormat(DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        sExt = DefaultIfEmpty(Fields("Extension").Value, "")
        If sExt <> "" Then
            sPhone = sPhone & " Ext. " & sExt
        End If
        Fields("AgencyPhoneExtension").Value = Trim(sPhone)
        ' ChildAge is left blank when BirthDate is null.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = CalculateAge(CDate(Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""
        ' The memo text always starts with the fixed market-rate sentence, and the Memo column is
        ' appended on a new line only when DefaultIfEmpty does not return Nothing for it.
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." &
                                        IIf(DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)

        ' Address parts are joined with single spaces whether or not each part is blank;
        ' FixCityStateZip formats city, state and zip, called with False as its fourth argument.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        Fields("FamilyName").Value = Fields("ParentFirstName").Value & " " & Fields("ParentLastName").Value
        Fields("ChildName").Value = Fields("FirstName").Value & " " & Fields("LastName").Value

        ' The image is decoded only when the Image field exists, is not DBNull and holds more than
        ' one byte; the bytes are read through a MemoryStream by Image.FromStream.
        If Not Fields("Image") Is Nothing Then
            If Not Fields("Image").Value Is DBNull.Value Then
                Dim image As System.Drawing.Image
                Dim GifByte As Byte() = DirectCast(Fields("Image").Value, Byte())
                If GifByte.Length > 1 Then
                    image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(GifByte))
                    LogoImage.Image = image
                End If
            End If
        End If


    End Sub

    Private Sub CertificateFamilyAllChildrenReport_DradaBex_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim bNew As Boolean
        ' A _CertificateFormat value of 1 shows the schedule label, text box and line; any other
        ' value hides all three.
        bNew = (Convert.ToByte(Parameters("_CertificateFormat").Value) = 1)

        txtSchedule.Visible = bNew
        lblScheduleID.Visible = bNew
        lnScheduleID.Visible = bNew

        ' The stop-date controls are only ever hidden here; when the parameter is false they keep
        ' their designed visibility.
        If Parameters("_CertificateHideScheduleStop").Value Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' A _ReportTitle value of 1 shows the three certificate labels and hides the three
        ' agreement labels; any other value does the reverse, so exactly one set is shown.
        If Convert.ToByte(Parameters("_ReportTitle").Value) = 1 Then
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


    End Sub


    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A DBNull RegularVacationID also takes this branch, because its ToString gives an empty
        ' string; in that case only txtNoDetail is shown and every regular and vacation schedule
        ' and rate box is hidden.
        If IsNothing(Fields("RegularVacationID").Value) OrElse Fields("RegularVacationID").Value.ToString = "" Then
            txtNoDetail.Visible = True
            txtRegFullTimeCoPay.Visible = False
            txtRegFullTimeRate.Visible = False
            txtRegPartTimeCoPay.Visible = False
            txtRegPartTimeRate.Visible = False
            txtRegPayActualEnrolled.Visible = False
            txtRegularHours.Visible = False
            txtRegularStartTime.Visible = False
            txtRegularStop.Visible = False
            txtRegVariable.Visible = False
            txtREgRateType.Visible = False
            txtREgWeekDay.Visible = False
            txtVacationHours.Visible = False
            txtVacationRateType.Visible = False
            txtVacationStartTime.Visible = False
            txtVacationStop.Visible = False
            txtVacationWeekDay.Visible = False
            txtVacFullTimeCoPay.Visible = False
            txtVacFullTimeRate.Visible = False
            txtVacPartTimeCoPay.Visible = False
            txtVacPartTimeRate.Visible = False
            txtVacPayActualEnrolled.Visible = False
            txtVacVariable.Visible = False
        Else
            ' With an ID present, the no-detail message is hidden and all schedule and rate boxes
            ' are shown again, so a previous empty record's hiding does not carry over.
            txtNoDetail.Visible = False
            txtRegFullTimeCoPay.Visible = True
            txtRegFullTimeRate.Visible = True
            txtRegPartTimeCoPay.Visible = True
            txtRegPartTimeRate.Visible = True
            txtRegPayActualEnrolled.Visible = True
            txtRegularHours.Visible = True
            txtRegularStartTime.Visible = True
            txtRegularStop.Visible = True
            txtRegVariable.Visible = True
            txtREgRateType.Visible = True
            txtREgWeekDay.Visible = True
            txtVacationHours.Visible = True
            txtVacationRateType.Visible = True
            txtVacationStartTime.Visible = True
            txtVacationStop.Visible = True
            txtVacationWeekDay.Visible = True
            txtVacFullTimeCoPay.Visible = True
            txtVacFullTimeRate.Visible = True
            txtVacPartTimeCoPay.Visible = True
            txtVacPartTimeRate.Visible = True
            txtVacPayActualEnrolled.Visible = True
            txtVacVariable.Visible = True
        End If

    End Sub


    Private Sub GroupIDFooter_Format(sender As Object, e As EventArgs) Handles GroupIDFooter.Format
        ' _RateExceedsRMR is checked first, so _NonZeroCoPay matters only when it is false. In
        ' either case the matching checkbox decides between the plain memo and the
        ' over-market-rate memo, and exactly one of the two is visible.
        If Parameters("_RateExceedsRMR").Value Then
            txtMemo.Visible = Not chkAboveRMR.Checked
            txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf Parameters("_NonZeroCoPay").Value Then
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            ' With neither parameter set, the plain memo always shows and the over-market-rate
            ' memo stays hidden.
            txtMemo.Visible = True
            txtMemoOverRMR.Visible = False
        End If

        ' An empty or zero registration-materials value hides both paid-by labels and checkboxes;
        ' any other value shows all four.
        If DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
            lblPaidByAgency.Visible = False
            chkPaidByAgency.Visible = False
            lblPaidByParent.Visible = False
            chkPaidByParent.Visible = False
        Else
            lblPaidByAgency.Visible = True
            chkPaidByAgency.Visible = True
            lblPaidByParent.Visible = True
            chkPaidByParent.Visible = True
        End If

        ' A fresh subreport instance is created each time the footer formats, so every group gets
        ' its own copy.
        rpt = New CertificateReport_Text


        Dim procParameters As New List(Of SqlClient.SqlParameter)
        Dim db = New DatabaseUtilities()
        ' The procedure is called with @criAmendment set to False, and it runs again for every
        ' footer.
        procParameters.Add(New SqlClient.SqlParameter("@criAmendment", False))

        rpt.DataSource = db.ExecuteProcedureReturnDataSet("srptCertificate_Text", procParameters.ToArray)
        ' Selects which table of the returned dataset the subreport reads; the name must match a
        ' table in the procedure's result.
        rpt.DataMember = "TableName"
        subText.Report = rpt
    End Sub

#End Region

End Class
