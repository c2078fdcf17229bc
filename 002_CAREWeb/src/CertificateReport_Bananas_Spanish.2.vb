' Declares the sections and controls of a GrapeCity ActiveReports section report as private fields
' of a partial class. Because the class is partial, every other part of it can reach these fields
' to create, place and fill the objects. WithEvents lets any method in the class with a Handles
' clause on one of these fields receive that object's events, such as a group section's Format
' event. The fields fall into several kinds: group header and footer sections; static labels; text
' boxes for values; check boxes; and drawn lines.
Partial Public Class CertificateReport_Bananas_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' In ActiveReports a Label shows only its fixed Text, unlike a TextBox, which can also take
    ''' its value from a bound DataField. Pick the control type by whether the content comes from
    ''' data.
    ''' </summary>
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A GroupHeader and its GroupFooter form a pair. ActiveReports prints the header when the
    ''' group's key value changes and prints the footer after the last row carrying that value.
    ''' </summary>
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' This is a second header and footer pair. When groups are nested, the order of the headers in
    ''' the report's Sections collection decides which group is outer, and these declarations do not
    ''' set that order.
    ''' </summary>
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' A TextBox shows whatever its bound DataField supplies, or whatever code assigns to its Text
    ''' or Value. Renaming the field means updating every reference and Handles clause in all parts
    ''' of the class together.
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
    ''' Line controls only draw rules on the page and hold no data. Their positions matter only for
    ''' layout.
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
    Private WithEvents txtProviderTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderPayeeNameLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A CheckBox shows a caption beside a box whose Checked state can be bound to a data field or
    ''' set from code. An unset state prints as an empty box.
    ''' </summary>
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSiblingDiscount As GrapeCity.ActiveReports.SectionReportModel.CheckBox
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
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Adding a control means declaring a field here and also creating the object and placing it in
    ''' a section's Controls collection. A field that is declared but never assigned stays Nothing,
    ''' so using it throws a NullReferenceException.
    ''' </summary>
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
