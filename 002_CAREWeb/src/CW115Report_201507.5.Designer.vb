Partial Public Class CW115Report_201507
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Required method for Designer support.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As New ComponentModel.ComponentResourceManager(GetType(CW115Report_201507))
        CType(Me.Text697, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text697, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildSafetyNet_CCC"
        CType(Me.Text697, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text697, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Text697, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text697"
        Me.Text697.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text697, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text697.Text = "ChildSafetyNet_CCC"
        CType(Me.Text697, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.104167!
        CType(Me.Text697, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label698, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label698.HyperLink = Nothing
        CType(Me.Label698, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Label698, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label698"
        Me.Label698.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label698, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label698.Text = "29"
        CType(Me.Label698, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.104167!
        CType(Me.Label698, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ChildWelfareWork_CCC+ChildCalLearn_CCC+ChildNoAid_CCC+ChildSafetyNet_CCC"
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text699"
        Me.Text699.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text699.Text = "=ChildWelfareWork_CCC+ChildCalLearn_CCC+ChildNoAid_CCC+ChildSafetyNet_CCC"
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.104167!
        CType(Me.Text699, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label700.HyperLink = Nothing
        CType(Me.Label700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Label700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label700"
        Me.Label700.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label700.Text = "30"
        CType(Me.Label700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.104167!
        CType(Me.Label700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildWelfareWork_FCCH"
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text701"
        Me.Text701.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text701.Text = "ChildWelfareWork_FCCH"
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Text701, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label702, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label702.HyperLink = Nothing
        CType(Me.Label702, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Label702, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label702"
        Me.Label702.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label702, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label702.Text = "31"
        CType(Me.Label702, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Label702, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildCalLearn_FCCH"
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text703"
        Me.Text703.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text703.Text = "ChildCalLearn_FCCH"
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Text703, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label704, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label704.HyperLink = Nothing
        CType(Me.Label704, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Label704, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label704"
        Me.Label704.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label704, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label704.Text = "32"
        CType(Me.Label704, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Label704, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildNoAid_FCCH"
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text705"
        Me.Text705.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text705.Text = "ChildNoAid_FCCH"
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Text705, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label706, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label706.HyperLink = Nothing
        CType(Me.Label706, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Label706, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label706"
        Me.Label706.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label706, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label706.Text = "33"
        CType(Me.Label706, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Label706, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildSafetyNet_FCCH"
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text707"
        Me.Text707.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text707.Text = "ChildSafetyNet_FCCH"
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Text707, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label708, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label708.HyperLink = Nothing
        CType(Me.Label708, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Label708, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label708"
        Me.Label708.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label708, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label708.Text = "34"
        CType(Me.Label708, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Label708, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ChildWelfareWork_FCCH+ChildCalLearn_FCCH+ChildNoAid_FCCH+ChildSafetyNet_FCCH"
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text709"
        Me.Text709.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text709.Text = "=ChildWelfareWork_FCCH+ChildCalLearn_FCCH+ChildNoAid_FCCH+ChildSafetyNet_FCCH"
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Text709, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label710, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label710.HyperLink = Nothing
        CType(Me.Label710, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Label710, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label710"
        Me.Label710.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label710, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label710.Text = "35"
        CType(Me.Label710, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.322917!
        CType(Me.Label710, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildWelfareWork_Exempt"
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text711"
        Me.Text711.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text711.Text = "ChildWelfareWork_Exempt"
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Text711, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label712, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label712.HyperLink = Nothing
        CType(Me.Label712, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Label712, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label712"
        Me.Label712.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label712, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label712.Text = "36"
        CType(Me.Label712, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Label712, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildCalLearn_Exempt"
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text713"
        Me.Text713.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text713.Text = "ChildCalLearn_Exempt"
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Text713, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label714, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label714.HyperLink = Nothing
        CType(Me.Label714, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Label714, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label714"
        Me.Label714.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label714, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label714.Text = "37"
        CType(Me.Label714, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Label714, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildNoAid_Exempt"
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text715"
        Me.Text715.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text715.Text = "ChildNoAid_Exempt"
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Text715, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label716, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label716.HyperLink = Nothing
        CType(Me.Label716, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Label716, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label716"
        Me.Label716.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label716, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label716.Text = "38"
        CType(Me.Label716, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Label716, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildSafetyNet_Exempt"
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text717"
        Me.Text717.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text717.Text = "ChildSafetyNet_Exempt"
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Text717, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label718, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label718.HyperLink = Nothing
        CType(Me.Label718, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Label718, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label718"
        Me.Label718.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label718, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label718.Text = "39"
        CType(Me.Label718, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Label718, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ChildWelfareWork_Exempt+ChildCalLearn_Exempt+ChildNoAid_Exempt+ChildSafetyNet_E" &
    "xempt"
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2180556!
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text719"
        Me.Text719.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text719.Text = "=ChildWelfareWork_Exempt+ChildCalLearn_Exempt+ChildNoAid_Exempt+ChildSafetyNet_Exempt"
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Text719, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label720, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label720.HyperLink = Nothing
        CType(Me.Label720, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Label720, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label720"
        Me.Label720.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label720, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label720.Text = "40"
        CType(Me.Label720, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.541667!
        CType(Me.Label720, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ExpendituresTotalWelfare_CCC+ExpendituresTotalWelfare_FCCH+ExpendituresTotalW" &
    "elfare_Exempt"
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2916667!
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text721"
        Me.Text721.OutputFormat = resources.GetString("Text721.OutputFormat")
        Me.Text721.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text721.Text = "=ExpendituresTotalWelfare_CCC+ExpendituresTotalWelfare_FCCH+ExpendituresTotalWelfare_" &
    "Exempt"
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Text721, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label722, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label722.HyperLink = Nothing
        CType(Me.Label722, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Label722, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label722"
        Me.Label722.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label722, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label722.Text = "41"
        CType(Me.Label722, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Label722, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ExpendituresTotalCalLearn_CCC+ExpendituresTotalCalLearn_FCCH+ExpendituresTotalCa" &
    "lLearn_Exempt"
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2916667!
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text723"
        Me.Text723.OutputFormat = resources.GetString("Text723.OutputFormat")
        Me.Text723.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text723.Text = "=ExpendituresTotalCalLearn_CCC+ExpendituresTotalCalLearn_FCCH+ExpendituresTotalCalLea" &
    "rn_Exempt"
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Text723, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label724, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label724.HyperLink = Nothing
        CType(Me.Label724, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Label724, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label724"
        Me.Label724.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label724, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label724.Text = "42"
        CType(Me.Label724, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Label724, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ExpendituresTotalNoAid_CCC+ExpendituresTotalNoAid_FCCH+ExpendituresTotalNoAid_E" &
    "xempt"
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2916667!
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text725"
        Me.Text725.OutputFormat = resources.GetString("Text725.OutputFormat")
        Me.Text725.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text725.Text = "=ExpendituresTotalNoAid_CCC+ExpendituresTotalNoAid_FCCH+ExpendituresTotalNoAid_Exempt"
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Text725, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label726, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label726.HyperLink = Nothing
        CType(Me.Label726, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Label726, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label726"
        Me.Label726.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label726, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label726.Text = "43"
        CType(Me.Label726, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Label726, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ExpendituresTotalSafetyNet_CCC+ExpendituresTotalSafetyNet_FCCH+ExpendituresTota" &
    "lSafetyNet_Exempt"
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2916667!
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text727"
        Me.Text727.OutputFormat = resources.GetString("Text727.OutputFormat")
        Me.Text727.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text727.Text = "=ExpendituresTotalSafetyNet_CCC+ExpendituresTotalSafetyNet_FCCH+ExpendituresTotalSafet" &
    "yNet_Exempt"
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Text727, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label728, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label728.HyperLink = Nothing
        CType(Me.Label728, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Label728, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label728"
        Me.Label728.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label728, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label728.Text = "44"
        CType(Me.Label728, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Label728, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = resources.GetString("Text729.DataField")
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2916667!
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text729"
        Me.Text729.OutputFormat = resources.GetString("Text729.OutputFormat")
        Me.Text729.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text729.Text = resources.GetString("Text729.Text")
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Text729, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label730, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label730.HyperLink = Nothing
        CType(Me.Label730, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Label730, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label730"
        Me.Label730.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label730, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label730.Text = "45"
        CType(Me.Label730, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.760417!
        CType(Me.Label730, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalWelfare_CCC"
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text731"
        Me.Text731.OutputFormat = resources.GetString("Text731.OutputFormat")
        Me.Text731.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; vertical-align: bottom"
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text731.Text = "ExpendituresTotalWelfare_CCC"
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Text731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label732.HyperLink = Nothing
        CType(Me.Label732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Label732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label732"
        Me.Label732.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label732.Text = "46"
        CType(Me.Label732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Label732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalCalLearn_CCC"
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text733"
        Me.Text733.OutputFormat = resources.GetString("Text733.OutputFormat")
        Me.Text733.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; vertical-align: bottom"
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text733.Text = "ExpendituresTotalCalLearn_CCC"
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Text733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label734.HyperLink = Nothing
        CType(Me.Label734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Label734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label734"
        Me.Label734.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label734.Text = "47"
        CType(Me.Label734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Label734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalNoAid_CCC"
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text735"
        Me.Text735.OutputFormat = resources.GetString("Text735.OutputFormat")
        Me.Text735.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; vertical-align: bottom"
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text735.Text = "ExpendituresTotalNoAid_CCC"
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Text735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label736.HyperLink = Nothing
        CType(Me.Label736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Label736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label736"
        Me.Label736.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label736.Text = "48"
        CType(Me.Label736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Label736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalSafetyNet_CCC"
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text737"
        Me.Text737.OutputFormat = resources.GetString("Text737.OutputFormat")
        Me.Text737.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; vertical-align: bottom"
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text737.Text = "ExpendituresTotalSafetyNet_CCC"
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Text737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label738.HyperLink = Nothing
        CType(Me.Label738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Label738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label738"
        Me.Label738.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label738.Text = "49"
        CType(Me.Label738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Label738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ExpendituresTotalWelfare_CCC+ExpendituresTotalCalLearn_CCC+ExpendituresTotalNoAi" &
    "d_CCC+ExpendituresTotalSafetyNet_CCC"
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text739"
        Me.Text739.OutputFormat = resources.GetString("Text739.OutputFormat")
        Me.Text739.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text739.Text = "=ExpendituresTotalWelfare_CCC+ExpendituresTotalCalLearn_CCC+ExpendituresTotalNoAid_CC" &
    "C+ExpendituresTotalSafetyNet_CCC"
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Text739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label740, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label740.HyperLink = Nothing
        CType(Me.Label740, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Label740, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label740"
        Me.Label740.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label740, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label740.Text = "50"
        CType(Me.Label740, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.050694!
        CType(Me.Label740, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalWelfare_FCCH"
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text741"
        Me.Text741.OutputFormat = resources.GetString("Text741.OutputFormat")
        Me.Text741.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; vertical-align: bottom"
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text741.Text = "ExpendituresTotalWelfare_FCCH"
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Text741, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label742, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label742.HyperLink = Nothing
        CType(Me.Label742, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.Label742, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label742"
        Me.Label742.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label742, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label742.Text = "51"
        CType(Me.Label742, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Label742, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalCalLearn_FCCH"
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text743"
        Me.Text743.OutputFormat = resources.GetString("Text743.OutputFormat")
        Me.Text743.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; vertical-align: bottom"
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text743.Text = "ExpendituresTotalCalLearn_FCCH"
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Text743, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label744, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label744.HyperLink = Nothing
        CType(Me.Label744, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.4!
        CType(Me.Label744, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label744"
        Me.Label744.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label744, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label744.Text = "52"
        CType(Me.Label744, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Label744, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalNoAid_FCCH"
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text745"
        Me.Text745.OutputFormat = resources.GetString("Text745.OutputFormat")
        Me.Text745.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; vertical-align: bottom"
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text745.Text = "ExpendituresTotalNoAid_FCCH"
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Text745, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label746, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label746.HyperLink = Nothing
        CType(Me.Label746, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.05!
        CType(Me.Label746, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label746"
        Me.Label746.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label746, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label746.Text = "53"
        CType(Me.Label746, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Label746, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalSafetyNet_FCCH"
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text747"
        Me.Text747.OutputFormat = resources.GetString("Text747.OutputFormat")
        Me.Text747.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; vertical-align: bottom"
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text747.Text = "ExpendituresTotalSafetyNet_FCCH"
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Text747, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label748, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label748.HyperLink = Nothing
        CType(Me.Label748, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7!
        CType(Me.Label748, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label748"
        Me.Label748.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label748, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label748.Text = "54"
        CType(Me.Label748, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Label748, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ExpendituresTotalWelfare_FCCH+ExpendituresTotalCalLearn_FCCH+ExpendituresTotalNo" &
    "Aid_FCCH+ExpendituresTotalSafetyNet_FCCH"
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text749"
        Me.Text749.OutputFormat = resources.GetString("Text749.OutputFormat")
        Me.Text749.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text749.Text = "=ExpendituresTotalWelfare_FCCH+ExpendituresTotalCalLearn_FCCH+ExpendituresTotalNoAid_" &
    "FCCH+ExpendituresTotalSafetyNet_FCCH"
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Text749, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6499999!
        CType(Me.Label750, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label750.HyperLink = Nothing
        CType(Me.Label750, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.35!
        CType(Me.Label750, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label750"
        Me.Label750.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        CType(Me.Label750, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label750.Text = "55"
        CType(Me.Label750, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.300694!
        CType(Me.Label750, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Text751, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text751, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text751, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text751, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Text751, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExpendituresTotalWelfare_Exempt"
    End Sub

End Class
