' Declares an ActiveReports section report that holds zero-initialised counters for six categories
' and for certified and non-certified totals, each split by reporting period.
Partial Public Class FENVARIO9500DORTANORReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each category keeps four private counters (prior period, current period, fiscal and total),
    ''' all starting at zero.
    ''' </summary>
    Dim ToddlerYrsPriorPeriod = 0
    Dim ToddlerYrsCurrentPeriod = 0
    Dim ToddlerYrsFiscal = 0
    Dim ToddlerYrsTotal = 0

    Dim ThreeAnd4YrsPriorPeriod = 0
    Dim ThreeAnd4YrsCurrentPeriod = 0
    Dim ThreeAnd4YrsFiscal = 0
    Dim ThreeAnd4YrsTotal = 0

    Dim ExceptNeedPriorPeriod = 0
    Dim ExceptNeedCurrentPeriod = 0
    Dim ExceptNeedFiscal = 0
    Dim ExceptNeedTotal = 0

    Dim NonEngPriorPeriod = 0
    Dim NonEngCurrentPeriod = 0
    Dim NonEngFiscal = 0
    Dim NonEngTotal = 0

    Dim RiskAndAbusePriorPeriod = 0
    Dim RiskAndAbuseCurrentPeriod = 0
    Dim RiskAndAbuseFiscal = 0
    Dim RiskAndAbuseTotal = 0

    Dim DisablePriorPeriod = 0
    Dim DisableCurrentPeriod = 0
    Dim DisableFiscal = 0
    Dim DisableTotal = 0

    ''' <summary>
    ''' Certified and non-certified totals use the same period split, plus an adjusted-days total
    ''' for each.
    ''' </summary>
    Dim PriorPeriodCertTotal = 0
    Dim CurrentPeriodCertTotal = 0
    Dim FiscalCertTotal = 0
    Dim AdjCertDaysTotal = 0
    Dim PriorPeriodNonCertTotal = 0
    Dim CurrentPeriodNonCertTotal = 0
    Dim FiscalNonCertTotal = 0
    Dim AdjNonCertDaysTotal = 0

    ''' <summary>
    ''' Calls InitializeComponent so the report's designer-built layout exists before use.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards disposal to the base report.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
