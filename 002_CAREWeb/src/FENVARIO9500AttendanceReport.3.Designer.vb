Partial Class FENVARIO9500AttendanceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        CType(Me.txtGroupHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectionFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCert_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjNonCertDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjCertDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiscalCertTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentPeriodCertTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorPeriodCertTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectionIVTotalStaffCostTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectionIVTotalStaffCostCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectionIVTotalStaffCostPrior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiscalYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorPeriodDaysOfAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentDaysOfAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaysOfAttendanceC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaysOfOperationC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentDaysOfOperation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorDaysOfOperation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDaysOfEnrollmentPrior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDaysOfEnrollmentCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDaysOfEnrollmentCumulative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDaysOfEnrollmentAdjusted, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtColumnD, Me.txtDescription, Me.txtColumnA, Me.txtColumnB, Me.txtColumnC, Me.txtColumnE, Me.Line1082, Me.Line1083, Me.Line1084, Me.Line1085, Me.Line1086, Me.Line1106, Me.Line1107, Me.Line1108, Me.txtCertifiedFlag})
        Me.Detail.Height = 0.2829166!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtColumnD
        '
        Me.txtColumnD.DataField = "AdjustmentFactor"
        Me.txtColumnD.Height = 0.231!
        Me.txtColumnD.Left = 7.791!
        Me.txtColumnD.Name = "txtColumnD"
        Me.txtColumnD.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtColumnD.Tag = ""
        Me.txtColumnD.Text = "AdjustmentFactor"
        Me.txtColumnD.Top = 0.0!
        Me.txtColumnD.Width = 1.354!
        '
        'txtDescription
        '
        Me.txtDescription.Height = 0.231!
        Me.txtDescription.Left = 0.083!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-wrap-mode: nowrap"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.021!
        Me.txtDescription.Width = 3.053!
        '
        'txtColumnA
        '
        Me.txtColumnA.DataField = "PriorPeriod"
        Me.txtColumnA.Height = 0.231!
        Me.txtColumnA.Left = 3.23!
        Me.txtColumnA.Name = "txtColumnA"
        Me.txtColumnA.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtColumnA.Tag = ""
        Me.txtColumnA.Text = "=nz([PriorPeriod],0)"
        Me.txtColumnA.Top = 0.0!
        Me.txtColumnA.Width = 1.416!
        '
        'txtColumnB
        '
        Me.txtColumnB.DataField = "DaysOfEnrollment"
        Me.txtColumnB.Height = 0.231!
        Me.txtColumnB.Left = 4.757!
        Me.txtColumnB.Name = "txtColumnB"
        Me.txtColumnB.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtColumnB.Tag = ""
        Me.txtColumnB.Text = "=Nz([DaysOfEnrollment],0)"
        Me.txtColumnB.Top = 0.0!
        Me.txtColumnB.Width = 1.452!
        '
        'txtColumnC
        '
        Me.txtColumnC.DataField = "CumulativeDaysOfEnrollment"
        Me.txtColumnC.Height = 0.231!
        Me.txtColumnC.Left = 6.229!
        Me.txtColumnC.Name = "txtColumnC"
        Me.txtColumnC.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtColumnC.Tag = ""
        Me.txtColumnC.Text = Nothing
        Me.txtColumnC.Top = 0.01!
        Me.txtColumnC.Width = 1.479!
        '
        'txtColumnE
        '
        Me.txtColumnE.DataField = "AdjustedDaysOfEnrollment"
        Me.txtColumnE.Height = 0.231!
        Me.txtColumnE.Left = 9.312!
        Me.txtColumnE.Name = "txtColumnE"
        Me.txtColumnE.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtColumnE.Tag = ""
        Me.txtColumnE.Text = Nothing
        Me.txtColumnE.Top = 0.0!
        Me.txtColumnE.Width = 1.283!
        '
        'Line1082
        '
        Me.Line1082.Height = 0.271!
        Me.Line1082.Left = 3.167!
        Me.Line1082.LineWeight = 0.0!
        Me.Line1082.Name = "Line1082"
        Me.Line1082.Tag = ""
        Me.Line1082.Top = 0.0!
        Me.Line1082.Width = 0.0!
        Me.Line1082.X1 = 3.167!
        Me.Line1082.X2 = 3.167!
        Me.Line1082.Y1 = 0.0!
        Me.Line1082.Y2 = 0.271!
        '
        'Line1083
        '
        Me.Line1083.Height = 0.271!
        Me.Line1083.Left = 4.688!
        Me.Line1083.LineWeight = 0.0!
        Me.Line1083.Name = "Line1083"
        Me.Line1083.Tag = ""
        Me.Line1083.Top = 0.0!
        Me.Line1083.Width = 0.0!
        Me.Line1083.X1 = 4.688!
        Me.Line1083.X2 = 4.688!
        Me.Line1083.Y1 = 0.0!
        Me.Line1083.Y2 = 0.271!
        '
        'Line1084
        '
        Me.Line1084.Height = 0.271!
        Me.Line1084.Left = 6.209!
        Me.Line1084.LineWeight = 0.0!
        Me.Line1084.Name = "Line1084"
        Me.Line1084.Tag = ""
        Me.Line1084.Top = 0.0!
        Me.Line1084.Width = 0.0!
        Me.Line1084.X1 = 6.209!
        Me.Line1084.X2 = 6.209!
        Me.Line1084.Y1 = 0.0!
        Me.Line1084.Y2 = 0.271!
        '
        'Line1085
        '
        Me.Line1085.Height = 0.271!
        Me.Line1085.Left = 7.73!
        Me.Line1085.LineWeight = 0.0!
        Me.Line1085.Name = "Line1085"
        Me.Line1085.Tag = ""
        Me.Line1085.Top = 0.0!
        Me.Line1085.Width = 0.0!
        Me.Line1085.X1 = 7.73!
        Me.Line1085.X2 = 7.73!
        Me.Line1085.Y1 = 0.0!
        Me.Line1085.Y2 = 0.271!
        '
        'Line1086
        '
        Me.Line1086.Height = 0.271!
        Me.Line1086.Left = 9.243!
        Me.Line1086.LineWeight = 0.0!
        Me.Line1086.Name = "Line1086"
        Me.Line1086.Tag = ""
        Me.Line1086.Top = 0.0!
        Me.Line1086.Width = 0.0!
        Me.Line1086.X1 = 9.243!
        Me.Line1086.X2 = 9.243!
        Me.Line1086.Y1 = 0.0!
        Me.Line1086.Y2 = 0.271!
        '
        'Line1106
        '
        Me.Line1106.Height = 0.271!
        Me.Line1106.Left = 0.012!
        Me.Line1106.LineWeight = 0.0!
        Me.Line1106.Name = "Line1106"
        Me.Line1106.Tag = ""
        Me.Line1106.Top = 0.0!
        Me.Line1106.Width = 0.0!
        Me.Line1106.X1 = 0.012!
        Me.Line1106.X2 = 0.012!
        Me.Line1106.Y1 = 0.0!
        Me.Line1106.Y2 = 0.271!
        '
        'Line1107
        '
        Me.Line1107.Height = 0.271!
        Me.Line1107.Left = 10.634!
        Me.Line1107.LineWeight = 0.0!
        Me.Line1107.Name = "Line1107"
        Me.Line1107.Tag = ""
        Me.Line1107.Top = 0.0!
        Me.Line1107.Width = 0.0!
        Me.Line1107.X1 = 10.634!
        Me.Line1107.X2 = 10.634!
        Me.Line1107.Y1 = 0.0!
        Me.Line1107.Y2 = 0.271!
        '
        'Line1108
        '
        Me.Line1108.Height = 0.0!
        Me.Line1108.Left = 0.012!
        Me.Line1108.LineWeight = 0.0!
        Me.Line1108.Name = "Line1108"
        Me.Line1108.Tag = ""
        Me.Line1108.Top = 0.271!
        Me.Line1108.Width = 10.61!
        Me.Line1108.X1 = 0.012!
        Me.Line1108.X2 = 10.622!
        Me.Line1108.Y1 = 0.271!
        Me.Line1108.Y2 = 0.271!
        '
        'txtCertifiedFlag
        '
        Me.txtCertifiedFlag.DataField = "Certified"
        Me.txtCertifiedFlag.Height = 0.1666667!
        Me.txtCertifiedFlag.Left = 0.427!
        Me.txtCertifiedFlag.Name = "txtCertifiedFlag"
        Me.txtCertifiedFlag.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtCertifiedFlag.Tag = ""
        Me.txtCertifiedFlag.Text = "Certified"
        Me.txtCertifiedFlag.Top = 0.0!
        Me.txtCertifiedFlag.Visible = False
        Me.txtCertifiedFlag.Width = 0.369!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SanMateo_Header})
        Me.ReportHeader.Height = 0.3535833!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'SanMateo_Header
        '
        Me.SanMateo_Header.Height = 0.3645833!
        Me.SanMateo_Header.HyperLink = Nothing
        Me.SanMateo_Header.Left = 0.2079999!
        Me.SanMateo_Header.Name = "SanMateo_Header"
        Me.SanMateo_Header.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.SanMateo_Header.Tag = ""
        Me.SanMateo_Header.Text = "SAN MATEO PILOT"
        Me.SanMateo_Header.Top = 0.0!
        Me.SanMateo_Header.Visible = False
        Me.SanMateo_Header.Width = 3.25!
        '
        'SanFranciso_Header
        '
        Me.SanFranciso_Header.Height = 0.208!
        Me.SanFranciso_Header.HyperLink = Nothing
        Me.SanFranciso_Header.Left = 0.21!
        Me.SanFranciso_Header.Name = "SanFranciso_Header"
        Me.SanFranciso_Header.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: left; ddo-char-s" &
    "et: 0"
        Me.SanFranciso_Header.Tag = ""
        Me.SanFranciso_Header.Text = "SAN FRANCISCO PILOT"
        Me.SanFranciso_Header.Top = 0.7300001!
        Me.SanFranciso_Header.Visible = False
        Me.SanFranciso_Header.Width = 2.551!
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSubtitle, Me.txtSubtitle_SanFransico, Me.txtSubtitle_SanMateo, Me.Label21, Me.txtAgencyName, Me.SanFranciso_Header, Me.txtContractNumber, Me.txtCounty, Me.txtReportMonthEnding, Me.txtReportYear, Me.txtVendorCode, Me.lblFiscalAnalyst, Me.lblContractor, Me.Label0, Me.Label1, Me.txtFENVARIOAnalyst, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Shape1, Me.Shape2, Me.Shape26, Me.Shape27, Me.lblPage1_1, Me.lblPage1_2, Me.lblPage1_3, Me.lblPage1_4, Me.txtContractor, Me.Box18, Me.RenroRio_Header})
        Me.PageHeader.Height = 1.632333!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtSubtitle
        '
        Me.txtSubtitle.FormatString = "CDNFS 9500 Pg. {PageNumber} of {PageCount} (07/19)"
        Me.txtSubtitle.Height = 0.166!
        Me.txtSubtitle.Left = 0.219!
        Me.txtSubtitle.Name = "txtSubtitle"
        Me.txtSubtitle.Style = "font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.txtSubtitle.Top = 0.564!
        Me.txtSubtitle.Width = 2.917!
        '
        'txtSubtitle_SanFransico
        '
        Me.txtSubtitle_SanFransico.FormatString = "CDNFS 9500 Pg. {PageNumber} of {PageCount} (07/19)"
        Me.txtSubtitle_SanFransico.Height = 0.166!
        Me.txtSubtitle_SanFransico.Left = 0.22!
        Me.txtSubtitle_SanFransico.Name = "txtSubtitle_SanFransico"
        Me.txtSubtitle_SanFransico.Style = "font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.txtSubtitle_SanFransico.Top = 0.564!
        Me.txtSubtitle_SanFransico.Visible = False
        Me.txtSubtitle_SanFransico.Width = 3.01!
        '
        'txtSubtitle_SanMateo
        '
        Me.txtSubtitle_SanMateo.FormatString = "FENVARIO 9500 Pg. {PageNumber} of {PageCount} (06/19)"
        Me.txtSubtitle_SanMateo.Height = 0.166!
        Me.txtSubtitle_SanMateo.Left = 0.22!
        Me.txtSubtitle_SanMateo.Name = "txtSubtitle_SanMateo"
        Me.txtSubtitle_SanMateo.Style = "font-size: 8pt"
        Me.txtSubtitle_SanMateo.Top = 0.564!
        Me.txtSubtitle_SanMateo.Visible = False
        Me.txtSubtitle_SanMateo.Width = 2.917!
        '
        'Label21
        '
        Me.Label21.Height = 0.179!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 7.866!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Contract Number"
        Me.Label21.Top = 0.608!
        Me.Label21.Width = 1.328!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.CanGrow = False
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 2.04!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: bold; text" &
    "-align: left; ddo-char-set: 0"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 1.355!
        Me.txtAgencyName.Width = 5.544333!
        '
        'txtContractNumber
        '
        Me.txtContractNumber.DataField = "ContractNumber"
        Me.txtContractNumber.Height = 0.1666667!
        Me.txtContractNumber.Left = 9.194!
        Me.txtContractNumber.Name = "txtContractNumber"
        Me.txtContractNumber.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: bold; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtContractNumber.Tag = ""
        Me.txtContractNumber.Text = "ContractNumber"
        Me.txtContractNumber.Top = 0.608!
        Me.txtContractNumber.Width = 1.295!
        '
        'txtCounty
        '
        Me.txtCounty.DataField = "County"
        Me.txtCounty.Height = 0.1666667!
        Me.txtCounty.Left = 9.252001!
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: bold; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtCounty.Tag = ""
        Me.txtCounty.Text = "County"
        Me.txtCounty.Top = 0.8460001!
        Me.txtCounty.Width = 1.343!
        '
        'txtReportMonthEnding
        '
        Me.txtReportMonthEnding.DataField = "MonthEnding"
        Me.txtReportMonthEnding.Height = 0.1666667!
        Me.txtReportMonthEnding.Left = 9.194!
        Me.txtReportMonthEnding.Name = "txtReportMonthEnding"
        Me.txtReportMonthEnding.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: bold; tex" &
    "t-align: center; ddo-char-set: 0"
        Me.txtReportMonthEnding.Tag = ""
        Me.txtReportMonthEnding.Text = "MonthEnding"
        Me.txtReportMonthEnding.Top = 0.086!
        Me.txtReportMonthEnding.Width = 0.839!
        '
        'txtReportYear
        '
        Me.txtReportYear.DataField = "YearEnding"
        Me.txtReportYear.Height = 0.1666667!
        Me.txtReportYear.Left = 10.033!
        Me.txtReportYear.Name = "txtReportYear"
        Me.txtReportYear.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: bold; text" &
    "-align: center; ddo-char-set: 0"
        Me.txtReportYear.Tag = ""
        Me.txtReportYear.Text = "YearEnding"
        Me.txtReportYear.Top = 0.08499995!
        Me.txtReportYear.Width = 0.4890003!
        '
        'txtVendorCode
        '
        Me.txtVendorCode.DataField = "VendorCode"
        Me.txtVendorCode.Height = 0.1666667!
        Me.txtVendorCode.Left = 9.241001!
        Me.txtVendorCode.Name = "txtVendorCode"
        Me.txtVendorCode.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: bold; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtVendorCode.Tag = ""
        Me.txtVendorCode.Text = "VendorCode"
        Me.txtVendorCode.Top = 1.093!
        Me.txtVendorCode.Width = 0.7089152!
        '
        'lblFiscalAnalyst
        '
        Me.lblFiscalAnalyst.DataField = ""
        Me.lblFiscalAnalyst.Height = 0.15625!
        Me.lblFiscalAnalyst.HyperLink = Nothing
        Me.lblFiscalAnalyst.Left = 7.866!
        Me.lblFiscalAnalyst.Name = "lblFiscalAnalyst"
        Me.lblFiscalAnalyst.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.lblFiscalAnalyst.Tag = ""
        Me.lblFiscalAnalyst.Text = "Fiscal Analyst"
        Me.lblFiscalAnalyst.Top = 0.344!
        Me.lblFiscalAnalyst.Width = 1.328!
        '
        'lblContractor
        '
        Me.lblContractor.Height = 0.1670001!
        Me.lblContractor.HyperLink = Nothing
        Me.lblContractor.Left = 0.1940002!
        Me.lblContractor.Name = "lblContractor"
        Me.lblContractor.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.lblContractor.Tag = ""
        Me.lblContractor.Text = "FULL NAME OF CONTRACTOR:"
        Me.lblContractor.Top = 1.355!
        Me.lblContractor.Width = 1.84375!
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.2202502!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "CALIFORNIA DEPARTMENT OF EDUCATION"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 3.76!
        '
        'Label1
        '
        Me.Label1.Height = 0.2093333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.2202502!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ATTENDANCE AND FISCAL REPORT FOR "
        Me.Label1.Top = 0.1666667!
        Me.Label1.Width = 3.23775!
        '
        'txtFENVARIOAnalyst
        '
        Me.txtFENVARIOAnalyst.CanGrow = False
        Me.txtFENVARIOAnalyst.DataField = "FENVARIOAnalyst"
        Me.txtFENVARIOAnalyst.Height = 0.1460001!
        Me.txtFENVARIOAnalyst.Left = 9.221001!
        Me.txtFENVARIOAnalyst.Name = "txtFENVARIOAnalyst"
        Me.txtFENVARIOAnalyst.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: bold; text" &
    "-align: left; ddo-char-set: 0"
        Me.txtFENVARIOAnalyst.Tag = ""
        Me.txtFENVARIOAnalyst.Text = "FENVARIOAnalyst"
        Me.txtFENVARIOAnalyst.Top = 0.354!
        Me.txtFENVARIOAnalyst.Width = 1.0!
        '
        'Label57
        '
        Me.Label57.Height = 0.2093333!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.2190001!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "CHILD DEVELOPMENT PROGRAMS"
        Me.Label57.Top = 0.355!
        Me.Label57.Width = 3.23775!
        '
        'Label58
        '
        Me.Label58.Height = 0.167!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 7.866!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.Label58.Tag = ""
        Me.Label58.Text = "Reporting Month/Year"
        Me.Label58.Top = 0.08400001!
        Me.Label58.Width = 1.316999!
        '
        'Label59
        '
        Me.Label59.Height = 0.15625!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 7.866!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "County"
        Me.Label59.Top = 0.8560001!
        Me.Label59.Width = 1.302!
        '
        'Label60
        '
        Me.Label60.Height = 0.15625!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 7.856!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Vendor Code"
        Me.Label60.Top = 1.093!
        Me.Label60.Width = 1.328!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.168!
        Me.Shape1.Left = 9.194!
        Me.Shape1.LineWeight = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.344!
        Me.Shape1.Width = 1.422!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.179!
        Me.Shape2.Left = 9.194!
        Me.Shape2.LineWeight = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.608!
        Me.Shape2.Width = 1.422!
        '
        'Shape26
        '
        Me.Shape26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape26.Height = 0.179!
        Me.Shape26.Left = 9.194!
        Me.Shape26.LineWeight = 0.0!
        Me.Shape26.Name = "Shape26"
        Me.Shape26.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape26.Tag = ""
        Me.Shape26.Top = 0.8440001!
        Me.Shape26.Width = 1.422!
        '
        'Shape27
        '
        Me.Shape27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape27.Height = 0.179!
        Me.Shape27.Left = 9.194!
        Me.Shape27.LineWeight = 0.0!
        Me.Shape27.Name = "Shape27"
        Me.Shape27.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape27.Tag = ""
        Me.Shape27.Top = 1.093!
        Me.Shape27.Width = 1.422!
        '
        'lblPage1_1
        '
        Me.lblPage1_1.Height = 0.1666667!
        Me.lblPage1_1.HyperLink = Nothing
        Me.lblPage1_1.Left = 4.757!
        Me.lblPage1_1.Name = "lblPage1_1"
        Me.lblPage1_1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblPage1_1.Tag = ""
        Me.lblPage1_1.Text = "Mail completed report to:"
        Me.lblPage1_1.Top = 0.08400001!
        Me.lblPage1_1.Width = 2.642!
        '
        'lblPage1_2
        '
        Me.lblPage1_2.Height = 0.1666667!
        Me.lblPage1_2.HyperLink = Nothing
        Me.lblPage1_2.Left = 4.752!
        Me.lblPage1_2.Name = "lblPage1_2"
        Me.lblPage1_2.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-s" &
    "et: 0"
        Me.lblPage1_2.Tag = ""
        Me.lblPage1_2.Text = "CALIFORNIA DEPARTMENT OF EDUCATION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblPage1_2.Top = 0.251!
        Me.lblPage1_2.Width = 2.647!
        '
        'lblPage1_3
        '
        Me.lblPage1_3.Height = 0.1895834!
        Me.lblPage1_3.HyperLink = Nothing
        Me.lblPage1_3.Left = 4.75!
        Me.lblPage1_3.Name = "lblPage1_3"
        Me.lblPage1_3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblPage1_3.Tag = ""
        Me.lblPage1_3.Text = "Child Development and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblPage1_3.Top = 0.418!
        Me.lblPage1_3.Width = 2.649!
        '
        'lblPage1_4
        '
        Me.lblPage1_4.Height = 0.4854166!
        Me.lblPage1_4.HyperLink = Nothing
        Me.lblPage1_4.Left = 4.755!
        Me.lblPage1_4.Name = "lblPage1_4"
        Me.lblPage1_4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblPage1_4.Tag = ""
        Me.lblPage1_4.Text = "Nutrition Fiscal Services" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1430 N Street, Suite 2213" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Norrodex, CA 95814" &
    "-5901" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblPage1_4.Top = 0.6075834!
        Me.lblPage1_4.Width = 2.644!
        '
        'txtContractor
        '
        Me.txtContractor.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtContractor.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtContractor.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtContractor.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtContractor.Height = 0.2496666!
        Me.txtContractor.Left = 2.038!
        Me.txtContractor.LineWeight = 0.0!
        Me.txtContractor.Name = "txtContractor"
        Me.txtContractor.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.txtContractor.Tag = ""
        Me.txtContractor.Top = 1.272!
        Me.txtContractor.Width = 6.66!
        '
        'Box18
        '
        Me.Box18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Height = 0.168!
        Me.Box18.Left = 9.174001!
        Me.Box18.LineWeight = 0.0!
        Me.Box18.Name = "Box18"
        Me.Box18.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box18.Tag = ""
        Me.Box18.Top = 0.08400001!
        Me.Box18.Width = 1.411!
        '
        'RenroRio_Header
        '
        Me.RenroRio_Header.Height = 0.253!
        Me.RenroRio_Header.HyperLink = Nothing
        Me.RenroRio_Header.Left = 0.188!
        Me.RenroRio_Header.Name = "RenroRio_Header"
        Me.RenroRio_Header.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: left; ddo-char-s" &
    "et: 0"
        Me.RenroRio_Header.Tag = ""
        Me.RenroRio_Header.Text = "RENRORIO PILOT"
        Me.RenroRio_Header.Top = 0.73!
        Me.RenroRio_Header.Visible = False
        Me.RenroRio_Header.Width = 2.551!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label86, Me.Shape56, Me.txtCert_Footer, Me.txtSection_Footer})
        Me.PageFooter.Height = 0.1996666!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'Label86
        '
        Me.Label86.Height = 0.15625!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.3600001!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = " Check this box and continue to fiscal page if no non-certified children are enroll" &
    "ed in the program.  "
        Me.Label86.Top = 0.0!
        Me.Label86.Visible = False
        Me.Label86.Width = 5.572917!
        '
        'Shape56
        '
        Me.Shape56.Height = 0.125!
        Me.Shape56.Left = 0.1820002!
        Me.Shape56.Name = "Shape56"
        Me.Shape56.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape56.Top = 0.03099999!
        Me.Shape56.Visible = False
        Me.Shape56.Width = 0.125!
        '
        'txtCert_Footer
        '
        Me.txtCert_Footer.DataField = "Certified"
        Me.txtCert_Footer.Height = 0.1666667!
        Me.txtCert_Footer.Left = 3.151!
        Me.txtCert_Footer.Name = "txtCert_Footer"
        Me.txtCert_Footer.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtCert_Footer.Tag = ""
        Me.txtCert_Footer.Text = "Certified"
        Me.txtCert_Footer.Top = 0.03299997!
        Me.txtCert_Footer.Visible = False
        Me.txtCert_Footer.Width = 0.369!
        '
        'txtSection_Footer
        '
        Me.txtSection_Footer.DataField = "Section"
        Me.txtSection_Footer.Height = 0.1666667!
        Me.txtSection_Footer.Left = 5.23708!
        Me.txtSection_Footer.Name = "txtSection_Footer"
        Me.txtSection_Footer.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtSection_Footer.Tag = ""
        Me.txtSection_Footer.Text = "Section"
        Me.txtSection_Footer.Top = 0.01649998!
        Me.txtSection_Footer.Visible = False
        Me.txtSection_Footer.Width = 0.369!
        '
        'SectionHeader
        '
        Me.SectionHeader.CanGrow = False
        Me.SectionHeader.DataField = "ChildHeader"
        Me.SectionHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.SectionHeader.Height = 0.0!
        Me.SectionHeader.Name = "SectionHeader"
        '
        'SectionFooter
        '
        Me.SectionFooter.Height = 0.0!
        Me.SectionFooter.Name = "SectionFooter"
        '
        'NoNonCertifiedChildrenHeader
        '
        Me.NoNonCertifiedChildrenHeader.DataField = ""
        Me.NoNonCertifiedChildrenHeader.Height = 0.0!
        Me.NoNonCertifiedChildrenHeader.Name = "NoNonCertifiedChildrenHeader"
        '
        'NoNonCertifiedChildrenFooter
        '
        Me.NoNonCertifiedChildrenFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1405, Me.Shape3, Me.txtCertFlag_Footer, Me.Label1052})
    End Sub

End Class
