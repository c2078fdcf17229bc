' Lays out a legal-size attendance and enrollment report built from one record per child category,
' split into certified and noncertified groups. DataInitialize declares calculated fields, and
' FetchData fills them for each record from report parameters and row sums. Detail_Format then
' adds each row into running certified or noncertified totals, which SummaryFooter_Format writes
' out at the end. The section footers copy per-category figures into holders that
' CertifiedHeader_Format resets to zero, and the group footers share a Certified flag that decides
' which of them are shown.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FENVARIO9500AttendanceReport
  Inherits SectionReport

  Private WithEvents Shape36 As Shape
  Private WithEvents Shape12 As Shape
  Private WithEvents Shape19 As Shape
  Private WithEvents Shape28 As Shape
  Private WithEvents Shape30 As Shape
  Private WithEvents Shape35 As Shape
  Private WithEvents Label62 As Label
  Private WithEvents Label63 As Label
  Private WithEvents Label67 As Label
  Private WithEvents Label81 As Label
  Private WithEvents Label84 As Label
  Private WithEvents TextBox140 As TextBox
  Private WithEvents TextBox166 As TextBox
  Private WithEvents txtSectionIVTotalStaffCostTotal As TextBox
  Private WithEvents txtSectionIVTotalStaffCostCurrent As TextBox
  Private WithEvents txtSectionIVTotalStaffCostPrior As TextBox
  Private WithEvents Label26 As Label
  Private WithEvents TextBox129 As TextBox
  Private WithEvents Label61 As Label
  Private WithEvents Line72 As Line
  Private WithEvents TextBox133 As TextBox
  Private WithEvents TextBox168 As TextBox
  Private WithEvents TextBox139 As TextBox
  Private WithEvents Label122 As Label
  Private WithEvents Shape9 As Shape

  ''' <summary>
  ''' Declares the calculated fields before any data is read, so FetchData can assign them on every
  ''' record.
  ''' </summary>
  Private Sub FENVARIO9500AttendanceReport_2_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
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
  ''' Runs once per record: it copies the agency details from the report parameters and derives the
  ''' cumulative and adjusted columns from the row's own values.
  ''' </summary>
  Private Sub FENVARIO9500AttendanceReport_2_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
    Fields("AgencyName").Value = Parameters("_AgencyName").Value
    Fields("County").Value = Parameters("_County").Value
    Fields("VendorCode").Value = Parameters("_VendorCode").Value
    Fields("FENVARIOAnalyst").Value = Parameters("_FENVARIOAnalyst").Value
    Fields("ContractNumber").Value = Parameters("_ContractNumber").Value

    ' Cumulative days times the factor. For example, prior 100, current 20 and factor 1.5 give an
    ' adjusted value of 180.
    Fields("AdjustedDaysOfEnrollment").Value = (Fields("PriorPeriod").Value + Fields("DaysOfEnrollment").Value) * Fields("AdjustmentFactor").Value
    ' The same prior-plus-current sum as above without the factor, so 100 and 20 give 120.
    Fields("CumulativeDaysOfEnrollment").Value = Fields("PriorPeriod").Value + Fields("DaysOfEnrollment").Value
    ' Sums operation days and attendance days across the prior and current periods in the same way
    ' as enrollment.
    Fields("CumulativeDaysOfOperation").Value = Fields("PriorPeriodDaysOfOperation").Value + Fields("CurrentDaysOfOperation").Value
    Fields("CumulativeDaysOfAttendance").Value = Fields("PriorPeriodDaysOfAttendance").Value + Fields("CurrentDaysOfAttendance").Value
  End Sub

  Private Sub FENVARIO9500AttendanceReport_2_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
    Document.Printer.PrinterName = ""
    ' Prints on legal paper with two copies per print job.
    Document.Printer.PaperKind = System.Drawing.Printing.PaperKind.Legal
    Document.Printer.PrinterSettings.Copies = 2
  End Sub

  ''' <summary>
  ''' Adds each detail row to one of two sets of running totals, chosen by the row's Certified
  ''' value, and formats column E for display.
  ''' </summary>
  Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
    Dim Description As String = Fields("Description").Value.ToString
    Dim ChildHeader = Fields("ChildHeader").Value
    Dim Certified = Fields("Certified").Value
    Dim Section = Fields("Section").Value
    Dim PriorPeriod = Fields("PriorPeriod").Value
    Dim DaysOfEnrollment = Fields("DaysOfEnrollment").Value
    Dim AdjustmentFactor = Fields("AdjustmentFactor").Value
    ' Recomputes the same sums FetchData stores, directly from the row values, so the totals here
    ' match the calculated fields.
    Dim CumulativeDays As Object = PriorPeriod + DaysOfEnrollment
    Dim AdjCertDays As Object = (PriorPeriod + DaysOfEnrollment) * AdjustmentFactor
    If Certified Then
      Select Case Section
        ' Section codes 04 and 07 end their page after the section footer. Every other code keeps
        ' the next section on the same page.
        Case "04", "07"
          SectionFooter.NewPage = NewPage.After
        Case Else
          SectionFooter.NewPage = NewPage.None
      End Select
      ' Accumulates the certified totals, which SummaryFooter_Format writes out once all rows have
      ' been formatted.
      AdjCertDaysTotal += AdjCertDays
      PriorPeriodCertTotal += PriorPeriod
      CurrentPeriodCertTotal += DaysOfEnrollment
      FiscalCertTotal += CumulativeDays
    ElseIf Not Certified Then
      Select Case Section
        Case "04", "07"
          SectionFooter.NewPage = NewPage.After
        Case Else
          SectionFooter.NewPage = NewPage.None
      End Select
      ' Noncertified rows add to the separate noncertified totals. Only the adjusted total from
      ' this set reaches the summary footer.
      AdjNonCertDaysTotal += AdjCertDays
      PriorPeriodNonCertTotal += PriorPeriod
      CurrentPeriodNonCertTotal += DaysOfEnrollment
      FiscalNonCertTotal += CumulativeDays
    End If

    txtDescription.Value = ChildHeader & " " & Description
    ' A zero is shown as "0", and any other value keeps up to five decimal places, so 0.333333
    ' displays as "0.33333" and 1.25 as "1.25".
    If txtColumnE.Value = 0 Then
      txtColumnE.Value = Format$(txtColumnE.Value, "0")
    Else
      txtColumnE.Value = Format$(txtColumnE.Value, "0.#####")
    End If
  End Sub

  Private Sub CertifiedHeader_Format(sender As Object, e As EventArgs) Handles CertifiedHeader.Format
    If txtCert_Header.Value = True Then
      txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIPartII.Text
    Else
      txtHeaderTittle.Value = txtSectionIIPartII.Text
    End If

    ' Clears the per-category holders at the start of each certified or noncertified group, so
    ' SectionFooter_Format fills them fresh for that group.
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
    SanFranciso_Header.Visible = False
  End Sub

  ''' <summary>
  ''' On the last page, shows the page-one labels again, hides the contractor and agency fields, and
  ''' writes the accumulated totals.
  ''' </summary>
  Private Sub SummaryFooter_Format(sender As Object, e As EventArgs) Handles SummaryFooter.Format
    lblPage1_1.Visible = True
    lblPage1_2.Visible = True
    lblPage1_3.Visible = True
    lblPage1_4.Visible = True
    lblContractor.Visible = False
    txtAgencyName.Visible = False
    txtContractor.Visible = False

    txtPriorPeriodCertTotal.Value = PriorPeriodCertTotal
    txtCurrentPeriodCertTotal.Value = CurrentPeriodCertTotal
    txtFiscalCertTotal.Value = FiscalCertTotal
    txtAdjCertDaysTotal.Value = AdjCertDaysTotal

    txtAdjNonCertDaysTotal.Value = AdjNonCertDaysTotal
  End Sub

  ''' <summary>
  ''' Picks the header title by searching the group header text for the "SECTION I -" or "SECTION II
  ''' -" prefix that PageHeader_Format sets.
  ''' </summary>
  Private Sub SectionHeader_Format(sender As Object, e As EventArgs)
    If txtGroupHeader.Value.ToString.Contains("SECTION I -") Then
      txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIPartII.Text
    ElseIf txtGroupHeader.Value.ToString.Contains("SECTION II -") Then
      txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIIPartII.Text
    End If
  End Sub

  ''' <summary>
  ''' Sets the group title and page-one label visibility from the page number. For example, page 5
  ''' shows Section II with the labels unchanged, while page 7 also hides the labels.
  ''' </summary>
  Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
    Dim pgNum As Integer = PageNumber
    Select Case pgNum
      Case 1 To 3
        txtGroupHeader.Value = "SECTION I - CERTIFIED CHILDREN"

      Case 4 To 6
        txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"

      Case 7
        txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"
        lblPage1_1.Visible = False
        lblPage1_2.Visible = False
        lblPage1_3.Visible = False
        lblPage1_4.Visible = False

      ' Pages 8 and 9 only hide the labels and keep whichever group header text was set last.
      Case 8 To 9
        lblPage1_1.Visible = False
        lblPage1_2.Visible = False
        lblPage1_3.Visible = False
        lblPage1_4.Visible = False
      Case Else
        lblPage1_1.Visible = True
        lblPage1_2.Visible = True
        lblPage1_3.Visible = True
        lblPage1_4.Visible = True
    End Select
  End Sub

  Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
  End Sub


  ''' <summary>
  ''' Copies the footer's four figures into the holders for the category named by the section flag.
  ''' Flags other than 00, 01, 05, 06, 07 and 08 store nothing.
  ''' </summary>
  Private Sub SectionFooter_Format(sender As Object, e As EventArgs)
    Dim sectionFlag As Object = txtSectionFlag.Value
    Select Case txtSectionFlag.Value
      Case "00"
        ToddlerYrsPriorPeriod = txtPriorPeriod.Value
        ToddlerYrsCurrentPeriod = txtCurrentPeriod.Value
        ToddlerYrsFiscal = txtFiscalYear.Value
        ToddlerYrsTotal = txtTotal.Value
      Case "01"
        ThreeAnd4YrsPriorPeriod = txtPriorPeriod.Value
        ThreeAnd4YrsCurrentPeriod = txtCurrentPeriod.Value
        ThreeAnd4YrsFiscal = txtFiscalYear.Value
        ThreeAnd4YrsTotal = txtTotal.Value
      Case "05"
        ExceptNeedPriorPeriod = txtPriorPeriod.Value
        ExceptNeedCurrentPeriod = txtCurrentPeriod.Value
        ExceptNeedFiscal = txtFiscalYear.Value
        ExceptNeedTotal = txtTotal.Value
      Case "06"
        NonEngPriorPeriod = txtPriorPeriod.Value
        NonEngCurrentPeriod = txtCurrentPeriod.Value
        NonEngFiscal = txtFiscalYear.Value
        NonEngTotal = txtTotal.Value
      Case "07"
        RiskAndAbusePriorPeriod = txtPriorPeriod.Value
        RiskAndAbuseCurrentPeriod = txtCurrentPeriod.Value
        RiskAndAbuseFiscal = txtFiscalYear.Value
        RiskAndAbuseTotal = txtTotal.Value
      Case "08"
        DisablePriorPeriod = txtPriorPeriod.Value
        DisableCurrentPeriod = txtCurrentPeriod.Value
        DisableFiscal = txtFiscalYear.Value
        DisableTotal = txtTotal.Value
    End Select
  End Sub
  Private Sub NoNonCertifiedChildrenFooter_Format(sender As Object, e As EventArgs) Handles NoNonCertifiedChildrenFooter.Format
    ' This footer appears only when the footer's certified flag is true.
    NoNonCertifiedChildrenFooter.Visible = CBool(txtCertFlag_Footer.Value)
  End Sub

  Private Sub NonCertifiedDaysOfEnrollmentFooter_Format(sender As Object, e As EventArgs) Handles NonCertifiedDaysOfEnrollmentFooter.Format
    ' Stores the flag in the shared Certified member, which the three footers below read. Their
    ' visibility therefore follows the value stored by the most recent format of this footer.
    Certified = txtCertFlag_Footer.Value
    NonCertifiedDaysOfEnrollmentFooter.Visible = Not Certified
  End Sub

  Private Sub DaysOfEnrollmentFooter_Format(sender As Object, e As EventArgs) Handles DaysOfEnrollmentFooter.Format
    DaysOfEnrollmentFooter.Visible = Certified
  End Sub

  Private Sub DaysOfOperationFooter_Format(sender As Object, e As EventArgs) Handles DaysOfOperationFooter.Format
    DaysOfOperationFooter.Visible = Certified
  End Sub

  Private Sub DaysOfAttendanceFooter_Format(sender As Object, e As EventArgs) Handles DaysOfAttendanceFooter.Format
    DaysOfAttendanceFooter.Visible = Certified
  End Sub

End Class
