' Lays out and fills a legal-size ActiveReports section report of days of enrollment, split into
' certified and non-certified children. DataInitialize registers extra fields, and FetchData fills
' them for each record from report parameters and sums of the bound columns. Detail_Format adds
' each row into running certified or non-certified totals and sets page breaks by section code.
' CertifiedHeader_Format sets the group title and zeroes the per-group counters.
' SummaryFooter_Format writes the running totals at the end, while the page header and footer
' handlers switch labels and visibility by page number and footer values.
Imports GrapeCity.ActiveReports

Partial Public Class FENVARIO9500DORTANORReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Header label shown only when the _RenroRio parameter is true; ReportStart sets its
    ''' visibility.
    ''' </summary>
    Private WithEvents RenroRio_Header As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Boolean group value read by CertifiedHeader_Format to choose the mental health consultant
    ''' wording for the group title.
    ''' </summary>
    Private WithEvents txtMentalHealthCare_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape54 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape55 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox167 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox169 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape57 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtMentalHealthCare_Certified_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMentalHealthCare_NonCertified_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSectionIVTotalStaffCostTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSectionIVTotalStaffCostCurrent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSectionIVTotalStaffCostPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox166 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox168 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox129 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape9 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Together with txtSection_Footer, decides in PageFooter_Format whether the page footer
    ''' prints.
    ''' </summary>
    Private WithEvents txtCert_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSection_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Unbound fields must be added here, before any FetchData runs, because FetchData assigns to
    ''' them by name.
    ''' </summary>
    Private Sub FENVARIO9500DORTANORReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyName")
        Fields.Add("County")
        Fields.Add("VendorCode")
        Fields.Add("FENVARIOAnalyst")
        Fields.Add("ContractNumber")
        Fields.Add("CumulativeDaysOfEnrollment")
        Fields.Add("AdjustedDaysOfEnrollment")
        Fields.Add("CumulativeDaysOfOperation")
        Fields.Add("CumulativeDaysOfAttendance")
    End Sub

    ''' <summary>
    ''' Runs once per record, so the cumulative and adjusted values are worked out row by row from
    ''' that row's bound columns.
    ''' </summary>
    Private Sub FENVARIO9500DORTANORReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("AgencyName").Value = Parameters("_AgencyName").Value
        Fields("County").Value = Parameters("_County").Value
        Fields("VendorCode").Value = Parameters("_VendorCode").Value
        Fields("FENVARIOAnalyst").Value = Parameters("_FENVARIOAnalyst").Value
        Fields("ContractNumber").Value = Parameters("_ContractNumber").Value
        ' For example, PriorPeriod 100, DaysOfEnrollment 20 and AdjustmentFactor 1.5 give (100 +
        ' 20) * 1.5 = 180.
        Fields("AdjustedDaysOfEnrollment").Value = (Fields("PriorPeriod").Value + Fields("DaysOfEnrollment").Value) * Fields("AdjustmentFactor").Value
        ' With the same row, this gives 100 + 20 = 120; the operation and attendance sums below
        ' follow the same prior-plus-current pattern.
        Fields("CumulativeDaysOfEnrollment").Value = (Fields("PriorPeriod").Value) + (Fields("DaysOfEnrollment").Value)
        Fields("CumulativeDaysOfOperation").Value = (Fields("PriorPeriodDaysOfOperation").Value) + (Fields("CurrentDaysOfOperation").Value)
        Fields("CumulativeDaysOfAttendance").Value = (Fields("PriorPeriodDaysOfAttendance").Value) + (Fields("CurrentDaysOfAttendance").Value)
    End Sub

    Private Sub FENVARIO9500DORTANORReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The three flags pick which county-specific header elements appear.
        Dim isSanMateo As Boolean = CBool(Parameters("_SanMateo").Value)
        Dim isSanFransico As Boolean = CBool(Parameters("_SanFransico").Value)
        Dim isRenroRio As Boolean = CBool(Parameters("_RenroRio").Value)

        ' ReportHeader is only made visible when at least one flag is set; otherwise it keeps
        ' whatever visibility it already had.
        If isSanMateo Or isSanFransico Or isRenroRio Then
            ReportHeader.Visible = True
            txtSubtitle.Visible = isRenroRio
            SanMateo_Header.Visible = isSanMateo
            SanFranciso_Header.Visible = isSanFransico
            RenroRio_Header.Visible = isRenroRio
        End If
        ' Set outside the If, so it follows the _SanFransico flag even when the report header
        ' stays hidden.
        txtSubtitle_SanFransico.Visible = isSanFransico


        Dim oRptDoc As GrapeCity.ActiveReports.Document.SectionDocument
        oRptDoc = Me.Document
        oRptDoc.Printer.PrinterName = ""
        ' Prints on legal paper, two copies by default.
        oRptDoc.Printer.PaperKind = System.Drawing.Printing.PaperKind.Legal
        oRptDoc.Printer.PrinterSettings.Copies = 2
    End Sub

    ''' <summary>
    ''' Called once per detail row, so the += lines below build totals across the whole report that
    ''' SummaryFooter_Format later prints.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim varDescription = Fields("Description").Value.ToString()
        Dim varHeader = Fields("ChildHeader").Value
        Dim varCertified = Fields("Certified").Value
        Dim varSection = Fields("Section").Value
        Dim varPriorPeriod = Fields("PriorPeriod").Value
        Dim varDaysOfEnrollment = Fields("DaysOfEnrollment").Value
        Dim varAdjustmentFactor = Fields("AdjustmentFactor").Value
        ' Fiscal-year value is prior plus current days, and the adjusted value scales that sum by
        ' the row's factor: with 30, 10 and 0.5 these are 40 and 20.
        Dim varFiscalYear = varPriorPeriod + varDaysOfEnrollment
        Dim varAdjEnrollDays = (varPriorPeriod + varDaysOfEnrollment) * varAdjustmentFactor

        'Footer calculation for certified and non-certified
        If varCertified Then
            ' Sections "04" and "07" force a new page after their section footer, and every other
            ' section code clears that setting; because it is set on every row, the last row
            ' formatted before the footer decides the break.
            Select Case varSection
                Case "04"
                    SectionFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
                Case "07"
                    SectionFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
                Case Else
                    SectionFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            End Select

            ' Certified rows add into the Cert totals only, and the ElseIf branch below adds
            ' non-certified rows into the NonCert totals.
            AdjCertDaysTotal += varAdjEnrollDays
            PriorPeriodCertTotal += varPriorPeriod
            CurrentPeriodCertTotal += varDaysOfEnrollment
            FiscalCertTotal += varFiscalYear

        ElseIf Not varCertified Then

            Select Case varSection
                Case "04"
                    SectionFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
                Case "07"
                    SectionFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
                Case Else
                    SectionFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            End Select

            AdjNonCertDaysTotal += varAdjEnrollDays
            PriorPeriodNonCertTotal += varPriorPeriod
            CurrentPeriodNonCertTotal += varDaysOfEnrollment
            FiscalNonCertTotal += varFiscalYear
        End If

        ' Prefixes the row description with its child header text, separated by a space.
        txtDescription.Value = varHeader & " " & varDescription

        ' Zero prints as "0" and other values show up to five decimals with no trailing zeros:
        ' 1.25 prints as "1.25" and 0.3333333 as "0.33333".
        If txtColumnE.Value = 0 Then
            txtColumnE.Value = Format(txtColumnE.Value, "0")
        Else
            txtColumnE.Value = Format(txtColumnE.Value, "0.#####")
        End If
    End Sub

    Private Sub CertifiedHeader_Format(sender As Object, e As EventArgs) Handles CertifiedHeader.Format
        If txtMentalHealthCare_Header.Value = True Then
            If txtCert_Header.Value = True Then
                txtHeaderTittle.Value = "Days of Enrollment Certified Children in Classrooms With Mental Health Consultant Services Recipient(s)"
            Else
                txtHeaderTittle.Value = "Days of Enrollment Non-Certified Children With Mental Health Consultant Services Recipient(s)"
            End If
        Else
            If txtCert_Header.Value = True Then
                txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIPartII.Text
            Else
                txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIIPartII.Text
            End If
        End If
        'Reset values for Second page
        ToddlerYrsPriorPeriod = 0
        ' These counters are zeroed every time a certified or non-certified group header formats,
        ' so each group's figures start from zero rather than carrying over from the previous
        ' group.
        ToddlerYrsCurrentPeriod = 0
        ToddlerYrsFiscal = 0
        ToddlerYrsTotal = 0
        ThreeAnd4YrsPriorPeriod = 0
        ThreeAnd4YrsCurrentPeriod = 0
        ThreeAnd4YrsFiscal = 0
        ThreeAnd4YrsTotal = 0
        ExceptNeedPriorPeriod = 0
        ExceptNeedCurrentPeriod = 0
        ExceptNeedFiscal = 0
        ExceptNeedTotal = 0
        NonEngPriorPeriod = 0
        NonEngCurrentPeriod = 0
        NonEngFiscal = 0
        NonEngTotal = 0
        RiskAndAbusePriorPeriod = 0
        RiskAndAbuseCurrentPeriod = 0
        RiskAndAbuseFiscal = 0
        RiskAndAbuseTotal = 0
        DisablePriorPeriod = 0
        DisableCurrentPeriod = 0
        DisableFiscal = 0
        DisableTotal = 0
    End Sub

    Private Sub Section3Through6Header_Format(sender As Object, e As EventArgs) Handles Section3Through6Header.Format
    End Sub

    ''' <summary>
    ''' Runs once after all detail rows, so the totals written here are the full sums built up in
    ''' Detail_Format.
    ''' </summary>
    Private Sub SummaryFooter_Format(sender As Object, e As EventArgs) Handles SummaryFooter.Format

        ' Turns the page-one labels back on and hides the contractor and agency fields for the
        ' summary area.
        lblPage1_1.Visible = True
        lblPage1_2.Visible = True
        lblPage1_3.Visible = True
        lblPage1_4.Visible = True
        lblContractor.Visible = False
        txtAgencyName.Visible = False
        txtContractor.Visible = False

        'Populate Footer
        txtPriorPeriodCertTotal.Value = PriorPeriodCertTotal
        ' Fiscal total is the sum of every certified row's prior-plus-current days, so it equals
        ' the prior total plus the current total.
        txtCurrentPeriodCertTotal.Value = CurrentPeriodCertTotal
        txtFiscalCertTotal.Value = FiscalCertTotal
        txtAdjCertDaysTotal.Value = AdjCertDaysTotal
        txtAdjNonCertDaysTotal.Value = AdjNonCertDaysTotal

    End Sub

    Private Sub SectionHeader_Format(sender As Object, e As EventArgs)
        If Not txtGroupHeader.Value.ToString().Contains("SECTION I -") Then
            If txtGroupHeader.Value.ToString().Contains("SECTION II -") Then
            End If
        End If
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        Dim currentPage As Integer = PageNumber

        If currentPage >= 1 AndAlso currentPage <= 3 Then
            txtGroupHeader.Value = "SECTION I - CERTIFIED CHILDREN"
        ElseIf currentPage >= 4 AndAlso currentPage <= 6 Then
            txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"
        ElseIf currentPage = 7 Then
            txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"
            lblPage1_1.Visible = False
            lblPage1_2.Visible = False
            lblPage1_3.Visible = False
            lblPage1_4.Visible = False
        ElseIf currentPage >= 8 AndAlso currentPage <= 9 Then
            lblPage1_1.Visible = False
            lblPage1_2.Visible = False
            lblPage1_3.Visible = False
            lblPage1_4.Visible = False
        Else

            lblPage1_1.Visible = True
            lblPage1_2.Visible = True
            lblPage1_3.Visible = True
            lblPage1_4.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The footer prints only when the certified value is True and the section code is "07"; on any
    ''' other combination it is hidden.
    ''' </summary>
    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        PageFooter.Visible = (txtCert_Footer.Value = True) And (txtSection_Footer.Value = "07")
    End Sub

End Class
