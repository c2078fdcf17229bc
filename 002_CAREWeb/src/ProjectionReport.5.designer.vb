Partial Public Class ProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectionReport))
        CType(Me.lblOverallYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7916667!
        Me.txtRevisedAnnualProjectionGrandTotal.CanGrow = False
        CType(Me.txtRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "RevisedAnnualProjection"
        CType(Me.txtRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166667!
        CType(Me.txtRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtRevisedAnnualProjectionGrandTotal"
        Me.txtRevisedAnnualProjectionGrandTotal.OutputFormat = resources.GetString("txtRevisedAnnualProjectionGrandTotal.OutputFormat")
        Me.txtRevisedAnnualProjectionGrandTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.txtRevisedAnnualProjectionGrandTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        CType(Me.txtRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtRevisedAnnualProjectionGrandTotal.Text = "=Sum([RevisedAnnualProjection])"
        CType(Me.txtRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.0!
        CType(Me.txtRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.038194!
        CType(Me.lblRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.lblRevisedAnnualProjectionGrandTotal.HyperLink = Nothing
        CType(Me.lblRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166667!
        CType(Me.lblRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblRevisedAnnualProjectionGrandTotal"
        Me.lblRevisedAnnualProjectionGrandTotal.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        CType(Me.lblRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lblRevisedAnnualProjectionGrandTotal.Text = "Rev. Annual Proj."
        CType(Me.lblRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8333333!
        CType(Me.lblRevisedAnnualProjectionGrandTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.041667!
        CType(Me.txtProgramCounter, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProgramID"
        Me.txtProgramCounter.DistinctField = "ProgramID"
        CType(Me.txtProgramCounter, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txtProgramCounter, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.3960001!
        CType(Me.txtProgramCounter, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramCounter"
        Me.txtProgramCounter.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.txtProgramCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtProgramCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtProgramCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        CType(Me.txtProgramCounter, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramCounter.Text = "=1"
        CType(Me.txtProgramCounter, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.txtProgramCounter, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtProgramCounter, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3333333!
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0!
        CType(Me.ProgramNameHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ProgramNameHeader"
        Me.ProgramNameFooter.Height = 0!
        CType(Me.ProgramNameFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ProgramNameFooter"
        Me.ProgramNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.PendingProgramTotalHeader.Height = 0!
        CType(Me.PendingProgramTotalHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "PendingProgramTotalHeader"
        CType(Me.PendingProgramTotalFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramJulPending, Me.txtProgramAugPending, Me.txtProgramSepPending, Me.txtProgramOctPending, Me.txtProgramNovPending, Me.txtProgramDecPending, Me.txtProgramJanPending, Me.txtProgramFebPending, Me.txtProgramMarPending, Me.txtProgramAprPending, Me.txtProgramMayPending, Me.txtProgramJunPending, Me.txtProgramTotalPending, Me.Label334, Me.txtProgramJulYTDPending, Me.txtProgramAugYTDPending, Me.txtProgramSepYTDPending, Me.txtProgramOctYTDPending, Me.txtProgramNovYTDPending, Me.txtProgramDecYTDPending, Me.txtProgramJanYTDPending, Me.txtProgramFebYTDPending, Me.txtProgramMarYTDPending, Me.txtProgramAprYTDPending, Me.txtProgramMayYTDPending, Me.txtProgramJunYTDPending, Me.Text347, Me.Label348, Me.Text382, Me.Label383})
        Me.PendingProgramTotalFooter.Height = 0.5833!
        CType(Me.PendingProgramTotalFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "PendingProgramTotalFooter"
        Me.txtProgramJulPending.CanGrow = False
        CType(Me.txtProgramJulPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "JulPending"
        CType(Me.txtProgramJulPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramJulPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.041667!
        CType(Me.txtProgramJulPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramJulPending"
        Me.txtProgramJulPending.OutputFormat = resources.GetString("txtProgramJulPending.OutputFormat")
        Me.txtProgramJulPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramJulPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramJulPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramJulPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramJulPending.Text = "=Sum([JulPending])"
        CType(Me.txtProgramJulPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramJulPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramAugPending.CanGrow = False
        CType(Me.txtProgramAugPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AugPending"
        CType(Me.txtProgramAugPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramAugPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.875!
        CType(Me.txtProgramAugPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramAugPending"
        Me.txtProgramAugPending.OutputFormat = resources.GetString("txtProgramAugPending.OutputFormat")
        Me.txtProgramAugPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramAugPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramAugPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramAugPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramAugPending.Text = "=Sum([AugPending])"
        CType(Me.txtProgramAugPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramAugPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramSepPending.CanGrow = False
        CType(Me.txtProgramSepPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SepPending"
        CType(Me.txtProgramSepPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramSepPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.708333!
        CType(Me.txtProgramSepPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramSepPending"
        Me.txtProgramSepPending.OutputFormat = resources.GetString("txtProgramSepPending.OutputFormat")
        Me.txtProgramSepPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramSepPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramSepPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramSepPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramSepPending.Text = "=Sum([SepPending])"
        CType(Me.txtProgramSepPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramSepPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramOctPending.CanGrow = False
        CType(Me.txtProgramOctPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OctPending"
        CType(Me.txtProgramOctPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramOctPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.541667!
        CType(Me.txtProgramOctPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramOctPending"
        Me.txtProgramOctPending.OutputFormat = resources.GetString("txtProgramOctPending.OutputFormat")
        Me.txtProgramOctPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramOctPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramOctPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramOctPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramOctPending.Text = "=Sum([OctPending])"
        CType(Me.txtProgramOctPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramOctPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramNovPending.CanGrow = False
        CType(Me.txtProgramNovPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NovPending"
        CType(Me.txtProgramNovPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramNovPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.375!
        CType(Me.txtProgramNovPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramNovPending"
        Me.txtProgramNovPending.OutputFormat = resources.GetString("txtProgramNovPending.OutputFormat")
        Me.txtProgramNovPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramNovPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramNovPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramNovPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramNovPending.Text = "=Sum([NovPending])"
        CType(Me.txtProgramNovPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramNovPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramDecPending.CanGrow = False
        CType(Me.txtProgramDecPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "DecPending"
        CType(Me.txtProgramDecPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramDecPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.208333!
        CType(Me.txtProgramDecPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramDecPending"
        Me.txtProgramDecPending.OutputFormat = resources.GetString("txtProgramDecPending.OutputFormat")
        Me.txtProgramDecPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramDecPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramDecPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramDecPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramDecPending.Text = "=Sum([DecPending])"
        CType(Me.txtProgramDecPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramDecPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramJanPending.CanGrow = False
        CType(Me.txtProgramJanPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "JanPending"
        CType(Me.txtProgramJanPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramJanPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.041667!
        CType(Me.txtProgramJanPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramJanPending"
        Me.txtProgramJanPending.OutputFormat = resources.GetString("txtProgramJanPending.OutputFormat")
        Me.txtProgramJanPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramJanPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramJanPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramJanPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramJanPending.Text = "=Sum([JanPending])"
        CType(Me.txtProgramJanPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramJanPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramFebPending.CanGrow = False
        CType(Me.txtProgramFebPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FebPending"
        CType(Me.txtProgramFebPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramFebPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.875!
        CType(Me.txtProgramFebPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramFebPending"
        Me.txtProgramFebPending.OutputFormat = resources.GetString("txtProgramFebPending.OutputFormat")
        Me.txtProgramFebPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramFebPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramFebPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramFebPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramFebPending.Text = "=Sum([FebPending])"
        CType(Me.txtProgramFebPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramFebPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramMarPending.CanGrow = False
        CType(Me.txtProgramMarPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MarPending"
        CType(Me.txtProgramMarPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramMarPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.708333!
        CType(Me.txtProgramMarPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramMarPending"
        Me.txtProgramMarPending.OutputFormat = resources.GetString("txtProgramMarPending.OutputFormat")
        Me.txtProgramMarPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramMarPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramMarPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramMarPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramMarPending.Text = "=Sum([MarPending])"
        CType(Me.txtProgramMarPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramMarPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramAprPending.CanGrow = False
        CType(Me.txtProgramAprPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AprPending"
        CType(Me.txtProgramAprPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramAprPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.541667!
        CType(Me.txtProgramAprPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramAprPending"
        Me.txtProgramAprPending.OutputFormat = resources.GetString("txtProgramAprPending.OutputFormat")
        Me.txtProgramAprPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramAprPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramAprPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramAprPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramAprPending.Text = "=Sum([AprPending])"
        CType(Me.txtProgramAprPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramAprPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramMayPending.CanGrow = False
        CType(Me.txtProgramMayPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MayPending"
        CType(Me.txtProgramMayPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramMayPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.375!
        CType(Me.txtProgramMayPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramMayPending"
        Me.txtProgramMayPending.OutputFormat = resources.GetString("txtProgramMayPending.OutputFormat")
        Me.txtProgramMayPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramMayPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramMayPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramMayPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramMayPending.Text = "=Sum([MayPending])"
        CType(Me.txtProgramMayPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramMayPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramJunPending.CanGrow = False
        CType(Me.txtProgramJunPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "JunPending"
        CType(Me.txtProgramJunPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramJunPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 11.20833!
        CType(Me.txtProgramJunPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramJunPending"
        Me.txtProgramJunPending.OutputFormat = resources.GetString("txtProgramJunPending.OutputFormat")
        Me.txtProgramJunPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramJunPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramJunPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramJunPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramJunPending.Text = "=Sum([JunPending])"
        CType(Me.txtProgramJunPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramJunPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramTotalPending.CanGrow = False
        CType(Me.txtProgramTotalPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TotalPending"
        CType(Me.txtProgramTotalPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramTotalPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 12.29167!
        CType(Me.txtProgramTotalPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramTotalPending"
        Me.txtProgramTotalPending.OutputFormat = resources.GetString("txtProgramTotalPending.OutputFormat")
        Me.txtProgramTotalPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramTotalPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramTotalPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramTotalPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramTotalPending.Text = resources.GetString("txtProgramTotalPending.Text")
        CType(Me.txtProgramTotalPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtProgramTotalPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.038194!
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.25!
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label334.Text = "Pending"
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7916667!
        Me.txtProgramJulYTDPending.CanGrow = False
        CType(Me.txtProgramJulYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "JulYTDPending"
        CType(Me.txtProgramJulYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramJulYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.041667!
        CType(Me.txtProgramJulYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramJulYTDPending"
        Me.txtProgramJulYTDPending.OutputFormat = resources.GetString("txtProgramJulYTDPending.OutputFormat")
        Me.txtProgramJulYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramJulYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramJulYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramJulYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramJulYTDPending.Text = "=[txtProgramJulPending]"
        CType(Me.txtProgramJulYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramJulYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramAugYTDPending.CanGrow = False
        CType(Me.txtProgramAugYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AugYTDPending"
        CType(Me.txtProgramAugYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramAugYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.875!
        CType(Me.txtProgramAugYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramAugYTDPending"
        Me.txtProgramAugYTDPending.OutputFormat = resources.GetString("txtProgramAugYTDPending.OutputFormat")
        Me.txtProgramAugYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramAugYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramAugYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramAugYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramAugYTDPending.Text = "=[txtProgramJulPending]+[txtProgramAugPending]"
        CType(Me.txtProgramAugYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramAugYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramSepYTDPending.CanGrow = False
        CType(Me.txtProgramSepYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SepYTDPending"
        CType(Me.txtProgramSepYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramSepYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.708333!
        CType(Me.txtProgramSepYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramSepYTDPending"
        Me.txtProgramSepYTDPending.OutputFormat = resources.GetString("txtProgramSepYTDPending.OutputFormat")
        Me.txtProgramSepYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramSepYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramSepYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramSepYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramSepYTDPending.Text = "=[txtProgramJulPending]+[txtProgramAugPending]+[txtProgramSepPending]"
        CType(Me.txtProgramSepYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramSepYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramOctYTDPending.CanGrow = False
        CType(Me.txtProgramOctYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OctYTDPending"
        CType(Me.txtProgramOctYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramOctYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.541667!
        CType(Me.txtProgramOctYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramOctYTDPending"
        Me.txtProgramOctYTDPending.OutputFormat = resources.GetString("txtProgramOctYTDPending.OutputFormat")
        Me.txtProgramOctYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramOctYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramOctYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramOctYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramOctYTDPending.Text = "=[txtProgramJulPending]+[txtProgramAugPending]+[txtProgramSepPending]+[txtProgra" &
    "mOctPending]"
        CType(Me.txtProgramOctYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramOctYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramNovYTDPending.CanGrow = False
        CType(Me.txtProgramNovYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NovYTDPending"
        CType(Me.txtProgramNovYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramNovYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.375!
        CType(Me.txtProgramNovYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramNovYTDPending"
        Me.txtProgramNovYTDPending.OutputFormat = resources.GetString("txtProgramNovYTDPending.OutputFormat")
        Me.txtProgramNovYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramNovYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramNovYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramNovYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramNovYTDPending.Text = "=[txtProgramJulPending]+[txtProgramAugPending]+[txtProgramSepPending]+[txtProgra" &
    "mOctPending]+[txtProgramNovPending]"
        CType(Me.txtProgramNovYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramNovYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramDecYTDPending.CanGrow = False
        CType(Me.txtProgramDecYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "DecYTDPending"
        CType(Me.txtProgramDecYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramDecYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.208333!
        CType(Me.txtProgramDecYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramDecYTDPending"
        Me.txtProgramDecYTDPending.OutputFormat = resources.GetString("txtProgramDecYTDPending.OutputFormat")
        Me.txtProgramDecYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramDecYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramDecYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramDecYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramDecYTDPending.Text = "=[txtProgramJulPending]+[txtProgramAugPending]+[txtProgramSepPending]+[txtProgra" &
    "mOctPending]+[txtProgramNovPending]+[txtProgramDecPending]"
        CType(Me.txtProgramDecYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramDecYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramJanYTDPending.CanGrow = False
        CType(Me.txtProgramJanYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "JanYTDPending"
        CType(Me.txtProgramJanYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramJanYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.041667!
        CType(Me.txtProgramJanYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramJanYTDPending"
        Me.txtProgramJanYTDPending.OutputFormat = resources.GetString("txtProgramJanYTDPending.OutputFormat")
        Me.txtProgramJanYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramJanYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramJanYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramJanYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramJanYTDPending.Text = "=[txtProgramJulPending]+[txtProgramAugPending]+[txtProgramSepPending]+[txtProgra" &
    "mOctPending]+[txtProgramNovPending]+[txtProgramDecPending]+[txtProgramJanPending]"
        CType(Me.txtProgramJanYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramJanYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramFebYTDPending.CanGrow = False
        CType(Me.txtProgramFebYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FebYTDPending"
        CType(Me.txtProgramFebYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramFebYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.875!
        CType(Me.txtProgramFebYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramFebYTDPending"
        Me.txtProgramFebYTDPending.OutputFormat = resources.GetString("txtProgramFebYTDPending.OutputFormat")
        Me.txtProgramFebYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramFebYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramFebYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramFebYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramFebYTDPending.Text = "=[txtProgramJulPending]+[txtProgramAugPending]+[txtProgramSepPending]+[txtProgra" &
    "mOctPending]+[txtProgramNovPending]+[txtProgramDecPending]+[txtProgramJanPending]" &
    "+[txtProgramFebPending]"
        CType(Me.txtProgramFebYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramFebYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramMarYTDPending.CanGrow = False
        CType(Me.txtProgramMarYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MarYTDPending"
        CType(Me.txtProgramMarYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramMarYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.708333!
        CType(Me.txtProgramMarYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramMarYTDPending"
        Me.txtProgramMarYTDPending.OutputFormat = resources.GetString("txtProgramMarYTDPending.OutputFormat")
        Me.txtProgramMarYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramMarYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramMarYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramMarYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramMarYTDPending.Text = resources.GetString("txtProgramMarYTDPending.Text")
        CType(Me.txtProgramMarYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramMarYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramAprYTDPending.CanGrow = False
        CType(Me.txtProgramAprYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AprYTDPending"
        CType(Me.txtProgramAprYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramAprYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.541667!
        CType(Me.txtProgramAprYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramAprYTDPending"
        Me.txtProgramAprYTDPending.OutputFormat = resources.GetString("txtProgramAprYTDPending.OutputFormat")
        Me.txtProgramAprYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramAprYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramAprYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramAprYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramAprYTDPending.Text = resources.GetString("txtProgramAprYTDPending.Text")
        CType(Me.txtProgramAprYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramAprYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramMayYTDPending.CanGrow = False
        CType(Me.txtProgramMayYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MayYTDPending"
        CType(Me.txtProgramMayYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramMayYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.375!
        CType(Me.txtProgramMayYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramMayYTDPending"
        Me.txtProgramMayYTDPending.OutputFormat = resources.GetString("txtProgramMayYTDPending.OutputFormat")
        Me.txtProgramMayYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramMayYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramMayYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramMayYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramMayYTDPending.Text = resources.GetString("txtProgramMayYTDPending.Text")
        CType(Me.txtProgramMayYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramMayYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramJunYTDPending.CanGrow = False
        CType(Me.txtProgramJunYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "JunYTDPending"
        CType(Me.txtProgramJunYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramJunYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 11.20833!
        CType(Me.txtProgramJunYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramJunYTDPending"
        Me.txtProgramJunYTDPending.OutputFormat = resources.GetString("txtProgramJunYTDPending.OutputFormat")
        Me.txtProgramJunYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramJunYTDPending.SummaryGroup = "PendingProgramTotalHeader"
        Me.txtProgramJunYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramJunYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramJunYTDPending.Text = resources.GetString("txtProgramJunYTDPending.Text")
        CType(Me.txtProgramJunYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramJunYTDPending, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.Text347.CanGrow = False
        CType(Me.Text347, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TotalPending"
        CType(Me.Text347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 12.29167!
        CType(Me.Text347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text347"
        Me.Text347.OutputFormat = resources.GetString("Text347.OutputFormat")
        Me.Text347.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.Text347.SummaryGroup = "PendingProgramTotalHeader"
        Me.Text347.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.Text347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text347.Text = resources.GetString("Text347.Text")
        CType(Me.Text347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.Text347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.038194!
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label348.HyperLink = Nothing
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.25!
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label348"
        Me.Label348.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label348.Text = "YTD Pending"
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7916667!
        Me.Text382.CanGrow = False
        CType(Me.Text382, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "RevisedAnnualProjection"
        CType(Me.Text382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.042!
        CType(Me.Text382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text382"
        Me.Text382.OutputFormat = resources.GetString("Text382.OutputFormat")
        Me.Text382.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.Text382.SummaryGroup = "PendingProgramTotalHeader"
        Me.Text382.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.Text382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text382.Text = "=Sum([RevisedAnnualProjection])"
        CType(Me.Text382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.Text382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9965272!
        CType(Me.Label383, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label383.HyperLink = Nothing
        CType(Me.Label383, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.042!
        CType(Me.Label383, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        CType(Me.Label383, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label383.Text = "Rev. Annual Proj."
        CType(Me.Label383, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.Label383, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.ProgramIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramID, Me.ProgramName})
        Me.ProgramIDHeader.DataField = "ProgramID"
        CType(Me.ProgramIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ProgramIDHeader"
        CType(Me.txtProgramID, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProgramID"
        CType(Me.txtProgramID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.042!
        CType(Me.txtProgramID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramID"
        Me.txtProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        CType(Me.txtProgramID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramID.Text = "ProgramID"
        CType(Me.txtProgramID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0417!
        CType(Me.txtProgramID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5833333!
        CType(Me.ProgramName, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProgramName"
        CType(Me.ProgramName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.ProgramName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.667!
        CType(Me.ProgramName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; t" &
    "ext-decoration: underline"
        CType(Me.ProgramName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.ProgramName.Text = "ProgramName"
        CType(Me.ProgramName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0417!
        CType(Me.ProgramName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 6.333333!
        CType(Me.ProgramIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label88, Me.txtFamilyCountLabel, Me.txtProgramJulActual, Me.txtProgramJulProj, Me.txtChildCountLabel, Me.txtChildCount, Me.txtFamilyCount, Me.txtProgramAugActual, Me.txtProgramAugProj, Me.txtProgramSepActual, Me.txtProgramSepProj, Me.txtProgramOctActual, Me.txtProgramOctProj, Me.txtProgramNovActual, Me.txtProgramNovProj, Me.txtProgramDecActual, Me.txtProgramDecProj, Me.txtProgramJanActual, Me.txtProgramJanProj, Me.txtProgramFebActual, Me.txtProgramFebProj, Me.txtProgramMarActual, Me.txtProgramMarProj, Me.txtProgramAprActual, Me.txtProgramAprProj, Me.txtProgramMayActual, Me.txtProgramMayProj, Me.txtProgramJunActual, Me.txtProgramJunProj, Me.txtProgramTotalActual, Me.txtProgramTotalProj, Me.lblProgramActual, Me.lblProgramProj, Me.Line1})
        Me.ProgramIDFooter.Height = 0.6246667!
        CType(Me.ProgramIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ProgramIDFooter"
        CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label88.HyperLink = Nothing
        CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label88"
        Me.Label88.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: lef" &
    "t"
        CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label88.Text = "Program Total:"
        CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.083333!
        CType(Me.txtFamilyCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtFamilyCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.txtFamilyCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFamilyCountLabel"
        Me.txtFamilyCountLabel.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.txtFamilyCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFamilyCountLabel.Text = Nothing
        CType(Me.txtFamilyCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtFamilyCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7916667!
        Me.txtProgramJulActual.CanGrow = False
        CType(Me.txtProgramJulActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "JulActual"
        CType(Me.txtProgramJulActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramJulActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.041667!
        CType(Me.txtProgramJulActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramJulActual"
        Me.txtProgramJulActual.OutputFormat = resources.GetString("txtProgramJulActual.OutputFormat")
        Me.txtProgramJulActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramJulActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJulActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramJulActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramJulActual.Text = "=Sum([JulActual])"
        CType(Me.txtProgramJulActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramJulActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramJulProj.CanGrow = False
        CType(Me.txtProgramJulProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "JulProj"
        CType(Me.txtProgramJulProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramJulProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.041667!
        CType(Me.txtProgramJulProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramJulProj"
        Me.txtProgramJulProj.OutputFormat = resources.GetString("txtProgramJulProj.OutputFormat")
        Me.txtProgramJulProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramJulProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJulProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramJulProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramJulProj.Text = "=Sum([JulProj])"
        CType(Me.txtProgramJulProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4166667!
        CType(Me.txtProgramJulProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        CType(Me.txtChildCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtChildCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.txtChildCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtChildCountLabel"
        Me.txtChildCountLabel.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.txtChildCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtChildCountLabel.Text = "=IIf(Count(*)=1,CStr(Count(*)) & "" Child"",CStr(Count(*)) & "" Children"")"
        CType(Me.txtChildCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4166667!
        CType(Me.txtChildCountLabel, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7916667!
        CType(Me.txtChildCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildID"
        Me.txtChildCount.DistinctField = "ChildID"
        CType(Me.txtChildCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtChildCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.34!
        CType(Me.txtChildCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtChildCount"
        Me.txtChildCount.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-ali" &
    "gn: left"
        Me.txtChildCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtChildCount.SummaryGroup = "ProgramIDHeader"
        Me.txtChildCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtChildCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtChildCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtChildCount.Text = "=Count(*)"
        CType(Me.txtChildCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtChildCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtChildCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916667!
        CType(Me.txtFamilyCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FamilyID"
        Me.txtFamilyCount.DistinctField = "FamilyID"
        CType(Me.txtFamilyCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtFamilyCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.052!
        CType(Me.txtFamilyCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFamilyCount"
        Me.txtFamilyCount.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-ali" &
    "gn: left"
        Me.txtFamilyCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtFamilyCount.SummaryGroup = "ProgramIDHeader"
        Me.txtFamilyCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtFamilyCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtFamilyCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFamilyCount.Text = "=[txtFamilyCount]"
        CType(Me.txtFamilyCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtFamilyCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtFamilyCount, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916667!
        Me.txtProgramAugActual.CanGrow = False
        CType(Me.txtProgramAugActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AugActual"
        CType(Me.txtProgramAugActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramAugActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.875!
        CType(Me.txtProgramAugActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramAugActual"
        Me.txtProgramAugActual.OutputFormat = resources.GetString("txtProgramAugActual.OutputFormat")
        Me.txtProgramAugActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramAugActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramAugActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramAugActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramAugActual.Text = "=Sum([AugActual])"
        CType(Me.txtProgramAugActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramAugActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramAugProj.CanGrow = False
        CType(Me.txtProgramAugProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AugProj"
        CType(Me.txtProgramAugProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramAugProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.875!
        CType(Me.txtProgramAugProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramAugProj"
        Me.txtProgramAugProj.OutputFormat = resources.GetString("txtProgramAugProj.OutputFormat")
        Me.txtProgramAugProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramAugProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramAugProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramAugProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramAugProj.Text = "=Sum([AugProj])"
        CType(Me.txtProgramAugProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4166667!
        CType(Me.txtProgramAugProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramSepActual.CanGrow = False
        CType(Me.txtProgramSepActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SepActual"
        CType(Me.txtProgramSepActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramSepActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.708333!
        CType(Me.txtProgramSepActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramSepActual"
        Me.txtProgramSepActual.OutputFormat = resources.GetString("txtProgramSepActual.OutputFormat")
        Me.txtProgramSepActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramSepActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramSepActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramSepActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramSepActual.Text = "=Sum([SepActual])"
        CType(Me.txtProgramSepActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.txtProgramSepActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramSepProj.CanGrow = False
        CType(Me.txtProgramSepProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SepProj"
        CType(Me.txtProgramSepProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramSepProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.708333!
        CType(Me.txtProgramSepProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramSepProj"
        Me.txtProgramSepProj.OutputFormat = resources.GetString("txtProgramSepProj.OutputFormat")
        Me.txtProgramSepProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProgramSepProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramSepProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        CType(Me.txtProgramSepProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProgramSepProj.Text = "=Sum([SepProj])"
        CType(Me.txtProgramSepProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4166667!
        CType(Me.txtProgramSepProj, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8402778!
        Me.txtProgramOctActual.CanGrow = False
        CType(Me.txtProgramOctActual, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OctActual"
    End Sub

End Class
