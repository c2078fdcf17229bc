' Declares the controls of an ActiveReports section report: text boxes for values, labels for
' fixed or computed captions, and lines drawn as rules. Each field is private and marked
' WithEvents, so only this class can reach the controls, and its methods can handle their events
' with Handles clauses. A field stays Nothing until a control object is assigned to it, and any
' use before then fails with a null reference.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateFamilyReport_Default_Spanish
    Inherits SectionReport

#Region " Report Controls "

    ''' <summary>
    ''' Each TextBox field is a separate object, so setting the text or visibility of one control
    ''' leaves every other control unchanged.
    ''' </summary>
    Private WithEvents txtFullTimeFee As TextBox
    Private WithEvents txtAddress1 As TextBox
    Private WithEvents lblAgreementNontransferrable As Label
    Private WithEvents lblAgreementRedeemable As Label
    ''' <summary>
    ''' Numbered names such as Label127 carry no hint of what the label shows; its Text property
    ''' alone decides the printed words.
    ''' </summary>
    Private WithEvents Label127 As Label
    Private WithEvents Label32 As Label
    Private WithEvents Label33 As Label
    Private WithEvents txtParentName As TextBox
    Private WithEvents txtChildName As TextBox
    Private WithEvents Label128 As Label
    Private WithEvents txtChildID As TextBox
    Private WithEvents Label130 As Label
    Private WithEvents txtChildDOB As TextBox
    Private WithEvents Label132 As Label
    Private WithEvents txtAge As TextBox
    Private WithEvents Label134 As Label
    Private WithEvents txtFamilyID As TextBox
    Private WithEvents Label136 As Label
    Private WithEvents txtStartDate As TextBox
    Private WithEvents txtStopDate As TextBox
    ''' <summary>
    ''' The stop-date label, text box and line are three distinct controls of different types, so
    ''' showing or hiding one leaves the other two as they were.
    ''' </summary>
    Private WithEvents lblStopDate As Label
    Private WithEvents lblCertificateRedeemable As Label
    ''' <summary>
    ''' Line controls print only a drawn stroke and hold no text.
    ''' </summary>
    Private WithEvents Line143 As Line
    Private WithEvents Line144 As Line
    Private WithEvents Line145 As Line
    Private WithEvents Line146 As Line
    Private WithEvents Line147 As Line
    Private WithEvents Line148 As Line
    Private WithEvents Line149 As Line
    Private WithEvents lblCertificateNontransferrable As Label
    Private WithEvents lnScheduleID As Line
    Private WithEvents Label452 As Label
    Private WithEvents Line453 As Line
    Private WithEvents Line454 As Line
    Private WithEvents lnStopDate As Line
    Private WithEvents Line150 As Line
    ''' <summary>
    ''' FeeRateType is declared as a Label, not a TextBox, despite having no prefix, so code must
    ''' treat it through the Label type's members.
    ''' </summary>
    Private WithEvents FeeRateType As Label
    Private WithEvents lblRateTypeCodes As Label
    Private WithEvents Label325 As Label
    Private WithEvents Label327 As Label
    Private WithEvents Label305 As Label
    Private WithEvents Label303 As Label
    Private WithEvents Label326 As Label
    Private WithEvents Label352 As Label
    Private WithEvents Label353 As Label
    Private WithEvents Label354 As Label
    Private WithEvents Label328 As Label
    Private WithEvents Label330 As Label
    Private WithEvents Label331 As Label
    Private WithEvents Label333 As Label
    Private WithEvents Label335 As Label
    Private WithEvents Label341 As Label
    Private WithEvents Label342 As Label
    Private WithEvents Label343 As Label
    Private WithEvents Label344 As Label
    Private WithEvents Label345 As Label
    Private WithEvents Label346 As Label
    Private WithEvents Label371 As Label
    Private WithEvents Label373 As Label
    Private WithEvents Label375 As Label
    Private WithEvents Label377 As Label
    Private WithEvents Label379 As Label
    Private WithEvents Label381 As Label
    Private WithEvents Label383 As Label
    Private WithEvents Label385 As Label
    Private WithEvents Label387 As Label
    Private WithEvents Label389 As Label
    Private WithEvents Label337 As Label
    Private WithEvents Label329 As Label
    Private WithEvents Label429 As Label
    Private WithEvents Label242 As Label
    Private WithEvents Label175 As Label
    Private WithEvents txtProviderAddress As TextBox
    Private WithEvents Label197 As Label

#End Region

End Class
