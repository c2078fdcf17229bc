Partial Public Class CW115Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW115Report))
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label271.HyperLink = Nothing
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333333!
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label271"
        Me.Label271.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label271.Text = "32"
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.708333!
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1WaitToTxProgramCalLearn"
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333333!
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1WaitToTxProgramCalLearn"
        Me.txtStage1WaitToTxProgramCalLearn.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1WaitToTxProgramCalLearn.Text = "Stage1WaitToTxProgramCalLearn"
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.txtStage1WaitToTxProgramCalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label274, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label274.HyperLink = Nothing
        CType(Me.Label274, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333333!
        CType(Me.Label274, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label274, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label274.Text = "37"
        CType(Me.Label274, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.Label274, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label277.HyperLink = Nothing
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.416667!
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label277.Text = "21"
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.25!
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildLicensedNoAid"
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtChildLicensedNoAid"
        Me.txtChildLicensedNoAid.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtChildLicensedNoAid.Text = "ChildLicensedNoAid"
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.083333!
        CType(Me.txtChildLicensedNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label280, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label280.HyperLink = Nothing
        CType(Me.Label280, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.Label280, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label280, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label280.Text = "18"
        CType(Me.Label280, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.083333!
        CType(Me.Label280, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresExemptTotalNoAid"
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtExpendituresExemptTotalNoAid"
        Me.txtExpendituresExemptTotalNoAid.OutputFormat = resources.GetString("txtExpendituresExemptTotalNoAid.OutputFormat")
        Me.txtExpendituresExemptTotalNoAid.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtExpendituresExemptTotalNoAid.Text = "ExpendituresExemptTotalNoAid"
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.541667!
        CType(Me.txtExpendituresExemptTotalNoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label289.HyperLink = Nothing
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label289.Text = "28"
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.541667!
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label292, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label292.HyperLink = Nothing
        CType(Me.Label292, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.Label292, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label292"
        Me.Label292.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label292, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label292.Text = "33"
        CType(Me.Label292, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.708333!
        CType(Me.Label292, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label295.HyperLink = Nothing
        CType(Me.Label295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.Label295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label295.Text = "38"
        CType(Me.Label295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.Label295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildLicensedSafetyNet"
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtChildLicensedSafetyNet"
        Me.txtChildLicensedSafetyNet.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtChildLicensedSafetyNet.Text = "ChildLicensedSafetyNet"
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.083333!
        CType(Me.txtChildLicensedSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label298.HyperLink = Nothing
        CType(Me.Label298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.Label298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label298"
        Me.Label298.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label298.Text = "19"
        CType(Me.Label298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.083333!
        CType(Me.Label298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label301.HyperLink = Nothing
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label301.Text = "24"
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.25!
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresExemptTotalSafetyNet"
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtExpendituresExemptTotalSafetyNet"
        Me.txtExpendituresExemptTotalSafetyNet.OutputFormat = resources.GetString("txtExpendituresExemptTotalSafetyNet.OutputFormat")
        Me.txtExpendituresExemptTotalSafetyNet.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtExpendituresExemptTotalSafetyNet.Text = "ExpendituresExemptTotalSafetyNet"
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.541667!
        CType(Me.txtExpendituresExemptTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label304, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label304.HyperLink = Nothing
        CType(Me.Label304, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.Label304, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label304, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label304.Text = "29"
        CType(Me.Label304, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.541667!
        CType(Me.Label304, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresLicensedTotalSafetyNet"
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtExpendituresLicensedTotalSafetyNet"
        Me.txtExpendituresLicensedTotalSafetyNet.OutputFormat = resources.GetString("txtExpendituresLicensedTotalSafetyNet.OutputFormat")
        Me.txtExpendituresLicensedTotalSafetyNet.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtExpendituresLicensedTotalSafetyNet.Text = "ExpendituresLicensedTotalSafetyNet"
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.708333!
        CType(Me.txtExpendituresLicensedTotalSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label307, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label307.HyperLink = Nothing
        CType(Me.Label307, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.Label307, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label307, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label307.Text = "34"
        CType(Me.Label307, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.708333!
        CType(Me.Label307, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1WaitToTxProgramSafetyNet"
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1WaitToTxProgramSafetyNet"
        Me.txtStage1WaitToTxProgramSafetyNet.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1WaitToTxProgramSafetyNet.Text = "Stage1WaitToTxProgramSafetyNet"
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.txtStage1WaitToTxProgramSafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label310.HyperLink = Nothing
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label310.Text = "39"
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=[ChildLicensedWelfareWork]+[ChildLicensedCalLearn]+[ChildLicensedNoAid]+[ChildLicen" &
    "sedSafetyNet]"
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtChildLicensedTotal"
        Me.txtChildLicensedTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtChildLicensedTotal.Text = "=[ChildLicensedWelfareWork]+[ChildLicensedCalLearn]+[ChildLicensedNoAid]+[ChildLi" &
    "censedSafetyNet]"
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.083333!
        CType(Me.txtChildLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label313.HyperLink = Nothing
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label313.Text = "20"
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.083333!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label316, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label316.HyperLink = Nothing
        CType(Me.Label316, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.Label316, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label316"
        Me.Label316.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label316, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label316.Text = "25"
        CType(Me.Label316, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.25!
        CType(Me.Label316, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=[ExpendituresExemptTotalWelfare]+[ExpendituresExemptTotalCalLearn]+[ExpendituresExe" &
    "mptTotalNoAid]+[ExpendituresExemptTotalSafetyNet]"
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtExpendituresExemptTotal"
        Me.txtExpendituresExemptTotal.OutputFormat = resources.GetString("txtExpendituresExemptTotal.OutputFormat")
        Me.txtExpendituresExemptTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtExpendituresExemptTotal.Text = "=[ExpendituresExemptTotalWelfare]+[ExpendituresExemptTotalCalLearn]+[ExpendituresE" &
    "xemptTotalNoAid]+[ExpendituresExemptTotalSafetyNet]"
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.541667!
        CType(Me.txtExpendituresExemptTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Label319, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label319.HyperLink = Nothing
        CType(Me.Label319, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.Label319, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label319"
        Me.Label319.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label319, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label319.Text = "30"
        CType(Me.Label319, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.541667!
        CType(Me.Label319, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=[ExpendituresLicensedTotalWelfare]+[ExpendituresLicensedTotalCalLearn]+[ExpendituresL" &
    "icensedTotalNoAid]+[ExpendituresLicensedTotalSafetyNet]"
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtExpendituresLicensedTotal"
        Me.txtExpendituresLicensedTotal.OutputFormat = resources.GetString("txtExpendituresLicensedTotal.OutputFormat")
        Me.txtExpendituresLicensedTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtExpendituresLicensedTotal.Text = "=[ExpendituresLicensedTotalWelfare]+[ExpendituresLicensedTotalCalLearn]+[Expendit" &
    "uresLicensedTotalNoAid]+[ExpendituresLicensedTotalSafetyNet]"
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.708333!
        CType(Me.txtExpendituresLicensedTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label322.HyperLink = Nothing
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label322.Text = "35"
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.708333!
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=[Stage1WaitToTxProgramWelfare]+[Stage1WaitToTxProgramCalLearn]+[Stage1WaitToTxProg" &
    "ramNoAid]+[Stage1WaitToTxProgramSafetyNet]"
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1WaitToTxProgramTotal"
        Me.txtStage1WaitToTxProgramTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1WaitToTxProgramTotal.Text = "=[Stage1WaitToTxProgramWelfare]+[Stage1WaitToTxProgramCalLearn]+[Stage1WaitToTxP" &
    "rogramNoAid]+[Stage1WaitToTxProgramSafetyNet]"
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.txtStage1WaitToTxProgramTotal, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label325.HyperLink = Nothing
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label325.Text = "40"
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label286, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label286.HyperLink = Nothing
        CType(Me.Label286, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.Label286, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label286"
        Me.Label286.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label286, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label286.Text = "23"
        CType(Me.Label286, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.25!
        CType(Me.Label286, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1To2Welfare"
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.416667!
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To2Welfare"
        Me.txtStage1To2Welfare.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To2Welfare.Text = "Stage1To2Welfare"
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.txtStage1To2Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label328.HyperLink = Nothing
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.416667!
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label328"
        Me.Label328.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label328.Text = "41"
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1To2CalLearn"
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333333!
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To2CalLearn"
        Me.txtStage1To2CalLearn.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To2CalLearn.Text = "Stage1To2CalLearn"
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.txtStage1To2CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label331, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label331.HyperLink = Nothing
        CType(Me.Label331, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333333!
        CType(Me.Label331, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label331"
        Me.Label331.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label331, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label331.Text = "42"
        CType(Me.Label331, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.Label331, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1To2NoAid"
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To2NoAid"
        Me.txtStage1To2NoAid.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To2NoAid.Text = "Stage1To2NoAid"
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.txtStage1To2NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label334.HyperLink = Nothing
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label334.Text = "43"
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.Label334, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1To2SafetyNet"
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To2SafetyNet"
        Me.txtStage1To2SafetyNet.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To2SafetyNet.Text = "Stage1To2SafetyNet"
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.txtStage1To2SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label337, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label337.HyperLink = Nothing
        CType(Me.Label337, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.Label337, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label337"
        Me.Label337.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label337, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label337.Text = "44"
        CType(Me.Label337, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.Label337, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=[Stage1To2Welfare]+[Stage1To2CalLearn]+[Stage1To2NoAid]+[Stage1To2SafetyNet]"
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To2Total"
        Me.txtStage1To2Total.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To2Total.Text = "=[Stage1To2Welfare]+[Stage1To2CalLearn]+[Stage1To2NoAid]+[Stage1To2SafetyNet]"
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.txtStage1To2Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Label340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label340.HyperLink = Nothing
        CType(Me.Label340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.Label340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label340"
        Me.Label340.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label340.Text = "45"
        CType(Me.Label340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.041667!
        CType(Me.Label340, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1To3Welfare"
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.416667!
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To3Welfare"
        Me.txtStage1To3Welfare.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To3Welfare.Text = "Stage1To3Welfare"
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.txtStage1To3Welfare, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label343.HyperLink = Nothing
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.416667!
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label343.Text = "46"
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1To3CalLearn"
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333333!
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To3CalLearn"
        Me.txtStage1To3CalLearn.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To3CalLearn.Text = "Stage1To3CalLearn"
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.txtStage1To3CalLearn, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label346, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label346.HyperLink = Nothing
        CType(Me.Label346, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333333!
        CType(Me.Label346, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label346"
        Me.Label346.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label346, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label346.Text = "47"
        CType(Me.Label346, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.Label346, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1To3NoAid"
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To3NoAid"
        Me.txtStage1To3NoAid.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To3NoAid.Text = "Stage1To3NoAid"
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.txtStage1To3NoAid, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label349.HyperLink = Nothing
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label349"
        Me.Label349.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label349.Text = "48"
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage1To3SafetyNet"
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To3SafetyNet"
        Me.txtStage1To3SafetyNet.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To3SafetyNet.Text = "Stage1To3SafetyNet"
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.txtStage1To3SafetyNet, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label352.HyperLink = Nothing
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.166667!
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label352.Text = "49"
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=[Stage1To3Welfare]+[Stage1To3CalLearn]+[Stage1To3NoAid]+[Stage1To3SafetyNet]"
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtStage1To3Total"
        Me.txtStage1To3Total.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtStage1To3Total.Text = "=[Stage1To3Welfare]+[Stage1To3CalLearn]+[Stage1To3NoAid]+[Stage1To3SafetyNet]"
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.txtStage1To3Total, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Label355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label355.HyperLink = Nothing
        CType(Me.Label355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.083333!
        CType(Me.Label355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label355"
        Me.Label355.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label355.Text = "50"
        CType(Me.Label355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.Label355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label358.HyperLink = Nothing
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.416667!
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label358.Text = "51"
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.375!
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label361.HyperLink = Nothing
        CType(Me.Label361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333333!
        CType(Me.Label361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label361"
        Me.Label361.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label361.Text = "52"
        CType(Me.Label361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.375!
    End Sub

End Class
