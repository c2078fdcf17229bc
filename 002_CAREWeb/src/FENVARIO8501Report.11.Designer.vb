Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FENVARIO8501Report
    Inherits GrapeCity.ActiveReports.SectionReport


#Region "Controls"

    Private WithEvents Label98 As Label
    Private WithEvents Label99 As Label
    Private WithEvents Label100 As Label
    Private WithEvents Label101 As Label
    Private WithEvents Label102 As Label
    Private WithEvents Label103 As Label
    Private WithEvents Label104 As Label
    Private WithEvents Label105 As Label
    Private WithEvents Line46 As Line
    Private WithEvents Line47 As Line
    Private WithEvents Line48 As Line
    Private WithEvents Line49 As Line
    Private WithEvents Line51 As Line
    Private WithEvents Line52 As Line
    Private WithEvents Line53 As Line
    Private WithEvents Line54 As Line
    Private WithEvents Line56 As Line
    Private WithEvents TextBox98 As TextBox
    Private WithEvents TextBox99 As TextBox
    Private WithEvents TextBox100 As TextBox
    Private WithEvents TextBox101 As TextBox
    Private WithEvents TextBox102 As TextBox
    Private WithEvents TextBox103 As TextBox
    Private WithEvents TextBox104 As TextBox
    Private WithEvents TextBox105 As TextBox
    Private WithEvents TextBox106 As TextBox
    Private WithEvents TextBox107 As TextBox
    Private WithEvents TextBox108 As TextBox
    Private WithEvents TextBox109 As TextBox
    Private WithEvents TextBox110 As TextBox
    Private WithEvents TextBox111 As TextBox
    Private WithEvents TextBox112 As TextBox
    Private WithEvents TextBox113 As TextBox
    Private WithEvents TextBox114 As TextBox
    Private WithEvents TextBox115 As TextBox
    Private WithEvents TextBox116 As TextBox
    Private WithEvents TextBox117 As TextBox
    Private WithEvents TextBox118 As TextBox
    Private WithEvents TextBox119 As TextBox
    Private WithEvents TextBox120 As TextBox
    Private WithEvents TextBox121 As TextBox
    Private WithEvents TextBox122 As TextBox
    Private WithEvents TextBox123 As TextBox
    Private WithEvents TextBox124 As TextBox
    Private WithEvents TextBox125 As TextBox
    Private WithEvents TextBox126 As TextBox
    Private WithEvents TextBox127 As TextBox
    Private WithEvents Line58 As Line
    Private WithEvents Section3Through6Header As GroupHeader
    Private WithEvents Section8Footer As GroupFooter
    Private WithEvents Label15 As Label
    Private WithEvents TextBox9 As TextBox
    Private WithEvents TextBox10 As TextBox
    Private WithEvents TextBox11 As TextBox
    Private WithEvents TextBox12 As TextBox
    Private WithEvents TextBox13 As TextBox
    Private WithEvents TextBox14 As TextBox
    Private WithEvents Shape5 As Shape
    Private WithEvents Shape6 As Shape
    Private WithEvents Shape7 As Shape
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

End Class
