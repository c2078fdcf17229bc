Partial Public Class ProjectionReport

    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents PendingProgramTotalHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents PendingProgramTotalFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents FamilyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents FamilyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents PendingHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents PendingFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents txtProgramCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtFamilyCountLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramJulActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramJulProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtChildCountLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtFamilyCount As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramAugActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramAugProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramSepActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramSepProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramOctActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramOctProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramNovActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramNovProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramDecActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramDecProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramJanActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramJanProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramFebActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramFebProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramMarActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramMarProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramAprActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramAprProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramMayActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramMayProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramJunActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramJunProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramTotalActual As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProgramTotalProj As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents lblProgramActual As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents lblProgramProj As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label295 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtJulPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtAugPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtSepPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtOctPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtNovPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtDecPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtJanPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtFebPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtMarPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtAprPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtMayPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtJunPending As GrapeCity.ActiveReports.SectionReportModel.TextBox

End Class
