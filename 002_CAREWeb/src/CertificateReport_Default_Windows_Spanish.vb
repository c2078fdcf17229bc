' Declares the controls and grouping sections of a section-based ActiveReports report class:
' static labels, text boxes, drawn lines, and two group header and footer pairs. Every field is
' private and declared WithEvents, so only this class can reach the controls, and its own methods
' can handle their events through Handles clauses. The fields only hold references. Each one is
' Nothing until a control object is assigned to it, and a handler bound with Handles responds only
' to the object currently held in its field.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Partial Public Class CertificateReport_Default_Windows_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Label fields hold fixed text on the report. Because they are WithEvents, putting a new
    ''' control in a field moves any Handles-bound handlers to the new object.
    ''' </summary>
    Private WithEvents Label337 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label329 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' GroupHeader and GroupFooter are the SectionReport section types that open and close a group
    ''' of detail records. Group sections come in matching header and footer pairs, so removing one
    ''' of a pair needs matching changes to its partner.
    ''' </summary>
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' A second group header and footer pair. It is declared alongside the ProviderID pair, and the
    ''' sections' nesting order is not fixed by these fields.
    ''' </summary>
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' TextBox fields, unlike the labels, are the controls whose text is usually filled from data
    ''' or by code as each record prints.
    ''' </summary>
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCSZ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCertificate As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line fields draw rules or borders. They hold no data, but they still need to be declared
    ''' here to be reachable or handled from code.
    ''' </summary>
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line153 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblAgreement As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildDOB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The stop date text box, its label and the line declared further down share one name stem.
    ''' Code that changes one of them by name must refer to each field on its own.
    ''' </summary>
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line144 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line146 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line148 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblCertificateNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The schedule text box, label and line are declared together, each as a separate field of its
    ''' own control type.
    ''' </summary>
    Private WithEvents txtSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblScheduleID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnScheduleID As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The full-time and part-time fee values are TextBox controls, so their text can change per
    ''' record.
    ''' </summary>
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' FeeRateType is declared as a Label, not a TextBox, even though its name reads like a data
    ''' value.
    ''' </summary>
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txtProviderPayeeNameLabel is declared as a TextBox despite its name. Code should treat it
    ''' with the TextBox type.
    ''' </summary>
    Private WithEvents txtProviderPayeeNameLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A second memo text box kept as a separate field from txtMemo. Each one must be set on its
    ''' own.
    ''' </summary>
    Private WithEvents txtMemoOverRMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The provider ID text box is one field. The ProviderID group sections are separate fields of
    ''' other types.
    ''' </summary>
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The last declared line control. The order of these declarations does not set drawing order
    ''' or position.
    ''' </summary>
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
