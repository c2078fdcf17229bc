<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class HourlyChildCountReport_ElmeVik
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents txt1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_630 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_700 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_800 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_830 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_900 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_930 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1000 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1030 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1130 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1200 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1230 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1300 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1330 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1400 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1430 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1500 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1530 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1600 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1630 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1700 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1730 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1800 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_1100 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService_730 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
