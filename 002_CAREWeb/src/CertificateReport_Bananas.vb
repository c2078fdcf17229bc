' Holds the control references of an ActiveReports section report: two group header and footer
' pairs, plus the text boxes, labels, lines and check boxes placed in its sections. None of the
' fields has an initializer, so each is Nothing until a control is assigned to it. Any code that
' reads a field's properties must run after that assignment, or it throws a
' NullReferenceException. A field only refers to a control; what prints depends on which section's
' Controls collection holds that control.
Partial Public Class CertificateReport_Bananas
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Every control field is WithEvents, so a method in any part of this partial class can handle
    ''' the control's events through a Handles clause that names the field. Renaming or removing a
    ''' field breaks each such clause at compile time. Assigning a new control to a field moves
    ''' those handlers from the old control to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The provider and schedule groups each have a header field and a footer field. Keep them in
    ''' pairs when adding or removing a grouping level.
    ''' </summary>
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' A GroupFooter prints after the last record of its group, so per-group closing content
    ''' belongs in this section rather than in the header.
    ''' </summary>
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' ActiveReports starts a new group whenever a header's grouping field value changes between
    ''' consecutive records. For example, the schedule values 1, 1, 2, 1 produce three groups, not
    ''' two, so the data must arrive sorted by the grouping fields.
    ''' </summary>
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' A TextBox can take its value from a bound DataField for each record or from Text set in
    ''' code. Fields of this type can therefore change from record to record.
    ''' </summary>
    Private WithEvents txtProviderPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemoOverRMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line controls draw fixed rules. Their coordinates are in inches relative to the section that
    ''' holds them, so moving a line to another section changes where those coordinates land.
    ''' </summary>
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegistrationMaterials As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPaidByParent As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line220 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line225 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line241 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' This is a separate control from txtProviderType. Setting the value or visibility of one
    ''' leaves the other unchanged.
    ''' </summary>
    Private WithEvents txtProviderTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Despite its name, this field is a TextBox and not a Label, so it has TextBox members such as
    ''' DataField. Code that treats it as a Label will not compile.
    ''' </summary>
    Private WithEvents txtProviderPayeeNameLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Because these fields are Private, only code inside this class can set the check states,
    ''' though that includes code in any of its partial files.
    ''' </summary>
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' A CheckBox prints its Checked state as a box with or without a tick. Each of these check
    ''' boxes holds its own state, so nothing ties one box's value to another's.
    ''' </summary>
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSiblingDiscount As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' The agency block is spread over separate text boxes. Moving or hiding the agency details
    ''' means changing each of them, or the rest still print.
    ''' </summary>
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCSZ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCertificate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line153 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblAgreement As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    ''' Visible applies to one control only. Hiding txtStopDate leaves lblStopDate printing unless
    ''' that label is hidden as well.
    ''' </summary>
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Adding a control takes more than a new field here. The control must also be created,
    ''' assigned to the field and added to a section's Controls, or it never prints.
    ''' </summary>
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
