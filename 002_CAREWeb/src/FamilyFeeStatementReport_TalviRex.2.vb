' Holds the layout sections, Double running amounts and family tracking state for a GrapeCity
' ActiveReports section report.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyFeeStatementReport_TalviRex
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods declared with Handles receive this section's events.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    ''' <summary>
    ''' These are instance fields, so their values persist across section events within one report
    ''' run.
    ''' </summary>
    Dim currFin As Double = 0.00
    Dim currCharges As Double = 0.00
    Dim currAdjustments As Double = 0.00
    Dim currPayment As Double = 0.00
    Dim currPriorCharges As Double = 0.00
    Dim prevPriorCharges As Double = 0.00
    Dim prevPayment As Double = 0.00
    Dim prevAdjustments As Double = 0.00
    Dim prevfam As Integer = -1
    Dim prevFin As Double = 0.00
    Dim prevCharges As Double = 0.00
    Dim flag As Boolean = False

    ''' <summary>
    ''' InitializeComponent runs before the report is used, so the section fields are assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This only forwards to the base, so SectionReport handles all disposal.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
