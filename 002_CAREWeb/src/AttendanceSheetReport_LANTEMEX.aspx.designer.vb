Partial Public Class AttendanceSheetReport_LANTEMEX
    Inherits Global.GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''ProviderIDHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents ProviderIDHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    '''<summary>
    '''ProviderIDFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents ProviderIDFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    '''<summary>
    '''AttendanceSheetIDHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents AttendanceSheetIDHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    '''<summary>
    '''AttendanceSheetIDFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents AttendanceSheetIDFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    '''<summary>
    '''FamilyFeeHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents FamilyFeeHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    '''<summary>
    '''FamilyFeeFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents FamilyFeeFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    '''<summary>
    '''txtAgencyPhone control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtAgencyPhone As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtMonthName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtMonthName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Box445 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Box445 As Global.GrapeCity.ActiveReports.SectionReportModel.Shape

    '''<summary>
    '''txtProviderAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtProviderAddress As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtProviderName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtProviderName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtChildName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtChildName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtFamilyName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtFamilyName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''ChildAge control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents ChildAge As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label472 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label472 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label474 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label474 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line476 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line476 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line477 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line477 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label480 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label480 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label481 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label481 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line482 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line482 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label483 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label483 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label484 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label484 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line485 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line485 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label486 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label486 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label487 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label487 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txtFamilyFeeString control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtFamilyFeeString As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtProviderPhone control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtProviderPhone As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtAccountantName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtAccountantName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label491 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label491 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txtSpecialist control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtSpecialist As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label493 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label493 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label494 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label494 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txtProgramDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtProgramDisplay As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Box507 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Box507 As Global.GrapeCity.ActiveReports.SectionReportModel.Shape

    '''<summary>
    '''Label508 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label508 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label510 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label510 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label511 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label511 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line512 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line512 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line513 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line513 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line514 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line514 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line516 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line516 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label517 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label517 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label518 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label518 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line520 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line520 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label524 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label524 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label525 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label525 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label526 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label526 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line527 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line527 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line529 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line529 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Box530 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Box530 As Global.GrapeCity.ActiveReports.SectionReportModel.Shape

    '''<summary>
    '''txtAgencyAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtAgencyAddress As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtCityStateZip control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtCityStateZip As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtAgencyName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtAgencyName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtDueDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtDueDate As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label581 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label581 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label582 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label582 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
End Class
