' Constructs this object, running InitializeComponent as the constructor's only step.
Imports GrapeCity.ActiveReports

Public Class PreVoucherReport_DetailSummary_DradeRen

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
