' Defines a section report with page header, detail and page footer sections, and keeps current
' and previous monetary totals, a previous family number and a flag as fields that each new report
' instance starts afresh.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyFeeStatementReport_Placer
    Inherits SectionReport

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these sections' events.
    ''' </summary>
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Private currFin As Double = 0
    Private currCharges As Double = 0
    Private currAdjustments As Double = 0
    Private currPayment As Double = 0
    Private currPriorCharges As Double = 0

    Private prevPriorCharges As Double = 0
    Private prevPayment As Double = 0
    Private prevAdjustments As Double = 0

    ''' <summary>
    ''' Unlike the totals, the previous family number starts at -1 rather than zero.
    ''' </summary>
    Private prevfam As Int32 = -1
    Private prevFin As Double = 0
    Private prevCharges As Double = 0

    Private flag As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
