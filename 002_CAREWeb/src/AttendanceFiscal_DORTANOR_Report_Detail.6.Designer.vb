Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceFiscal_DORTANOR_Report_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceFiscal_DORTANOR_Report_Detail))
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.083667!
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box338"
        Me.Box338.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.08333334!
        CType(Me.Box338, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month4"
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.042!
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMonth4Total"
        Me.txtMonth4Total.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtMonth4Total.SummaryGroup = "CareTimeCodeHeader"
        Me.txtMonth4Total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMonth4Total.Text = "Month4"
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.txtMonth4Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        Me.Box340.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.917!
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box340"
        Me.Box340.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.08333334!
        CType(Me.Box340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month5"
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.875334!
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMonth5Total"
        Me.txtMonth5Total.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: center; ddo-char-set: 1"
        Me.txtMonth5Total.SummaryGroup = "CareTimeCodeHeader"
        Me.txtMonth5Total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMonth5Total.Text = "Month5"
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.txtMonth5Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        Me.Box342.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.750334!
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box342"
        Me.Box342.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.08333334!
        CType(Me.Box342, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month6"
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.708667!
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMonth6Total"
        Me.txtMonth6Total.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: center; ddo-char-set: 1"
        Me.txtMonth6Total.SummaryGroup = "CareTimeCodeHeader"
        Me.txtMonth6Total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMonth6Total.Text = "Month6"
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.txtMonth6Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        Me.Box344.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.583667!
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box344"
        Me.Box344.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.08333334!
        CType(Me.Box344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CumulativeEnrollment"
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.542!
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtTotalCumulativeEnrollment"
        Me.txtTotalCumulativeEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: center; ddo-char-set: 1"
        Me.txtTotalCumulativeEnrollment.SummaryGroup = "CareTimeCodeHeader"
        Me.txtTotalCumulativeEnrollment.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtTotalCumulativeEnrollment.Text = "CumulativeEnrollment"
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.txtTotalCumulativeEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        Me.Box348.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.583667!
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box348"
        Me.Box348.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.Box348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.375!
        Me.Box349.BackColor = System.Drawing.Color.White
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.542!
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box349"
        Me.Box349.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.375!
        CType(Me.txtCalculatedRevenue, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CalculatedRevenue"
        CType(Me.txtCalculatedRevenue, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.txtCalculatedRevenue, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.833667!
        CType(Me.txtCalculatedRevenue, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtCalculatedRevenue"
        Me.txtCalculatedRevenue.OutputFormat = resources.GetString("txtCalculatedRevenue.OutputFormat")
        Me.txtCalculatedRevenue.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: center; ddo-char-set: 1"
        Me.txtCalculatedRevenue.SummaryGroup = "CareTimeCodeHeader"
        Me.txtCalculatedRevenue.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        CType(Me.txtCalculatedRevenue, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtCalculatedRevenue.Text = "CalculatedRevenue"
        CType(Me.txtCalculatedRevenue, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.34375!
        CType(Me.txtCalculatedRevenue, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.072917!
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label352.HyperLink = Nothing
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.583667!
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label352.Text = "Calculated Revenue:"
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.34375!
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.208333!
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AdjustmentFactor"
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.375333!
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAdjustmentFactorSummary"
        Me.txtAdjustmentFactorSummary.OutputFormat = resources.GetString("txtAdjustmentFactorSummary.OutputFormat")
        Me.txtAdjustmentFactorSummary.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: center; ddo-char-set: 1"
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DisplayAdjustmentFactors=1"
        Me.txtAdjustmentFactorSummary.Text = "AdjustmentFactor"
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.txtAdjustmentFactorSummary, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AdjustedDaysOfEnrollment"
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.208667!
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtTotalAdjustedDaysOfEnrollment"
        Me.txtTotalAdjustedDaysOfEnrollment.OutputFormat = resources.GetString("txtTotalAdjustedDaysOfEnrollment.OutputFormat")
        Me.txtTotalAdjustedDaysOfEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: center; ddo-char-set: 1"
        Me.txtTotalAdjustedDaysOfEnrollment.SummaryGroup = "CareTimeCodeHeader"
        Me.txtTotalAdjustedDaysOfEnrollment.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DisplayAdjustmentFactors=1"
        Me.txtTotalAdjustedDaysOfEnrollment.Text = "AdjustedDaysOfEnrollment"
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.txtTotalAdjustedDaysOfEnrollment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        '
        'TANFHeader
        '
        Me.TANFHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTANF})
        Me.TANFHeader.Height = 0.2083!
        Me.TANFHeader.Name = "TANFHeader"
        '
        'txtTANF
        '
        CType(Me.txtTANF, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TANF"
        CType(Me.txtTANF, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        CType(Me.txtTANF, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.txtTANF, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtTANF"
        Me.txtTANF.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        CType(Me.txtTANF, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtTANF.Text = "TANF"
        CType(Me.txtTANF, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.txtTANF, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 10.0!
        '
        'TANFFooter
        '
        Me.TANFFooter.Height = 0.0!
        Me.TANFFooter.Name = "TANFFooter"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line81, Me.Label151, Me.txtFilterClassroom, Me.Label27, Me.txtFilterDataSource, Me.Label39, Me.txtFilterProgramGroup, Me.Label41, Me.txtFilterProgram, Me.Label47, Me.txtFilterStartDate, Me.Label54, Me.Label48, Me.Label1, Me.txtFilterProvider, Me.Label5, Me.txtFilterAgencyOwned, Me.Label17, Me.txtFilterDivision, Me.txtFilterStopDate, Me.TextBox13, Me.Label4, Me.TextBox14, Me.Label6, Me.TextBox15, Me.Label7, Me.TextBox16, Me.Label8, Me.TextBox17, Me.Label9, Me.TextBox18, Me.Label10, Me.TextBox19, Me.Label11})
        Me.CriteriaHeader.DataField = ""
        Me.CriteriaHeader.Height = 1.482472!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        '
        'Line81
        '
        CType(Me.Line81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Me.Line81.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line81.LineWeight = 2.0!
        CType(Me.Line81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line81"
        CType(Me.Line81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.45!
        CType(Me.Line81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 10.0!
        Me.Line81.X1 = 0.0!
        Me.Line81.X2 = 10.0!
        Me.Line81.Y1 = 1.45!
        Me.Line81.Y2 = 1.45!
        '
        'Label151
        '
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label151.HyperLink = Nothing
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08400001!
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label151"
        Me.Label151.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label151.Text = "FILTER CRITERIA"
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.333333!
        '
        'txtFilterClassroom
        '
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterClassroom"
        Me.txtFilterClassroom.DistinctField = ""
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.613!
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterClassroom"
        Me.txtFilterClassroom.OutputFormat = resources.GetString("txtFilterClassroom.OutputFormat")
        Me.txtFilterClassroom.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterClassroom.SummaryGroup = ""
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterClassroom.Text = Nothing
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8556668!
        CType(Me.txtFilterClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.458!
        '
        'Label27
        '
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label27.HyperLink = Nothing
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.188!
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label27"
        Me.Label27.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label27.Text = "Classroom:"
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.855!
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
        '
        'txtFilterDataSource
        '
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDataSource.DistinctField = ""
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.094!
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterDataSource"
        Me.txtFilterDataSource.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterDataSource.SummaryGroup = ""
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterDataSource.Text = Nothing
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7923335!
        CType(Me.txtFilterDataSource, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.958!
        '
        'Label39
        '
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label39.HyperLink = Nothing
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0839999!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label39"
        Me.Label39.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label39.Text = "Data Source:"
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7926668!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9480001!
        '
        'txtFilterProgramGroup
        '
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterProgramGroup"
        Me.txtFilterProgramGroup.DistinctField = ""
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.614!
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterProgramGroup"
        Me.txtFilterProgramGroup.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterProgramGroup.SummaryGroup = ""
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterProgramGroup.Text = Nothing
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1256666!
        CType(Me.txtFilterProgramGroup, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.458333!
        '
        'Label41
        '
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label41.HyperLink = Nothing
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.188!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label41"
        Me.Label41.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label41.Text = "Program Group:"
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312001!
        '
        'txtFilterProgram
        '
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterProgram"
        Me.txtFilterProgram.DistinctField = ""
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.614!
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterProgram"
        Me.txtFilterProgram.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterProgram.SummaryGroup = ""
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterProgram.Text = Nothing
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3966666!
        CType(Me.txtFilterProgram, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.459!
        '
        'Label47
        '
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label47.HyperLink = Nothing
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.188!
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label47"
        Me.Label47.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label47.Text = "Program:"
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3966666!
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
        '
        'txtFilterStartDate
        '
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterStartDate"
        Me.txtFilterStartDate.DistinctField = ""
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.094!
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterStartDate"
        Me.txtFilterStartDate.OutputFormat = resources.GetString("txtFilterStartDate.OutputFormat")
        Me.txtFilterStartDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterStartDate.SummaryGroup = ""
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterStartDate.Text = Nothing
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3746667!
        CType(Me.txtFilterStartDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.958!
        '
        'Label54
        '
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label54.HyperLink = Nothing
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08400001!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label54"
        Me.Label54.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label54.Text = "Start Date:"
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9480001!
        '
        'Label48
        '
        CType(Me.Label48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label48.HyperLink = Nothing
        CType(Me.Label48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08400001!
        CType(Me.Label48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label48"
        Me.Label48.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label48.Text = "Division:"
        CType(Me.Label48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Label48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9480001!
        '
        'Label1
        '
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label1.HyperLink = Nothing
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08400001!
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label1"
        Me.Label1.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label1.Text = "Stop Date:"
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5833336!
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9480001!
        '
        'txtFilterProvider
        '
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterProvider"
        Me.txtFilterProvider.DistinctField = ""
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.613!
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterProvider"
        Me.txtFilterProvider.OutputFormat = resources.GetString("txtFilterProvider.OutputFormat")
        Me.txtFilterProvider.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterProvider.SummaryGroup = ""
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterProvider.Text = Nothing
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6466666!
        CType(Me.txtFilterProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.459!
        '
        'Label5
        '
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label5.HyperLink = Nothing
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.188!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label5"
        Me.Label5.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label5.Text = "Provider:"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6466666!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
        '
        'txtFilterAgencyOwned
        '
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterAgencyOwned"
        Me.txtFilterAgencyOwned.DistinctField = ""
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.458!
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterAgencyOwned"
        Me.txtFilterAgencyOwned.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterAgencyOwned.SummaryGroup = ""
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterAgencyOwned.Text = Nothing
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.021667!
        CType(Me.txtFilterAgencyOwned, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.583!
        '
        'Label17
        '
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label17.HyperLink = Nothing
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07300001!
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label17"
        Me.Label17.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label17.Text = "Agency Owned Center:"
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.021667!
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.322!
        '
        'txtFilterDivision
        '
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterDivision"
        Me.txtFilterDivision.DistinctField = ""
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.094!
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterDivision"
        Me.txtFilterDivision.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterDivision.SummaryGroup = ""
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterDivision.Text = Nothing
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.txtFilterDivision, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.969!
        '
        'txtFilterStopDate
        '
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterStopDate"
        Me.txtFilterStopDate.DistinctField = ""
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.094!
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFilterStopDate"
        Me.txtFilterStopDate.OutputFormat = resources.GetString("txtFilterStopDate.OutputFormat")
        Me.txtFilterStopDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterStopDate.SummaryGroup = ""
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFilterStopDate.Text = Nothing
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5836667!
        CType(Me.txtFilterStopDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.958!
        '
        'TextBox13
        '
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterSortChildBy"
        Me.TextBox13.DistinctField = ""
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.665999!
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox13.SummaryGroup = ""
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox13.Text = Nothing
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.261667!
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.209001!
        '
        'Label4
        '
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label4.HyperLink = Nothing
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.241!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label4"
        Me.Label4.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label4.Text = "Sort Child By:"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.261!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
        '
        'TextBox14
        '
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterCertified"
        Me.TextBox14.DistinctField = ""
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.688!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox14.SummaryGroup = ""
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox14.Text = Nothing
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1036665!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.208!
        '
        'Label6
        '
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label6.HyperLink = Nothing
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.262!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label6"
        Me.Label6.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label6.Text = "Certified:"
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1446667!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312001!
        '
        'TextBox15
        '
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterTANF"
        Me.TextBox15.DistinctField = ""
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.688!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox15.SummaryGroup = ""
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox15.Text = Nothing
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3746667!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.208!
        '
        'Label7
        '
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label7.HyperLink = Nothing
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.262!
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label7"
        Me.Label7.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label7.Text = "TANF:"
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3746667!
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
        '
        'TextBox16
        '
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterGroupByClassroom"
        Me.TextBox16.DistinctField = ""
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.665999!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox16.SummaryGroup = ""
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox16.Text = Nothing
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.052667!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.209001!
        '
        'Label8
        '
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label8.HyperLink = Nothing
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.241!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label8"
        Me.Label8.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label8.Text = "Group By Classroom:"
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.052667!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
        '
        'TextBox17
        '
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterChildID"
        Me.TextBox17.DistinctField = ""
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.615!
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox17.SummaryGroup = ""
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox17.Text = Nothing
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.053333!
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.458!
        '
        'Label9
        '
        CType(Me.Label9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
        Me.Label9.HyperLink = Nothing
        CType(Me.Label9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.19!
        CType(Me.Label9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label9"
        Me.Label9.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
            "-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label9.Text = "Child ID:"
        CType(Me.Label9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.052667!
        CType(Me.Label9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
    End Sub
End Class
