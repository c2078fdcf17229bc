Partial Class FENVARIO8501DORTANORReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private ToddlerYrsPriorPeriod = 0
    Private ToddlerYrsCurrentPeriod = 0
    Private ToddlerYrsFiscal = 0
    Private ToddlerYrsTotal = 0

    Private ThreeAnd4YrsPriorPeriod = 0
    Private ThreeAnd4YrsCurrentPeriod = 0
    Private ThreeAnd4YrsFiscal = 0
    Private ThreeAnd4YrsTotal = 0

    Private ExceptNeedPriorPeriod = 0
    Private ExceptNeedCurrentPeriod = 0
    Private ExceptNeedFiscal = 0
    Private ExceptNeedTotal = 0

    Private NonEngPriorPeriod = 0
    Private NonEngCurrentPeriod = 0
    Private NonEngFiscal = 0
    Private NonEngTotal = 0

    Private RiskAndAbusePriorPeriod = 0
    Private RiskAndAbuseCurrentPeriod = 0
    Private RiskAndAbuseFiscal = 0
    Private RiskAndAbuseTotal = 0

    Private DisablePriorPeriod = 0
    Private DisableCurrentPeriod = 0
    Private DisableFiscal = 0
    Private DisableTotal = 0

    Private PriorPeriodCertTotal = 0
    Private CurrentPeriodCertTotal = 0
    Private FiscalCertTotal = 0
    Private AdjCertDaysTotal = 0

    Private PriorPeriodNonCertTotal = 0
    Private CurrentPeriodNonCertTotal = 0
    Private FiscalNonCertTotal = 0
    Private AdjNonCertDaysTotal = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


End Class
