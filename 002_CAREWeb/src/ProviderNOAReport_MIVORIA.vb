' Defines the layout of a section-based ActiveReports report: a page header, detail and page
' footer band, two group header/footer pairs, and the labels, text boxes, lines and picture placed
' in them. Each control is held in a private WithEvents field, so handler methods elsewhere in the
' partial class can bind to its events with Handles clauses. The constructor only runs
' InitializeComponent, and Dispose passes straight to the base report. Two private string fields
' hold per-instance state that the class's members can share.
Imports System.Drawing.Printing
Imports CareWeb.CARE.Shared
Imports CareWeb.BLL.Managers
Imports CAREWeb.My.Resources
Imports CAREBLL
Imports CAREBLL.Authentication
Imports CAREData


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderNOAReport_MIVORIA
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Like every field in this class, these band fields start as Nothing; code that reads one
    ''' before it has been assigned would raise a NullReferenceException.
    ''' </summary>
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVFT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVPT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnRates As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnVRates As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblStartTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblStopTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVStartTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVStopTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnFixedFees As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFixedFeeDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRegularSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRegularRates As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVacationSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVacationRates As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label233 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNoFixedFees_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtContractingTech As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSecondaryFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A GroupHeader and its GroupFooter bracket the detail rows of one group, so the two pairs
    ''' declared here give the report two group levels around the detail band.
    ''' </summary>
    Private WithEvents mivoriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents mivoriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtLogoFile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' A class-level Dim declares a private instance field, and a String field starts as Nothing
    ''' rather than an empty string. Comparing it with = treats Nothing as equal to an empty string,
    ''' but calling a member on it throws.
    ''' </summary>
    Dim regularWeekdayValue As String
    Dim vacationWeekdayValue As String

    ''' <summary>
    ''' The constructor does nothing but call InitializeComponent, so any further setup must be done
    ''' by event handlers or by the code that creates the report.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This override adds no cleanup of its own and forwards the disposing flag unchanged. An
    ''' explicit Dispose call (True) and finalizer cleanup (False) therefore both reach the base
    ''' report's logic. Any disposable field later added to this class would need releasing here
    ''' before the base call.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
