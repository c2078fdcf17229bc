' Declares, as private fields of a section report, the text boxes, labels, check boxes, lines, a
' report-info control and the group header and footer sections that the report lays out. Each
' field is declared WithEvents, so any method of this class that names one of them in a Handles
' clause is attached to that control's events whenever the field is assigned, and detached from
' the old control when the field is reassigned. The fields only hold references: none is created
' or placed in this file, so each stays Nothing until it is set.
Partial Public Class CertificateFamilyAllChildrenReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared apart from the other text boxes but of the same TextBox type, which can show either
    ''' a bound DataField value or text set in code.
    ''' </summary>
    Private WithEvents txtProviderPayeeNameLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' All the check boxes from here to chkSnack share one type; a SectionReportModel.CheckBox
    ''' draws a box whose Checked state, like its caption, can come from a bound field or be set in
    ''' code.
    ''' </summary>
    Private WithEvents chkRateBook As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkDinner As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSeverelyHandicapped As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkEvening As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSaturday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkVariable As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSunday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkMonday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkTuesday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkWednesday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkThursday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkFriday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkWeekend As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSpecialNeeds As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkExceptionalNeeds As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkBreakfast As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkLunch As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSnack As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' A ReportInfo control prints report-level values such as page numbers or the run date and
    ''' time, chosen by its FormatString rather than by a data field.
    ''' </summary>
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' Headers and footers come in pairs from here to FirstNameFooter. In a SectionReport a group
    ''' header starts a new group each time its DataField value changes from one record to the next,
    ''' and the matching footer closes that group, so the order of the incoming rows decides where
    ''' groups break.
    ''' </summary>
    Private WithEvents SpecialistLastNameSortHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistLastNameSortFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SpecialistFirstNameSortHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistFirstNameSortFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramSortHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramSortFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ParentLastNameSortHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ParentLastNameSortFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderPayeeNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderPayeeNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Line controls such as this one and Line148, Line263, Line153, Line453 and Line454 only draw
    ''' rules on the page and carry no data.
    ''' </summary>
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCSZ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Labels hold fixed text, unlike text boxes, which can be bound to data; numbered names such
    ''' as Label134 give no hint of that text, so check the layout before reusing one.
    ''' </summary>
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line148 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblCertificateNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCertificate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line153 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreement As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Another group header section, which breaks groups on its own DataField value in the same way
    ''' as the headers above.
    ''' </summary>
    Private WithEvents GroupIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' The last eight fields alternate Label and TextBox and are numbered 1 to 4; nothing in these
    ''' declarations links a label to a text box beyond the shared number and the order.
    ''' </summary>
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
