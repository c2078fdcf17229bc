' Defines the event handlers of a county days-of-enrollment section report. At DataInitialize it
' adds calculated fields, and FetchData fills them from report parameters and each record's
' prior-period and current-period counts. Detail_Format adds each record to certified or
' noncertified running totals and sets page breaks from the record's section code.
' CertifiedHeader_Format zeroes the per-category figures, SectionFooter_Format captures them, and
' SummaryFooter_Format writes the grand totals. A shared Certified flag, set by the noncertified
' enrollment footer, decides whether the three later certified footers are shown.
Imports GrapeCity.ActiveReports
Imports System.Drawing.Printing

Partial Public Class FENVARIO8501DORTANORReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Read as a Boolean in CertifiedHeader_Format to choose the mental-health-consultant wording
    ''' of the group title.
    ''' </summary>
    Private WithEvents txtMentalHealthCare_Header As SectionReportModel.TextBox
    Private WithEvents txtSectionIVTotalStaffCostTotal As SectionReportModel.TextBox
    Private WithEvents txtSectionIVTotalStaffCostCurrent As SectionReportModel.TextBox
    Private WithEvents txtSectionIVTotalStaffCostPrior As SectionReportModel.TextBox
    Private WithEvents Label26 As SectionReportModel.Label
    Private WithEvents txtOther2 As SectionReportModel.TextBox
    Private WithEvents lblOther2 As SectionReportModel.Label
    Private WithEvents txtOther2Current As SectionReportModel.TextBox
    Private WithEvents txtOther2Prior As SectionReportModel.TextBox
    Private WithEvents txtOther2Total As SectionReportModel.TextBox
    Private WithEvents TextBox129 As SectionReportModel.TextBox
    Private WithEvents Label122 As SectionReportModel.Label
    Private WithEvents Shape9 As SectionReportModel.Shape
    Private WithEvents TextBox166 As SectionReportModel.TextBox
    Private WithEvents Label62 As SectionReportModel.Label
    Private WithEvents Line72 As SectionReportModel.Line
    Private WithEvents TextBox167 As SectionReportModel.TextBox
    Private WithEvents TextBox168 As SectionReportModel.TextBox

    ''' <summary>
    ''' Adds unbound calculated fields once, before any record is fetched, so FetchData can assign
    ''' their values for every row.
    ''' </summary>
    Private Sub FENVARIO8501DORTANORReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyName")
        Me.Fields.Add("County")
        Me.Fields.Add("VendorCode")
        Me.Fields.Add("FENVARIOAnalyst")
        Me.Fields.Add("ContractNumber")
        Me.Fields.Add("CumulativeDaysOfEnrollment")
        Me.Fields.Add("AdjustedDaysOfEnrollment")
        Me.Fields.Add("CumulativeDaysOfOperation")
        Me.Fields.Add("CumulativeDaysOfAttendance")
    End Sub
    ''' <summary>
    ''' Runs for each record. It copies agency details from the underscore-prefixed parameters and
    ''' derives cumulative figures from the record's own bound fields.
    ''' </summary>
    Private Sub FENVARIO8501DORTANORReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("AgencyName").Value = Me.Parameters("_AgencyName").Value
        Me.Fields("County").Value = Me.Parameters("_County").Value
        Me.Fields("VendorCode").Value = Me.Parameters("_VendorCode").Value
        Me.Fields("FENVARIOAnalyst").Value = Me.Parameters("_FENVARIOAnalyst").Value
        Me.Fields("ContractNumber").Value = Me.Parameters("_ContractNumber").Value
        Me.Fields("AdjustedDaysOfEnrollment").Value = (Me.Fields("PriorPeriod").Value + Me.Fields("DaysOfEnrollment").Value) * Me.Fields("AdjustmentFactor").Value
        Me.Fields("CumulativeDaysOfEnrollment").Value = Me.Fields("PriorPeriod").Value + Me.Fields("DaysOfEnrollment").Value
        Me.Fields("CumulativeDaysOfOperation").Value = Me.Fields("PriorPeriodDaysOfOperation").Value + Me.Fields("CurrentDaysOfOperation").Value
        Me.Fields("CumulativeDaysOfAttendance").Value = Me.Fields("PriorPeriodDaysOfAttendance").Value + Me.Fields("CurrentDaysOfAttendance").Value
    End Sub

    ''' <summary>
    ''' The three parameters are converted to Boolean, so each must hold a value that converts to
    ''' True or False.
    ''' </summary>
    Private Sub FENVARIO8501DORTANORReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim sanMateo As Boolean = Me.Parameters("_SanMateo").Value
        Dim sanFrancisco As Boolean = Me.Parameters("_SanFransico").Value
        Dim renroRio As Boolean = Me.Parameters("_RenroRio").Value

        ' ReportHeader visibility changes only when at least one county flag is set; with all
        ' three False it keeps its designed setting, while the other county-specific items below
        ' are still hidden.
        If sanMateo Or sanFrancisco Or renroRio Then
            Me.ReportHeader.Visible = True
            Me.txtSubtitle.Visible = renroRio
            Me.SanMateo_Header.Visible = sanMateo
            Me.SanFranciso_Header.Visible = sanFrancisco
            Me.RenroRio_Header.Visible = renroRio
        End If
        ' The second "Other" row and its columns appear only for RenroRio.
        Me.lblOther2.Visible = renroRio

        Me.txtOther2.Visible = renroRio
        Me.txtOther2Prior.Visible = renroRio
        Me.txtOther2Current.Visible = renroRio
        Me.txtOther2Total.Visible = renroRio

        Me.txtSubtitle_SanFransico.Visible = sanFrancisco

        Me.Document.Printer.PrinterName = ""
        ' Output is set to legal paper with two copies per print.
        Me.Document.Printer.PaperKind = PaperKind.Legal
        Me.Document.Printer.PrinterSettings.Copies = 2

    End Sub

    ''' <summary>
    ''' Runs once per detail row. It accumulates enrollment totals into report-level fields that
    ''' SummaryFooter_Format later displays, so each row is counted only when this handler formats
    ''' it.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Dim desc As String = Me.Fields("Description").Value.ToString()
        Dim header As Object = Me.Fields("ChildHeader").Value
        Dim isCertified = Me.Fields("Certified").Value
        Dim child_section = Me.Fields("Section").Value
        Dim prior_period = Me.Fields("PriorPeriod").Value
        Dim current_period = Me.Fields("DaysOfEnrollment").Value
        Dim adjustment_factor = Me.Fields("AdjustmentFactor").Value

        ' The fiscal figure is the sum of the two periods, for example 100 + 20 = 120, and the
        ' adjusted figure multiplies that sum by the factor.
        Dim fiscal_year = prior_period + current_period
        Dim adjusted_days_of_enrollment = (prior_period + current_period) * adjustment_factor

        ' Among certified rows, section "06" forces a new page after SectionFooter. Section "08"
        ' instead breaks after CertifiedFooter. Any other section removes the SectionFooter break.
        If isCertified Then
            Select Case child_section
                Case "06"
                    SectionFooter.NewPage = SectionReportModel.NewPage.After
                Case "08"
                    SectionFooter.NewPage = SectionReportModel.NewPage.None
                    CertifiedFooter.NewPage = SectionReportModel.NewPage.After
                Case Else
                    SectionFooter.NewPage = SectionReportModel.NewPage.None
            End Select

            AdjCertDaysTotal += adjusted_days_of_enrollment
            PriorPeriodCertTotal += prior_period
            CurrentPeriodCertTotal += current_period
            FiscalCertTotal += fiscal_year
        ElseIf Not isCertified Then
            ' Among noncertified rows, sections "05" and "07" each end with a page break after
            ' SectionFooter, and every other section has none.
            Select Case child_section
                Case "05"
                    SectionFooter.NewPage = SectionReportModel.NewPage.After
                Case "07"
                    SectionFooter.NewPage = SectionReportModel.NewPage.After
                Case Else
                    SectionFooter.NewPage = SectionReportModel.NewPage.None
            End Select

            AdjNonCertDaysTotal += adjusted_days_of_enrollment
            PriorPeriodNonCertTotal += prior_period
            CurrentPeriodNonCertTotal += current_period
            FiscalNonCertTotal += fiscal_year

        End If

        ' The child header and the description are joined with a single space, for example "A" and
        ' "Toddlers" give "A Toddlers".
        Me.txtDescription.Value = header & " " & desc

        ' A zero prints as "0". Other values show up to five decimals with trailing zeros dropped,
        ' so 1.25 prints "1.25" and 0.3333333 prints "0.33333".
        If Me.txtColumnE.Value = 0 Then
            Me.txtColumnE.Value = Format(Me.txtColumnE.Value, "0")
        Else
            Me.txtColumnE.Value = Format(Me.txtColumnE.Value, "0.#####")
        End If
    End Sub

    ''' <summary>
    ''' Builds the group title from two Boolean header boxes, which gives four possible titles, and
    ''' then clears the per-category figures so SectionFooter_Format fills them fresh for the new
    ''' group.
    ''' </summary>
    Private Sub CertifiedHeader_Format(sender As Object, e As EventArgs) Handles CertifiedHeader.Format
        If Me.txtMentalHealthCare_Header.Value = True Then
            If Me.txtCert_Header.Value = True Then
                Me.txtHeaderTittle.Value = "Days of Enrollment Certified Children in Classrooms With Mental Health Consultant Services Recipient(s)"
            Else
                Me.txtHeaderTittle.Value = "Non-Certified Children With Mental Health Consultant Services Recipient(s)"
            End If
        Else
            If Me.txtCert_Header.Value = True Then
                Me.txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIPartII.Text
            Else
                Me.txtHeaderTittle.Value = Me.txtSectionIIPartII.Text
            End If
        End If

        ToddlerYrsPriorPeriod = 0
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
    ''' Restores the four page-one labels that PageHeader_Format hides on pages 7 to 9, and hides
    ''' the contractor and agency boxes in the summary.
    ''' </summary>
    Private Sub SummaryFooter_Format(sender As Object, e As EventArgs) Handles SummaryFooter.Format
        Me.lblPage1_1.Visible = True
        Me.lblPage1_2.Visible = True
        Me.lblPage1_3.Visible = True
        Me.lblPage1_4.Visible = True
        Me.lblContractor.Visible = False
        Me.txtAgencyName.Visible = False
        Me.txtContractor.Visible = False


        ' Copies the running totals built in Detail_Format into the summary boxes. The values
        ' reflect every detail row formatted up to this point.
        Me.txtPriorPeriodCertTotal.Value = Me.PriorPeriodCertTotal
        Me.txtCurrentPeriodCertTotal.Value = Me.CurrentPeriodCertTotal
        Me.txtFiscalCertTotal.Value = Me.FiscalCertTotal

        Me.txtAdjCertDaysTotal.Value = Me.AdjCertDaysTotal
        Me.txtAdjNonCertDaysTotal.Value = Me.AdjNonCertDaysTotal

    End Sub
    Private Sub SectionHeader_Format(sender As Object, e As EventArgs)

        If Not Me.txtGroupHeader.Value.ToString.Contains("SECTION I -") Then
            If Me.txtGroupHeader.Value.ToString.Contains("SECTION II -") Then

            End If

        End If

    End Sub
    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format

        Dim pg_num As Integer = Me.PageNumber
        Select Case pg_num
            Case 1 To 3
                Me.txtGroupHeader.Value = "SECTION I - CERTIFIED CHILDREN"
            Case 4 To 6
                Me.txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"
            Case 7
                Me.txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"
                Me.lblPage1_1.Visible = False
                Me.lblPage1_2.Visible = False
                Me.lblPage1_3.Visible = False
                Me.lblPage1_4.Visible = False
            ' Pages 8 and 9 and any page past 9 leave txtGroupHeader with the value it was last
            ' given.
            Case 8 To 9
                Me.lblPage1_1.Visible = False
                Me.lblPage1_2.Visible = False
                Me.lblPage1_3.Visible = False
                Me.lblPage1_4.Visible = False
            Case Else
                Me.lblPage1_1.Visible = True
                Me.lblPage1_2.Visible = True
                Me.lblPage1_3.Visible = True
                Me.lblPage1_4.Visible = True
        End Select
    End Sub
    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        ' The footer is shown only when the certified footer box is True and the section footer
        ' box equals "07"; every other combination hides it.
        Me.PageFooter.Visible = Me.txtCert_Footer.Value = True And Me.txtSection_Footer.Value = "07"


    End Sub
    ''' <summary>
    ''' Copies the footer's prior, current, fiscal and total boxes into the category variables that
    ''' match the two-character section flag. Flags "00", "01", "05", "06", "07" and "08" are
    ''' captured, and any other flag leaves all categories unchanged.
    ''' </summary>
    Private Sub SectionFooter_Format(sender As Object, e As EventArgs)
        Dim ttl_flag = Me.txtSectionFlag.Value

        Select Case Me.txtSectionFlag.Value
            Case "00"
                ToddlerYrsPriorPeriod = Me.txtPriorPeriod.Value
                ToddlerYrsCurrentPeriod = Me.txtCurrentPeriod.Value
                ToddlerYrsFiscal = Me.txtFiscalYear.Value
                ToddlerYrsTotal = Me.txtTotal.Value
            Case "01"
                ThreeAnd4YrsPriorPeriod = Me.txtPriorPeriod.Value
                ThreeAnd4YrsCurrentPeriod = Me.txtCurrentPeriod.Value
                ThreeAnd4YrsFiscal = Me.txtFiscalYear.Value
                ThreeAnd4YrsTotal = Me.txtTotal.Value
            Case "05"
                ExceptNeedPriorPeriod = Me.txtPriorPeriod.Value
                ExceptNeedCurrentPeriod = Me.txtCurrentPeriod.Value
                ExceptNeedFiscal = Me.txtFiscalYear.Value
                ExceptNeedTotal = Me.txtTotal.Value
            Case "06"
                NonEngPriorPeriod = Me.txtPriorPeriod.Value
                NonEngCurrentPeriod = Me.txtCurrentPeriod.Value
                NonEngFiscal = Me.txtFiscalYear.Value
                NonEngTotal = Me.txtTotal.Value
            Case "07"
                RiskAndAbusePriorPeriod = Me.txtPriorPeriod.Value
                RiskAndAbuseCurrentPeriod = Me.txtCurrentPeriod.Value
                RiskAndAbuseFiscal = Me.txtFiscalYear.Value
                RiskAndAbuseTotal = Me.txtTotal.Value
            Case "08"
                DisablePriorPeriod = Me.txtPriorPeriod.Value
                DisableCurrentPeriod = Me.txtCurrentPeriod.Value
                DisableFiscal = Me.txtFiscalYear.Value
                DisableTotal = Me.txtTotal.Value
        End Select
    End Sub
    ''' <summary>
    ''' Page 2 points the reader to the page-6 continuation, and any other page points to the
    ''' page-11 revenue section. The footer is visible only when txtCertFlag_Footer is True.
    ''' </summary>
    Private Sub NoNonCertifiedChildrenFooter_Format(sender As Object, e As EventArgs) Handles NoNonCertifiedChildrenFooter.Format

        If Me.PageNumber = 2 Then
            Me.lblNoNonCertifiedChildren.Value = " Check this box (omit pages 3-5) and continue to Certified Children Section on page 6. "
        Else
            Me.lblNoNonCertifiedChildren.Value = " Check this box (omit pages 8-10) and continue to Revenue Section on page 11. "
        End If

        Me.NoNonCertifiedChildrenFooter.Visible = Me.txtCertFlag_Footer.Value
    End Sub
    Private Sub NonCertifiedDaysOfEnrollmentFooter_Format(sender As Object, e As EventArgs) Handles NonCertifiedDaysOfEnrollmentFooter.Format
        ' Stores the flag in the shared Certified field, which the three footers below read to
        ' decide their own visibility; this footer is shown only when the flag is False.
        Certified = Me.txtCertFlag_Footer.Value
        Me.NonCertifiedDaysOfEnrollmentFooter.Visible = Not Certified
    End Sub

    Private Sub DaysOfEnrollmentFooter_Format(sender As Object, e As EventArgs) Handles DaysOfEnrollmentFooter.Format
        ' Visible only when Certified is True, using the value that
        ' NonCertifiedDaysOfEnrollmentFooter_Format stored most recently.
        Me.DaysOfEnrollmentFooter.Visible = Certified
    End Sub
    Private Sub DaysOfOperationFooter_Format(sender As Object, e As EventArgs) Handles DaysOfOperationFooter.Format
        ' Uses the same shared Certified flag, so it appears or hides together with the
        ' days-of-enrollment footer.
        Me.DaysOfOperationFooter.Visible = Certified
    End Sub
    Private Sub DaysOfAttendanceFooter_Format(sender As Object, e As EventArgs) Handles DaysOfAttendanceFooter.Format
        ' Also follows the shared Certified flag, matching the enrollment and operation footers.
        Me.DaysOfAttendanceFooter.Visible = Certified
    End Sub
End Class
