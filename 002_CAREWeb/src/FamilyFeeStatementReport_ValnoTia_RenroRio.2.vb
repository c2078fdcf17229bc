' Declares the report's page header, detail and page footer sections plus paired current and
' previous Double fields, all starting at zero, and an Integer starting at -1; the constructor
' builds the layout through InitializeComponent.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyFeeStatementReport_ValnoTia_RenroRio
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these sections receive their events.
    ''' </summary>
    Private WithEvents PageHeader1 As PageHeader
    Private WithEvents Detail1 As Detail
    Private WithEvents PageFooter1 As PageFooter

    Dim currFin As Double = 0.0
    Dim currCharges As Double = 0.0
    Dim currAdjustments As Double = 0.0
    Dim currPayment As Double = 0.0
    Dim currPriorCharges As Double = 0.0
    Dim prevPriorCharges As Double = 0.0
    Dim prevPayment As Double = 0.0
    Dim prevAdjustments As Double = 0.0
    ''' <summary>
    ''' Starts at -1 rather than 0.
    ''' </summary>
    Dim prevfam As Integer = -1
    Dim prevFin As Double = 0.0
    Dim prevCharges As Double = 0.0
    Dim flag As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
