' Builds a legal-size enrollment days report with certified and noncertified sections.
' DataInitialize declares calculated fields, FetchData fills them for each record from parameters
' and from prior plus current period sums, and Detail_Format adds each row's days into class-level
' certified or noncertified totals while setting page breaks by section code. ReportStart uses
' three boolean parameters to choose which header and optional row show. Header and footer
' handlers share class fields: CertifiedHeader_Format zeroes the per-category totals,
' SectionFooter_Format copies footer values into them, and
' NonCertifiedDaysOfEnrollmentFooter_Format stores the Certified flag that three later footers
' read.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class FENVARIO8501Report
  Inherits GrapeCity.ActiveReports.SectionReport

  Private WithEvents txtSectionIVTotalStaffCostTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtSectionIVTotalStaffCostCurrent As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtSectionIVTotalStaffCostPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox166 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' The lblOther2 and txtOther2 row controls are shown only when the _RenroRio parameter is true,
  ''' as set in ReportStart.
  ''' </summary>
  Private WithEvents txtOther2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents lblOther2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents txtOther2Current As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtOther2Prior As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtOther2Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents TextBox167 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox168 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' Default_Header is shown only when none of the three header parameters is true.
  ''' </summary>
  Private WithEvents Default_Header As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

#Region "Page 1"

  ''' <summary>
  ''' The first five fields are copied from parameters and the last four are derived in FetchData;
  ''' PriorPeriod, DaysOfEnrollment, AdjustmentFactor and the days-of-operation and attendance
  ''' fields are read there but not added here.
  ''' </summary>
  Private Sub FENVARIO8501Report_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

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
  ''' Every record gets the same parameter values, so bound controls can show them on any row.
  ''' </summary>
  Private Sub FENVARIO8501Report_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
    Fields("AgencyName").Value = Parameters("_AgencyName").Value
    Fields("County").Value = Parameters("_County").Value
    Fields("VendorCode").Value = Parameters("_VendorCode").Value
    Fields("FENVARIOAnalyst").Value = Parameters("_FENVARIOAnalyst").Value
    Fields("ContractNumber").Value = Parameters("_ContractNumber").Value
    ' Example: PriorPeriod 120, DaysOfEnrollment 30 and AdjustmentFactor 1.5 give adjusted days
    ' (120 + 30) * 1.5 = 225, and the cumulative days on the next line are 150.
    Fields("AdjustedDaysOfEnrollment").Value = (Fields("PriorPeriod").Value + Fields("DaysOfEnrollment").Value) * Fields("AdjustmentFactor").Value
    Fields("CumulativeDaysOfEnrollment").Value = (Fields("PriorPeriod").Value + Fields("DaysOfEnrollment").Value)
    Fields("CumulativeDaysOfOperation").Value = (Fields("PriorPeriodDaysOfOperation").Value + Fields("CurrentDaysOfOperation").Value)
    Fields("CumulativeDaysOfAttendance").Value = (Fields("PriorPeriodDaysOfAttendance").Value + Fields("CurrentDaysOfAttendance").Value)

  End Sub

  Private Sub FENVARIO8501Report_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
    ' CBool throws if a parameter value cannot be converted to Boolean.
    Dim isSanMateo = CBool(Parameters("_SanMateo").Value)
    Dim isSanFransico = CBool(Parameters("_SanFransico").Value)
    Dim isRenroRio = CBool(Parameters("_RenroRio").Value)

    ' When any flag is set, the report header is turned on and only the matching header shows;
    ' when none is set, ReportHeader keeps its designed visibility.
    If isSanMateo Or isSanFransico Or isRenroRio Then
      ReportHeader.Visible = True
      txtSubtitle.Visible = isRenroRio
      SanMateo_Header.Visible = isSanMateo
      SanFranciso_Header.Visible = isSanFransico
      RenroRio_Header.Visible = isRenroRio
    End If

    ' The extra "Other 2" row, including its prior, current and total columns, follows the
    ' _RenroRio flag.
    lblOther2.Visible = isRenroRio
    txtOther2.Visible = isRenroRio
    txtOther2Prior.Visible = isRenroRio
    txtOther2Current.Visible = isRenroRio
    txtOther2Total.Visible = isRenroRio

    txtSubtitle_SanMateo.Visible = isSanMateo
    txtSubtitle.Visible = isRenroRio
    txtSubtitle_SanFransico.Visible = isSanFransico
    ' Example: all three flags False gives True; any one True gives False.
    Default_Header.Visible = Not isSanMateo And Not isSanFransico And Not isRenroRio
    'Set default formate
    Document.Printer.PrinterName = ""
    ' Output defaults to legal paper with two copies.
    Document.Printer.PaperKind = System.Drawing.Printing.PaperKind.Legal
    Document.Printer.PrinterSettings.Copies = 2
  End Sub


  Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
    Dim desc As String = Fields("Description").Value.ToString()
    Dim childHeader As Object = Fields("ChildHeader").Value
    Dim isCertified As Object = Fields("Certified").Value
    Dim sectionHeader As Object = Fields("Section").Value
    Dim priorChildDays As Object = Fields("PriorPeriod").Value
    Dim currentChildDays As Object = Fields("DaysOfEnrollment").Value
    Dim factor As Object = Fields("AdjustmentFactor").Value
    ' Same sums as the calculated fields in FetchData: with prior 120, current 30 and factor 1.5,
    ' AdjFY is 150 and AdjDays is 225.
    Dim AdjFY = priorChildDays + currentChildDays
    Dim AdjDays = (priorChildDays + currentChildDays) * factor
    ' The Certified field value is converted to Boolean here, choosing which set of running totals
    ' the row feeds.
    If isCertified Then

      '###Page Break Condition###
      Select Case sectionHeader
        Case "06"
          SectionFooter.NewPage = NewPage.After
        Case "08"
          SectionFooter.NewPage = NewPage.None
          CertifiedFooter.NewPage = NewPage.After
        Case Else
          SectionFooter.NewPage = NewPage.None
      End Select

      ' These totals are class fields that nothing shown resets, so they add up over every
      ' certified row in the run.
      AdjCertDaysTotal += AdjDays
      PriorPeriodCertTotal += priorChildDays
      CurrentPeriodCertTotal += currentChildDays
      FiscalCertTotal += AdjFY
    ElseIf Not isCertified Then

      ' Noncertified sections "05" and "07" end with a page break; all others do not.
      Select Case sectionHeader
        Case "05"
          SectionFooter.NewPage = NewPage.After
        Case "07"
          SectionFooter.NewPage = NewPage.After
        Case Else
          SectionFooter.NewPage = NewPage.None
      End Select
      ' Same accumulation as the certified branch, into the noncertified totals.
      AdjNonCertDaysTotal += AdjDays
      PriorPeriodNonCertTotal += priorChildDays
      CurrentPeriodNonCertTotal += currentChildDays
      FiscalNonCertTotal += AdjFY
    End If

    txtDescription.Value = childHeader & " " & desc
    ' Zero prints as "0"; other values keep up to five decimals, so 1.25 prints "1.25" and
    ' 0.333333 prints "0.33333".
    If (txtColumnE.Value = 0) Then
      txtColumnE.Value = Format(txtColumnE.Value, "0")
    Else
      txtColumnE.Value = Format(txtColumnE.Value, "0.#####")
    End If

  End Sub

  Private Sub CertifiedHeader_Format(sender As Object, e As EventArgs) Handles CertifiedHeader.Format
    If txtCert_Header.Value = True Then
      txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIPartII.Text
    Else
      txtHeaderTittle.Value = txtSectionIIPartII.Text
    End If

    ' Zeroing all six category groups here starts each certified group with fresh values before
    ' SectionFooter_Format fills them.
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
    ' Nothing shown sets this header visible again after ReportStart, so it stays hidden for the
    ' rest of the run.
    SanFranciso_Header.Visible = False
  End Sub

  Private Sub SummaryFooter_Format(sender As Object, e As EventArgs) Handles SummaryFooter.Format
    ' Restores the page labels that PageHeader_Format hides on pages 7 to 9, and hides the
    ' contractor label and fields on the summary.
    lblPage1_1.Visible = True
    lblPage1_2.Visible = True
    lblPage1_3.Visible = True
    lblPage1_4.Visible = True
    lblContractor.Visible = False

    txtAgencyName.Visible = False
    txtContractor.Visible = False


    ' All four certified totals are written, but of the noncertified totals only the adjusted days
    ' total is.
    txtPriorPeriodCertTotal.Value = PriorPeriodCertTotal
    txtCurrentPeriodCertTotal.Value = CurrentPeriodCertTotal
    txtFiscalCertTotal.Value = FiscalCertTotal
    txtAdjCertDaysTotal.Value = AdjCertDaysTotal
    txtAdjNonCertDaysTotal.Value = AdjNonCertDaysTotal
  End Sub

  Private Sub SectionHeader_Format(sender As Object, e As EventArgs)
    ' The title is picked by text match; "SECTION II -" does not contain "SECTION I -", so the two
    ' checks never overlap, and other text leaves the title unchanged.
    Dim txt = txtGroupHeader.Value.ToString()
    If txt.Contains("SECTION I -") Then
      txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIPartII.Text
    ElseIf txtGroupHeader.Value.ToString().Contains("SECTION II -") Then
      txtHeaderTittle.Value = lblDayOfEnroll.Text & " " & txtSectionIIPartII.Text
    End If
  End Sub

  Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format

    ' Pages 1-3 are titled certified and 4-7 noncertified; pages 8 and 9 keep the title set on
    ' page 7; labels are hidden on pages 7-9 and shown from page 10 on.
    Select Case PageNumber
      Case 1, 2, 3
        txtGroupHeader.Value = "SECTION I - CERTIFIED CHILDREN"
      Case 4, 5, 6
        txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"
      Case 7
        txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"
        lblPage1_1.Visible = False
        lblPage1_2.Visible = False
        lblPage1_3.Visible = False
        lblPage1_4.Visible = False
      Case 8, 9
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
    ' The page footer shows only when the certified flag is true and the section code is "07".
    PageFooter.Visible = (txtCert_Footer.Value = True And txtSection_Footer.Value = "07")
  End Sub

  '########################################### Summary ###########################################'
  Private Sub SectionFooter_Format(sender As Object, e As EventArgs)
    ' Copies the footer's four totals into the class fields for the category named by the section
    ' flag; flags other than the six listed leave every category unchanged.
    Dim sectionFlag As Object = txtSectionFlag.Value
    Select Case sectionFlag

      Case "00"
        'Toddler Child Care
        ToddlerYrsPriorPeriod = txtPriorPeriod.Value
        ToddlerYrsCurrentPeriod = txtCurrentPeriod.Value
        ToddlerYrsFiscal = txtFiscalYear.Value
        ToddlerYrsTotal = txtTotal.Value

      Case "01"
        'Child Care for 3 and 4 Year Olds
        ThreeAnd4YrsPriorPeriod = txtPriorPeriod.Value
        ThreeAnd4YrsCurrentPeriod = txtCurrentPeriod.Value
        ThreeAnd4YrsFiscal = txtFiscalYear.Value
        ThreeAnd4YrsTotal = txtTotal.Value

      Case "05"
        'Child Care for Exceptional Needs
        ExceptNeedPriorPeriod = txtPriorPeriod.Value
        ExceptNeedCurrentPeriod = txtCurrentPeriod.Value
        ExceptNeedFiscal = txtFiscalYear.Value
        ExceptNeedTotal = txtTotal.Value

      Case "06"
        'Child Care for Non-English Speaking
        NonEngPriorPeriod = txtPriorPeriod.Value
        NonEngCurrentPeriod = txtCurrentPeriod.Value
        NonEngFiscal = txtFiscalYear.Value
        NonEngTotal = txtTotal.Value

      Case "07"
        'Child Care for Risk & Abused
        RiskAndAbusePriorPeriod = txtPriorPeriod.Value
        RiskAndAbuseCurrentPeriod = txtCurrentPeriod.Value
        RiskAndAbuseFiscal = txtFiscalYear.Value
        RiskAndAbuseTotal = txtTotal.Value

      Case "08"
        'Child Care for Children with Disable
        DisablePriorPeriod = txtPriorPeriod.Value
        DisableCurrentPeriod = txtCurrentPeriod.Value
        DisableFiscal = txtFiscalYear.Value
        DisableTotal = txtTotal.Value
    End Select

  End Sub

  Private Sub NoNonCertifiedChildrenFooter_Format(sender As Object, e As EventArgs) Handles NoNonCertifiedChildrenFooter.Format
    ' The footer's visibility follows the footer's certified flag, converted to Boolean.
    NoNonCertifiedChildrenFooter.Visible = txtCertFlag_Footer.Value
  End Sub

  Private Sub NonCertifiedDaysOfEnrollmentFooter_Format(sender As Object, e As EventArgs) Handles NonCertifiedDaysOfEnrollmentFooter.Format

    ' Certified is a shared field; DaysOfEnrollmentFooter, DaysOfOperationFooter and
    ' DaysOfAttendanceFooter read whatever value was last stored here.
    Certified = txtCertFlag_Footer.Value
    NonCertifiedDaysOfEnrollmentFooter.Visible = Not Certified

  End Sub

  Private Sub DaysOfEnrollmentFooter_Format(sender As Object, e As EventArgs) Handles DaysOfEnrollmentFooter.Format
    ' Shown only for certified data, the opposite of NonCertifiedDaysOfEnrollmentFooter.
    DaysOfEnrollmentFooter.Visible = Certified
  End Sub

  Private Sub DaysOfOperationFooter_Format(sender As Object, e As EventArgs) Handles DaysOfOperationFooter.Format
    DaysOfOperationFooter.Visible = Certified
  End Sub

  Private Sub DaysOfAttendanceFooter_Format(sender As Object, e As EventArgs) Handles DaysOfAttendanceFooter.Format
    DaysOfAttendanceFooter.Visible = Certified
  End Sub

#End Region

End Class
