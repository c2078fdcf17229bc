Partial Public Class FENVARIO8501Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Private ToddlerYrsPriorPeriod As Object = 0
    Private ToddlerYrsCurrentPeriod As Object = 0
    Private ToddlerYrsFiscal As Object = 0
    Private ToddlerYrsTotal As Object = 0

    Private ThreeAnd4YrsPriorPeriod As Object = 0
    Private ThreeAnd4YrsCurrentPeriod As Object = 0
    Private ThreeAnd4YrsFiscal As Object = 0
    Private ThreeAnd4YrsTotal As Object = 0

    Private ExceptNeedPriorPeriod As Object = 0
    Private ExceptNeedCurrentPeriod As Object = 0
    Private ExceptNeedFiscal As Object = 0
    Private ExceptNeedTotal As Object = 0

    Private NonEngPriorPeriod As Object = 0
    Private NonEngCurrentPeriod As Object = 0
    Private NonEngFiscal As Object = 0
    Private NonEngTotal As Object = 0

    Private RiskAndAbusePriorPeriod As Object = 0
    Private RiskAndAbuseCurrentPeriod As Object = 0
    Private RiskAndAbuseFiscal As Object = 0
    Private RiskAndAbuseTotal As Object = 0

    Private DisablePriorPeriod As Object = 0
    Private DisableCurrentPeriod As Object = 0
    Private DisableFiscal As Object = 0
    Private DisableTotal As Object = 0

    Private PriorPeriodCertTotal As Object = 0
    Private CurrentPeriodCertTotal As Object = 0
    Private FiscalCertTotal As Object = 0
    Private AdjCertDaysTotal As Object = 0
    Private PriorPeriodNonCertTotal As Object = 0
    Private CurrentPeriodNonCertTotal As Object = 0
    Private FiscalNonCertTotal As Object = 0
    Private AdjNonCertDaysTotal As Object = 0

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub


    'ActiveReport overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)

    End Sub
End Class
