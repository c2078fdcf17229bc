' Report class whose only code of its own is a constructor calling InitializeComponent.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class AttendanceHistoryReport__ProviderPayment_Calculation

    Public Sub New()
        InitializeComponent()
    End Sub

    End Class
