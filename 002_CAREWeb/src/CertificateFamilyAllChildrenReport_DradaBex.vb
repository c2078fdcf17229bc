Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class CertificateFamilyAllChildrenReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE:  The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateFamilyAllChildrenReport_DradaBex))
        '
        'txtRegPartTimeCoPay
        '
        Me.txtRegPartTimeCoPay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeCoPay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeCoPay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeCoPay.DataField = "RegularPartTimeCoPay"
        Me.txtRegPartTimeCoPay.Height = 0.1666667!
        Me.txtRegPartTimeCoPay.Left = 3.583333!
        Me.txtRegPartTimeCoPay.Name = "txtRegPartTimeCoPay"
        Me.txtRegPartTimeCoPay.OutputFormat = resources.GetString("txtRegPartTimeCoPay.OutputFormat")
        Me.txtRegPartTimeCoPay.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegPartTimeCoPay.Tag = ""
        Me.txtRegPartTimeCoPay.Text = "RegularPartTimeCoPay"
        Me.txtRegPartTimeCoPay.Top = 0.0!
        Me.txtRegPartTimeCoPay.Width = 0.4159722!
        '
        'txtVacFullTimeCoPay
        '
        Me.txtVacFullTimeCoPay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFullTimeCoPay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFullTimeCoPay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFullTimeCoPay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFullTimeCoPay.DataField = "VacationFullTimeCoPay"
        Me.txtVacFullTimeCoPay.Height = 0.1666667!
        Me.txtVacFullTimeCoPay.Left = 7.166667!
        Me.txtVacFullTimeCoPay.Name = "txtVacFullTimeCoPay"
        Me.txtVacFullTimeCoPay.OutputFormat = resources.GetString("txtVacFullTimeCoPay.OutputFormat")
        Me.txtVacFullTimeCoPay.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtVacFullTimeCoPay.Tag = ""
        Me.txtVacFullTimeCoPay.Text = "VacationFullTimeCoPay"
        Me.txtVacFullTimeCoPay.Top = 0.0!
        Me.txtVacFullTimeCoPay.Width = 0.4166667!
        '
        'txtVacPartTimeCoPay
        '
        Me.txtVacPartTimeCoPay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPartTimeCoPay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPartTimeCoPay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPartTimeCoPay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPartTimeCoPay.DataField = "VacationPartTimeCoPay"
        Me.txtVacPartTimeCoPay.Height = 0.1666667!
        Me.txtVacPartTimeCoPay.Left = 7.583333!
        Me.txtVacPartTimeCoPay.Name = "txtVacPartTimeCoPay"
        Me.txtVacPartTimeCoPay.OutputFormat = resources.GetString("txtVacPartTimeCoPay.OutputFormat")
        Me.txtVacPartTimeCoPay.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtVacPartTimeCoPay.Tag = ""
        Me.txtVacPartTimeCoPay.Text = "VacationPartTimeCoPay"
        Me.txtVacPartTimeCoPay.Top = 0.0!
        Me.txtVacPartTimeCoPay.Width = 0.4159722!
        '
        'txtVacPayActualEnrolled
        '
        Me.txtVacPayActualEnrolled.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPayActualEnrolled.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPayActualEnrolled.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPayActualEnrolled.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPayActualEnrolled.DataField = "VacationPayActualEnrolled"
        Me.txtVacPayActualEnrolled.Height = 0.1666667!
        Me.txtVacPayActualEnrolled.Left = 4.020833!
        Me.txtVacPayActualEnrolled.Name = "txtVacPayActualEnrolled"
        Me.txtVacPayActualEnrolled.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtVacPayActualEnrolled.Tag = ""
        Me.txtVacPayActualEnrolled.Text = "VacationPayActualEnrolled"
        Me.txtVacPayActualEnrolled.Top = 0.0!
        Me.txtVacPayActualEnrolled.Width = 0.1875!
        '
        'txtRegularVacationID
        '
        Me.txtRegularVacationID.DataField = "RegularVacationID"
        Me.txtRegularVacationID.Height = 0.1458333!
        Me.txtRegularVacationID.Left = 2.958!
        Me.txtRegularVacationID.Name = "txtRegularVacationID"
        Me.txtRegularVacationID.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtRegularVacationID.Tag = ""
        Me.txtRegularVacationID.Text = "RegularVacationID"
        Me.txtRegularVacationID.Top = 0.0!
        Me.txtRegularVacationID.Visible = False
        Me.txtRegularVacationID.Width = 0.5!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1666667!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.375!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Print Date:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.5833333!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo2.Height = 0.166!
        Me.ReportInfo2.Left = 7.032001!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.000333324!
        Me.ReportInfo2.Width = 0.9680001!
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyName, Me.txtAgencyAddress1, Me.txtAgencyCSZ, Me.txtAgencyPhoneExtension, Me.lblCertificate, Me.Line263, Me.txtSpecialist, Me.Label125, Me.Line153, Me.lblAgreement, Me.Label32, Me.Label33, Me.txtParentName, Me.txtAddress1, Me.Label134, Me.txtFamilyID, Me.Label136, Me.txtStartDate, Me.txtStopDate, Me.lblStopDate, Me.lblCertificateRedeemable, Me.Line147, Me.Line148, Me.Line149, Me.lblCertificateNontransferrable, Me.txtSchedule, Me.lblScheduleID, Me.lnScheduleID, Me.txtFullTimeFee, Me.txtPartTimeFee, Me.Label452, Me.Line453, Me.Line454, Me.Label449, Me.Label451, Me.lblAgreementRedeemable, Me.lblAgreementNontransferrable, Me.lnStopDate, Me.Line150, Me.txtFamilyFeeEffectiveDate, Me.lblFamilyFeeEffectiveDate, Me.Line1, Me.txtProgramName, Me.Line2, Me.Label2, Me.FeeRateType, Me.LogoImage})
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 2.833251!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2916667!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.0!
        Me.txtAgencyName.Width = 8.0!
        '
        'txtAgencyAddress1
        '
        Me.txtAgencyAddress1.DataField = "Address1"
        Me.txtAgencyAddress1.Height = 0.2916667!
        Me.txtAgencyAddress1.Left = 0.0!
        Me.txtAgencyAddress1.Name = "txtAgencyAddress1"
        Me.txtAgencyAddress1.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyAddress1.Tag = ""
        Me.txtAgencyAddress1.Text = "Address1"
        Me.txtAgencyAddress1.Top = 0.2916667!
        Me.txtAgencyAddress1.Width = 8.0!
        '
        'txtAgencyCSZ
        '
        Me.txtAgencyCSZ.DataField = "AgencyCSZ"
        Me.txtAgencyCSZ.Height = 0.2916667!
        Me.txtAgencyCSZ.Left = 0.0!
        Me.txtAgencyCSZ.Name = "txtAgencyCSZ"
        Me.txtAgencyCSZ.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyCSZ.Tag = ""
        Me.txtAgencyCSZ.Text = "AgencyCSZ"
        Me.txtAgencyCSZ.Top = 0.5833333!
        Me.txtAgencyCSZ.Width = 8.0!
        '
        'txtAgencyPhoneExtension
        '
        Me.txtAgencyPhoneExtension.DataField = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Height = 0.25!
        Me.txtAgencyPhoneExtension.Left = 0.0!
        Me.txtAgencyPhoneExtension.Name = "txtAgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyPhoneExtension.Tag = ""
        Me.txtAgencyPhoneExtension.Text = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Top = 0.875!
        Me.txtAgencyPhoneExtension.Width = 8.0!
        '
        'lblCertificate
        '
        Me.lblCertificate.Height = 0.25!
        Me.lblCertificate.HyperLink = Nothing
        Me.lblCertificate.Left = 0.0!
        Me.lblCertificate.Name = "lblCertificate"
        Me.lblCertificate.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblCertificate.Tag = ""
        Me.lblCertificate.Text = "CHILD CARE CERTIFICATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "
        Me.lblCertificate.Top = 1.208333!
        Me.lblCertificate.Width = 8.0!
        '
        'Line263
        '
        Me.Line263.Height = 0.0!
        Me.Line263.Left = 0.0!
        Me.Line263.LineWeight = 3.0!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 1.208333!
        Me.Line263.Width = 8.0!
        Me.Line263.X1 = 0.0!
        Me.Line263.X2 = 8.0!
        Me.Line263.Y1 = 1.208333!
        Me.Line263.Y2 = 1.208333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.15625!
        Me.txtSpecialist.Left = 6.0!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 0.9583333!
        Me.txtSpecialist.Width = 1.541667!
        '
        'Label125
        '
        Me.Label125.Height = 0.15625!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 5.416667!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Specialist:"
        Me.Label125.Top = 0.9583333!
        Me.Label125.Width = 0.5416667!
        '
        'Line153
        '
        Me.Line153.Height = 0.0!
        Me.Line153.Left = 6.0!
        Me.Line153.LineWeight = 0.0!
        Me.Line153.Name = "Line153"
        Me.Line153.Tag = ""
        Me.Line153.Top = 1.125!
        Me.Line153.Width = 1.552083!
        Me.Line153.X1 = 6.0!
        Me.Line153.X2 = 7.552083!
        Me.Line153.Y1 = 1.125!
        Me.Line153.Y2 = 1.125!
        '
        'lblAgreement
        '
        Me.lblAgreement.Height = 0.25!
        Me.lblAgreement.HyperLink = Nothing
        Me.lblAgreement.Left = 0.0!
        Me.lblAgreement.Name = "lblAgreement"
        Me.lblAgreement.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblAgreement.Tag = ""
        Me.lblAgreement.Text = "CHILD CARE AGREEMENT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblAgreement.Top = 1.208333!
        Me.lblAgreement.Width = 8.0!
        '
        'Label32
        '
        Me.Label32.Height = 0.1770833!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Parent Name:"
        Me.Label32.Top = 2.061!
        Me.Label32.Width = 5.604167!
        '
        'Label33
        '
        Me.Label33.Height = 0.1666667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.0!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Parent's Address:"
        Me.Label33.Top = 2.227667!
        Me.Label33.Width = 7.4375!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.15625!
        Me.txtParentName.Left = 0.875!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 2.061!
        Me.txtParentName.Width = 4.708333!
        '
        'txtAddress1
        '
        Me.txtAddress1.DataField = "ParentAddress"
        Me.txtAddress1.Height = 0.15625!
        Me.txtAddress1.Left = 1.041667!
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAddress1.Tag = "Source=ParentAddress"
        Me.txtAddress1.Text = "ParentAddress"
        Me.txtAddress1.Top = 2.227667!
        Me.txtAddress1.Width = 6.375!
        '
        'Label134
        '
        Me.Label134.Height = 0.1666667!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 5.708333!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Family ID:"
        Me.Label134.Top = 2.061!
        Me.Label134.Width = 0.625!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.15625!
        Me.txtFamilyID.Left = 6.333333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 2.061!
        Me.txtFamilyID.Width = 1.072917!
        '
        'Label136
        '
        Me.Label136.Height = 0.1666667!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.0!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Effective Date:   Beginning:                                                                                           "
        Me.Label136.Top = 2.644334!
        Me.Label136.Width = 1.583333!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1663332!
        Me.txtStartDate.Left = 1.583333!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 2.644334!
        Me.txtStartDate.Width = 2.71875!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 4.875!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 2.644334!
        Me.txtStopDate.Width = 2.5625!
        '
        'lblStopDate
        '
        Me.lblStopDate.Height = 0.1666667!
        Me.lblStopDate.HyperLink = Nothing
        Me.lblStopDate.Left = 4.416667!
        Me.lblStopDate.Name = "lblStopDate"
        Me.lblStopDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblStopDate.Tag = ""
        Me.lblStopDate.Text = "Ending:                                                                                           "
        Me.lblStopDate.Top = 2.644334!
        Me.lblStopDate.Width = 0.4583333!
        '
        'lblCertificateRedeemable
        '
        Me.lblCertificateRedeemable.Height = 0.1770833!
        Me.lblCertificateRedeemable.HyperLink = Nothing
        Me.lblCertificateRedeemable.Left = 0.0!
        Me.lblCertificateRedeemable.Name = "lblCertificateRedeemable"
        Me.lblCertificateRedeemable.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblCertificateRedeemable.Tag = ""
        Me.lblCertificateRedeemable.Text = "This certificate is redeemable for child care services only for the time indicat" &
    "ed and for the child listed on this certificate."
        Me.lblCertificateRedeemable.Top = 1.728!
        Me.lblCertificateRedeemable.Width = 7.458333!
        '
        'Line147
        '
        Me.Line147.Height = 0.0!
        Me.Line147.Left = 0.8854167!
        Me.Line147.LineWeight = 0.0!
        Me.Line147.Name = "Line147"
        Me.Line147.Tag = ""
        Me.Line147.Top = 2.21725!
        Me.Line147.Width = 4.697223!
        Me.Line147.X1 = 0.8854167!
        Me.Line147.X2 = 5.582639!
        Me.Line147.Y1 = 2.21725!
        Me.Line147.Y2 = 2.21725!
        '
        'Line148
        '
        Me.Line148.Height = 0.0!
        Me.Line148.Left = 6.333333!
        Me.Line148.LineWeight = 0.0!
        Me.Line148.Name = "Line148"
        Me.Line148.Tag = ""
        Me.Line148.Top = 2.21725!
        Me.Line148.Width = 1.083334!
        Me.Line148.X1 = 6.333333!
        Me.Line148.X2 = 7.416667!
        Me.Line148.Y1 = 2.21725!
        Me.Line148.Y2 = 2.21725!
        '
        'Line149
        '
        Me.Line149.Height = 0.0!
        Me.Line149.Left = 1.0!
        Me.Line149.LineWeight = 0.0!
        Me.Line149.Name = "Line149"
        Me.Line149.Tag = ""
        Me.Line149.Top = 2.383918!
        Me.Line149.Width = 6.416667!
        Me.Line149.X1 = 1.0!
        Me.Line149.X2 = 7.416667!
        Me.Line149.Y1 = 2.383918!
        Me.Line149.Y2 = 2.383918!
        '
        'lblCertificateNontransferrable
        '
        Me.lblCertificateNontransferrable.Height = 0.1666667!
        Me.lblCertificateNontransferrable.HyperLink = Nothing
        Me.lblCertificateNontransferrable.Left = 0.0!
        Me.lblCertificateNontransferrable.Name = "lblCertificateNontransferrable"
        Me.lblCertificateNontransferrable.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.lblCertificateNontransferrable.Tag = ""
        Me.lblCertificateNontransferrable.Text = "This certificate is non-transferrable"
        Me.lblCertificateNontransferrable.Top = 1.894667!
        Me.lblCertificateNontransferrable.Width = 2.208333!
        '
        'txtSchedule
        '
        Me.txtSchedule.DataField = "ScheduleID"
        Me.txtSchedule.Height = 0.1666667!
        Me.txtSchedule.Left = 4.198!
        Me.txtSchedule.Name = "txtSchedule"
        Me.txtSchedule.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtSchedule.Tag = ""
        Me.txtSchedule.Text = "ScheduleID"
        Me.txtSchedule.Top = 1.52!
        Me.txtSchedule.Width = 0.5416667!
        '
        'lblScheduleID
        '
        Me.lblScheduleID.Height = 0.1875!
        Me.lblScheduleID.HyperLink = Nothing
        Me.lblScheduleID.Left = 3.323!
        Me.lblScheduleID.Name = "lblScheduleID"
        Me.lblScheduleID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblScheduleID.Tag = ""
        Me.lblScheduleID.Text = "Schedule ID:"
        Me.lblScheduleID.Top = 1.52!
        Me.lblScheduleID.Width = 0.78125!
        '
        'lnScheduleID
        '
        Me.lnScheduleID.Height = 0.0!
        Me.lnScheduleID.Left = 4.198!
        Me.lnScheduleID.LineWeight = 0.0!
        Me.lnScheduleID.Name = "lnScheduleID"
        Me.lnScheduleID.Tag = ""
        Me.lnScheduleID.Top = 1.697084!
        Me.lnScheduleID.Width = 0.552084!
        Me.lnScheduleID.X1 = 4.198!
        Me.lnScheduleID.X2 = 4.750084!
        Me.lnScheduleID.Y1 = 1.697084!
        Me.lnScheduleID.Y2 = 1.697084!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 2.104!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 2.394!
        Me.txtFullTimeFee.Width = 0.5!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 3.395667!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 2.394!
        Me.txtPartTimeFee.Width = 0.5!
        '
        'Label452
        '
        Me.Label452.Height = 0.1666667!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0.0!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label452.Tag = ""
        Me.Label452.Text = "Family Fees:"
        Me.Label452.Top = 2.394334!
        Me.Label452.Width = 0.875!
        '
        'Line453
        '
        Me.Line453.Height = 0.0!
        Me.Line453.Left = 2.104!
        Me.Line453.LineWeight = 0.0!
        Me.Line453.Name = "Line453"
        Me.Line453.Tag = ""
        Me.Line453.Top = 2.560665!
        Me.Line453.Width = 0.5!
        Me.Line453.X1 = 2.104!
        Me.Line453.X2 = 2.604!
        Me.Line453.Y1 = 2.560665!
        Me.Line453.Y2 = 2.560665!
        '
        'Line454
        '
        Me.Line454.Height = 0.0!
        Me.Line454.Left = 3.395667!
        Me.Line454.LineWeight = 0.0!
        Me.Line454.Name = "Line454"
        Me.Line454.Tag = ""
        Me.Line454.Top = 2.560665!
        Me.Line454.Width = 0.5!
        Me.Line454.X1 = 3.395667!
        Me.Line454.X2 = 3.895667!
        Me.Line454.Y1 = 2.560665!
        Me.Line454.Y2 = 2.560665!
        '
        'Label449
        '
        Me.Label449.Height = 0.1666667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 1.479!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label449.Tag = ""
        Me.Label449.Text = "Full Time:"
        Me.Label449.Top = 2.394!
        Me.Label449.Width = 0.625!
        '
        'Label451
        '
        Me.Label451.Height = 0.1666667!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 2.729!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label451.Tag = ""
        Me.Label451.Text = "Part Time:"
        Me.Label451.Top = 2.394!
        Me.Label451.Width = 0.6666667!
        '
        'lblAgreementRedeemable
        '
        Me.lblAgreementRedeemable.Height = 0.1770833!
        Me.lblAgreementRedeemable.HyperLink = Nothing
        Me.lblAgreementRedeemable.Left = 0.0!
        Me.lblAgreementRedeemable.Name = "lblAgreementRedeemable"
        Me.lblAgreementRedeemable.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblAgreementRedeemable.Tag = ""
        Me.lblAgreementRedeemable.Text = "This agreement is redeemable for child care services only for the time indicated" &
    " and for the child listed on this certificate."
        Me.lblAgreementRedeemable.Top = 1.728!
        Me.lblAgreementRedeemable.Width = 7.458333!
        '
        'lblAgreementNontransferrable
        '
        Me.lblAgreementNontransferrable.Height = 0.1666667!
        Me.lblAgreementNontransferrable.HyperLink = Nothing
        Me.lblAgreementNontransferrable.Left = 0.0!
        Me.lblAgreementNontransferrable.Name = "lblAgreementNontransferrable"
        Me.lblAgreementNontransferrable.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.lblAgreementNontransferrable.Tag = ""
        Me.lblAgreementNontransferrable.Text = "This agreement is non-transferrable"
        Me.lblAgreementNontransferrable.Top = 1.894667!
        Me.lblAgreementNontransferrable.Width = 2.208333!
        '
        'lnStopDate
        '
        Me.lnStopDate.Height = 0.0!
        Me.lnStopDate.Left = 4.874667!
        Me.lnStopDate.LineWeight = 0.0!
        Me.lnStopDate.Name = "lnStopDate"
        Me.lnStopDate.Tag = ""
        Me.lnStopDate.Top = 2.810667!
        Me.lnStopDate.Width = 2.541666!
        Me.lnStopDate.X1 = 4.874667!
        Me.lnStopDate.X2 = 7.416333!
        Me.lnStopDate.Y1 = 2.810667!
        Me.lnStopDate.Y2 = 2.810667!
        '
        'Line150
        '
        Me.Line150.Height = 0.0!
        Me.Line150.Left = 1.583!
        Me.Line150.LineWeight = 0.0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 2.810667!
        Me.Line150.Width = 2.708333!
        Me.Line150.X1 = 1.583!
        Me.Line150.X2 = 4.291333!
        Me.Line150.Y1 = 2.810667!
        Me.Line150.Y2 = 2.810667!
        '
        'txtFamilyFeeEffectiveDate
        '
        Me.txtFamilyFeeEffectiveDate.DataField = "FamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.Height = 0.1666667!
        Me.txtFamilyFeeEffectiveDate.Left = 5.708!
        Me.txtFamilyFeeEffectiveDate.Name = "txtFamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.OutputFormat = resources.GetString("txtFamilyFeeEffectiveDate.OutputFormat")
        Me.txtFamilyFeeEffectiveDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyFeeEffectiveDate.Tag = ""
        Me.txtFamilyFeeEffectiveDate.Text = "FamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.Top = 2.395!
        Me.txtFamilyFeeEffectiveDate.Width = 1.7295!
        '
        'lblFamilyFeeEffectiveDate
        '
        Me.lblFamilyFeeEffectiveDate.Height = 0.1666667!
        Me.lblFamilyFeeEffectiveDate.HyperLink = Nothing
        Me.lblFamilyFeeEffectiveDate.Left = 4.021!
        Me.lblFamilyFeeEffectiveDate.Name = "lblFamilyFeeEffectiveDate"
        Me.lblFamilyFeeEffectiveDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblFamilyFeeEffectiveDate.Tag = ""
        Me.lblFamilyFeeEffectiveDate.Text = "Family Fee Effective Date:"
        Me.lblFamilyFeeEffectiveDate.Top = 2.395!
        Me.lblFamilyFeeEffectiveDate.Width = 1.583!
        '
        'Line1
        '
        Me.Line1.Height = 0.0006661415!
        Me.Line1.Left = 5.708!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.561334!
        Me.Line1.Width = 1.708333!
        Me.Line1.X1 = 5.708!
        Me.Line1.X2 = 7.416333!
        Me.Line1.Y1 = 2.562!
        Me.Line1.Y2 = 2.561334!
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.1666667!
        Me.txtProgramName.Left = 0.6039999!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 1.52!
        Me.txtProgramName.Width = 2.615!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.6039999!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.697084!
        Me.Line2.Width = 2.615!
        Me.Line2.X1 = 0.6039999!
        Me.Line2.X2 = 3.219!
        Me.Line2.Y1 = 1.697084!
        Me.Line2.Y2 = 1.697084!
        '
        'Label2
        '
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Program:"
        Me.Label2.Top = 1.52!
        Me.Label2.Width = 0.6039999!
        '
        'FeeRateType
        '
        Me.FeeRateType.DataField = "FeeRateType"
        Me.FeeRateType.Height = 0.1666667!
        Me.FeeRateType.HyperLink = Nothing
        Me.FeeRateType.Left = 0.8850001!
        Me.FeeRateType.Name = "FeeRateType"
        Me.FeeRateType.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.FeeRateType.Tag = ""
        Me.FeeRateType.Text = "FeeRateType"
        Me.FeeRateType.Top = 2.395!
        Me.FeeRateType.Width = 0.708!
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.CanShrink = True
        Me.ProgramNameFooter.Height = 0.0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        '
        'lblPayActualEnrolled
        '
        Me.lblPayActualEnrolled.Height = 0.1666667!
        Me.lblPayActualEnrolled.HyperLink = Nothing
        Me.lblPayActualEnrolled.Left = 0.0!
        Me.lblPayActualEnrolled.Name = "lblPayActualEnrolled"
        Me.lblPayActualEnrolled.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblPayActualEnrolled.Tag = "DetachedLabel"
        Me.lblPayActualEnrolled.Text = "** Pay Actual (A), Pay Enrolled (E)"
        Me.lblPayActualEnrolled.Top = 0.459!
        Me.lblPayActualEnrolled.Width = 3.958333!
        '
        'lblRateTypeCodes
        '
        Me.lblRateTypeCodes.Height = 0.1666667!
        Me.lblRateTypeCodes.HyperLink = Nothing
        Me.lblRateTypeCodes.Left = 0.0!
        Me.lblRateTypeCodes.Name = "lblRateTypeCodes"
        Me.lblRateTypeCodes.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblRateTypeCodes.Tag = "DetachedLabel"
        Me.lblRateTypeCodes.Text = "* Rate Type Codes: Hourly (H), Daily (D), Weekly (W), Monthly (M)"
        Me.lblRateTypeCodes.Top = 0.292!
        Me.lblRateTypeCodes.Width = 3.958333!
        '
        'Line369
        '
        Me.Line369.Height = 0.0!
        Me.Line369.Left = 0.0!
        Me.Line369.LineWeight = 3.0!
        Me.Line369.Name = "Line369"
        Me.Line369.Tag = ""
        Me.Line369.Top = 0.678!
        Me.Line369.Width = 8.0!
        Me.Line369.X1 = 0.0!
        Me.Line369.X2 = 8.0!
        Me.Line369.Y1 = 0.678!
        Me.Line369.Y2 = 0.678!
        '
        'lblRegularWeeklyTotal
        '
        Me.lblRegularWeeklyTotal.Height = 0.1979167!
        Me.lblRegularWeeklyTotal.HyperLink = Nothing
        Me.lblRegularWeeklyTotal.Left = 0.0!
        Me.lblRegularWeeklyTotal.Name = "lblRegularWeeklyTotal"
        Me.lblRegularWeeklyTotal.Style = "font-size: 8pt; font-weight: bold"
        Me.lblRegularWeeklyTotal.Text = "Regular Weekly Total"
        Me.lblRegularWeeklyTotal.Top = 0.0!
        Me.lblRegularWeeklyTotal.Width = 1.541667!
        '
        'txtRegularSum
        '
        Me.txtRegularSum.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularSum.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularSum.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularSum.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularSum.DataField = "RegularHours"
        Me.txtRegularSum.Height = 0.1666667!
        Me.txtRegularSum.Left = 2.073!
        Me.txtRegularSum.Name = "txtRegularSum"
        Me.txtRegularSum.OutputFormat = resources.GetString("txtRegularSum.OutputFormat")
        Me.txtRegularSum.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtRegularSum.SummaryGroup = "ProgramNameHeader"
        Me.txtRegularSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtRegularSum.Tag = ""
        Me.txtRegularSum.Text = "RegularHours"
        Me.txtRegularSum.Top = 0.0!
        Me.txtRegularSum.Width = 0.3433332!
        '
        'lblVacationWeeklyTotal
        '
        Me.lblVacationWeeklyTotal.Height = 0.1979167!
        Me.lblVacationWeeklyTotal.HyperLink = Nothing
        Me.lblVacationWeeklyTotal.Left = 4.0!
        Me.lblVacationWeeklyTotal.Name = "lblVacationWeeklyTotal"
        Me.lblVacationWeeklyTotal.Style = "font-size: 8pt; font-weight: bold"
        Me.lblVacationWeeklyTotal.Text = "Vacation Weekly Total"
        Me.lblVacationWeeklyTotal.Top = 0.0!
        Me.lblVacationWeeklyTotal.Width = 1.541667!
        '
        'txtVacationSum
        '
        Me.txtVacationSum.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationSum.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationSum.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationSum.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationSum.DataField = "VacationHours"
        Me.txtVacationSum.Height = 0.1666667!
        Me.txtVacationSum.Left = 6.073!
        Me.txtVacationSum.Name = "txtVacationSum"
        Me.txtVacationSum.OutputFormat = resources.GetString("txtVacationSum.OutputFormat")
        Me.txtVacationSum.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtVacationSum.SummaryGroup = "ProgramNameHeader"
        Me.txtVacationSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtVacationSum.Tag = ""
        Me.txtVacationSum.Text = "VacationHours"
        Me.txtVacationSum.Top = 0.0!
        Me.txtVacationSum.Width = 0.3433333!
        '
        'Label242
        '
        Me.Label242.Height = 0.1666667!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 0.0!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Notes:"
        Me.Label242.Top = 0.729!
        Me.Label242.Width = 0.4583333!
        '
        'txtProviderPayeeName
        '
        Me.txtProviderPayeeName.DataField = "ProviderPayeeName"
        Me.txtProviderPayeeName.Height = 0.15625!
        Me.txtProviderPayeeName.Left = 0.9895833!
        Me.txtProviderPayeeName.Name = "txtProviderPayeeName"
        Me.txtProviderPayeeName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderPayeeName.Tag = "Source=ParentName"
        Me.txtProviderPayeeName.Text = "ProviderPayeeName"
        Me.txtProviderPayeeName.Top = 0.9590001!
        Me.txtProviderPayeeName.Width = 4.59375!
        '
        'txtMemo
        '
        Me.txtMemo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid

    End Sub

End Class
