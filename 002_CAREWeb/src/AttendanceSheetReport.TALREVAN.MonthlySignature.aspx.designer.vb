Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Detail control.
    '''</summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    '''<summary>
    '''Label397 control.
    '''</summary>
    Private WithEvents Label397 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Box331 control.
    '''</summary>
    Private WithEvents Box331 As GrapeCity.ActiveReports.SectionReportModel.Shape

    '''<summary>
    '''Line290 control.
    '''</summary>
    Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line291 control.
    '''</summary>
    Private WithEvents Line291 As GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line292 control.
    '''</summary>
    Private WithEvents Line292 As GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line295 control.
    '''</summary>
    Private WithEvents Line295 As GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line296 control.
    '''</summary>
    Private WithEvents Line296 As GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''txtDay1 control.
    '''</summary>
    Private WithEvents txtDay1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay2 control.
    '''</summary>
    Private WithEvents txtDay2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay3 control.
    '''</summary>
    Private WithEvents txtDay3 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay4 control.
    '''</summary>
    Private WithEvents txtDay4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay5 control.
    '''</summary>
    Private WithEvents txtDay5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay6 control.
    '''</summary>
    Private WithEvents txtDay6 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay7 control.
    '''</summary>
    Private WithEvents txtDay7 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay8 control.
    '''</summary>
    Private WithEvents txtDay8 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay9 control.
    '''</summary>
    Private WithEvents txtDay9 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay10 control.
    '''</summary>
    Private WithEvents txtDay10 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay11 control.
    '''</summary>
    Private WithEvents txtDay11 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay12 control.
    '''</summary>
    Private WithEvents txtDay12 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay13 control.
    '''</summary>
    Private WithEvents txtDay13 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay14 control.
    '''</summary>
    Private WithEvents txtDay14 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay15 control.
    '''</summary>
    Private WithEvents txtDay15 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay16 control.
    '''</summary>
    Private WithEvents txtDay16 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay17 control.
    '''</summary>
    Private WithEvents txtDay17 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay18 control.
    '''</summary>
    Private WithEvents txtDay18 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay20 control.
    '''</summary>
    Private WithEvents txtDay20 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay19 control.
    '''</summary>
    Private WithEvents txtDay19 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay21 control.
    '''</summary>
    Private WithEvents txtDay21 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay22 control.
    '''</summary>
    Private WithEvents txtDay22 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay31 control.
    '''</summary>
    Private WithEvents txtDay31 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay23 control.
    '''</summary>
    Private WithEvents txtDay23 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay25 control.
    '''</summary>
    Private WithEvents txtDay25 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay24 control.
    '''</summary>
    Private WithEvents txtDay24 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay26 control.
    '''</summary>
    Private WithEvents txtDay26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay27 control.
    '''</summary>
    Private WithEvents txtDay27 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay28 control.
    '''</summary>
    Private WithEvents txtDay28 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay29 control.
    '''</summary>
    Private WithEvents txtDay29 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDay30 control.
    '''</summary>
    Private WithEvents txtDay30 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate1 control.
    '''</summary>
    Private WithEvents txtDate1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate2 control.
    '''</summary>
    Private WithEvents txtDate2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate3 control.
    '''</summary>
    Private WithEvents txtDate3 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate4 control.
    '''</summary>
    Private WithEvents txtDate4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate5 control.
    '''</summary>
    Private WithEvents txtDate5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate6 control.
    '''</summary>
    Private WithEvents txtDate6 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate29 control.
    '''</summary>
    Private WithEvents txtDate29 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate7 control.
    '''</summary>
    Private WithEvents txtDate7 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate8 control.
    '''</summary>
    Private WithEvents txtDate8 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate9 control.
    '''</summary>
    Private WithEvents txtDate9 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate10 control.
    '''</summary>
    Private WithEvents txtDate10 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate11 control.
    '''</summary>
    Private WithEvents txtDate11 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate12 control.
    '''</summary>
    Private WithEvents txtDate12 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate13 control.
    '''</summary>
    Private WithEvents txtDate13 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate14 control.
    '''</summary>
    Private WithEvents txtDate14 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate15 control.
    '''</summary>
    Private WithEvents txtDate15 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate16 control.
    '''</summary>
    Private WithEvents txtDate16 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate17 control.
    '''</summary>
    Private WithEvents txtDate17 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate18 control.
    '''</summary>
    Private WithEvents txtDate18 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate19 control.
    '''</summary>
    Private WithEvents txtDate19 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate20 control.
    '''</summary>
    Private WithEvents txtDate20 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate21 control.
    '''</summary>
    Private WithEvents txtDate21 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate22 control.
    '''</summary>
    Private WithEvents txtDate22 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate23 control.
    '''</summary>
    Private WithEvents txtDate23 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate24 control.
    '''</summary>
    Private WithEvents txtDate24 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate25 control.
    '''</summary>
    Private WithEvents txtDate25 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate26 control.
    '''</summary>
    Private WithEvents txtDate26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate27 control.
    '''</summary>
    Private WithEvents txtDate27 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate28 control.
    '''</summary>
    Private WithEvents txtDate28 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate30 control.
    '''</summary>
    Private WithEvents txtDate30 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDate31 control.
    '''</summary>
    Private WithEvents txtDate31 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Line200 control.
    '''</summary>
    Private WithEvents Line200 As GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line300 control.
    '''</summary>
    Private WithEvents Line300 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
