<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProviderPaymentRequestReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
